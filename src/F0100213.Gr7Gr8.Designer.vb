Partial Public Class F0100213
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Gr6.Controls.Add(Me.txt4601)
        Me.Gr6.Controls.Add(Me.txt4501)
        Me.Gr6.Controls.Add(Me.txt4401)
        Me.Gr6.Controls.Add(Me.txt4301)
        Me.Gr6.Controls.Add(Me.txt4201)
        Me.Gr6.Controls.Add(Me.TextBox108)
        Me.Gr6.Controls.Add(Me.TextBox109)
        Me.Gr6.Controls.Add(Me.TextBox112)
        Me.Gr6.Controls.Add(Me.txt4203)
        Me.Gr6.Controls.Add(Me.txt4204)
        Me.Gr6.Controls.Add(Me.TextBox111)
        Me.Gr6.Controls.Add(Me.TextBox110)
        Me.Gr6.Controls.Add(Me.TextBox26)
        Me.Gr6.Controls.Add(Me.txt4202)
        Me.Gr6.Controls.Add(Me.TextBox15)
        Me.Gr6.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr6.Location = New System.Drawing.Point(12, 20)
        Me.Gr6.Name = "Gr6"
        Me.Gr6.Size = New System.Drawing.Size(640, 290)
        Me.Gr6.TabIndex = 125
        Me.Gr6.TabStop = False
        Me.Gr6.Text = "Додаток МПЗ - земельні ділянки"
        '
        'txt5303
        '
        Me.txt5303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5303.Location = New System.Drawing.Point(350, 267)
        Me.txt5303.Name = "txt5303"
        Me.txt5303.Size = New System.Drawing.Size(80, 23)
        Me.txt5303.TabIndex = 266
        Me.txt5303.Tag = "Сума доходу за рік"
        Me.txt5303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5203
        '
        Me.txt5203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5203.Location = New System.Drawing.Point(350, 247)
        Me.txt5203.Name = "txt5203"
        Me.txt5203.Size = New System.Drawing.Size(80, 23)
        Me.txt5203.TabIndex = 258
        Me.txt5203.Tag = "Сума доходу за рік"
        Me.txt5203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5103
        '
        Me.txt5103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5103.Location = New System.Drawing.Point(350, 227)
        Me.txt5103.Name = "txt5103"
        Me.txt5103.Size = New System.Drawing.Size(80, 23)
        Me.txt5103.TabIndex = 259
        Me.txt5103.Tag = "Сума доходу за рік"
        Me.txt5103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5003
        '
        Me.txt5003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5003.Location = New System.Drawing.Point(350, 207)
        Me.txt5003.Name = "txt5003"
        Me.txt5003.Size = New System.Drawing.Size(80, 23)
        Me.txt5003.TabIndex = 268
        Me.txt5003.Tag = "Сума доходу за рік"
        Me.txt5003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4903
        '
        Me.txt4903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4903.Location = New System.Drawing.Point(350, 187)
        Me.txt4903.Name = "txt4903"
        Me.txt4903.Size = New System.Drawing.Size(80, 23)
        Me.txt4903.TabIndex = 267
        Me.txt4903.Tag = "Сума доходу за рік"
        Me.txt4903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4803
        '
        Me.txt4803.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4803.Location = New System.Drawing.Point(350, 167)
        Me.txt4803.Name = "txt4803"
        Me.txt4803.Size = New System.Drawing.Size(80, 23)
        Me.txt4803.TabIndex = 260
        Me.txt4803.Tag = "Сума доходу за рік"
        Me.txt4803.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4703
        '
        Me.txt4703.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4703.Location = New System.Drawing.Point(350, 147)
        Me.txt4703.Name = "txt4703"
        Me.txt4703.Size = New System.Drawing.Size(80, 23)
        Me.txt4703.TabIndex = 261
        Me.txt4703.Tag = "Сума доходу за рік"
        Me.txt4703.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4603
        '
        Me.txt4603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4603.Location = New System.Drawing.Point(350, 127)
        Me.txt4603.Name = "txt4603"
        Me.txt4603.Size = New System.Drawing.Size(80, 23)
        Me.txt4603.TabIndex = 262
        Me.txt4603.Tag = "Сума доходу за рік"
        Me.txt4603.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4503
        '
        Me.txt4503.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4503.Location = New System.Drawing.Point(350, 107)
        Me.txt4503.Name = "txt4503"
        Me.txt4503.Size = New System.Drawing.Size(80, 23)
        Me.txt4503.TabIndex = 263
        Me.txt4503.Tag = "Сума доходу за рік"
        Me.txt4503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4403
        '
        Me.txt4403.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4403.Location = New System.Drawing.Point(350, 87)
        Me.txt4403.Name = "txt4403"
        Me.txt4403.Size = New System.Drawing.Size(80, 23)
        Me.txt4403.TabIndex = 264
        Me.txt4403.Tag = "Сума доходу за рік"
        Me.txt4403.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4303
        '
        Me.txt4303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4303.Location = New System.Drawing.Point(350, 67)
        Me.txt4303.Name = "txt4303"
        Me.txt4303.Size = New System.Drawing.Size(80, 23)
        Me.txt4303.TabIndex = 265
        Me.txt4303.Tag = "Сума доходу за рік"
        Me.txt4303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5306
        '
        Me.txt5306.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5306.Location = New System.Drawing.Point(600, 267)
        Me.txt5306.Name = "txt5306"
        Me.txt5306.Size = New System.Drawing.Size(30, 23)
        Me.txt5306.TabIndex = 222
        Me.txt5306.Tag = "Сума доходу за рік"
        Me.txt5306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5305
        '
        Me.txt5305.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5305.Location = New System.Drawing.Point(510, 267)
        Me.txt5305.Name = "txt5305"
        Me.txt5305.Size = New System.Drawing.Size(90, 23)
        Me.txt5305.TabIndex = 209
        Me.txt5305.Tag = "Сума доходу за рік"
        Me.txt5305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5304
        '
        Me.txt5304.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5304.Location = New System.Drawing.Point(430, 267)
        Me.txt5304.Name = "txt5304"
        Me.txt5304.Size = New System.Drawing.Size(80, 23)
        Me.txt5304.TabIndex = 196
        Me.txt5304.Tag = "Сума доходу за рік"
        Me.txt5304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5302
        '
        Me.txt5302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5302.Location = New System.Drawing.Point(190, 267)
        Me.txt5302.Name = "txt5302"
        Me.txt5302.Size = New System.Drawing.Size(160, 23)
        Me.txt5302.TabIndex = 183
        Me.txt5302.Tag = "Сума доходу за рік"
        Me.txt5302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5301
        '
        Me.txt5301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5301.Location = New System.Drawing.Point(5, 267)
        Me.txt5301.Name = "txt5301"
        Me.txt5301.Size = New System.Drawing.Size(185, 23)
        Me.txt5301.TabIndex = 157
        Me.txt5301.Tag = "Категорія застрахованої особи"
        Me.txt5301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5206
        '
        Me.txt5206.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5206.Location = New System.Drawing.Point(600, 247)
        Me.txt5206.Name = "txt5206"
        Me.txt5206.Size = New System.Drawing.Size(30, 23)
        Me.txt5206.TabIndex = 212
        Me.txt5206.Tag = "Сума доходу за рік"
        Me.txt5206.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5106
        '
        Me.txt5106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5106.Location = New System.Drawing.Point(600, 227)
        Me.txt5106.Name = "txt5106"
        Me.txt5106.Size = New System.Drawing.Size(30, 23)
        Me.txt5106.TabIndex = 213
        Me.txt5106.Tag = "Сума доходу за рік"
        Me.txt5106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5006
        '
        Me.txt5006.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5006.Location = New System.Drawing.Point(600, 207)
        Me.txt5006.Name = "txt5006"
        Me.txt5006.Size = New System.Drawing.Size(30, 23)
        Me.txt5006.TabIndex = 224
        Me.txt5006.Tag = "Сума доходу за рік"
        Me.txt5006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4906
        '
        Me.txt4906.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4906.Location = New System.Drawing.Point(600, 187)
        Me.txt4906.Name = "txt4906"
        Me.txt4906.Size = New System.Drawing.Size(30, 23)
        Me.txt4906.TabIndex = 223
        Me.txt4906.Tag = "Сума доходу за рік"
        Me.txt4906.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4806
        '
        Me.txt4806.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4806.Location = New System.Drawing.Point(600, 167)
        Me.txt4806.Name = "txt4806"
        Me.txt4806.Size = New System.Drawing.Size(30, 23)
        Me.txt4806.TabIndex = 215
        Me.txt4806.Tag = "Сума доходу за рік"
        Me.txt4806.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4706
        '
        Me.txt4706.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4706.Location = New System.Drawing.Point(600, 147)
        Me.txt4706.Name = "txt4706"
        Me.txt4706.Size = New System.Drawing.Size(30, 23)
        Me.txt4706.TabIndex = 216
        Me.txt4706.Tag = "Сума доходу за рік"
        Me.txt4706.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4606
        '
        Me.txt4606.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4606.Location = New System.Drawing.Point(600, 127)
        Me.txt4606.Name = "txt4606"
        Me.txt4606.Size = New System.Drawing.Size(30, 23)
        Me.txt4606.TabIndex = 217
        Me.txt4606.Tag = "Сума доходу за рік"
        Me.txt4606.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4506
        '
        Me.txt4506.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4506.Location = New System.Drawing.Point(600, 107)
        Me.txt4506.Name = "txt4506"
        Me.txt4506.Size = New System.Drawing.Size(30, 23)
        Me.txt4506.TabIndex = 218
        Me.txt4506.Tag = "Сума доходу за рік"
        Me.txt4506.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4406
        '
        Me.txt4406.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4406.Location = New System.Drawing.Point(600, 87)
        Me.txt4406.Name = "txt4406"
        Me.txt4406.Size = New System.Drawing.Size(30, 23)
        Me.txt4406.TabIndex = 219
        Me.txt4406.Tag = "Сума доходу за рік"
        Me.txt4406.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4306
        '
        Me.txt4306.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4306.Location = New System.Drawing.Point(600, 67)
        Me.txt4306.Name = "txt4306"
        Me.txt4306.Size = New System.Drawing.Size(30, 23)
        Me.txt4306.TabIndex = 220
        Me.txt4306.Tag = "Сума доходу за рік"
        Me.txt4306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4206
        '
        Me.txt4206.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4206.Location = New System.Drawing.Point(600, 47)
        Me.txt4206.Name = "txt4206"
        Me.txt4206.Size = New System.Drawing.Size(30, 23)
        Me.txt4206.TabIndex = 221
        Me.txt4206.Tag = "Сума доходу за рік"
        Me.txt4206.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5205
        '
        Me.txt5205.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5205.Location = New System.Drawing.Point(510, 247)
        Me.txt5205.Name = "txt5205"
        Me.txt5205.Size = New System.Drawing.Size(90, 23)
        Me.txt5205.TabIndex = 199
        Me.txt5205.Tag = "Сума доходу за рік"
        Me.txt5205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5105
        '
        Me.txt5105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5105.Location = New System.Drawing.Point(510, 227)
        Me.txt5105.Name = "txt5105"
        Me.txt5105.Size = New System.Drawing.Size(90, 23)
        Me.txt5105.TabIndex = 200
        Me.txt5105.Tag = "Сума доходу за рік"
        Me.txt5105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5005
        '
        Me.txt5005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5005.Location = New System.Drawing.Point(510, 207)
        Me.txt5005.Name = "txt5005"
        Me.txt5005.Size = New System.Drawing.Size(90, 23)
        Me.txt5005.TabIndex = 211
        Me.txt5005.Tag = "Сума доходу за рік"
        Me.txt5005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4905
        '
        Me.txt4905.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4905.Location = New System.Drawing.Point(510, 187)
        Me.txt4905.Name = "txt4905"
        Me.txt4905.Size = New System.Drawing.Size(90, 23)
        Me.txt4905.TabIndex = 210
        Me.txt4905.Tag = "Сума доходу за рік"
        Me.txt4905.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4805
        '
        Me.txt4805.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4805.Location = New System.Drawing.Point(510, 167)
        Me.txt4805.Name = "txt4805"
        Me.txt4805.Size = New System.Drawing.Size(90, 23)
        Me.txt4805.TabIndex = 202
        Me.txt4805.Tag = "Сума доходу за рік"
        Me.txt4805.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4705
        '
        Me.txt4705.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4705.Location = New System.Drawing.Point(510, 147)
        Me.txt4705.Name = "txt4705"
        Me.txt4705.Size = New System.Drawing.Size(90, 23)
        Me.txt4705.TabIndex = 203
        Me.txt4705.Tag = "Сума доходу за рік"
        Me.txt4705.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4605
        '
        Me.txt4605.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4605.Location = New System.Drawing.Point(510, 127)
        Me.txt4605.Name = "txt4605"
        Me.txt4605.Size = New System.Drawing.Size(90, 23)
        Me.txt4605.TabIndex = 204
        Me.txt4605.Tag = "Сума доходу за рік"
        Me.txt4605.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4505
        '
        Me.txt4505.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4505.Location = New System.Drawing.Point(510, 107)
        Me.txt4505.Name = "txt4505"
        Me.txt4505.Size = New System.Drawing.Size(90, 23)
        Me.txt4505.TabIndex = 205
        Me.txt4505.Tag = "Сума доходу за рік"
        Me.txt4505.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4405
        '
        Me.txt4405.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4405.Location = New System.Drawing.Point(510, 87)
        Me.txt4405.Name = "txt4405"
        Me.txt4405.Size = New System.Drawing.Size(90, 23)
        Me.txt4405.TabIndex = 206
        Me.txt4405.Tag = "Сума доходу за рік"
        Me.txt4405.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4305
        '
        Me.txt4305.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4305.Location = New System.Drawing.Point(510, 67)
        Me.txt4305.Name = "txt4305"
        Me.txt4305.Size = New System.Drawing.Size(90, 23)
        Me.txt4305.TabIndex = 207
        Me.txt4305.Tag = "Сума доходу за рік"
        Me.txt4305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4205
        '
        Me.txt4205.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4205.Location = New System.Drawing.Point(510, 47)
        Me.txt4205.Name = "txt4205"
        Me.txt4205.Size = New System.Drawing.Size(90, 23)
        Me.txt4205.TabIndex = 208
        Me.txt4205.Tag = "Сума доходу за рік"
        Me.txt4205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5204
        '
        Me.txt5204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5204.Location = New System.Drawing.Point(430, 247)
        Me.txt5204.Name = "txt5204"
        Me.txt5204.Size = New System.Drawing.Size(80, 23)
        Me.txt5204.TabIndex = 186
        Me.txt5204.Tag = "Сума доходу за рік"
        Me.txt5204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5104
        '
        Me.txt5104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5104.Location = New System.Drawing.Point(430, 227)
        Me.txt5104.Name = "txt5104"
        Me.txt5104.Size = New System.Drawing.Size(80, 23)
        Me.txt5104.TabIndex = 187
        Me.txt5104.Tag = "Сума доходу за рік"
        Me.txt5104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5004
        '
        Me.txt5004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5004.Location = New System.Drawing.Point(430, 207)
        Me.txt5004.Name = "txt5004"
        Me.txt5004.Size = New System.Drawing.Size(80, 23)
        Me.txt5004.TabIndex = 198
        Me.txt5004.Tag = "Сума доходу за рік"
        Me.txt5004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4904
        '
        Me.txt4904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4904.Location = New System.Drawing.Point(430, 187)
        Me.txt4904.Name = "txt4904"
        Me.txt4904.Size = New System.Drawing.Size(80, 23)
        Me.txt4904.TabIndex = 197
        Me.txt4904.Tag = "Сума доходу за рік"
        Me.txt4904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4804
        '
        Me.txt4804.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4804.Location = New System.Drawing.Point(430, 167)
        Me.txt4804.Name = "txt4804"
        Me.txt4804.Size = New System.Drawing.Size(80, 23)
        Me.txt4804.TabIndex = 189
        Me.txt4804.Tag = "Сума доходу за рік"
        Me.txt4804.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4704
        '
        Me.txt4704.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4704.Location = New System.Drawing.Point(430, 147)
        Me.txt4704.Name = "txt4704"
        Me.txt4704.Size = New System.Drawing.Size(80, 23)
        Me.txt4704.TabIndex = 190
        Me.txt4704.Tag = "Сума доходу за рік"
        Me.txt4704.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4604
        '
        Me.txt4604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4604.Location = New System.Drawing.Point(430, 127)
        Me.txt4604.Name = "txt4604"
        Me.txt4604.Size = New System.Drawing.Size(80, 23)
        Me.txt4604.TabIndex = 191
        Me.txt4604.Tag = "Сума доходу за рік"
        Me.txt4604.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4504
        '
        Me.txt4504.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4504.Location = New System.Drawing.Point(430, 107)
        Me.txt4504.Name = "txt4504"
        Me.txt4504.Size = New System.Drawing.Size(80, 23)
        Me.txt4504.TabIndex = 192
        Me.txt4504.Tag = "Сума доходу за рік"
        Me.txt4504.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4404
        '
        Me.txt4404.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4404.Location = New System.Drawing.Point(430, 87)
        Me.txt4404.Name = "txt4404"
        Me.txt4404.Size = New System.Drawing.Size(80, 23)
        Me.txt4404.TabIndex = 193
        Me.txt4404.Tag = "Сума доходу за рік"
        Me.txt4404.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4304
        '
        Me.txt4304.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4304.Location = New System.Drawing.Point(430, 67)
        Me.txt4304.Name = "txt4304"
        Me.txt4304.Size = New System.Drawing.Size(80, 23)
        Me.txt4304.TabIndex = 194
        Me.txt4304.Tag = "Сума доходу за рік"
        Me.txt4304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5202
        '
        Me.txt5202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5202.Location = New System.Drawing.Point(190, 247)
        Me.txt5202.Name = "txt5202"
        Me.txt5202.Size = New System.Drawing.Size(160, 23)
        Me.txt5202.TabIndex = 173
        Me.txt5202.Tag = "Сума доходу за рік"
        Me.txt5202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5102
        '
        Me.txt5102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5102.Location = New System.Drawing.Point(190, 227)
        Me.txt5102.Name = "txt5102"
        Me.txt5102.Size = New System.Drawing.Size(160, 23)
        Me.txt5102.TabIndex = 174
        Me.txt5102.Tag = "Сума доходу за рік"
        Me.txt5102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5002
        '
        Me.txt5002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5002.Location = New System.Drawing.Point(190, 207)
        Me.txt5002.Name = "txt5002"
        Me.txt5002.Size = New System.Drawing.Size(160, 23)
        Me.txt5002.TabIndex = 185
        Me.txt5002.Tag = "Сума доходу за рік"
        Me.txt5002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4902
        '
        Me.txt4902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4902.Location = New System.Drawing.Point(190, 187)
        Me.txt4902.Name = "txt4902"
        Me.txt4902.Size = New System.Drawing.Size(160, 23)
        Me.txt4902.TabIndex = 184
        Me.txt4902.Tag = "Сума доходу за рік"
        Me.txt4902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4802
        '
        Me.txt4802.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4802.Location = New System.Drawing.Point(190, 167)
        Me.txt4802.Name = "txt4802"
        Me.txt4802.Size = New System.Drawing.Size(160, 23)
        Me.txt4802.TabIndex = 176
        Me.txt4802.Tag = "Сума доходу за рік"
        Me.txt4802.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4702
        '
        Me.txt4702.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4702.Location = New System.Drawing.Point(190, 147)
        Me.txt4702.Name = "txt4702"
        Me.txt4702.Size = New System.Drawing.Size(160, 23)
        Me.txt4702.TabIndex = 177
        Me.txt4702.Tag = "Сума доходу за рік"
        Me.txt4702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4602
        '
        Me.txt4602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4602.Location = New System.Drawing.Point(190, 127)
        Me.txt4602.Name = "txt4602"
        Me.txt4602.Size = New System.Drawing.Size(160, 23)
        Me.txt4602.TabIndex = 178
        Me.txt4602.Tag = "Сума доходу за рік"
        Me.txt4602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4502
        '
        Me.txt4502.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4502.Location = New System.Drawing.Point(190, 107)
        Me.txt4502.Name = "txt4502"
        Me.txt4502.Size = New System.Drawing.Size(160, 23)
        Me.txt4502.TabIndex = 179
        Me.txt4502.Tag = "Сума доходу за рік"
        Me.txt4502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4402
        '
        Me.txt4402.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4402.Location = New System.Drawing.Point(190, 87)
        Me.txt4402.Name = "txt4402"
        Me.txt4402.Size = New System.Drawing.Size(160, 23)
        Me.txt4402.TabIndex = 180
        Me.txt4402.Tag = "Сума доходу за рік"
        Me.txt4402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4302
        '
        Me.txt4302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4302.Location = New System.Drawing.Point(190, 67)
        Me.txt4302.Name = "txt4302"
        Me.txt4302.Size = New System.Drawing.Size(160, 23)
        Me.txt4302.TabIndex = 181
        Me.txt4302.Tag = "Сума доходу за рік"
        Me.txt4302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5201
        '
        Me.txt5201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5201.Location = New System.Drawing.Point(5, 247)
        Me.txt5201.Name = "txt5201"
        Me.txt5201.Size = New System.Drawing.Size(185, 23)
        Me.txt5201.TabIndex = 116
        Me.txt5201.Tag = "Категорія застрахованої особи"
        Me.txt5201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5101
        '
        Me.txt5101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5101.Location = New System.Drawing.Point(5, 227)
        Me.txt5101.Name = "txt5101"
        Me.txt5101.Size = New System.Drawing.Size(185, 23)
        Me.txt5101.TabIndex = 134
        Me.txt5101.Tag = "Категорія застрахованої особи"
        Me.txt5101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5001
        '
        Me.txt5001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5001.Location = New System.Drawing.Point(5, 207)
        Me.txt5001.Name = "txt5001"
        Me.txt5001.Size = New System.Drawing.Size(185, 23)
        Me.txt5001.TabIndex = 159
        Me.txt5001.Tag = "Категорія застрахованої особи"
        Me.txt5001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4901
        '
        Me.txt4901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4901.Location = New System.Drawing.Point(5, 187)
        Me.txt4901.Name = "txt4901"
        Me.txt4901.Size = New System.Drawing.Size(185, 23)
        Me.txt4901.TabIndex = 158
        Me.txt4901.Tag = "Категорія застрахованої особи"
        Me.txt4901.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4801
        '
        Me.txt4801.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4801.Location = New System.Drawing.Point(5, 167)
        Me.txt4801.Name = "txt4801"
        Me.txt4801.Size = New System.Drawing.Size(185, 23)
        Me.txt4801.TabIndex = 150
        Me.txt4801.Tag = "Категорія застрахованої особи"
        Me.txt4801.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4701
        '
        Me.txt4701.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4701.Location = New System.Drawing.Point(5, 147)
        Me.txt4701.Name = "txt4701"
        Me.txt4701.Size = New System.Drawing.Size(185, 23)
        Me.txt4701.TabIndex = 151
        Me.txt4701.Tag = "Категорія застрахованої особи"
        Me.txt4701.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4601
        '
        Me.txt4601.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4601.Location = New System.Drawing.Point(5, 127)
        Me.txt4601.Name = "txt4601"
        Me.txt4601.Size = New System.Drawing.Size(185, 23)
        Me.txt4601.TabIndex = 152
        Me.txt4601.Tag = "Категорія застрахованої особи"
        Me.txt4601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4501
        '
        Me.txt4501.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4501.Location = New System.Drawing.Point(5, 107)
        Me.txt4501.Name = "txt4501"
        Me.txt4501.Size = New System.Drawing.Size(185, 23)
        Me.txt4501.TabIndex = 153
        Me.txt4501.Tag = "Категорія застрахованої особи"
        Me.txt4501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4401
        '
        Me.txt4401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4401.Location = New System.Drawing.Point(5, 87)
        Me.txt4401.Name = "txt4401"
        Me.txt4401.Size = New System.Drawing.Size(185, 23)
        Me.txt4401.TabIndex = 154
        Me.txt4401.Tag = "Категорія застрахованої особи"
        Me.txt4401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4301
        '
        Me.txt4301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4301.Location = New System.Drawing.Point(5, 67)
        Me.txt4301.Name = "txt4301"
        Me.txt4301.Size = New System.Drawing.Size(185, 23)
        Me.txt4301.TabIndex = 155
        Me.txt4301.Tag = "Категорія застрахованої особи"
        Me.txt4301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4201
        '
        Me.txt4201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4201.Location = New System.Drawing.Point(5, 47)
        Me.txt4201.Name = "txt4201"
        Me.txt4201.Size = New System.Drawing.Size(185, 23)
        Me.txt4201.TabIndex = 156
        Me.txt4201.Tag = "Кадастровий номер"
        Me.txt4201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox108.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(600, 16)
        Me.TextBox108.Multiline = True
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(30, 35)
        Me.TextBox108.TabIndex = 251
        Me.TextBox108.Tag = "Сума доходу за рік"
        Me.TextBox108.Text = "міс" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "яці"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox109.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(510, 16)
        Me.TextBox109.Multiline = True
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(90, 35)
        Me.TextBox109.TabIndex = 250
        Me.TextBox109.Tag = "Ставка ЄСВ"
        Me.TextBox109.Text = "НГО ділянки" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(площі)"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox112.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(5, 16)
        Me.TextBox112.Multiline = True
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(185, 35)
        Me.TextBox112.TabIndex = 247
        Me.TextBox112.Tag = "Кадастровий номер"
        Me.TextBox112.Text = "Кадастровий номер"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4203
        '
        Me.txt4203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4203.Location = New System.Drawing.Point(350, 47)
        Me.txt4203.Name = "txt4203"
        Me.txt4203.Size = New System.Drawing.Size(80, 23)
        Me.txt4203.TabIndex = 182
        Me.txt4203.Tag = "Сума доходу за рік"
        Me.txt4203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4204
        '
        Me.txt4204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4204.Location = New System.Drawing.Point(430, 47)
        Me.txt4204.Name = "txt4204"
        Me.txt4204.Size = New System.Drawing.Size(80, 23)
        Me.txt4204.TabIndex = 195
        Me.txt4204.Tag = "Сума доходу за рік"
        Me.txt4204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox111.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(350, 32)
        Me.TextBox111.Multiline = True
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(80, 19)
        Me.TextBox111.TabIndex = 248
        Me.TextBox111.Tag = ""
        Me.TextBox111.Text = "власна"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox110.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(430, 32)
        Me.TextBox110.Multiline = True
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(80, 19)
        Me.TextBox110.TabIndex = 249
        Me.TextBox110.Tag = "База нарахування ЄСВ"
        Me.TextBox110.Text = "оренда"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox26.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(350, 16)
        Me.TextBox26.Multiline = True
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(160, 20)
        Me.TextBox26.TabIndex = 255
        Me.TextBox26.Tag = "Ставка ЄСВ"
        Me.TextBox26.Text = "площа ділянки"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4202
        '
        Me.txt4202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4202.Location = New System.Drawing.Point(190, 47)
        Me.txt4202.Name = "txt4202"
        Me.txt4202.Size = New System.Drawing.Size(160, 23)
        Me.txt4202.TabIndex = 256
        Me.txt4202.Tag = "Категорія застрахованої особи"
        Me.txt4202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox15.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(190, 16)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(160, 35)
        Me.TextBox15.TabIndex = 257
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "КАТОТТГ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ділянки"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gr7
        '
        Me.Gr7.Controls.Add(Me.DGV1)
        Me.Gr7.Controls.Add(Me.txt4108)
        Me.Gr7.Controls.Add(Me.txt4107)
        Me.Gr7.Controls.Add(Me.txt4106)
        Me.Gr7.Controls.Add(Me.txt4105)
        Me.Gr7.Controls.Add(Me.txt4104)
        Me.Gr7.Controls.Add(Me.txt4103)
        Me.Gr7.Controls.Add(Me.txt4102)
        Me.Gr7.Controls.Add(Me.txt4101)
        Me.Gr7.Controls.Add(Me.Label56)
        Me.Gr7.Controls.Add(Me.Label58)
        Me.Gr7.Controls.Add(Me.Label60)
        Me.Gr7.Controls.Add(Me.Label61)
        Me.Gr7.Controls.Add(Me.Label62)
        Me.Gr7.Controls.Add(Me.Label63)
        Me.Gr7.Controls.Add(Me.Label64)
        Me.Gr7.Controls.Add(Me.Label65)
        Me.Gr7.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr7.Location = New System.Drawing.Point(12, 20)
        Me.Gr7.Name = "Gr7"
        Me.Gr7.Size = New System.Drawing.Size(640, 290)
        Me.Gr7.TabIndex = 126
        Me.Gr7.TabStop = False
        Me.Gr7.Text = "Додаток МПЗ - розрахунок суми ПДФО по громадах"
        '
        'DGV1
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DGV1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV1.Location = New System.Drawing.Point(8, 189)
        Me.DGV1.MultiSelect = False
        Me.DGV1.Name = "DGV1"
        Me.DGV1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DGV1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV1.Size = New System.Drawing.Size(626, 93)
        Me.DGV1.TabIndex = 186
        Me.DGV1.TabStop = False
        '
        'Column1
        '
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column1.HeaderText = "КАТОТТГ"
        Me.Column1.MinimumWidth = 170
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 180
        '
        'Column2
        '
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column2.HeaderText = "Територіальна громада"
        Me.Column2.MinimumWidth = 320
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 320
        '
        'Column3
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column3.HeaderText = "ПДФО"
        Me.Column3.MinimumWidth = 110
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 110
        '
        'txt4108
        '
        Me.txt4108.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4108.Location = New System.Drawing.Point(542, 162)
        Me.txt4108.Name = "txt4108"
        Me.txt4108.ReadOnly = True
        Me.txt4108.Size = New System.Drawing.Size(94, 23)
        Me.txt4108.TabIndex = 169
        Me.txt4108.Tag = "Сума доходу за рік"
        Me.txt4108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4107
        '
        Me.txt4107.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4107.Location = New System.Drawing.Point(542, 141)
        Me.txt4107.Name = "txt4107"
        Me.txt4107.Size = New System.Drawing.Size(94, 23)
        Me.txt4107.TabIndex = 170
        Me.txt4107.Tag = "Сума доходу за рік"
        Me.txt4107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4106
        '
        Me.txt4106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4106.Location = New System.Drawing.Point(542, 120)
        Me.txt4106.Name = "txt4106"
        Me.txt4106.Size = New System.Drawing.Size(94, 23)
        Me.txt4106.TabIndex = 171
        Me.txt4106.Tag = "Сума доходу за рік"
        Me.txt4106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4105
        '
        Me.txt4105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4105.Location = New System.Drawing.Point(542, 99)
        Me.txt4105.Name = "txt4105"
        Me.txt4105.Size = New System.Drawing.Size(94, 23)
        Me.txt4105.TabIndex = 172
        Me.txt4105.Tag = "Сума доходу за рік"
        Me.txt4105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4104
        '
        Me.txt4104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4104.Location = New System.Drawing.Point(542, 78)
        Me.txt4104.Name = "txt4104"
        Me.txt4104.Size = New System.Drawing.Size(94, 23)
        Me.txt4104.TabIndex = 173
        Me.txt4104.Tag = "Сума доходу за рік"
        Me.txt4104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4103
        '
        Me.txt4103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4103.Location = New System.Drawing.Point(542, 57)
        Me.txt4103.Name = "txt4103"
        Me.txt4103.Size = New System.Drawing.Size(94, 23)
        Me.txt4103.TabIndex = 174
        Me.txt4103.Tag = "Сума доходу за рік"
        Me.txt4103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4102
        '
        Me.txt4102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4102.Location = New System.Drawing.Point(542, 36)
        Me.txt4102.Name = "txt4102"
        Me.txt4102.Size = New System.Drawing.Size(94, 23)
        Me.txt4102.TabIndex = 175
        Me.txt4102.Tag = "Сума доходу за рік"
        Me.txt4102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4101
        '
        Me.txt4101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4101.Location = New System.Drawing.Point(542, 15)
        Me.txt4101.Name = "txt4101"
        Me.txt4101.ReadOnly = True
        Me.txt4101.Size = New System.Drawing.Size(94, 23)
        Me.txt4101.TabIndex = 176
        Me.txt4101.Tag = "Сума доходу за рік"
        Me.txt4101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(6, 165)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(536, 17)
        Me.Label56.TabIndex = 185
        Me.Label56.Text = "Позитивна різниця між ЗМЗП та сплаченими податками (збільшує ПДФО)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label58.Location = New System.Drawing.Point(6, 144)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(528, 17)
        Me.Label58.TabIndex = 184
        Me.Label58.Text = "20% орендної плати за ділянки державної або комунальної власності"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(6, 123)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(544, 17)
        Me.Label60.TabIndex = 183
        Me.Label60.Text = "Рентна плата за спеціальне використання води . . . . . . . . . . . "
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label61.Location = New System.Drawing.Point(6, 102)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(536, 17)
        Me.Label61.TabIndex = 182
        Me.Label61.Text = "Земельний податок за ділянки, що використовуються у діяльності ФОП"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label62.Location = New System.Drawing.Point(6, 81)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(528, 17)
        Me.Label62.TabIndex = 181
        Me.Label62.Text = "Єдиний податок (у разі переходу із спрощеної системи на загальну)"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label63.Location = New System.Drawing.Point(6, 60)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(536, 17)
        Me.Label63.TabIndex = 180
        Me.Label63.Text = "ПДФО та військовий збір із зарплати, ЦПХ, оренди, суборенди  . . ."
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label64.Location = New System.Drawing.Point(6, 39)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(536, 17)
        Me.Label64.TabIndex = 179
        Me.Label64.Text = "ПДФО та військовий збір з чистого доходу від продажу с/г продукції"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label65.Location = New System.Drawing.Point(6, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(544, 16)
        Me.Label65.TabIndex = 178
        Me.Label65.Text = "Загальне мінімальне податкове зобов'язання (ЗМЗП). . . . . . . . . "
        '
        'Gr8
        '
        Me.Gr8.Controls.Add(Me.TextBox35)
        Me.Gr8.Controls.Add(Me.TextBox14)
        Me.Gr8.Controls.Add(Me.TextBox275)
        Me.Gr8.Controls.Add(Me.TextBox274)
        Me.Gr8.Controls.Add(Me.TextBox277)
        Me.Gr8.Controls.Add(Me.TextBox276)
        Me.Gr8.Controls.Add(Me.TextBox273)
        Me.Gr8.Controls.Add(Me.TextBox248)
        Me.Gr8.Controls.Add(Me.txt4009)
        Me.Gr8.Controls.Add(Me.txt4008)
        Me.Gr8.Controls.Add(Me.txt4007)
        Me.Gr8.Controls.Add(Me.txt4006)
        Me.Gr8.Controls.Add(Me.txt4005)
        Me.Gr8.Controls.Add(Me.txt4004)
        Me.Gr8.Controls.Add(Me.txt4003)
        Me.Gr8.Controls.Add(Me.txt4002)
        Me.Gr8.Controls.Add(Me.txt3909)
        Me.Gr8.Controls.Add(Me.txt3908)
        Me.Gr8.Controls.Add(Me.txt3907)
        Me.Gr8.Controls.Add(Me.txt3906)
        Me.Gr8.Controls.Add(Me.txt3905)
        Me.Gr8.Controls.Add(Me.txt3904)
        Me.Gr8.Controls.Add(Me.txt3903)
        Me.Gr8.Controls.Add(Me.txt3902)
        Me.Gr8.Controls.Add(Me.txt3809)
        Me.Gr8.Controls.Add(Me.txt3808)
        Me.Gr8.Controls.Add(Me.txt3807)
        Me.Gr8.Controls.Add(Me.txt3806)
        Me.Gr8.Controls.Add(Me.txt3805)
        Me.Gr8.Controls.Add(Me.txt3804)
        Me.Gr8.Controls.Add(Me.txt3803)
        Me.Gr8.Controls.Add(Me.txt3802)
        Me.Gr8.Controls.Add(Me.txt3709)
        Me.Gr8.Controls.Add(Me.txt3708)
        Me.Gr8.Controls.Add(Me.txt3707)
        Me.Gr8.Controls.Add(Me.txt3706)
        Me.Gr8.Controls.Add(Me.txt3705)
        Me.Gr8.Controls.Add(Me.txt3704)
        Me.Gr8.Controls.Add(Me.txt3703)
        Me.Gr8.Controls.Add(Me.txt3702)
        Me.Gr8.Controls.Add(Me.txt3609)
        Me.Gr8.Controls.Add(Me.txt3608)
        Me.Gr8.Controls.Add(Me.txt3607)
        Me.Gr8.Controls.Add(Me.txt3606)
        Me.Gr8.Controls.Add(Me.txt3605)
        Me.Gr8.Controls.Add(Me.txt3604)
        Me.Gr8.Controls.Add(Me.txt3603)
        Me.Gr8.Controls.Add(Me.txt3602)
        Me.Gr8.Controls.Add(Me.txt3509)
        Me.Gr8.Controls.Add(Me.txt3508)
        Me.Gr8.Controls.Add(Me.txt3507)
        Me.Gr8.Controls.Add(Me.txt3506)
        Me.Gr8.Controls.Add(Me.txt3505)
        Me.Gr8.Controls.Add(Me.txt3504)
        Me.Gr8.Controls.Add(Me.txt3503)
        Me.Gr8.Controls.Add(Me.txt3502)
        Me.Gr8.Controls.Add(Me.txt3409)
        Me.Gr8.Controls.Add(Me.txt3408)
        Me.Gr8.Controls.Add(Me.txt3407)
        Me.Gr8.Controls.Add(Me.txt3406)
        Me.Gr8.Controls.Add(Me.txt3405)
        Me.Gr8.Controls.Add(Me.txt3404)
        Me.Gr8.Controls.Add(Me.txt3403)
        Me.Gr8.Controls.Add(Me.txt3402)
        Me.Gr8.Controls.Add(Me.txt3309)
        Me.Gr8.Controls.Add(Me.txt3308)
        Me.Gr8.Controls.Add(Me.txt3307)
        Me.Gr8.Controls.Add(Me.txt3306)
        Me.Gr8.Controls.Add(Me.txt3305)
        Me.Gr8.Controls.Add(Me.txt3304)
        Me.Gr8.Controls.Add(Me.txt3303)
        Me.Gr8.Controls.Add(Me.txt3302)
        Me.Gr8.Controls.Add(Me.TextBox177)
        Me.Gr8.Controls.Add(Me.txt4001)
        Me.Gr8.Controls.Add(Me.txt3901)
        Me.Gr8.Controls.Add(Me.txt3801)
        Me.Gr8.Controls.Add(Me.txt3701)
        Me.Gr8.Controls.Add(Me.txt3601)
        Me.Gr8.Controls.Add(Me.txt3501)
        Me.Gr8.Controls.Add(Me.txt3401)
        Me.Gr8.Controls.Add(Me.txt3301)
        Me.Gr8.Controls.Add(Me.TextBox244)
        Me.Gr8.Controls.Add(Me.TextBox245)
        Me.Gr8.Controls.Add(Me.TextBox246)
        Me.Gr8.Controls.Add(Me.TextBox247)
        Me.Gr8.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr8.Location = New System.Drawing.Point(12, 20)
        Me.Gr8.Name = "Gr8"
        Me.Gr8.Size = New System.Drawing.Size(640, 290)
        Me.Gr8.TabIndex = 127
        Me.Gr8.TabStop = False
        Me.Gr8.Text = "Продаж рухомого та нерухомого майна"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox35.Font = New System.Drawing.Font("Courier New", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(5, 182)
        Me.TextBox35.Multiline = True
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(630, 21)
        Me.TextBox35.TabIndex = 338
        Me.TextBox35.TabStop = False
        Me.TextBox35.Tag = "Назва об'кта"
        Me.TextBox35.Text = "Рухоме майно (автомобіль легковий, автомобіль вантажний, мотоцикл, літак, човен т" & _
            "ощо)"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox14.Font = New System.Drawing.Font("Courier New", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(5, 73)
        Me.TextBox14.Multiline = True
    End Sub
End Class
