Partial Class F0100213
    Inherits System.Windows.Forms.Form

    'The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(629, 21)
        Me.TextBox14.TabIndex = 337
        Me.TextBox14.TabStop = False
        Me.TextBox14.Tag = "Назва об'кта"
        Me.TextBox14.Text = "Нерухоме майно (житловий будинок, квартира, гараж, магазин тощо)"
        '
        'TextBox275
        '
        Me.TextBox275.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox275.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox275.Location = New System.Drawing.Point(575, 55)
        Me.TextBox275.Multiline = True
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.ReadOnly = True
        Me.TextBox275.Size = New System.Drawing.Size(60, 18)
        Me.TextBox275.TabIndex = 334
        Me.TextBox275.Tag = ""
        Me.TextBox275.Text = "військ."
        Me.TextBox275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox274
        '
        Me.TextBox274.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox274.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox274.Location = New System.Drawing.Point(505, 55)
        Me.TextBox274.Multiline = True
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.ReadOnly = True
        Me.TextBox274.Size = New System.Drawing.Size(70, 18)
        Me.TextBox274.TabIndex = 333
        Me.TextBox274.Tag = ""
        Me.TextBox274.Text = "ПДФО"
        Me.TextBox274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox277
        '
        Me.TextBox277.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox277.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox277.Location = New System.Drawing.Point(505, 20)
        Me.TextBox277.Multiline = True
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.ReadOnly = True
        Me.TextBox277.Size = New System.Drawing.Size(130, 36)
        Me.TextBox277.TabIndex = 336
        Me.TextBox277.Tag = ""
        Me.TextBox277.Text = "Сплачено" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "до оформлення"
        Me.TextBox277.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox276
        '
        Me.TextBox276.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox276.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox276.Location = New System.Drawing.Point(375, 20)
        Me.TextBox276.Multiline = True
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.ReadOnly = True
        Me.TextBox276.Size = New System.Drawing.Size(130, 36)
        Me.TextBox276.TabIndex = 335
        Me.TextBox276.Tag = ""
        Me.TextBox276.Text = "Нараховано"
        Me.TextBox276.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox273
        '
        Me.TextBox273.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox273.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox273.Location = New System.Drawing.Point(445, 55)
        Me.TextBox273.Multiline = True
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.ReadOnly = True
        Me.TextBox273.Size = New System.Drawing.Size(60, 18)
        Me.TextBox273.TabIndex = 332
        Me.TextBox273.Tag = ""
        Me.TextBox273.Text = "військ."
        Me.TextBox273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox248.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox248.Location = New System.Drawing.Point(5, 20)
        Me.TextBox248.Multiline = True
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.ReadOnly = True
        Me.TextBox248.Size = New System.Drawing.Size(70, 53)
        Me.TextBox248.TabIndex = 247
        Me.TextBox248.TabStop = False
        Me.TextBox248.Tag = "Назва об'кта"
        Me.TextBox248.Text = "Назва" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "об'кта"
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4009
        '
        Me.txt4009.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4009.Location = New System.Drawing.Point(575, 267)
        Me.txt4009.Name = "txt4009"
        Me.txt4009.Size = New System.Drawing.Size(60, 23)
        Me.txt4009.TabIndex = 259
        Me.txt4009.Tag = "Сума доходу за рік"
        Me.txt4009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4008
        '
        Me.txt4008.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4008.Location = New System.Drawing.Point(505, 267)
        Me.txt4008.Name = "txt4008"
        Me.txt4008.Size = New System.Drawing.Size(70, 23)
        Me.txt4008.TabIndex = 258
        Me.txt4008.Tag = "Сума доходу за рік"
        Me.txt4008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4007
        '
        Me.txt4007.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4007.Location = New System.Drawing.Point(445, 267)
        Me.txt4007.Name = "txt4007"
        Me.txt4007.Size = New System.Drawing.Size(60, 23)
        Me.txt4007.TabIndex = 257
        Me.txt4007.Tag = "Сума доходу за рік"
        Me.txt4007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4006
        '
        Me.txt4006.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4006.Location = New System.Drawing.Point(375, 267)
        Me.txt4006.Name = "txt4006"
        Me.txt4006.Size = New System.Drawing.Size(70, 23)
        Me.txt4006.TabIndex = 256
        Me.txt4006.Tag = "Сума доходу за рік"
        Me.txt4006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4005
        '
        Me.txt4005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4005.Location = New System.Drawing.Point(295, 267)
        Me.txt4005.Name = "txt4005"
        Me.txt4005.Size = New System.Drawing.Size(80, 23)
        Me.txt4005.TabIndex = 212
        Me.txt4005.Tag = "Сума доходу за рік"
        Me.txt4005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4004
        '
        Me.txt4004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4004.Location = New System.Drawing.Point(215, 267)
        Me.txt4004.Name = "txt4004"
        Me.txt4004.Size = New System.Drawing.Size(80, 23)
        Me.txt4004.TabIndex = 199
        Me.txt4004.Tag = "Сума доходу за рік"
        Me.txt4004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4003
        '
        Me.txt4003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4003.Location = New System.Drawing.Point(185, 267)
        Me.txt4003.Name = "txt4003"
        Me.txt4003.Size = New System.Drawing.Size(30, 23)
        Me.txt4003.TabIndex = 186
        Me.txt4003.Tag = "Сума доходу за рік"
        Me.txt4003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4002
        '
        Me.txt4002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4002.Location = New System.Drawing.Point(75, 267)
        Me.txt4002.Name = "txt4002"
        Me.txt4002.Size = New System.Drawing.Size(110, 23)
        Me.txt4002.TabIndex = 173
        Me.txt4002.Tag = "Сума доходу за рік"
        Me.txt4002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3909
        '
        Me.txt3909.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3909.Location = New System.Drawing.Point(575, 245)
        Me.txt3909.Name = "txt3909"
        Me.txt3909.Size = New System.Drawing.Size(60, 23)
        Me.txt3909.TabIndex = 331
        Me.txt3909.Tag = "Сума доходу за рік"
        Me.txt3909.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3908
        '
        Me.txt3908.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3908.Location = New System.Drawing.Point(505, 245)
        Me.txt3908.Name = "txt3908"
        Me.txt3908.Size = New System.Drawing.Size(70, 23)
        Me.txt3908.TabIndex = 330
        Me.txt3908.Tag = "Сума доходу за рік"
        Me.txt3908.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3907
        '
        Me.txt3907.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3907.Location = New System.Drawing.Point(445, 245)
        Me.txt3907.Name = "txt3907"
        Me.txt3907.Size = New System.Drawing.Size(60, 23)
        Me.txt3907.TabIndex = 329
        Me.txt3907.Tag = "Сума доходу за рік"
        Me.txt3907.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3906
        '
        Me.txt3906.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3906.Location = New System.Drawing.Point(375, 245)
        Me.txt3906.Name = "txt3906"
        Me.txt3906.Size = New System.Drawing.Size(70, 23)
        Me.txt3906.TabIndex = 328
        Me.txt3906.Tag = "Сума доходу за рік"
        Me.txt3906.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3905
        '
        Me.txt3905.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3905.Location = New System.Drawing.Point(295, 245)
        Me.txt3905.Name = "txt3905"
        Me.txt3905.Size = New System.Drawing.Size(80, 23)
        Me.txt3905.TabIndex = 327
        Me.txt3905.Tag = "Сума доходу за рік"
        Me.txt3905.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3904
        '
        Me.txt3904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3904.Location = New System.Drawing.Point(215, 245)
        Me.txt3904.Name = "txt3904"
        Me.txt3904.Size = New System.Drawing.Size(80, 23)
        Me.txt3904.TabIndex = 326
        Me.txt3904.Tag = "Сума доходу за рік"
        Me.txt3904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3903
        '
        Me.txt3903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3903.Location = New System.Drawing.Point(185, 245)
        Me.txt3903.Name = "txt3903"
        Me.txt3903.Size = New System.Drawing.Size(30, 23)
        Me.txt3903.TabIndex = 325
        Me.txt3903.Tag = "Сума доходу за рік"
        Me.txt3903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3902
        '
        Me.txt3902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3902.Location = New System.Drawing.Point(75, 245)
        Me.txt3902.Name = "txt3902"
        Me.txt3902.Size = New System.Drawing.Size(110, 23)
        Me.txt3902.TabIndex = 324
        Me.txt3902.Tag = "Сума доходу за рік"
        Me.txt3902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3809
        '
        Me.txt3809.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3809.Location = New System.Drawing.Point(575, 223)
        Me.txt3809.Name = "txt3809"
        Me.txt3809.Size = New System.Drawing.Size(60, 23)
        Me.txt3809.TabIndex = 323
        Me.txt3809.Tag = "Сума доходу за рік"
        Me.txt3809.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3808
        '
        Me.txt3808.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3808.Location = New System.Drawing.Point(505, 223)
        Me.txt3808.Name = "txt3808"
        Me.txt3808.Size = New System.Drawing.Size(70, 23)
        Me.txt3808.TabIndex = 322
        Me.txt3808.Tag = "Сума доходу за рік"
        Me.txt3808.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3807
        '
        Me.txt3807.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3807.Location = New System.Drawing.Point(445, 223)
        Me.txt3807.Name = "txt3807"
        Me.txt3807.Size = New System.Drawing.Size(60, 23)
        Me.txt3807.TabIndex = 321
        Me.txt3807.Tag = "Сума доходу за рік"
        Me.txt3807.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3806
        '
        Me.txt3806.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3806.Location = New System.Drawing.Point(375, 223)
        Me.txt3806.Name = "txt3806"
        Me.txt3806.Size = New System.Drawing.Size(70, 23)
        Me.txt3806.TabIndex = 320
        Me.txt3806.Tag = "Сума доходу за рік"
        Me.txt3806.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3805
        '
        Me.txt3805.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3805.Location = New System.Drawing.Point(295, 223)
        Me.txt3805.Name = "txt3805"
        Me.txt3805.Size = New System.Drawing.Size(80, 23)
        Me.txt3805.TabIndex = 319
        Me.txt3805.Tag = "Сума доходу за рік"
        Me.txt3805.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3804
        '
        Me.txt3804.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3804.Location = New System.Drawing.Point(215, 223)
        Me.txt3804.Name = "txt3804"
        Me.txt3804.Size = New System.Drawing.Size(80, 23)
        Me.txt3804.TabIndex = 318
        Me.txt3804.Tag = "Сума доходу за рік"
        Me.txt3804.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3803
        '
        Me.txt3803.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3803.Location = New System.Drawing.Point(185, 223)
        Me.txt3803.Name = "txt3803"
        Me.txt3803.Size = New System.Drawing.Size(30, 23)
        Me.txt3803.TabIndex = 317
        Me.txt3803.Tag = "Сума доходу за рік"
        Me.txt3803.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3802
        '
        Me.txt3802.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3802.Location = New System.Drawing.Point(75, 223)
        Me.txt3802.Name = "txt3802"
        Me.txt3802.Size = New System.Drawing.Size(110, 23)
        Me.txt3802.TabIndex = 316
        Me.txt3802.Tag = "Сума доходу за рік"
        Me.txt3802.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3709
        '
        Me.txt3709.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3709.Location = New System.Drawing.Point(575, 201)
        Me.txt3709.Name = "txt3709"
        Me.txt3709.Size = New System.Drawing.Size(60, 23)
        Me.txt3709.TabIndex = 315
        Me.txt3709.Tag = "Сума доходу за рік"
        Me.txt3709.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3708
        '
        Me.txt3708.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3708.Location = New System.Drawing.Point(505, 201)
        Me.txt3708.Name = "txt3708"
        Me.txt3708.Size = New System.Drawing.Size(70, 23)
        Me.txt3708.TabIndex = 314
        Me.txt3708.Tag = "Сума доходу за рік"
        Me.txt3708.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3707
        '
        Me.txt3707.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3707.Location = New System.Drawing.Point(445, 201)
        Me.txt3707.Name = "txt3707"
        Me.txt3707.Size = New System.Drawing.Size(60, 23)
        Me.txt3707.TabIndex = 313
        Me.txt3707.Tag = "Сума доходу за рік"
        Me.txt3707.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3706
        '
        Me.txt3706.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3706.Location = New System.Drawing.Point(375, 201)
        Me.txt3706.Name = "txt3706"
        Me.txt3706.Size = New System.Drawing.Size(70, 23)
        Me.txt3706.TabIndex = 312
        Me.txt3706.Tag = "Сума доходу за рік"
        Me.txt3706.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3705
        '
        Me.txt3705.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3705.Location = New System.Drawing.Point(295, 201)
        Me.txt3705.Name = "txt3705"
        Me.txt3705.Size = New System.Drawing.Size(80, 23)
        Me.txt3705.TabIndex = 311
        Me.txt3705.Tag = "Сума доходу за рік"
        Me.txt3705.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3704
        '
        Me.txt3704.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3704.Location = New System.Drawing.Point(215, 201)
        Me.txt3704.Name = "txt3704"
        Me.txt3704.Size = New System.Drawing.Size(80, 23)
        Me.txt3704.TabIndex = 310
        Me.txt3704.Tag = "Сума доходу за рік"
        Me.txt3704.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3703
        '
        Me.txt3703.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3703.Location = New System.Drawing.Point(185, 201)
        Me.txt3703.Name = "txt3703"
        Me.txt3703.Size = New System.Drawing.Size(30, 23)
        Me.txt3703.TabIndex = 309
        Me.txt3703.Tag = "Сума доходу за рік"
        Me.txt3703.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3702
        '
        Me.txt3702.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3702.Location = New System.Drawing.Point(75, 201)
        Me.txt3702.Name = "txt3702"
        Me.txt3702.Size = New System.Drawing.Size(110, 23)
        Me.txt3702.TabIndex = 308
        Me.txt3702.Tag = "Сума доходу за рік"
        Me.txt3702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3609
        '
        Me.txt3609.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3609.Location = New System.Drawing.Point(575, 159)
        Me.txt3609.Name = "txt3609"
        Me.txt3609.Size = New System.Drawing.Size(60, 23)
        Me.txt3609.TabIndex = 307
        Me.txt3609.Tag = "Сума доходу за рік"
        Me.txt3609.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3608
        '
        Me.txt3608.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3608.Location = New System.Drawing.Point(505, 159)
        Me.txt3608.Name = "txt3608"
        Me.txt3608.Size = New System.Drawing.Size(70, 23)
        Me.txt3608.TabIndex = 306
        Me.txt3608.Tag = "Сума доходу за рік"
        Me.txt3608.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3607
        '
        Me.txt3607.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3607.Location = New System.Drawing.Point(445, 159)
        Me.txt3607.Name = "txt3607"
        Me.txt3607.Size = New System.Drawing.Size(60, 23)
        Me.txt3607.TabIndex = 305
        Me.txt3607.Tag = "Сума доходу за рік"
        Me.txt3607.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3606
        '
        Me.txt3606.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3606.Location = New System.Drawing.Point(375, 159)
        Me.txt3606.Name = "txt3606"
        Me.txt3606.Size = New System.Drawing.Size(70, 23)
        Me.txt3606.TabIndex = 304
        Me.txt3606.Tag = "Сума доходу за рік"
        Me.txt3606.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3605
        '
        Me.txt3605.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3605.Location = New System.Drawing.Point(295, 159)
        Me.txt3605.Name = "txt3605"
        Me.txt3605.Size = New System.Drawing.Size(80, 23)
        Me.txt3605.TabIndex = 303
        Me.txt3605.Tag = "Сума доходу за рік"
        Me.txt3605.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3604
        '
        Me.txt3604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3604.Location = New System.Drawing.Point(215, 159)
        Me.txt3604.Name = "txt3604"
        Me.txt3604.Size = New System.Drawing.Size(80, 23)
        Me.txt3604.TabIndex = 302
        Me.txt3604.Tag = "Сума доходу за рік"
        Me.txt3604.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3603
        '
        Me.txt3603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3603.Location = New System.Drawing.Point(185, 159)
        Me.txt3603.Name = "txt3603"
        Me.txt3603.Size = New System.Drawing.Size(30, 23)
        Me.txt3603.TabIndex = 301
        Me.txt3603.Tag = "Сума доходу за рік"
        Me.txt3603.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3602
        '
        Me.txt3602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3602.Location = New System.Drawing.Point(75, 159)
        Me.txt3602.Name = "txt3602"
        Me.txt3602.Size = New System.Drawing.Size(110, 23)
        Me.txt3602.TabIndex = 300
        Me.txt3602.Tag = "Сума доходу за рік"
        Me.txt3602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3509
        '
        Me.txt3509.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3509.Location = New System.Drawing.Point(575, 137)
        Me.txt3509.Name = "txt3509"
        Me.txt3509.Size = New System.Drawing.Size(60, 23)
        Me.txt3509.TabIndex = 299
        Me.txt3509.Tag = "Сума доходу за рік"
        Me.txt3509.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3508
        '
        Me.txt3508.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3508.Location = New System.Drawing.Point(505, 137)
        Me.txt3508.Name = "txt3508"
        Me.txt3508.Size = New System.Drawing.Size(70, 23)
        Me.txt3508.TabIndex = 298
        Me.txt3508.Tag = "Сума доходу за рік"
        Me.txt3508.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3507
        '
        Me.txt3507.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3507.Location = New System.Drawing.Point(445, 137)
        Me.txt3507.Name = "txt3507"
        Me.txt3507.Size = New System.Drawing.Size(60, 23)
        Me.txt3507.TabIndex = 297
        Me.txt3507.Tag = "Сума доходу за рік"
        Me.txt3507.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3506
        '
        Me.txt3506.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3506.Location = New System.Drawing.Point(375, 137)
        Me.txt3506.Name = "txt3506"
        Me.txt3506.Size = New System.Drawing.Size(70, 23)
        Me.txt3506.TabIndex = 296
        Me.txt3506.Tag = "Сума доходу за рік"
        Me.txt3506.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3505
        '
        Me.txt3505.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3505.Location = New System.Drawing.Point(295, 137)
        Me.txt3505.Name = "txt3505"
        Me.txt3505.Size = New System.Drawing.Size(80, 23)
        Me.txt3505.TabIndex = 295
        Me.txt3505.Tag = "Сума доходу за рік"
        Me.txt3505.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3504
        '
        Me.txt3504.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3504.Location = New System.Drawing.Point(215, 137)
        Me.txt3504.Name = "txt3504"
        Me.txt3504.Size = New System.Drawing.Size(80, 23)
        Me.txt3504.TabIndex = 294
        Me.txt3504.Tag = "Сума доходу за рік"
        Me.txt3504.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3503
        '
        Me.txt3503.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3503.Location = New System.Drawing.Point(185, 137)
        Me.txt3503.Name = "txt3503"
        Me.txt3503.Size = New System.Drawing.Size(30, 23)
        Me.txt3503.TabIndex = 293
        Me.txt3503.Tag = "Сума доходу за рік"
        Me.txt3503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3502
        '
        Me.txt3502.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3502.Location = New System.Drawing.Point(75, 137)
        Me.txt3502.Name = "txt3502"
        Me.txt3502.Size = New System.Drawing.Size(110, 23)
        Me.txt3502.TabIndex = 292
        Me.txt3502.Tag = "Сума доходу за рік"
        Me.txt3502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3409
        '
        Me.txt3409.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3409.Location = New System.Drawing.Point(575, 115)
        Me.txt3409.Name = "txt3409"
        Me.txt3409.Size = New System.Drawing.Size(60, 23)
        Me.txt3409.TabIndex = 291
        Me.txt3409.Tag = "Сума доходу за рік"
        Me.txt3409.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3408
        '
        Me.txt3408.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3408.Location = New System.Drawing.Point(505, 115)
        Me.txt3408.Name = "txt3408"
        Me.txt3408.Size = New System.Drawing.Size(70, 23)
        Me.txt3408.TabIndex = 290
        Me.txt3408.Tag = "Сума доходу за рік"
        Me.txt3408.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3407
        '
        Me.txt3407.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3407.Location = New System.Drawing.Point(445, 115)
        Me.txt3407.Name = "txt3407"
        Me.txt3407.Size = New System.Drawing.Size(60, 23)
        Me.txt3407.TabIndex = 289
        Me.txt3407.Tag = "Сума доходу за рік"
        Me.txt3407.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3406
        '
        Me.txt3406.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3406.Location = New System.Drawing.Point(375, 115)
        Me.txt3406.Name = "txt3406"
        Me.txt3406.Size = New System.Drawing.Size(70, 23)
        Me.txt3406.TabIndex = 288
        Me.txt3406.Tag = "Сума доходу за рік"
        Me.txt3406.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3405
        '
        Me.txt3405.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3405.Location = New System.Drawing.Point(295, 115)
        Me.txt3405.Name = "txt3405"
        Me.txt3405.Size = New System.Drawing.Size(80, 23)
        Me.txt3405.TabIndex = 287
        Me.txt3405.Tag = "Сума доходу за рік"
        Me.txt3405.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3404
        '
        Me.txt3404.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3404.Location = New System.Drawing.Point(215, 115)
        Me.txt3404.Name = "txt3404"
        Me.txt3404.Size = New System.Drawing.Size(80, 23)
        Me.txt3404.TabIndex = 286
        Me.txt3404.Tag = "Сума доходу за рік"
        Me.txt3404.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3403
        '
        Me.txt3403.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3403.Location = New System.Drawing.Point(185, 115)
        Me.txt3403.Name = "txt3403"
        Me.txt3403.Size = New System.Drawing.Size(30, 23)
        Me.txt3403.TabIndex = 285
        Me.txt3403.Tag = "Сума доходу за рік"
        Me.txt3403.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3402
        '
        Me.txt3402.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3402.Location = New System.Drawing.Point(75, 115)
        Me.txt3402.Name = "txt3402"
        Me.txt3402.Size = New System.Drawing.Size(110, 23)
        Me.txt3402.TabIndex = 284
        Me.txt3402.Tag = "Сума доходу за рік"
        Me.txt3402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3309
        '
        Me.txt3309.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3309.Location = New System.Drawing.Point(575, 93)
        Me.txt3309.Name = "txt3309"
        Me.txt3309.Size = New System.Drawing.Size(60, 23)
        Me.txt3309.TabIndex = 283
        Me.txt3309.Tag = "Сума доходу за рік"
        Me.txt3309.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3308
        '
        Me.txt3308.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3308.Location = New System.Drawing.Point(505, 93)
        Me.txt3308.Name = "txt3308"
        Me.txt3308.Size = New System.Drawing.Size(70, 23)
        Me.txt3308.TabIndex = 282
        Me.txt3308.Tag = "Сума доходу за рік"
        Me.txt3308.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3307
        '
        Me.txt3307.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3307.Location = New System.Drawing.Point(445, 93)
        Me.txt3307.Name = "txt3307"
        Me.txt3307.Size = New System.Drawing.Size(60, 23)
        Me.txt3307.TabIndex = 281
        Me.txt3307.Tag = "Сума доходу за рік"
        Me.txt3307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3306
        '
        Me.txt3306.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3306.Location = New System.Drawing.Point(375, 93)
        Me.txt3306.Name = "txt3306"
        Me.txt3306.Size = New System.Drawing.Size(70, 23)
        Me.txt3306.TabIndex = 280
        Me.txt3306.Tag = "Сума доходу за рік"
        Me.txt3306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3305
        '
        Me.txt3305.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3305.Location = New System.Drawing.Point(295, 93)
        Me.txt3305.Name = "txt3305"
        Me.txt3305.Size = New System.Drawing.Size(80, 23)
        Me.txt3305.TabIndex = 279
        Me.txt3305.Tag = "Сума доходу за рік"
        Me.txt3305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3304
        '
        Me.txt3304.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3304.Location = New System.Drawing.Point(215, 93)
        Me.txt3304.Name = "txt3304"
        Me.txt3304.Size = New System.Drawing.Size(80, 23)
        Me.txt3304.TabIndex = 278
        Me.txt3304.Tag = "Сума доходу за рік"
        Me.txt3304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3303
        '
        Me.txt3303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3303.Location = New System.Drawing.Point(185, 93)
        Me.txt3303.Name = "txt3303"
        Me.txt3303.Size = New System.Drawing.Size(30, 23)
        Me.txt3303.TabIndex = 277
        Me.txt3303.Tag = "Сума доходу за рік"
        Me.txt3303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3302
        '
        Me.txt3302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3302.Location = New System.Drawing.Point(75, 93)
        Me.txt3302.Name = "txt3302"
        Me.txt3302.Size = New System.Drawing.Size(110, 23)
        Me.txt3302.TabIndex = 276
        Me.txt3302.Tag = "Сума доходу за рік"
        Me.txt3302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox177.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox177.Location = New System.Drawing.Point(75, 20)
        Me.TextBox177.Multiline = True
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ReadOnly = True
        Me.TextBox177.Size = New System.Drawing.Size(110, 53)
        Me.TextBox177.TabIndex = 255
        Me.TextBox177.Tag = ""
        Me.TextBox177.Text = "Марка рухомого" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(адреса нерухо" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "мого) майна"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4001
        '
        Me.txt4001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4001.Location = New System.Drawing.Point(5, 267)
        Me.txt4001.Name = "txt4001"
        Me.txt4001.Size = New System.Drawing.Size(70, 23)
        Me.txt4001.TabIndex = 116
        Me.txt4001.Tag = "Категорія застрахованої особи"
        Me.txt4001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3901
        '
        Me.txt3901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3901.Location = New System.Drawing.Point(5, 245)
        Me.txt3901.Name = "txt3901"
        Me.txt3901.Size = New System.Drawing.Size(70, 23)
        Me.txt3901.TabIndex = 134
        Me.txt3901.Tag = "Категорія застрахованої особи"
        Me.txt3901.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3801
        '
        Me.txt3801.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3801.Location = New System.Drawing.Point(5, 223)
        Me.txt3801.Name = "txt3801"
        Me.txt3801.Size = New System.Drawing.Size(70, 23)
        Me.txt3801.TabIndex = 159
        Me.txt3801.Tag = "Категорія застрахованої особи"
        Me.txt3801.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3701
        '
        Me.txt3701.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3701.Location = New System.Drawing.Point(5, 201)
        Me.txt3701.Name = "txt3701"
        Me.txt3701.Size = New System.Drawing.Size(70, 23)
        Me.txt3701.TabIndex = 158
        Me.txt3701.Tag = "Категорія застрахованої особи"
        Me.txt3701.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3601
        '
        Me.txt3601.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3601.Location = New System.Drawing.Point(5, 159)
        Me.txt3601.Name = "txt3601"
        Me.txt3601.Size = New System.Drawing.Size(70, 23)
        Me.txt3601.TabIndex = 150
        Me.txt3601.Tag = "Категорія застрахованої особи"
        Me.txt3601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3501
        '
        Me.txt3501.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3501.Location = New System.Drawing.Point(5, 137)
        Me.txt3501.Name = "txt3501"
        Me.txt3501.Size = New System.Drawing.Size(70, 23)
        Me.txt3501.TabIndex = 151
        Me.txt3501.Tag = "Категорія застрахованої особи"
        Me.txt3501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3401
        '
        Me.txt3401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3401.Location = New System.Drawing.Point(5, 115)
        Me.txt3401.Name = "txt3401"
        Me.txt3401.Size = New System.Drawing.Size(70, 23)
        Me.txt3401.TabIndex = 152
        Me.txt3401.Tag = "Категорія застрахованої особи"
        Me.txt3401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3301
        '
        Me.txt3301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3301.Location = New System.Drawing.Point(5, 93)
        Me.txt3301.Name = "txt3301"
        Me.txt3301.Size = New System.Drawing.Size(70, 23)
        Me.txt3301.TabIndex = 153
        Me.txt3301.Tag = "Категорія застрахованої особи"
        Me.txt3301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox244.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox244.Location = New System.Drawing.Point(375, 55)
        Me.TextBox244.Multiline = True
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.ReadOnly = True
        Me.TextBox244.Size = New System.Drawing.Size(70, 18)
        Me.TextBox244.TabIndex = 251
        Me.TextBox244.Tag = ""
        Me.TextBox244.Text = "ПДФО"
        Me.TextBox244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox245.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox245.Location = New System.Drawing.Point(295, 20)
        Me.TextBox245.Multiline = True
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.ReadOnly = True
        Me.TextBox245.Size = New System.Drawing.Size(80, 53)
        Me.TextBox245.TabIndex = 250
        Me.TextBox245.Tag = ""
        Me.TextBox245.Text = "Сума" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "витрат"
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox246.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox246.Location = New System.Drawing.Point(215, 20)
        Me.TextBox246.Multiline = True
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.ReadOnly = True
        Me.TextBox246.Size = New System.Drawing.Size(80, 53)
        Me.TextBox246.TabIndex = 249
        Me.TextBox246.Tag = ""
        Me.TextBox246.Text = "Сума" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "отриманого" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "доходу"
        Me.TextBox246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox247.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox247.Location = New System.Drawing.Point(185, 20)
        Me.TextBox247.Multiline = True
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.ReadOnly = True
        Me.TextBox247.Size = New System.Drawing.Size(30, 53)
        Me.TextBox247.TabIndex = 248
        Me.TextBox247.Tag = ""
        Me.TextBox247.Text = "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ПД" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ФО"
        Me.TextBox247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gr9
        '
        Me.Gr9.Controls.Add(Me.btn981)
        Me.Gr9.Controls.Add(Me.btn98)
        Me.Gr9.Controls.Add(Me.btn971)
        Me.Gr9.Controls.Add(Me.btn97)
        Me.Gr9.Controls.Add(Me.btn961)
        Me.Gr9.Controls.Add(Me.btn96)
        Me.Gr9.Controls.Add(Me.btn951)
        Me.Gr9.Controls.Add(Me.btn95)
        Me.Gr9.Controls.Add(Me.btn941)
        Me.Gr9.Controls.Add(Me.btn94)
        Me.Gr9.Controls.Add(Me.btn931)
        Me.Gr9.Controls.Add(Me.btn93)
        Me.Gr9.Controls.Add(Me.btn921)
        Me.Gr9.Controls.Add(Me.btn92)
        Me.Gr9.Controls.Add(Me.btn911)
        Me.Gr9.Controls.Add(Me.btn91)
        Me.Gr9.Controls.Add(Me.btn901)
        Me.Gr9.Controls.Add(Me.btn90)
        Me.Gr9.Controls.Add(Me.btn891)
        Me.Gr9.Controls.Add(Me.btn89)
        Me.Gr9.Controls.Add(Me.TextBox74)
        Me.Gr9.Controls.Add(Me.TextBox73)
        Me.Gr9.Controls.Add(Me.txt9804)
        Me.Gr9.Controls.Add(Me.txt9803)
        Me.Gr9.Controls.Add(Me.txt9802)
        Me.Gr9.Controls.Add(Me.txt9801)
        Me.Gr9.Controls.Add(Me.txt9704)
        Me.Gr9.Controls.Add(Me.txt9703)
        Me.Gr9.Controls.Add(Me.txt9702)
        Me.Gr9.Controls.Add(Me.txt9701)
        Me.Gr9.Controls.Add(Me.txt9604)
        Me.Gr9.Controls.Add(Me.txt9603)
        Me.Gr9.Controls.Add(Me.txt9602)
        Me.Gr9.Controls.Add(Me.txt9601)
        Me.Gr9.Controls.Add(Me.txt9504)
        Me.Gr9.Controls.Add(Me.txt9503)
        Me.Gr9.Controls.Add(Me.txt9502)
        Me.Gr9.Controls.Add(Me.txt9501)
        Me.Gr9.Controls.Add(Me.txt9404)
        Me.Gr9.Controls.Add(Me.txt9403)
        Me.Gr9.Controls.Add(Me.txt9402)
        Me.Gr9.Controls.Add(Me.txt9401)
        Me.Gr9.Controls.Add(Me.txt9304)
        Me.Gr9.Controls.Add(Me.txt9303)
        Me.Gr9.Controls.Add(Me.txt9302)
        Me.Gr9.Controls.Add(Me.txt9301)
        Me.Gr9.Controls.Add(Me.txt9204)
        Me.Gr9.Controls.Add(Me.txt9203)
        Me.Gr9.Controls.Add(Me.txt9202)
        Me.Gr9.Controls.Add(Me.txt9201)
        Me.Gr9.Controls.Add(Me.txt9104)
        Me.Gr9.Controls.Add(Me.txt9103)
        Me.Gr9.Controls.Add(Me.txt9102)
        Me.Gr9.Controls.Add(Me.txt9101)
        Me.Gr9.Controls.Add(Me.txt9004)
        Me.Gr9.Controls.Add(Me.txt9003)
        Me.Gr9.Controls.Add(Me.txt9002)
        Me.Gr9.Controls.Add(Me.txt9001)
        Me.Gr9.Controls.Add(Me.TextBox27)
        Me.Gr9.Controls.Add(Me.TextBox30)
        Me.Gr9.Controls.Add(Me.TextBox31)
        Me.Gr9.Controls.Add(Me.TextBox32)
        Me.Gr9.Controls.Add(Me.txt8904)
        Me.Gr9.Controls.Add(Me.txt8903)
        Me.Gr9.Controls.Add(Me.txt8902)
        Me.Gr9.Controls.Add(Me.txt8901)
        Me.Gr9.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr9.Location = New System.Drawing.Point(12, 20)
        Me.Gr9.Name = "Gr9"
        Me.Gr9.Size = New System.Drawing.Size(640, 290)
        Me.Gr9.TabIndex = 128
        Me.Gr9.TabStop = False
        Me.Gr9.Text = "Документи (формат .pdf розміром не більше 2Мб)"
        '
        'btn981
        '
        Me.btn981.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn981.Location = New System.Drawing.Point(546, 259)
        Me.btn981.Name = "btn981"
        Me.btn981.Size = New System.Drawing.Size(89, 23)
        Me.btn981.TabIndex = 282
        Me.btn981.Text = "Перегляд"
        Me.btn981.UseVisualStyleBackColor = True
        '
        'btn98
        '
        Me.btn98.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn98.Location = New System.Drawing.Point(456, 259)
        Me.btn98.Name = "btn98"
        Me.btn98.Size = New System.Drawing.Size(89, 23)
        Me.btn98.TabIndex = 281
        Me.btn98.Text = "Обрати"
        Me.btn98.UseVisualStyleBackColor = True
        '
        'btn971
        '
        Me.btn971.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn971.Location = New System.Drawing.Point(546, 235)
        Me.btn971.Name = "btn971"
        Me.btn971.Size = New System.Drawing.Size(89, 23)
        Me.btn971.TabIndex = 280
        Me.btn971.Text = "Перегляд"
        Me.btn971.UseVisualStyleBackColor = True
        '
        'btn97
        '
        Me.btn97.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn97.Location = New System.Drawing.Point(456, 235)
        Me.btn97.Name = "btn97"
        Me.btn97.Size = New System.Drawing.Size(89, 23)
        Me.btn97.TabIndex = 279
        Me.btn97.Text = "Обрати"
        Me.btn97.UseVisualStyleBackColor = True
        '
        'btn961
        '
        Me.btn961.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn961.Location = New System.Drawing.Point(546, 211)
        Me.btn961.Name = "btn961"
        Me.btn961.Size = New System.Drawing.Size(89, 23)
        Me.btn961.TabIndex = 278
        Me.btn961.Text = "Перегляд"
        Me.btn961.UseVisualStyleBackColor = True
        '
        'btn96
        '
        Me.btn96.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn96.Location = New System.Drawing.Point(456, 211)
        Me.btn96.Name = "btn96"
        Me.btn96.Size = New System.Drawing.Size(89, 23)
        Me.btn96.TabIndex = 277
        Me.btn96.Text = "Обрати"
        Me.btn96.UseVisualStyleBackColor = True
        '
        'btn951
        '
        Me.btn951.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn951.Location = New System.Drawing.Point(546, 187)
        Me.btn951.Name = "btn951"
        Me.btn951.Size = New System.Drawing.Size(89, 23)
        Me.btn951.TabIndex = 276
        Me.btn951.Text = "Перегляд"
        Me.btn951.UseVisualStyleBackColor = True
        '
        'btn95
        '
        Me.btn95.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn95.Location = New System.Drawing.Point(456, 187)
        Me.btn95.Name = "btn95"
        Me.btn95.Size = New System.Drawing.Size(89, 23)
        Me.btn95.TabIndex = 275
        Me.btn95.Text = "Обрати"
        Me.btn95.UseVisualStyleBackColor = True
        '
        'btn941
        '
        Me.btn941.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn941.Location = New System.Drawing.Point(546, 163)
        Me.btn941.Name = "btn941"
        Me.btn941.Size = New System.Drawing.Size(89, 23)
        Me.btn941.TabIndex = 274
        Me.btn941.Text = "Перегляд"
        Me.btn941.UseVisualStyleBackColor = True
        '
        'btn94
        '
        Me.btn94.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn94.Location = New System.Drawing.Point(456, 163)
        Me.btn94.Name = "btn94"
        Me.btn94.Size = New System.Drawing.Size(89, 23)
        Me.btn94.TabIndex = 273
        Me.btn94.Text = "Обрати"
        Me.btn94.UseVisualStyleBackColor = True
        '
        'btn931
        '
        Me.btn931.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn931.Location = New System.Drawing.Point(546, 139)
        Me.btn931.Name = "btn931"
        Me.btn931.Size = New System.Drawing.Size(89, 23)
        Me.btn931.TabIndex = 272
        Me.btn931.Text = "Перегляд"
        Me.btn931.UseVisualStyleBackColor = True
        '
        'btn93
        '
        Me.btn93.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn93.Location = New System.Drawing.Point(456, 139)
        Me.btn93.Name = "btn93"
        Me.btn93.Size = New System.Drawing.Size(89, 23)
        Me.btn93.TabIndex = 271
        Me.btn93.Text = "Обрати"
        Me.btn93.UseVisualStyleBackColor = True
        '
        'btn921
        '
        Me.btn921.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn921.Location = New System.Drawing.Point(546, 115)
        Me.btn921.Name = "btn921"
        Me.btn921.Size = New System.Drawing.Size(89, 23)
        Me.btn921.TabIndex = 270
        Me.btn921.Text = "Перегляд"
        Me.btn921.UseVisualStyleBackColor = True
        '
        'btn92
        '
        Me.btn92.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn92.Location = New System.Drawing.Point(456, 115)
        Me.btn92.Name = "btn92"
        Me.btn92.Size = New System.Drawing.Size(89, 23)
        Me.btn92.TabIndex = 269
        Me.btn92.Text = "Обрати"
        Me.btn92.UseVisualStyleBackColor = True
        '
        'btn911
        '
        Me.btn911.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn911.Location = New System.Drawing.Point(546, 91)
        Me.btn911.Name = "btn911"
        Me.btn911.Size = New System.Drawing.Size(89, 23)
        Me.btn911.TabIndex = 268
        Me.btn911.Text = "Перегляд"
        Me.btn911.UseVisualStyleBackColor = True
        '
        'btn91
        '
        Me.btn91.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn91.Location = New System.Drawing.Point(456, 91)
        Me.btn91.Name = "btn91"
        Me.btn91.Size = New System.Drawing.Size(89, 23)
        Me.btn91.TabIndex = 267
        Me.btn91.Text = "Обрати"
        Me.btn91.UseVisualStyleBackColor = True
        '
        'btn901
        '
        Me.btn901.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn901.Location = New System.Drawing.Point(546, 67)
        Me.btn901.Name = "btn901"
        Me.btn901.Size = New System.Drawing.Size(89, 23)
        Me.btn901.TabIndex = 266
        Me.btn901.Text = "Перегляд"
        Me.btn901.UseVisualStyleBackColor = True
        '
        'btn90
        '
        Me.btn90.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn90.Location = New System.Drawing.Point(456, 67)
        Me.btn90.Name = "btn90"
        Me.btn90.Size = New System.Drawing.Size(89, 23)
        Me.btn90.TabIndex = 265
        Me.btn90.Text = "Обрати"
        Me.btn90.UseVisualStyleBackColor = True
        '
        'btn891
        '
        Me.btn891.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn891.Location = New System.Drawing.Point(546, 43)
        Me.btn891.Name = "btn891"
        Me.btn891.Size = New System.Drawing.Size(89, 23)
        Me.btn891.TabIndex = 264
        Me.btn891.Text = "Перегляд"
        Me.btn891.UseVisualStyleBackColor = True
        '
        'btn89
        '
        Me.btn89.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn89.Location = New System.Drawing.Point(456, 43)
        Me.btn89.Name = "btn89"
        Me.btn89.Size = New System.Drawing.Size(89, 23)
        Me.btn89.TabIndex = 263
        Me.btn89.Text = "Обрати"
        Me.btn89.UseVisualStyleBackColor = True
        '
        'TextBox74
        '
        Me.TextBox74.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(545, 19)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(90, 23)
        Me.TextBox74.TabIndex = 262
        Me.TextBox74.Tag = ""
        Me.TextBox74.Text = "Перегляд"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(455, 19)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(90, 23)
        Me.TextBox73.TabIndex = 261
        Me.TextBox73.Tag = ""
        Me.TextBox73.Text = "Вказати"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt9804
        '
        Me.txt9804.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9804.Location = New System.Drawing.Point(315, 259)
        Me.txt9804.Name = "txt9804"
        Me.txt9804.Size = New System.Drawing.Size(140, 23)
        Me.txt9804.TabIndex = 257
        Me.txt9804.Tag = "Сума доходу за рік"
        Me.txt9804.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9803
        '
        Me.txt9803.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9803.Location = New System.Drawing.Point(225, 259)
        Me.txt9803.Name = "txt9803"
        Me.txt9803.Size = New System.Drawing.Size(90, 23)
        Me.txt9803.TabIndex = 258
        Me.txt9803.Tag = "Сума доходу за рік"
        Me.txt9803.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9802
        '
        Me.txt9802.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9802.Location = New System.Drawing.Point(135, 259)
        Me.txt9802.Name = "txt9802"
        Me.txt9802.Size = New System.Drawing.Size(90, 23)
        Me.txt9802.TabIndex = 259
        Me.txt9802.Tag = "Сума доходу за рік"
        Me.txt9802.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9801
        '
        Me.txt9801.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9801.Location = New System.Drawing.Point(5, 259)
        Me.txt9801.Name = "txt9801"
        Me.txt9801.Size = New System.Drawing.Size(130, 23)
        Me.txt9801.TabIndex = 260
        Me.txt9801.Tag = "Сума доходу за рік"
        Me.txt9801.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9704
        '
        Me.txt9704.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9704.Location = New System.Drawing.Point(315, 235)
        Me.txt9704.Name = "txt9704"
        Me.txt9704.Size = New System.Drawing.Size(140, 23)
        Me.txt9704.TabIndex = 253
        Me.txt9704.Tag = "Сума доходу за рік"
        Me.txt9704.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9703
        '
        Me.txt9703.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9703.Location = New System.Drawing.Point(225, 235)
        Me.txt9703.Name = "txt9703"
        Me.txt9703.Size = New System.Drawing.Size(90, 23)
        Me.txt9703.TabIndex = 254
        Me.txt9703.Tag = "Сума доходу за рік"
        Me.txt9703.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9702
        '
        Me.txt9702.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9702.Location = New System.Drawing.Point(135, 235)
        Me.txt9702.Name = "txt9702"
        Me.txt9702.Size = New System.Drawing.Size(90, 23)
        Me.txt9702.TabIndex = 255
        Me.txt9702.Tag = "Сума доходу за рік"
        Me.txt9702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9701
        '
        Me.txt9701.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9701.Location = New System.Drawing.Point(5, 235)
        Me.txt9701.Name = "txt9701"
        Me.txt9701.Size = New System.Drawing.Size(130, 23)
        Me.txt9701.TabIndex = 256
        Me.txt9701.Tag = "Сума доходу за рік"
        Me.txt9701.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9604
        '
        Me.txt9604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9604.Location = New System.Drawing.Point(315, 211)
        Me.txt9604.Name = "txt9604"
        Me.txt9604.Size = New System.Drawing.Size(140, 23)
        Me.txt9604.TabIndex = 249
        Me.txt9604.Tag = "Сума доходу за рік"
        Me.txt9604.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9603
        '
        Me.txt9603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9603.Location = New System.Drawing.Point(225, 211)
        Me.txt9603.Name = "txt9603"
        Me.txt9603.Size = New System.Drawing.Size(90, 23)
        Me.txt9603.TabIndex = 250
        Me.txt9603.Tag = "Сума доходу за рік"
        Me.txt9603.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9602
        '
        Me.txt9602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9602.Location = New System.Drawing.Point(135, 211)
        Me.txt9602.Name = "txt9602"
        Me.txt9602.Size = New System.Drawing.Size(90, 23)
        Me.txt9602.TabIndex = 251
        Me.txt9602.Tag = "Сума доходу за рік"
        Me.txt9602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
