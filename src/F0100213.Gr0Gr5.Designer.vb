Partial Class F0100213
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.s016.Name = "s016"
        Me.s016.ReadOnly = True
        Me.s016.Size = New System.Drawing.Size(93, 23)
        Me.s016.TabIndex = 132
        Me.s016.Tag = "Податок, що підлягає самостійній сплаті"
        Me.s016.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's015
        '
        Me.s015.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s015.Location = New System.Drawing.Point(449, 261)
        Me.s015.Name = "s015"
        Me.s015.ReadOnly = True
        Me.s015.Size = New System.Drawing.Size(93, 23)
        Me.s015.TabIndex = 131
        Me.s015.Tag = "Податок, що підлягає самостійній сплаті"
        Me.s015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's014
        '
        Me.s014.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s014.Location = New System.Drawing.Point(356, 261)
        Me.s014.Name = "s014"
        Me.s014.ReadOnly = True
        Me.s014.Size = New System.Drawing.Size(93, 23)
        Me.s014.TabIndex = 130
        Me.s014.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.s014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's013
        '
        Me.s013.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s013.Location = New System.Drawing.Point(263, 261)
        Me.s013.Name = "s013"
        Me.s013.ReadOnly = True
        Me.s013.Size = New System.Drawing.Size(93, 23)
        Me.s013.TabIndex = 129
        Me.s013.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.s013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's012
        '
        Me.s012.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s012.Location = New System.Drawing.Point(169, 261)
        Me.s012.Name = "s012"
        Me.s012.ReadOnly = True
        Me.s012.Size = New System.Drawing.Size(94, 23)
        Me.s012.TabIndex = 128
        Me.s012.Tag = "Сума доходу за рік"
        Me.s012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's011
        '
        Me.s011.Enabled = False
        Me.s011.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s011.ForeColor = System.Drawing.Color.Black
        Me.s011.Location = New System.Drawing.Point(5, 261)
        Me.s011.Name = "s011"
        Me.s011.ReadOnly = True
        Me.s011.Size = New System.Drawing.Size(164, 23)
        Me.s011.TabIndex = 127
        Me.s011.Tag = ""
        Me.s011.Text = "ВСЬОГО:"
        '
        'txt2303
        '
        Me.txt2303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2303.Location = New System.Drawing.Point(542, 238)
        Me.txt2303.Name = "txt2303"
        Me.txt2303.ReadOnly = True
        Me.txt2303.Size = New System.Drawing.Size(93, 23)
        Me.txt2303.TabIndex = 122
        Me.txt2303.Tag = "Сума доходу за рік"
        Me.txt2303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.Green
        Me.TextBox25.Location = New System.Drawing.Point(356, 238)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(186, 23)
        Me.TextBox25.TabIndex = 121
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "продаж/обмін майна"
        '
        'txt2302
        '
        Me.txt2302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2302.Location = New System.Drawing.Point(169, 238)
        Me.txt2302.Name = "txt2302"
        Me.txt2302.Size = New System.Drawing.Size(94, 23)
        Me.txt2302.TabIndex = 116
        Me.txt2302.Tag = "Сума доходу за рік"
        Me.txt2302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.Green
        Me.TextBox12.Location = New System.Drawing.Point(5, 238)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(164, 23)
        Me.TextBox12.TabIndex = 115
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "інші доходи"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(542, 36)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(93, 18)
        Me.TextBox18.TabIndex = 35
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "військовий збір"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.Enabled = False
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(449, 18)
        Me.TextBox48.Multiline = True
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(186, 18)
        Me.TextBox48.TabIndex = 43
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = "Податок для самостійної сплати"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.Enabled = False
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(263, 18)
        Me.TextBox47.Multiline = True
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(186, 18)
        Me.TextBox47.TabIndex = 42
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = "Податок, сплачений агентом"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2105
        '
        Me.txt2105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2105.Location = New System.Drawing.Point(542, 169)
        Me.txt2105.Name = "txt2105"
        Me.txt2105.ReadOnly = True
        Me.txt2105.Size = New System.Drawing.Size(93, 23)
        Me.txt2105.TabIndex = 41
        Me.txt2105.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt2105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2104
        '
        Me.txt2104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2104.Location = New System.Drawing.Point(449, 169)
        Me.txt2104.Name = "txt2104"
        Me.txt2104.ReadOnly = True
        Me.txt2104.Size = New System.Drawing.Size(93, 23)
        Me.txt2104.TabIndex = 40
        Me.txt2104.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt2104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2103
        '
        Me.txt2103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2103.Location = New System.Drawing.Point(356, 169)
        Me.txt2103.Name = "txt2103"
        Me.txt2103.ReadOnly = True
        Me.txt2103.Size = New System.Drawing.Size(93, 23)
        Me.txt2103.TabIndex = 39
        Me.txt2103.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt2103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2102
        '
        Me.txt2102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2102.Location = New System.Drawing.Point(263, 169)
        Me.txt2102.Name = "txt2102"
        Me.txt2102.ReadOnly = True
        Me.txt2102.Size = New System.Drawing.Size(93, 23)
        Me.txt2102.TabIndex = 38
        Me.txt2102.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt2102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2101
        '
        Me.txt2101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2101.Location = New System.Drawing.Point(169, 169)
        Me.txt2101.Name = "txt2101"
        Me.txt2101.ReadOnly = True
        Me.txt2101.Size = New System.Drawing.Size(94, 23)
        Me.txt2101.TabIndex = 37
        Me.txt2101.Tag = "Сума доходу за рік"
        Me.txt2101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(5, 169)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(164, 23)
        Me.TextBox16.TabIndex = 36
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "продаж/обмін майна"
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(449, 36)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(93, 18)
        Me.TextBox17.TabIndex = 34
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "ПДФО"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(356, 36)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(93, 18)
        Me.TextBox19.TabIndex = 33
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "військовий збір"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(263, 36)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(93, 18)
        Me.TextBox20.TabIndex = 32
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "ПДФО"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(169, 18)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(94, 36)
        Me.TextBox21.TabIndex = 31
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "Сума доходу за звітний рік"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(5, 18)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(164, 36)
        Me.TextBox22.TabIndex = 30
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "Джерело доходу"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2005
        '
        Me.txt2005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2005.Location = New System.Drawing.Point(542, 146)
        Me.txt2005.Name = "txt2005"
        Me.txt2005.Size = New System.Drawing.Size(93, 23)
        Me.txt2005.TabIndex = 24
        Me.txt2005.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt2005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2004
        '
        Me.txt2004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2004.Location = New System.Drawing.Point(449, 146)
        Me.txt2004.Name = "txt2004"
        Me.txt2004.Size = New System.Drawing.Size(93, 23)
        Me.txt2004.TabIndex = 23
        Me.txt2004.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt2004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2003
        '
        Me.txt2003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2003.Location = New System.Drawing.Point(356, 146)
        Me.txt2003.Name = "txt2003"
        Me.txt2003.Size = New System.Drawing.Size(93, 23)
        Me.txt2003.TabIndex = 22
        Me.txt2003.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt2003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2002
        '
        Me.txt2002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2002.Location = New System.Drawing.Point(263, 146)
        Me.txt2002.Name = "txt2002"
        Me.txt2002.Size = New System.Drawing.Size(93, 23)
        Me.txt2002.TabIndex = 21
        Me.txt2002.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt2002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2001
        '
        Me.txt2001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2001.Location = New System.Drawing.Point(169, 146)
        Me.txt2001.Name = "txt2001"
        Me.txt2001.Size = New System.Drawing.Size(94, 23)
        Me.txt2001.TabIndex = 20
        Me.txt2001.Tag = "Сума доходу за рік"
        Me.txt2001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(5, 146)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(164, 23)
        Me.TextBox28.TabIndex = 19
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "спадщина, дарування"
        '
        'txt1905
        '
        Me.txt1905.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1905.Location = New System.Drawing.Point(542, 123)
        Me.txt1905.Name = "txt1905"
        Me.txt1905.Size = New System.Drawing.Size(93, 23)
        Me.txt1905.TabIndex = 18
        Me.txt1905.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt1905.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1904
        '
        Me.txt1904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1904.Location = New System.Drawing.Point(449, 123)
        Me.txt1904.Name = "txt1904"
        Me.txt1904.Size = New System.Drawing.Size(93, 23)
        Me.txt1904.TabIndex = 17
        Me.txt1904.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt1904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1903
        '
        Me.txt1903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1903.Location = New System.Drawing.Point(356, 123)
        Me.txt1903.Name = "txt1903"
        Me.txt1903.Size = New System.Drawing.Size(93, 23)
        Me.txt1903.TabIndex = 16
        Me.txt1903.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt1903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1902
        '
        Me.txt1902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1902.Location = New System.Drawing.Point(263, 123)
        Me.txt1902.Name = "txt1902"
        Me.txt1902.Size = New System.Drawing.Size(93, 23)
        Me.txt1902.TabIndex = 15
        Me.txt1902.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt1902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1901
        '
        Me.txt1901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1901.Location = New System.Drawing.Point(169, 123)
        Me.txt1901.Name = "txt1901"
        Me.txt1901.Size = New System.Drawing.Size(94, 23)
        Me.txt1901.TabIndex = 14
        Me.txt1901.Tag = "Сума доходу за рік"
        Me.txt1901.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox34
        '
        Me.TextBox34.Enabled = False
        Me.TextBox34.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(5, 123)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(164, 23)
        Me.TextBox34.TabIndex = 13
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = "продаж с/г продукції"
        '
        'txt1805
        '
        Me.txt1805.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1805.Location = New System.Drawing.Point(542, 100)
        Me.txt1805.Name = "txt1805"
        Me.txt1805.Size = New System.Drawing.Size(93, 23)
        Me.txt1805.TabIndex = 12
        Me.txt1805.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt1805.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1804
        '
        Me.txt1804.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1804.Location = New System.Drawing.Point(449, 100)
        Me.txt1804.Name = "txt1804"
        Me.txt1804.Size = New System.Drawing.Size(93, 23)
        Me.txt1804.TabIndex = 11
        Me.txt1804.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt1804.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1803
        '
        Me.txt1803.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1803.Location = New System.Drawing.Point(356, 100)
        Me.txt1803.Name = "txt1803"
        Me.txt1803.Size = New System.Drawing.Size(93, 23)
        Me.txt1803.TabIndex = 10
        Me.txt1803.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt1803.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1802
        '
        Me.txt1802.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1802.Location = New System.Drawing.Point(263, 100)
        Me.txt1802.Name = "txt1802"
        Me.txt1802.Size = New System.Drawing.Size(93, 23)
        Me.txt1802.TabIndex = 9
        Me.txt1802.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt1802.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1801
        '
        Me.txt1801.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1801.Location = New System.Drawing.Point(169, 100)
        Me.txt1801.Name = "txt1801"
        Me.txt1801.Size = New System.Drawing.Size(94, 23)
        Me.txt1801.TabIndex = 8
        Me.txt1801.Tag = "Сума доходу за рік"
        Me.txt1801.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox40
        '
        Me.TextBox40.Enabled = False
        Me.TextBox40.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(5, 100)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(164, 23)
        Me.TextBox40.TabIndex = 7
        Me.TextBox40.Tag = ""
        Me.TextBox40.Text = "надання в оренду"
        '
        'txt1605
        '
        Me.txt1605.BackColor = System.Drawing.SystemColors.Window
        Me.txt1605.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1605.Location = New System.Drawing.Point(542, 54)
        Me.txt1605.Name = "txt1605"
        Me.txt1605.ReadOnly = True
        Me.txt1605.Size = New System.Drawing.Size(93, 23)
        Me.txt1605.TabIndex = 6
        Me.txt1605.Tag = ""
        Me.txt1605.Text = "x"
        Me.txt1605.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1604
        '
        Me.txt1604.BackColor = System.Drawing.SystemColors.Window
        Me.txt1604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1604.Location = New System.Drawing.Point(449, 54)
        Me.txt1604.Name = "txt1604"
        Me.txt1604.ReadOnly = True
        Me.txt1604.Size = New System.Drawing.Size(93, 23)
        Me.txt1604.TabIndex = 5
        Me.txt1604.Tag = ""
        Me.txt1604.Text = "x"
        Me.txt1604.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1603
        '
        Me.txt1603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1603.Location = New System.Drawing.Point(356, 54)
        Me.txt1603.Name = "txt1603"
        Me.txt1603.Size = New System.Drawing.Size(93, 23)
        Me.txt1603.TabIndex = 4
        Me.txt1603.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt1603.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1602
        '
        Me.txt1602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1602.Location = New System.Drawing.Point(263, 54)
        Me.txt1602.Name = "txt1602"
        Me.txt1602.Size = New System.Drawing.Size(93, 23)
        Me.txt1602.TabIndex = 3
        Me.txt1602.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt1602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1601
        '
        Me.txt1601.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1601.Location = New System.Drawing.Point(169, 54)
        Me.txt1601.Name = "txt1601"
        Me.txt1601.Size = New System.Drawing.Size(94, 23)
        Me.txt1601.TabIndex = 2
        Me.txt1601.Tag = "Сума доходу за рік"
        Me.txt1601.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox46
        '
        Me.TextBox46.Enabled = False
        Me.TextBox46.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(5, 54)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(164, 23)
        Me.TextBox46.TabIndex = 1
        Me.TextBox46.Tag = ""
        Me.TextBox46.Text = "заробітна плата"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(266, 217)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 18)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "← Доходи, що не підлягають оподаткуванню"
        '
        'Gr0
        '
        Me.Gr0.Controls.Add(Me.tHNUMU)
        Me.Gr0.Controls.Add(Me.Label52)
        Me.Gr0.Controls.Add(Me.txt9908)
        Me.Gr0.Controls.Add(Me.txt9909)
        Me.Gr0.Controls.Add(Me.Label34)
        Me.Gr0.Controls.Add(Me.Label50)
        Me.Gr0.Controls.Add(Me.txt9907)
        Me.Gr0.Controls.Add(Me.Label51)
        Me.Gr0.Controls.Add(Me.txt9905)
        Me.Gr0.Controls.Add(Me.txt9906)
        Me.Gr0.Controls.Add(Me.Label17)
        Me.Gr0.Controls.Add(Me.Label18)
        Me.Gr0.Controls.Add(Me.txt9902)
        Me.Gr0.Controls.Add(Me.txt9903)
        Me.Gr0.Controls.Add(Me.Label15)
        Me.Gr0.Controls.Add(Me.Label16)
        Me.Gr0.Controls.Add(Me.txt9901)
        Me.Gr0.Controls.Add(Me.txt9904)
        Me.Gr0.Controls.Add(Me.Label22)
        Me.Gr0.Controls.Add(Me.Label23)
        Me.Gr0.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr0.ForeColor = System.Drawing.Color.DarkGreen
        Me.Gr0.Location = New System.Drawing.Point(12, 407)
        Me.Gr0.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr0.Name = "Gr0"
        Me.Gr0.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr0.Size = New System.Drawing.Size(640, 119)
        Me.Gr0.TabIndex = 110
        Me.Gr0.TabStop = False
        Me.Gr0.Text = "Розрахунок уточнення"
        Me.Gr0.Visible = False
        '
        'tHNUMU
        '
        Me.tHNUMU.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tHNUMU.Location = New System.Drawing.Point(505, 91)
        Me.tHNUMU.Name = "tHNUMU"
        Me.tHNUMU.Size = New System.Drawing.Size(129, 23)
        Me.tHNUMU.TabIndex = 50
        Me.tHNUMU.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.tHNUMU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(10, 95)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(468, 18)
        Me.Label52.TabIndex = 49
        Me.Label52.Text = "Реєстраційний номер декларації, що уточнюється"
        '
        'txt9908
        '
        Me.txt9908.BackColor = System.Drawing.SystemColors.Window
        Me.txt9908.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9908.Location = New System.Drawing.Point(415, 65)
        Me.txt9908.Name = "txt9908"
        Me.txt9908.Size = New System.Drawing.Size(89, 23)
        Me.txt9908.TabIndex = 47
        Me.txt9908.Tag = "Штраф (3% від суми недоплати)"
        Me.txt9908.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9909
        '
        Me.txt9909.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9909.Location = New System.Drawing.Point(564, 65)
        Me.txt9909.Name = "txt9909"
        Me.txt9909.Size = New System.Drawing.Size(70, 23)
        Me.txt9909.TabIndex = 48
        Me.txt9909.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txt9909.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(315, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(98, 18)
        Me.Label34.TabIndex = 46
        Me.Label34.Text = "штраф 10%"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(510, 70)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 18)
        Me.Label50.TabIndex = 45
        Me.Label50.Text = "пеня"
        '
        'txt9907
        '
        Me.txt9907.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9907.Location = New System.Drawing.Point(210, 65)
        Me.txt9907.Name = "txt9907"
        Me.txt9907.Size = New System.Drawing.Size(91, 23)
        Me.txt9907.TabIndex = 44
        Me.txt9907.Tag = "Сума військового збору у звітному документі"
        Me.txt9907.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(10, 70)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(188, 18)
        Me.Label51.TabIndex = 43
        Me.Label51.Text = "Попередня сума ЄСВ"
        '
        'txt9905
        '
        Me.txt9905.BackColor = System.Drawing.SystemColors.Window
        Me.txt9905.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9905.Location = New System.Drawing.Point(415, 41)
        Me.txt9905.Name = "txt9905"
        Me.txt9905.Size = New System.Drawing.Size(89, 23)
        Me.txt9905.TabIndex = 41
        Me.txt9905.Tag = "Штраф (3% від суми недоплати)"
        Me.txt9905.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9906
        '
        Me.txt9906.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9906.Location = New System.Drawing.Point(564, 41)
        Me.txt9906.Name = "txt9906"
        Me.txt9906.Size = New System.Drawing.Size(70, 23)
        Me.txt9906.TabIndex = 42
        Me.txt9906.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txt9906.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(315, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 18)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "штраф 3%"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(510, 46)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 18)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "пеня"
        '
        'txt9902
        '
        Me.txt9902.BackColor = System.Drawing.SystemColors.Window
        Me.txt9902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9902.Location = New System.Drawing.Point(415, 17)
        Me.txt9902.Name = "txt9902"
        Me.txt9902.Size = New System.Drawing.Size(89, 23)
        Me.txt9902.TabIndex = 37
        Me.txt9902.Tag = "Штраф (3% від суми недоплати)"
        Me.txt9902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9903
        '
        Me.txt9903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9903.Location = New System.Drawing.Point(564, 17)
        Me.txt9903.Name = "txt9903"
        Me.txt9903.Size = New System.Drawing.Size(70, 23)
        Me.txt9903.TabIndex = 38
        Me.txt9903.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txt9903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(315, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 18)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "штраф 3%"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(510, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 18)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "пеня"
        '
        'txt9901
        '
        Me.txt9901.BackColor = System.Drawing.SystemColors.Window
        Me.txt9901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9901.Location = New System.Drawing.Point(210, 17)
        Me.txt9901.Name = "txt9901"
        Me.txt9901.Size = New System.Drawing.Size(91, 23)
        Me.txt9901.TabIndex = 35
        Me.txt9901.Tag = "Сума ПДФО у звітному документі"
        Me.txt9901.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9904
        '
        Me.txt9904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9904.Location = New System.Drawing.Point(210, 41)
        Me.txt9904.Name = "txt9904"
        Me.txt9904.Size = New System.Drawing.Size(91, 23)
        Me.txt9904.TabIndex = 36
        Me.txt9904.Tag = "Сума військового збору у звітному документі"
        Me.txt9904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(10, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(198, 18)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Попередня сума ПДФО"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(10, 47)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(178, 18)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Попередня сума ВЗ"
        '
        'sVZ
        '
        Me.sVZ.BackColor = System.Drawing.SystemColors.Control
        Me.sVZ.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sVZ.ForeColor = System.Drawing.Color.Brown
        Me.sVZ.Location = New System.Drawing.Point(380, 315)
        Me.sVZ.Name = "sVZ"
        Me.sVZ.ReadOnly = True
        Me.sVZ.Size = New System.Drawing.Size(100, 26)
        Me.sVZ.TabIndex = 114
        Me.sVZ.Tag = "Військовий збір до сплати за рік"
        Me.sVZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sPDFO
        '
        Me.sPDFO.BackColor = System.Drawing.SystemColors.Control
        Me.sPDFO.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sPDFO.ForeColor = System.Drawing.Color.Brown
        Me.sPDFO.Location = New System.Drawing.Point(234, 315)
        Me.sPDFO.Name = "sPDFO"
        Me.sPDFO.ReadOnly = True
        Me.sPDFO.Size = New System.Drawing.Size(98, 26)
        Me.sPDFO.TabIndex = 112
        Me.sPDFO.Tag = "Податок з доходів до сплати за рік"
        Me.sPDFO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(12, 319)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(224, 17)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "Всього нараховано: ПДФО:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(345, 319)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 17)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "ВЗ:"
        '
        'PanelSPR
        '
        Me.PanelSPR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PanelSPR.Controls.Add(Me.lstSPR)
        Me.PanelSPR.Controls.Add(Me.lblSPR)
        Me.PanelSPR.Location = New System.Drawing.Point(270, 110)
        Me.PanelSPR.Name = "PanelSPR"
        Me.PanelSPR.Size = New System.Drawing.Size(312, 184)
        Me.PanelSPR.TabIndex = 115
        Me.PanelSPR.Visible = False
        '
        'lstSPR
        '
        Me.lstSPR.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstSPR.FormattingEnabled = True
        Me.lstSPR.ItemHeight = 15
        Me.lstSPR.Location = New System.Drawing.Point(7, 22)
        Me.lstSPR.Name = "lstSPR"
        Me.lstSPR.Size = New System.Drawing.Size(298, 154)
        Me.lstSPR.TabIndex = 0
        '
        'lblSPR
        '
        Me.lblSPR.AutoSize = True
        Me.lblSPR.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.lblSPR.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSPR.Location = New System.Drawing.Point(10, 5)
        Me.lblSPR.MinimumSize = New System.Drawing.Size(292, 0)
        Me.lblSPR.Name = "lblSPR"
        Me.lblSPR.Size = New System.Drawing.Size(292, 17)
        Me.lblSPR.TabIndex = 1
        Me.lblSPR.Text = "Довідник"
        '
        'Gr4
        '
        Me.Gr4.Controls.Add(Me.Label13)
        Me.Gr4.Controls.Add(Me.Label12)
        Me.Gr4.Controls.Add(Me.Label11)
        Me.Gr4.Controls.Add(Me.Label10)
        Me.Gr4.Controls.Add(Me.Label2)
        Me.Gr4.Controls.Add(Me.Label6)
        Me.Gr4.Controls.Add(Me.Label14)
        Me.Gr4.Controls.Add(Me.Label19)
        Me.Gr4.Controls.Add(Me.Label20)
        Me.Gr4.Controls.Add(Me.Label21)
        Me.Gr4.Controls.Add(Me.TextBox23)
        Me.Gr4.Controls.Add(Me.TextBox57)
        Me.Gr4.Controls.Add(Me.TextBox29)
        Me.Gr4.Controls.Add(Me.txt2413)
        Me.Gr4.Controls.Add(Me.txt2412)
        Me.Gr4.Controls.Add(Me.txt2411)
        Me.Gr4.Controls.Add(Me.txt2410)
        Me.Gr4.Controls.Add(Me.txt2409)
        Me.Gr4.Controls.Add(Me.txt2408)
        Me.Gr4.Controls.Add(Me.txt2407)
        Me.Gr4.Controls.Add(Me.txt2406)
        Me.Gr4.Controls.Add(Me.txt2405)
        Me.Gr4.Controls.Add(Me.txt2404)
        Me.Gr4.Controls.Add(Me.txt2403)
        Me.Gr4.Controls.Add(Me.txt2402)
        Me.Gr4.Controls.Add(Me.txt2401)
        Me.Gr4.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr4.Location = New System.Drawing.Point(12, 20)
        Me.Gr4.Name = "Gr4"
        Me.Gr4.Size = New System.Drawing.Size(640, 290)
        Me.Gr4.TabIndex = 118
        Me.Gr4.TabStop = False
        Me.Gr4.Text = "Податкова знижка"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(5, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(528, 17)
        Me.Label13.TabIndex = 169
        Me.Label13.Text = "інші витрати, передбачені пунктом 166.3 статті 166 розділу IV ПКУ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(5, 184)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(464, 17)
        Me.Label12.TabIndex = 168
        Me.Label12.Text = "оренда житла внутрішньо переміщеними особами (ст.166.3.9)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(5, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(488, 17)
        Me.Label11.TabIndex = 167
        Me.Label11.Text = "будівництво житла, погашення іпотечного кредиту (ст.166.3.8)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(5, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(496, 17)
        Me.Label10.TabIndex = 166
        Me.Label10.Text = "переобладнання транспортного засобу на біопаливо (ст.166.3.7)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(5, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(536, 17)
        Me.Label2.TabIndex = 165
        Me.Label2.Text = "оплата репродуктивни технологій та усиновлення дитини (ст.166.3.6)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(5, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(528, 17)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "сума витрат на сплату страхових та пенсійних внесків (ст.166.3.5)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(5, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(520, 17)
        Me.Label14.TabIndex = 163
        Me.Label14.Text = "сума, сплачена на користь закладів охорони здоров’я (ст.166.3.4)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(5, 58)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(536, 17)
        Me.Label19.TabIndex = 162
        Me.Label19.Text = "сума, сплачена на користь закладів освіти за навчання (ст.163.3.3)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(5, 37)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(536, 17)
        Me.Label20.TabIndex = 161
        Me.Label20.Text = "сума пожертвувань, внесків неприбутковим організаціям (ст.166.3.2)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(5, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(528, 17)
        Me.Label21.TabIndex = 160
        Me.Label21.Text = "проценти за користування іпотечним житловим кредитом (ст.166.3.1)"
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.Black
        Me.TextBox23.Location = New System.Drawing.Point(5, 265)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(537, 23)
        Me.TextBox23.TabIndex = 148
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "сума податку, на яку зменшується сума ПДФО"
        '
        'TextBox57
        '
        Me.TextBox57.Enabled = False
        Me.TextBox57.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox57.ForeColor = System.Drawing.Color.Black
        Me.TextBox57.Location = New System.Drawing.Point(5, 244)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(537, 23)
        Me.TextBox57.TabIndex = 115
        Me.TextBox57.Tag = ""
        Me.TextBox57.Text = "сума зарплати, зменшеної на пенсійні внески та суму соц.пільги"
        '
        'TextBox29
        '
        Me.TextBox29.Enabled = False
        Me.TextBox29.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.Black
        Me.TextBox29.Location = New System.Drawing.Point(5, 223)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(537, 23)
        Me.TextBox29.TabIndex = 133
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = "сума витрат протягом року, у граничних дозволених розмірах"
        '
        'txt2413
        '
        Me.txt2413.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2413.Location = New System.Drawing.Point(541, 265)
        Me.txt2413.Name = "txt2413"
        Me.txt2413.ReadOnly = True
        Me.txt2413.Size = New System.Drawing.Size(94, 23)
        Me.txt2413.TabIndex = 149
        Me.txt2413.Tag = "Сума доходу за рік"
        Me.txt2413.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2412
        '
        Me.txt2412.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2412.Location = New System.Drawing.Point(541, 244)
        Me.txt2412.Name = "txt2412"
        Me.txt2412.Size = New System.Drawing.Size(94, 23)
        Me.txt2412.TabIndex = 116
        Me.txt2412.Tag = "Сума доходу за рік"
        Me.txt2412.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2411
        '
        Me.txt2411.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2411.Location = New System.Drawing.Point(541, 223)
        Me.txt2411.Name = "txt2411"
        Me.txt2411.Size = New System.Drawing.Size(94, 23)
        Me.txt2411.TabIndex = 134
        Me.txt2411.Tag = "Сума доходу за рік"
        Me.txt2411.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2410
        '
        Me.txt2410.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2410.Location = New System.Drawing.Point(541, 202)
        Me.txt2410.Name = "txt2410"
        Me.txt2410.ReadOnly = True
        Me.txt2410.Size = New System.Drawing.Size(94, 23)
        Me.txt2410.TabIndex = 159
        Me.txt2410.Tag = "Сума доходу за рік"
        Me.txt2410.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2409
        '
        Me.txt2409.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2409.Location = New System.Drawing.Point(541, 181)
        Me.txt2409.Name = "txt2409"
        Me.txt2409.Size = New System.Drawing.Size(94, 23)
        Me.txt2409.TabIndex = 158
        Me.txt2409.Tag = "Сума доходу за рік"
        Me.txt2409.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2408
        '
        Me.txt2408.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2408.Location = New System.Drawing.Point(541, 160)
        Me.txt2408.Name = "txt2408"
        Me.txt2408.Size = New System.Drawing.Size(94, 23)
        Me.txt2408.TabIndex = 150
        Me.txt2408.Tag = "Сума доходу за рік"
        Me.txt2408.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2407
        '
        Me.txt2407.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2407.Location = New System.Drawing.Point(541, 139)
        Me.txt2407.Name = "txt2407"
        Me.txt2407.Size = New System.Drawing.Size(94, 23)
        Me.txt2407.TabIndex = 151
        Me.txt2407.Tag = "Сума доходу за рік"
        Me.txt2407.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2406
        '
        Me.txt2406.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2406.Location = New System.Drawing.Point(541, 118)
        Me.txt2406.Name = "txt2406"
        Me.txt2406.Size = New System.Drawing.Size(94, 23)
        Me.txt2406.TabIndex = 152
        Me.txt2406.Tag = "Сума доходу за рік"
        Me.txt2406.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2405
        '
        Me.txt2405.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2405.Location = New System.Drawing.Point(541, 97)
        Me.txt2405.Name = "txt2405"
        Me.txt2405.Size = New System.Drawing.Size(94, 23)
        Me.txt2405.TabIndex = 153
        Me.txt2405.Tag = "Сума доходу за рік"
        Me.txt2405.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2404
        '
        Me.txt2404.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2404.Location = New System.Drawing.Point(541, 76)
        Me.txt2404.Name = "txt2404"
        Me.txt2404.Size = New System.Drawing.Size(94, 23)
        Me.txt2404.TabIndex = 154
        Me.txt2404.Tag = "Сума доходу за рік"
        Me.txt2404.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2403
        '
        Me.txt2403.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2403.Location = New System.Drawing.Point(541, 55)
        Me.txt2403.Name = "txt2403"
        Me.txt2403.Size = New System.Drawing.Size(94, 23)
        Me.txt2403.TabIndex = 155
        Me.txt2403.Tag = "Сума доходу за рік"
        Me.txt2403.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2402
        '
        Me.txt2402.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2402.Location = New System.Drawing.Point(541, 34)
        Me.txt2402.Name = "txt2402"
        Me.txt2402.Size = New System.Drawing.Size(94, 23)
        Me.txt2402.TabIndex = 156
        Me.txt2402.Tag = "Сума доходу за рік"
        Me.txt2402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2401
        '
        Me.txt2401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2401.Location = New System.Drawing.Point(541, 13)
        Me.txt2401.Name = "txt2401"
        Me.txt2401.Size = New System.Drawing.Size(94, 23)
        Me.txt2401.TabIndex = 157
        Me.txt2401.Tag = "Сума доходу за рік"
        Me.txt2401.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gr5
        '
        Me.Gr5.Controls.Add(Me.txt3001)
        Me.Gr5.Controls.Add(Me.Label49)
        Me.Gr5.Controls.Add(Me.cmbLikv)
        Me.Gr5.Controls.Add(Me.txt3006)
        Me.Gr5.Controls.Add(Me.txt3005)
        Me.Gr5.Controls.Add(Me.Label40)
        Me.Gr5.Controls.Add(Me.Label41)
        Me.Gr5.Controls.Add(Me.txt3004)
        Me.Gr5.Controls.Add(Me.txt3003)
        Me.Gr5.Controls.Add(Me.txt3008)
        Me.Gr5.Controls.Add(Me.txt3007)
        Me.Gr5.Controls.Add(Me.txt3002)
        Me.Gr5.Controls.Add(Me.txt3010)
        Me.Gr5.Controls.Add(Me.txt3009)
        Me.Gr5.Controls.Add(Me.Label42)
        Me.Gr5.Controls.Add(Me.Label43)
        Me.Gr5.Controls.Add(Me.ch04)
        Me.Gr5.Controls.Add(Me.Label44)
        Me.Gr5.Controls.Add(Me.Label45)
        Me.Gr5.Controls.Add(Me.ch03)
        Me.Gr5.Controls.Add(Me.Label46)
        Me.Gr5.Controls.Add(Me.Label47)
        Me.Gr5.Controls.Add(Me.ch02)
        Me.Gr5.Controls.Add(Me.txt2913)
        Me.Gr5.Controls.Add(Me.txt2912)
        Me.Gr5.Controls.Add(Me.txt2911)
        Me.Gr5.Controls.Add(Me.txt2910)
        Me.Gr5.Controls.Add(Me.txt2909)
        Me.Gr5.Controls.Add(Me.txt2908)
        Me.Gr5.Controls.Add(Me.txt2907)
        Me.Gr5.Controls.Add(Me.txt2906)
        Me.Gr5.Controls.Add(Me.txt2905)
        Me.Gr5.Controls.Add(Me.txt2904)
        Me.Gr5.Controls.Add(Me.txt2903)
        Me.Gr5.Controls.Add(Me.txt2902)
        Me.Gr5.Controls.Add(Me.txt2901)
        Me.Gr5.Controls.Add(Me.txt2813)
        Me.Gr5.Controls.Add(Me.txt2812)
        Me.Gr5.Controls.Add(Me.txt2811)
        Me.Gr5.Controls.Add(Me.txt2810)
        Me.Gr5.Controls.Add(Me.txt2809)
        Me.Gr5.Controls.Add(Me.txt2808)
        Me.Gr5.Controls.Add(Me.txt2807)
        Me.Gr5.Controls.Add(Me.txt2806)
        Me.Gr5.Controls.Add(Me.txt2805)
        Me.Gr5.Controls.Add(Me.txt2804)
        Me.Gr5.Controls.Add(Me.txt2803)
        Me.Gr5.Controls.Add(Me.txt2802)
        Me.Gr5.Controls.Add(Me.txt2801)
        Me.Gr5.Controls.Add(Me.txt2713)
        Me.Gr5.Controls.Add(Me.txt2712)
        Me.Gr5.Controls.Add(Me.txt2711)
        Me.Gr5.Controls.Add(Me.txt2710)
        Me.Gr5.Controls.Add(Me.txt2709)
        Me.Gr5.Controls.Add(Me.txt2708)
        Me.Gr5.Controls.Add(Me.txt2707)
        Me.Gr5.Controls.Add(Me.txt2706)
        Me.Gr5.Controls.Add(Me.txt2705)
        Me.Gr5.Controls.Add(Me.txt2704)
        Me.Gr5.Controls.Add(Me.txt2703)
        Me.Gr5.Controls.Add(Me.txt2702)
        Me.Gr5.Controls.Add(Me.txt2701)
        Me.Gr5.Controls.Add(Me.txt2613)
        Me.Gr5.Controls.Add(Me.txt2612)
        Me.Gr5.Controls.Add(Me.txt2611)
        Me.Gr5.Controls.Add(Me.txt2610)
        Me.Gr5.Controls.Add(Me.txt2609)
        Me.Gr5.Controls.Add(Me.txt2608)
        Me.Gr5.Controls.Add(Me.txt2607)
        Me.Gr5.Controls.Add(Me.txt2606)
        Me.Gr5.Controls.Add(Me.txt2605)
        Me.Gr5.Controls.Add(Me.txt2604)
    End Sub

End Class
