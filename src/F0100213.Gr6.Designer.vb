Partial Class F0100213
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Gr5.Controls.Add(Me.txt2603)
        Me.Gr5.Controls.Add(Me.txt2602)
        Me.Gr5.Controls.Add(Me.txt2601)
        Me.Gr5.Controls.Add(Me.txt2513)
        Me.Gr5.Controls.Add(Me.Label39)
        Me.Gr5.Controls.Add(Me.Label38)
        Me.Gr5.Controls.Add(Me.Label37)
        Me.Gr5.Controls.Add(Me.Label24)
        Me.Gr5.Controls.Add(Me.Label25)
        Me.Gr5.Controls.Add(Me.Label26)
        Me.Gr5.Controls.Add(Me.Label27)
        Me.Gr5.Controls.Add(Me.Label28)
        Me.Gr5.Controls.Add(Me.Label29)
        Me.Gr5.Controls.Add(Me.Label30)
        Me.Gr5.Controls.Add(Me.Label31)
        Me.Gr5.Controls.Add(Me.Label32)
        Me.Gr5.Controls.Add(Me.Label33)
        Me.Gr5.Controls.Add(Me.txt2512)
        Me.Gr5.Controls.Add(Me.txt2511)
        Me.Gr5.Controls.Add(Me.txt2510)
        Me.Gr5.Controls.Add(Me.txt2509)
        Me.Gr5.Controls.Add(Me.txt2508)
        Me.Gr5.Controls.Add(Me.txt2507)
        Me.Gr5.Controls.Add(Me.txt2506)
        Me.Gr5.Controls.Add(Me.txt2505)
        Me.Gr5.Controls.Add(Me.txt2504)
        Me.Gr5.Controls.Add(Me.txt2503)
        Me.Gr5.Controls.Add(Me.txt2502)
        Me.Gr5.Controls.Add(Me.txt2501)
        Me.Gr5.Controls.Add(Me.Label48)
        Me.Gr5.Controls.Add(Me.TextBox1)
        Me.Gr5.Controls.Add(Me.TextBox2)
        Me.Gr5.Controls.Add(Me.TextBox3)
        Me.Gr5.Controls.Add(Me.TextBox6)
        Me.Gr5.Controls.Add(Me.TextBox7)
        Me.Gr5.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr5.Location = New System.Drawing.Point(12, 20)
        Me.Gr5.Name = "Gr5"
        Me.Gr5.Size = New System.Drawing.Size(640, 290)
        Me.Gr5.TabIndex = 119
        Me.Gr5.TabStop = False
        Me.Gr5.Text = "ЄСВ-1"
        '
        'txt3001
        '
        Me.txt3001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3001.Location = New System.Drawing.Point(607, 58)
        Me.txt3001.Name = "txt3001"
        Me.txt3001.Size = New System.Drawing.Size(27, 23)
        Me.txt3001.TabIndex = 254
        Me.txt3001.Tag = "Номер звіту протягом року (повторне припинення)"
        Me.txt3001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(404, 60)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(197, 17)
        Me.Label49.TabIndex = 253
        Me.Label49.Text = "Номер звіту в періоді"
        '
        'cmbLikv
        '
        Me.cmbLikv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLikv.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbLikv.FormattingEnabled = True
        Me.cmbLikv.Items.AddRange(New Object() {"", "Після припинення", "На призначення пенсії", "Для соціальних виплат"})
        Me.cmbLikv.Location = New System.Drawing.Point(407, 29)
        Me.cmbLikv.Name = "cmbLikv"
        Me.cmbLikv.Size = New System.Drawing.Size(228, 24)
        Me.cmbLikv.TabIndex = 252
        Me.cmbLikv.Tag = ""
        '
        'txt3006
        '
        Me.txt3006.Enabled = False
        Me.txt3006.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3006.Location = New System.Drawing.Point(545, 161)
        Me.txt3006.Name = "txt3006"
        Me.txt3006.Size = New System.Drawing.Size(90, 23)
        Me.txt3006.TabIndex = 245
        Me.txt3006.Tag = "Дата закінчення перебування на загальній системі протягом року"
        Me.txt3006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3005
        '
        Me.txt3005.Enabled = False
        Me.txt3005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3005.Location = New System.Drawing.Point(425, 161)
        Me.txt3005.Name = "txt3005"
        Me.txt3005.Size = New System.Drawing.Size(90, 23)
        Me.txt3005.TabIndex = 242
        Me.txt3005.Tag = "Дата початку перебування на загальній системі протягом року"
        Me.txt3005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(520, 167)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 17)
        Me.Label40.TabIndex = 244
        Me.Label40.Text = "по"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(405, 167)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(17, 17)
        Me.Label41.TabIndex = 243
        Me.Label41.Text = "з"
        '
        'txt3004
        '
        Me.txt3004.Enabled = False
        Me.txt3004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3004.Location = New System.Drawing.Point(545, 136)
        Me.txt3004.Name = "txt3004"
        Me.txt3004.Size = New System.Drawing.Size(90, 23)
        Me.txt3004.TabIndex = 229
        Me.txt3004.Tag = "Дата закінчення перебування на загальній системі протягом року"
        Me.txt3004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3003
        '
        Me.txt3003.Enabled = False
        Me.txt3003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3003.Location = New System.Drawing.Point(425, 136)
        Me.txt3003.Name = "txt3003"
        Me.txt3003.Size = New System.Drawing.Size(90, 23)
        Me.txt3003.TabIndex = 226
        Me.txt3003.Tag = "Дата початку перебування на загальній системі протягом року"
        Me.txt3003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3008
        '
        Me.txt3008.Enabled = False
        Me.txt3008.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3008.Location = New System.Drawing.Point(545, 212)
        Me.txt3008.Name = "txt3008"
        Me.txt3008.Size = New System.Drawing.Size(90, 23)
        Me.txt3008.TabIndex = 234
        Me.txt3008.Tag = "Дата закінчення здійснення діяльності протягом року"
        Me.txt3008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3007
        '
        Me.txt3007.Enabled = False
        Me.txt3007.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3007.Location = New System.Drawing.Point(425, 212)
        Me.txt3007.Name = "txt3007"
        Me.txt3007.Size = New System.Drawing.Size(90, 23)
        Me.txt3007.TabIndex = 231
        Me.txt3007.Tag = "Дата початку здійснення діяльності протягом року"
        Me.txt3007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3002
        '
        Me.txt3002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3002.Location = New System.Drawing.Point(545, 83)
        Me.txt3002.Name = "txt3002"
        Me.txt3002.Size = New System.Drawing.Size(90, 23)
        Me.txt3002.TabIndex = 241
        Me.txt3002.Tag = "Дата припинення діяльності"
        Me.txt3002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3010
        '
        Me.txt3010.Enabled = False
        Me.txt3010.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3010.Location = New System.Drawing.Point(545, 260)
        Me.txt3010.Name = "txt3010"
        Me.txt3010.Size = New System.Drawing.Size(90, 23)
        Me.txt3010.TabIndex = 239
        Me.txt3010.Tag = "Дата закінчення страхування як член СФГ протягом року"
        Me.txt3010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3009
        '
        Me.txt3009.Enabled = False
        Me.txt3009.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3009.Location = New System.Drawing.Point(425, 260)
        Me.txt3009.Name = "txt3009"
        Me.txt3009.Size = New System.Drawing.Size(90, 23)
        Me.txt3009.TabIndex = 236
        Me.txt3009.Tag = "Дата початку страхування як член СФГ протягом року"
        Me.txt3009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(520, 262)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 17)
        Me.Label42.TabIndex = 238
        Me.Label42.Text = "по"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(405, 262)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(17, 17)
        Me.Label43.TabIndex = 237
        Me.Label43.Text = "з"
        '
        'ch04
        '
        Me.ch04.AutoSize = True
        Me.ch04.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch04.Location = New System.Drawing.Point(408, 240)
        Me.ch04.Name = "ch04"
        Me.ch04.Size = New System.Drawing.Size(219, 21)
        Me.ch04.TabIndex = 235
        Me.ch04.Text = "Член фермерського госп.:"
        Me.ch04.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(520, 215)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(26, 17)
        Me.Label44.TabIndex = 233
        Me.Label44.Text = "по"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(405, 215)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 17)
        Me.Label45.TabIndex = 232
        Me.Label45.Text = "з"
        '
        'ch03
        '
        Me.ch03.AutoSize = True
        Me.ch03.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch03.Location = New System.Drawing.Point(408, 193)
        Me.ch03.Name = "ch03"
        Me.ch03.Size = New System.Drawing.Size(195, 21)
        Me.ch03.TabIndex = 230
        Me.ch03.Text = "Незалежна діяльність:"
        Me.ch03.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(520, 138)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 17)
        Me.Label46.TabIndex = 228
        Me.Label46.Text = "по"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(405, 138)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 17)
        Me.Label47.TabIndex = 227
        Me.Label47.Text = "з"
        '
        'ch02
        '
        Me.ch02.AutoSize = True
        Me.ch02.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch02.Location = New System.Drawing.Point(408, 116)
        Me.ch02.Name = "ch02"
        Me.ch02.Size = New System.Drawing.Size(211, 21)
        Me.ch02.TabIndex = 225
        Me.ch02.Text = "ФОП (загальна система):"
        Me.ch02.UseVisualStyleBackColor = True
        '
        'txt2913
        '
        Me.txt2913.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2913.Location = New System.Drawing.Point(320, 267)
        Me.txt2913.Name = "txt2913"
        Me.txt2913.ReadOnly = True
        Me.txt2913.Size = New System.Drawing.Size(75, 23)
        Me.txt2913.TabIndex = 214
        Me.txt2913.Tag = "Сума доходу за рік"
        Me.txt2913.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2912
        '
        Me.txt2912.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2912.Location = New System.Drawing.Point(320, 247)
        Me.txt2912.Name = "txt2912"
        Me.txt2912.Size = New System.Drawing.Size(75, 23)
        Me.txt2912.TabIndex = 212
        Me.txt2912.Tag = "Сума доходу за рік"
        Me.txt2912.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2911
        '
        Me.txt2911.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2911.Location = New System.Drawing.Point(320, 227)
        Me.txt2911.Name = "txt2911"
        Me.txt2911.Size = New System.Drawing.Size(75, 23)
        Me.txt2911.TabIndex = 213
        Me.txt2911.Tag = "Сума доходу за рік"
        Me.txt2911.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2910
        '
        Me.txt2910.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2910.Location = New System.Drawing.Point(320, 207)
        Me.txt2910.Name = "txt2910"
        Me.txt2910.Size = New System.Drawing.Size(75, 23)
        Me.txt2910.TabIndex = 224
        Me.txt2910.Tag = "Сума доходу за рік"
        Me.txt2910.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2909
        '
        Me.txt2909.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2909.Location = New System.Drawing.Point(320, 187)
        Me.txt2909.Name = "txt2909"
        Me.txt2909.Size = New System.Drawing.Size(75, 23)
        Me.txt2909.TabIndex = 223
        Me.txt2909.Tag = "Сума доходу за рік"
        Me.txt2909.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2908
        '
        Me.txt2908.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2908.Location = New System.Drawing.Point(320, 167)
        Me.txt2908.Name = "txt2908"
        Me.txt2908.Size = New System.Drawing.Size(75, 23)
        Me.txt2908.TabIndex = 215
        Me.txt2908.Tag = "Сума доходу за рік"
        Me.txt2908.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2907
        '
        Me.txt2907.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2907.Location = New System.Drawing.Point(320, 147)
        Me.txt2907.Name = "txt2907"
        Me.txt2907.Size = New System.Drawing.Size(75, 23)
        Me.txt2907.TabIndex = 216
        Me.txt2907.Tag = "Сума доходу за рік"
        Me.txt2907.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2906
        '
        Me.txt2906.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2906.Location = New System.Drawing.Point(320, 127)
        Me.txt2906.Name = "txt2906"
        Me.txt2906.Size = New System.Drawing.Size(75, 23)
        Me.txt2906.TabIndex = 217
        Me.txt2906.Tag = "Сума доходу за рік"
        Me.txt2906.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2905
        '
        Me.txt2905.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2905.Location = New System.Drawing.Point(320, 107)
        Me.txt2905.Name = "txt2905"
        Me.txt2905.Size = New System.Drawing.Size(75, 23)
        Me.txt2905.TabIndex = 218
        Me.txt2905.Tag = "Сума доходу за рік"
        Me.txt2905.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2904
        '
        Me.txt2904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2904.Location = New System.Drawing.Point(320, 87)
        Me.txt2904.Name = "txt2904"
        Me.txt2904.Size = New System.Drawing.Size(75, 23)
        Me.txt2904.TabIndex = 219
        Me.txt2904.Tag = "Сума доходу за рік"
        Me.txt2904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2903
        '
        Me.txt2903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2903.Location = New System.Drawing.Point(320, 67)
        Me.txt2903.Name = "txt2903"
        Me.txt2903.Size = New System.Drawing.Size(75, 23)
        Me.txt2903.TabIndex = 220
        Me.txt2903.Tag = "Сума доходу за рік"
        Me.txt2903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2902
        '
        Me.txt2902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2902.Location = New System.Drawing.Point(320, 47)
        Me.txt2902.Name = "txt2902"
        Me.txt2902.Size = New System.Drawing.Size(75, 23)
        Me.txt2902.TabIndex = 221
        Me.txt2902.Tag = "Сума доходу за рік"
        Me.txt2902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2901
        '
        Me.txt2901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2901.Location = New System.Drawing.Point(320, 27)
        Me.txt2901.Name = "txt2901"
        Me.txt2901.Size = New System.Drawing.Size(75, 23)
        Me.txt2901.TabIndex = 222
        Me.txt2901.Tag = "Сума доходу за рік"
        Me.txt2901.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2813
        '
        Me.txt2813.Enabled = False
        Me.txt2813.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2813.Location = New System.Drawing.Point(270, 267)
        Me.txt2813.Name = "txt2813"
        Me.txt2813.ReadOnly = True
        Me.txt2813.Size = New System.Drawing.Size(50, 23)
        Me.txt2813.TabIndex = 201
        Me.txt2813.Tag = "Сума доходу за рік"
        Me.txt2813.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2812
        '
        Me.txt2812.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2812.Location = New System.Drawing.Point(270, 247)
        Me.txt2812.Name = "txt2812"
        Me.txt2812.Size = New System.Drawing.Size(50, 23)
        Me.txt2812.TabIndex = 199
        Me.txt2812.Tag = "Сума доходу за рік"
        Me.txt2812.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2811
        '
        Me.txt2811.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2811.Location = New System.Drawing.Point(270, 227)
        Me.txt2811.Name = "txt2811"
        Me.txt2811.Size = New System.Drawing.Size(50, 23)
        Me.txt2811.TabIndex = 200
        Me.txt2811.Tag = "Сума доходу за рік"
        Me.txt2811.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2810
        '
        Me.txt2810.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2810.Location = New System.Drawing.Point(270, 207)
        Me.txt2810.Name = "txt2810"
        Me.txt2810.Size = New System.Drawing.Size(50, 23)
        Me.txt2810.TabIndex = 211
        Me.txt2810.Tag = "Сума доходу за рік"
        Me.txt2810.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2809
        '
        Me.txt2809.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2809.Location = New System.Drawing.Point(270, 187)
        Me.txt2809.Name = "txt2809"
        Me.txt2809.Size = New System.Drawing.Size(50, 23)
        Me.txt2809.TabIndex = 210
        Me.txt2809.Tag = "Сума доходу за рік"
        Me.txt2809.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2808
        '
        Me.txt2808.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2808.Location = New System.Drawing.Point(270, 167)
        Me.txt2808.Name = "txt2808"
        Me.txt2808.Size = New System.Drawing.Size(50, 23)
        Me.txt2808.TabIndex = 202
        Me.txt2808.Tag = "Сума доходу за рік"
        Me.txt2808.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2807
        '
        Me.txt2807.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2807.Location = New System.Drawing.Point(270, 147)
        Me.txt2807.Name = "txt2807"
        Me.txt2807.Size = New System.Drawing.Size(50, 23)
        Me.txt2807.TabIndex = 203
        Me.txt2807.Tag = "Сума доходу за рік"
        Me.txt2807.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2806
        '
        Me.txt2806.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2806.Location = New System.Drawing.Point(270, 127)
        Me.txt2806.Name = "txt2806"
        Me.txt2806.Size = New System.Drawing.Size(50, 23)
        Me.txt2806.TabIndex = 204
        Me.txt2806.Tag = "Сума доходу за рік"
        Me.txt2806.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2805
        '
        Me.txt2805.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2805.Location = New System.Drawing.Point(270, 107)
        Me.txt2805.Name = "txt2805"
        Me.txt2805.Size = New System.Drawing.Size(50, 23)
        Me.txt2805.TabIndex = 205
        Me.txt2805.Tag = "Сума доходу за рік"
        Me.txt2805.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2804
        '
        Me.txt2804.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2804.Location = New System.Drawing.Point(270, 87)
        Me.txt2804.Name = "txt2804"
        Me.txt2804.Size = New System.Drawing.Size(50, 23)
        Me.txt2804.TabIndex = 206
        Me.txt2804.Tag = "Сума доходу за рік"
        Me.txt2804.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2803
        '
        Me.txt2803.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2803.Location = New System.Drawing.Point(270, 67)
        Me.txt2803.Name = "txt2803"
        Me.txt2803.Size = New System.Drawing.Size(50, 23)
        Me.txt2803.TabIndex = 207
        Me.txt2803.Tag = "Сума доходу за рік"
        Me.txt2803.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2802
        '
        Me.txt2802.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2802.Location = New System.Drawing.Point(270, 47)
        Me.txt2802.Name = "txt2802"
        Me.txt2802.Size = New System.Drawing.Size(50, 23)
        Me.txt2802.TabIndex = 208
        Me.txt2802.Tag = "Сума доходу за рік"
        Me.txt2802.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2801
        '
        Me.txt2801.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2801.Location = New System.Drawing.Point(270, 27)
        Me.txt2801.Name = "txt2801"
        Me.txt2801.Size = New System.Drawing.Size(50, 23)
        Me.txt2801.TabIndex = 209
        Me.txt2801.Tag = "Сума доходу за рік"
        Me.txt2801.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2713
        '
        Me.txt2713.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2713.Location = New System.Drawing.Point(195, 267)
        Me.txt2713.Name = "txt2713"
        Me.txt2713.ReadOnly = True
        Me.txt2713.Size = New System.Drawing.Size(75, 23)
        Me.txt2713.TabIndex = 188
        Me.txt2713.Tag = "Сума доходу за рік"
        Me.txt2713.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2712
        '
        Me.txt2712.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2712.Location = New System.Drawing.Point(195, 247)
        Me.txt2712.Name = "txt2712"
        Me.txt2712.Size = New System.Drawing.Size(75, 23)
        Me.txt2712.TabIndex = 186
        Me.txt2712.Tag = "Сума доходу за рік"
        Me.txt2712.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2711
        '
        Me.txt2711.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2711.Location = New System.Drawing.Point(195, 227)
        Me.txt2711.Name = "txt2711"
        Me.txt2711.Size = New System.Drawing.Size(75, 23)
        Me.txt2711.TabIndex = 187
        Me.txt2711.Tag = "Сума доходу за рік"
        Me.txt2711.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2710
        '
        Me.txt2710.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2710.Location = New System.Drawing.Point(195, 207)
        Me.txt2710.Name = "txt2710"
        Me.txt2710.Size = New System.Drawing.Size(75, 23)
        Me.txt2710.TabIndex = 198
        Me.txt2710.Tag = "Сума доходу за рік"
        Me.txt2710.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2709
        '
        Me.txt2709.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2709.Location = New System.Drawing.Point(195, 187)
        Me.txt2709.Name = "txt2709"
        Me.txt2709.Size = New System.Drawing.Size(75, 23)
        Me.txt2709.TabIndex = 197
        Me.txt2709.Tag = "Сума доходу за рік"
        Me.txt2709.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2708
        '
        Me.txt2708.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2708.Location = New System.Drawing.Point(195, 167)
        Me.txt2708.Name = "txt2708"
        Me.txt2708.Size = New System.Drawing.Size(75, 23)
        Me.txt2708.TabIndex = 189
        Me.txt2708.Tag = "Сума доходу за рік"
        Me.txt2708.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2707
        '
        Me.txt2707.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2707.Location = New System.Drawing.Point(195, 147)
        Me.txt2707.Name = "txt2707"
        Me.txt2707.Size = New System.Drawing.Size(75, 23)
        Me.txt2707.TabIndex = 190
        Me.txt2707.Tag = "Сума доходу за рік"
        Me.txt2707.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2706
        '
        Me.txt2706.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2706.Location = New System.Drawing.Point(195, 127)
        Me.txt2706.Name = "txt2706"
        Me.txt2706.Size = New System.Drawing.Size(75, 23)
        Me.txt2706.TabIndex = 191
        Me.txt2706.Tag = "Сума доходу за рік"
        Me.txt2706.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2705
        '
        Me.txt2705.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2705.Location = New System.Drawing.Point(195, 107)
        Me.txt2705.Name = "txt2705"
        Me.txt2705.Size = New System.Drawing.Size(75, 23)
        Me.txt2705.TabIndex = 192
        Me.txt2705.Tag = "Сума доходу за рік"
        Me.txt2705.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2704
        '
        Me.txt2704.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2704.Location = New System.Drawing.Point(195, 87)
        Me.txt2704.Name = "txt2704"
        Me.txt2704.Size = New System.Drawing.Size(75, 23)
        Me.txt2704.TabIndex = 193
        Me.txt2704.Tag = "Сума доходу за рік"
        Me.txt2704.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2703
        '
        Me.txt2703.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2703.Location = New System.Drawing.Point(195, 67)
        Me.txt2703.Name = "txt2703"
        Me.txt2703.Size = New System.Drawing.Size(75, 23)
        Me.txt2703.TabIndex = 194
        Me.txt2703.Tag = "Сума доходу за рік"
        Me.txt2703.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2702
        '
        Me.txt2702.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2702.Location = New System.Drawing.Point(195, 47)
        Me.txt2702.Name = "txt2702"
        Me.txt2702.Size = New System.Drawing.Size(75, 23)
        Me.txt2702.TabIndex = 195
        Me.txt2702.Tag = "Сума доходу за рік"
        Me.txt2702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2701
        '
        Me.txt2701.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2701.Location = New System.Drawing.Point(195, 27)
        Me.txt2701.Name = "txt2701"
        Me.txt2701.Size = New System.Drawing.Size(75, 23)
        Me.txt2701.TabIndex = 196
        Me.txt2701.Tag = "Сума доходу за рік"
        Me.txt2701.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2613
        '
        Me.txt2613.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2613.Location = New System.Drawing.Point(110, 267)
        Me.txt2613.Name = "txt2613"
        Me.txt2613.ReadOnly = True
        Me.txt2613.Size = New System.Drawing.Size(85, 23)
        Me.txt2613.TabIndex = 175
        Me.txt2613.Tag = "Сума доходу за рік"
        Me.txt2613.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2612
        '
        Me.txt2612.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2612.Location = New System.Drawing.Point(110, 247)
        Me.txt2612.Name = "txt2612"
        Me.txt2612.Size = New System.Drawing.Size(85, 23)
        Me.txt2612.TabIndex = 173
        Me.txt2612.Tag = "Сума доходу за рік"
        Me.txt2612.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2611
        '
        Me.txt2611.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2611.Location = New System.Drawing.Point(110, 227)
        Me.txt2611.Name = "txt2611"
        Me.txt2611.Size = New System.Drawing.Size(85, 23)
        Me.txt2611.TabIndex = 174
        Me.txt2611.Tag = "Сума доходу за рік"
        Me.txt2611.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2610
        '
        Me.txt2610.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2610.Location = New System.Drawing.Point(110, 207)
        Me.txt2610.Name = "txt2610"
        Me.txt2610.Size = New System.Drawing.Size(85, 23)
        Me.txt2610.TabIndex = 185
        Me.txt2610.Tag = "Сума доходу за рік"
        Me.txt2610.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2609
        '
        Me.txt2609.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2609.Location = New System.Drawing.Point(110, 187)
        Me.txt2609.Name = "txt2609"
        Me.txt2609.Size = New System.Drawing.Size(85, 23)
        Me.txt2609.TabIndex = 184
        Me.txt2609.Tag = "Сума доходу за рік"
        Me.txt2609.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2608
        '
        Me.txt2608.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2608.Location = New System.Drawing.Point(110, 167)
        Me.txt2608.Name = "txt2608"
        Me.txt2608.Size = New System.Drawing.Size(85, 23)
        Me.txt2608.TabIndex = 176
        Me.txt2608.Tag = "Сума доходу за рік"
        Me.txt2608.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2607
        '
        Me.txt2607.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2607.Location = New System.Drawing.Point(110, 147)
        Me.txt2607.Name = "txt2607"
        Me.txt2607.Size = New System.Drawing.Size(85, 23)
        Me.txt2607.TabIndex = 177
        Me.txt2607.Tag = "Сума доходу за рік"
        Me.txt2607.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2606
        '
        Me.txt2606.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2606.Location = New System.Drawing.Point(110, 127)
        Me.txt2606.Name = "txt2606"
        Me.txt2606.Size = New System.Drawing.Size(85, 23)
        Me.txt2606.TabIndex = 178
        Me.txt2606.Tag = "Сума доходу за рік"
        Me.txt2606.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2605
        '
        Me.txt2605.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2605.Location = New System.Drawing.Point(110, 107)
        Me.txt2605.Name = "txt2605"
        Me.txt2605.Size = New System.Drawing.Size(85, 23)
        Me.txt2605.TabIndex = 179
        Me.txt2605.Tag = "Сума доходу за рік"
        Me.txt2605.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2604
        '
        Me.txt2604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2604.Location = New System.Drawing.Point(110, 87)
        Me.txt2604.Name = "txt2604"
        Me.txt2604.Size = New System.Drawing.Size(85, 23)
        Me.txt2604.TabIndex = 180
        Me.txt2604.Tag = "Сума доходу за рік"
        Me.txt2604.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2603
        '
        Me.txt2603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2603.Location = New System.Drawing.Point(110, 67)
        Me.txt2603.Name = "txt2603"
        Me.txt2603.Size = New System.Drawing.Size(85, 23)
        Me.txt2603.TabIndex = 181
        Me.txt2603.Tag = "Сума доходу за рік"
        Me.txt2603.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2602
        '
        Me.txt2602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2602.Location = New System.Drawing.Point(110, 47)
        Me.txt2602.Name = "txt2602"
        Me.txt2602.Size = New System.Drawing.Size(85, 23)
        Me.txt2602.TabIndex = 182
        Me.txt2602.Tag = "Сума доходу за рік"
        Me.txt2602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2601
        '
        Me.txt2601.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2601.Location = New System.Drawing.Point(110, 27)
        Me.txt2601.Name = "txt2601"
        Me.txt2601.Size = New System.Drawing.Size(85, 23)
        Me.txt2601.TabIndex = 183
        Me.txt2601.Tag = "Сума доходу за рік"
        Me.txt2601.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2513
        '
        Me.txt2513.Enabled = False
        Me.txt2513.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2513.Location = New System.Drawing.Point(80, 267)
        Me.txt2513.Name = "txt2513"
        Me.txt2513.ReadOnly = True
        Me.txt2513.Size = New System.Drawing.Size(30, 23)
        Me.txt2513.TabIndex = 149
        Me.txt2513.Tag = "Сума доходу за рік"
        Me.txt2513.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(6, 270)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 17)
        Me.Label39.TabIndex = 172
        Me.Label39.Text = "ВСЬОГО"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(6, 250)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 17)
        Me.Label38.TabIndex = 171
        Me.Label38.Text = "грудень"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(6, 230)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 17)
        Me.Label37.TabIndex = 170
        Me.Label37.Text = "листопад"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(5, 210)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 17)
        Me.Label24.TabIndex = 169
        Me.Label24.Text = "жовтень"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(5, 190)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 17)
        Me.Label25.TabIndex = 168
        Me.Label25.Text = "вересень"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(5, 170)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 17)
        Me.Label26.TabIndex = 167
        Me.Label26.Text = "серпень"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(5, 150)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 17)
        Me.Label27.TabIndex = 166
        Me.Label27.Text = "липень"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(5, 130)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 17)
        Me.Label28.TabIndex = 165
        Me.Label28.Text = "червень"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(5, 110)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 17)
        Me.Label29.TabIndex = 164
        Me.Label29.Text = "травень"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(5, 90)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 17)
        Me.Label30.TabIndex = 163
        Me.Label30.Text = "квітень"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(5, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 17)
        Me.Label31.TabIndex = 162
        Me.Label31.Text = "березень"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(5, 50)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 17)
        Me.Label32.TabIndex = 161
        Me.Label32.Text = "лютий"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(5, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 17)
        Me.Label33.TabIndex = 160
        Me.Label33.Text = "січень"
        '
        'txt2512
        '
        Me.txt2512.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2512.Location = New System.Drawing.Point(80, 247)
        Me.txt2512.Name = "txt2512"
        Me.txt2512.Size = New System.Drawing.Size(30, 23)
        Me.txt2512.TabIndex = 116
        Me.txt2512.Tag = "Категорія застрахованої особи"
        Me.txt2512.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2511
        '
        Me.txt2511.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2511.Location = New System.Drawing.Point(80, 227)
        Me.txt2511.Name = "txt2511"
        Me.txt2511.Size = New System.Drawing.Size(30, 23)
        Me.txt2511.TabIndex = 134
        Me.txt2511.Tag = "Категорія застрахованої особи"
        Me.txt2511.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2510
        '
        Me.txt2510.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2510.Location = New System.Drawing.Point(80, 207)
        Me.txt2510.Name = "txt2510"
        Me.txt2510.Size = New System.Drawing.Size(30, 23)
        Me.txt2510.TabIndex = 159
        Me.txt2510.Tag = "Категорія застрахованої особи"
        Me.txt2510.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2509
        '
        Me.txt2509.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2509.Location = New System.Drawing.Point(80, 187)
        Me.txt2509.Name = "txt2509"
        Me.txt2509.Size = New System.Drawing.Size(30, 23)
        Me.txt2509.TabIndex = 158
        Me.txt2509.Tag = "Категорія застрахованої особи"
        Me.txt2509.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2508
        '
        Me.txt2508.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2508.Location = New System.Drawing.Point(80, 167)
        Me.txt2508.Name = "txt2508"
        Me.txt2508.Size = New System.Drawing.Size(30, 23)
        Me.txt2508.TabIndex = 150
        Me.txt2508.Tag = "Категорія застрахованої особи"
        Me.txt2508.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2507
        '
        Me.txt2507.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2507.Location = New System.Drawing.Point(80, 147)
        Me.txt2507.Name = "txt2507"
        Me.txt2507.Size = New System.Drawing.Size(30, 23)
        Me.txt2507.TabIndex = 151
        Me.txt2507.Tag = "Категорія застрахованої особи"
        Me.txt2507.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2506
        '
        Me.txt2506.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2506.Location = New System.Drawing.Point(80, 127)
        Me.txt2506.Name = "txt2506"
        Me.txt2506.Size = New System.Drawing.Size(30, 23)
        Me.txt2506.TabIndex = 152
        Me.txt2506.Tag = "Категорія застрахованої особи"
        Me.txt2506.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2505
        '
        Me.txt2505.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2505.Location = New System.Drawing.Point(80, 107)
        Me.txt2505.Name = "txt2505"
        Me.txt2505.Size = New System.Drawing.Size(30, 23)
        Me.txt2505.TabIndex = 153
        Me.txt2505.Tag = "Категорія застрахованої особи"
        Me.txt2505.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2504
        '
        Me.txt2504.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2504.Location = New System.Drawing.Point(80, 87)
        Me.txt2504.Name = "txt2504"
        Me.txt2504.Size = New System.Drawing.Size(30, 23)
        Me.txt2504.TabIndex = 154
        Me.txt2504.Tag = "Категорія застрахованої особи"
        Me.txt2504.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2503
        '
        Me.txt2503.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2503.Location = New System.Drawing.Point(80, 67)
        Me.txt2503.Name = "txt2503"
        Me.txt2503.Size = New System.Drawing.Size(30, 23)
        Me.txt2503.TabIndex = 155
        Me.txt2503.Tag = "Категорія застрахованої особи"
        Me.txt2503.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2502
        '
        Me.txt2502.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2502.Location = New System.Drawing.Point(80, 47)
        Me.txt2502.Name = "txt2502"
        Me.txt2502.Size = New System.Drawing.Size(30, 23)
        Me.txt2502.TabIndex = 156
        Me.txt2502.Tag = "Категорія застрахованої особи"
        Me.txt2502.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2501
        '
        Me.txt2501.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2501.Location = New System.Drawing.Point(80, 27)
        Me.txt2501.Name = "txt2501"
        Me.txt2501.Size = New System.Drawing.Size(30, 23)
        Me.txt2501.TabIndex = 157
        Me.txt2501.Tag = "Категорія застрахованої особи"
        Me.txt2501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(403, 85)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(143, 17)
        Me.Label48.TabIndex = 246
        Me.Label48.Text = "Дата припинення"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(320, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(75, 20)
        Me.TextBox1.TabIndex = 251
        Me.TextBox1.Tag = "Сума доходу за рік"
        Me.TextBox1.Text = "ЄСВ"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(270, 10)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(50, 20)
        Me.TextBox2.TabIndex = 250
        Me.TextBox2.Tag = "Ставка ЄСВ"
        Me.TextBox2.Text = "ставка"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(195, 10)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(75, 20)
        Me.TextBox3.TabIndex = 249
        Me.TextBox3.Tag = "База нарахування ЄСВ"
        Me.TextBox3.Text = "база"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(110, 10)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(85, 20)
        Me.TextBox6.TabIndex = 248
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "дохід"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(80, 10)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(30, 20)
        Me.TextBox7.TabIndex = 247
        Me.TextBox7.Tag = "Категорія ЗО"
        Me.TextBox7.Text = "кат"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(14, 346)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(377, 17)
        Me.Label35.TabIndex = 121
        Me.Label35.Text = "Додаткова інформація (Ф2, Ф3, ЄСВ, МПЗ)=>"
        '
        'sESV
        '
        Me.sESV.BackColor = System.Drawing.SystemColors.Control
        Me.sESV.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sESV.ForeColor = System.Drawing.Color.Brown
        Me.sESV.Location = New System.Drawing.Point(531, 314)
        Me.sESV.Name = "sESV"
        Me.sESV.ReadOnly = True
        Me.sESV.Size = New System.Drawing.Size(115, 26)
        Me.sESV.TabIndex = 123
        Me.sESV.Tag = "Військовий збір до сплати за рік"
        Me.sESV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(490, 318)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 17)
        Me.Label36.TabIndex = 122
        Me.Label36.Text = "ЄСВ:"
        '
        'Gr6
        '
        Me.Gr6.Controls.Add(Me.txt5303)
        Me.Gr6.Controls.Add(Me.txt5203)
        Me.Gr6.Controls.Add(Me.txt5103)
        Me.Gr6.Controls.Add(Me.txt5003)
        Me.Gr6.Controls.Add(Me.txt4903)
        Me.Gr6.Controls.Add(Me.txt4803)
        Me.Gr6.Controls.Add(Me.txt4703)
        Me.Gr6.Controls.Add(Me.txt4603)
        Me.Gr6.Controls.Add(Me.txt4503)
        Me.Gr6.Controls.Add(Me.txt4403)
        Me.Gr6.Controls.Add(Me.txt4303)
        Me.Gr6.Controls.Add(Me.txt5306)
        Me.Gr6.Controls.Add(Me.txt5305)
        Me.Gr6.Controls.Add(Me.txt5304)
        Me.Gr6.Controls.Add(Me.txt5302)
        Me.Gr6.Controls.Add(Me.txt5301)
        Me.Gr6.Controls.Add(Me.txt5206)
        Me.Gr6.Controls.Add(Me.txt5106)
        Me.Gr6.Controls.Add(Me.txt5006)
        Me.Gr6.Controls.Add(Me.txt4906)
        Me.Gr6.Controls.Add(Me.txt4806)
        Me.Gr6.Controls.Add(Me.txt4706)
        Me.Gr6.Controls.Add(Me.txt4606)
        Me.Gr6.Controls.Add(Me.txt4506)
        Me.Gr6.Controls.Add(Me.txt4406)
        Me.Gr6.Controls.Add(Me.txt4306)
        Me.Gr6.Controls.Add(Me.txt4206)
        Me.Gr6.Controls.Add(Me.txt5205)
        Me.Gr6.Controls.Add(Me.txt5105)
        Me.Gr6.Controls.Add(Me.txt5005)
        Me.Gr6.Controls.Add(Me.txt4905)
        Me.Gr6.Controls.Add(Me.txt4805)
        Me.Gr6.Controls.Add(Me.txt4705)
        Me.Gr6.Controls.Add(Me.txt4605)
        Me.Gr6.Controls.Add(Me.txt4505)
        Me.Gr6.Controls.Add(Me.txt4405)
        Me.Gr6.Controls.Add(Me.txt4305)
        Me.Gr6.Controls.Add(Me.txt4205)
        Me.Gr6.Controls.Add(Me.txt5204)
        Me.Gr6.Controls.Add(Me.txt5104)
        Me.Gr6.Controls.Add(Me.txt5004)
        Me.Gr6.Controls.Add(Me.txt4904)
        Me.Gr6.Controls.Add(Me.txt4804)
        Me.Gr6.Controls.Add(Me.txt4704)
        Me.Gr6.Controls.Add(Me.txt4604)
        Me.Gr6.Controls.Add(Me.txt4504)
        Me.Gr6.Controls.Add(Me.txt4404)
        Me.Gr6.Controls.Add(Me.txt4304)
        Me.Gr6.Controls.Add(Me.txt5202)
        Me.Gr6.Controls.Add(Me.txt5102)
        Me.Gr6.Controls.Add(Me.txt5002)
        Me.Gr6.Controls.Add(Me.txt4902)
        Me.Gr6.Controls.Add(Me.txt4802)
        Me.Gr6.Controls.Add(Me.txt4702)
        Me.Gr6.Controls.Add(Me.txt4602)
        Me.Gr6.Controls.Add(Me.txt4502)
        Me.Gr6.Controls.Add(Me.txt4402)
        Me.Gr6.Controls.Add(Me.txt4302)
        Me.Gr6.Controls.Add(Me.txt5201)
        Me.Gr6.Controls.Add(Me.txt5101)
        Me.Gr6.Controls.Add(Me.txt5001)
        Me.Gr6.Controls.Add(Me.txt4901)
        Me.Gr6.Controls.Add(Me.txt4801)
        Me.Gr6.Controls.Add(Me.txt4701)
    End Sub

End Class
