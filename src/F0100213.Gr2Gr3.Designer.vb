Partial Class F0100213
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txt0304
        '
        Me.txt0304.Size = New System.Drawing.Size(105, 23)
        Me.txt0304.TabIndex = 15
        Me.txt0304.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt0304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0303
        '
        Me.txt0303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0303.Location = New System.Drawing.Point(100, 100)
        Me.txt0303.Name = "txt0303"
        Me.txt0303.Size = New System.Drawing.Size(105, 23)
        Me.txt0303.TabIndex = 14
        Me.txt0303.Tag = "Загальна сума доходу"
        Me.txt0303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0302
        '
        Me.txt0302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0302.Location = New System.Drawing.Point(45, 100)
        Me.txt0302.Name = "txt0302"
        Me.txt0302.Size = New System.Drawing.Size(55, 23)
        Me.txt0302.TabIndex = 13
        Me.txt0302.Tag = "Код виду економічної діяльності"
        Me.txt0302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0207
        '
        Me.txt0207.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0207.Location = New System.Drawing.Point(520, 77)
        Me.txt0207.Name = "txt0207"
        Me.txt0207.ReadOnly = True
        Me.txt0207.Size = New System.Drawing.Size(115, 23)
        Me.txt0207.TabIndex = 12
        Me.txt0207.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt0207.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0206
        '
        Me.txt0206.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0206.Location = New System.Drawing.Point(415, 77)
        Me.txt0206.Name = "txt0206"
        Me.txt0206.Size = New System.Drawing.Size(105, 23)
        Me.txt0206.TabIndex = 11
        Me.txt0206.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt0206.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0205
        '
        Me.txt0205.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0205.Location = New System.Drawing.Point(310, 77)
        Me.txt0205.Name = "txt0205"
        Me.txt0205.Size = New System.Drawing.Size(105, 23)
        Me.txt0205.TabIndex = 10
        Me.txt0205.Tag = "Витрати на оплату праці"
        Me.txt0205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0204
        '
        Me.txt0204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0204.Location = New System.Drawing.Point(205, 77)
        Me.txt0204.Name = "txt0204"
        Me.txt0204.Size = New System.Drawing.Size(105, 23)
        Me.txt0204.TabIndex = 9
        Me.txt0204.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt0204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0203
        '
        Me.txt0203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0203.Location = New System.Drawing.Point(100, 77)
        Me.txt0203.Name = "txt0203"
        Me.txt0203.Size = New System.Drawing.Size(105, 23)
        Me.txt0203.TabIndex = 8
        Me.txt0203.Tag = "Загальна сума доходу"
        Me.txt0203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0202
        '
        Me.txt0202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0202.Location = New System.Drawing.Point(45, 77)
        Me.txt0202.Name = "txt0202"
        Me.txt0202.Size = New System.Drawing.Size(55, 23)
        Me.txt0202.TabIndex = 7
        Me.txt0202.Tag = "Код виду економічної діяльності"
        Me.txt0202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0107
        '
        Me.txt0107.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0107.Location = New System.Drawing.Point(520, 54)
        Me.txt0107.Name = "txt0107"
        Me.txt0107.ReadOnly = True
        Me.txt0107.Size = New System.Drawing.Size(115, 23)
        Me.txt0107.TabIndex = 6
        Me.txt0107.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt0107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0106
        '
        Me.txt0106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0106.Location = New System.Drawing.Point(415, 54)
        Me.txt0106.Name = "txt0106"
        Me.txt0106.Size = New System.Drawing.Size(105, 23)
        Me.txt0106.TabIndex = 5
        Me.txt0106.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt0106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0105
        '
        Me.txt0105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0105.Location = New System.Drawing.Point(310, 54)
        Me.txt0105.Name = "txt0105"
        Me.txt0105.Size = New System.Drawing.Size(105, 23)
        Me.txt0105.TabIndex = 4
        Me.txt0105.Tag = "Витрати на оплату праці"
        Me.txt0105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0104
        '
        Me.txt0104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0104.Location = New System.Drawing.Point(205, 54)
        Me.txt0104.Name = "txt0104"
        Me.txt0104.Size = New System.Drawing.Size(105, 23)
        Me.txt0104.TabIndex = 3
        Me.txt0104.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt0104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0103
        '
        Me.txt0103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0103.Location = New System.Drawing.Point(100, 54)
        Me.txt0103.Name = "txt0103"
        Me.txt0103.Size = New System.Drawing.Size(105, 23)
        Me.txt0103.TabIndex = 2
        Me.txt0103.Tag = "Загальна сума доходу"
        Me.txt0103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0102
        '
        Me.txt0102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0102.Location = New System.Drawing.Point(45, 54)
        Me.txt0102.Name = "txt0102"
        Me.txt0102.Size = New System.Drawing.Size(55, 23)
        Me.txt0102.TabIndex = 1
        Me.txt0102.Tag = "Код виду економічної діяльності"
        Me.txt0102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Nm17
        '
        Me.Nm17.Enabled = False
        Me.Nm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm17.Location = New System.Drawing.Point(205, 18)
        Me.Nm17.Multiline = True
        Me.Nm17.Name = "Nm17"
        Me.Nm17.Size = New System.Drawing.Size(315, 18)
        Me.Nm17.TabIndex = 36
        Me.Nm17.Tag = ""
        Me.Nm17.Text = "Документально підтверджені витрати"
        Me.Nm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(10, 243)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(512, 17)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Залишок суми ПДФО до сплати (+) або наявна переплата (-)"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(14, 370)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 30)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(174, 370)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 30)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Сформувати файл"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(334, 370)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(158, 30)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Друк"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(494, 370)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(158, 30)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLblError, Me.tsLblMPZ})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 533)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(664, 22)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsLblError
        '
        Me.tsLblError.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tsLblError.ForeColor = System.Drawing.Color.Green
        Me.tsLblError.Name = "tsLblError"
        Me.tsLblError.Size = New System.Drawing.Size(32, 17)
        Me.tsLblError.Text = "..."
        '
        'tsLblMPZ
        '
        Me.tsLblMPZ.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tsLblMPZ.ForeColor = System.Drawing.Color.Red
        Me.tsLblMPZ.Name = "tsLblMPZ"
        Me.tsLblMPZ.Size = New System.Drawing.Size(176, 17)
        Me.tsLblMPZ.Text = "Заповніть додаток МПЗ"
        Me.tsLblMPZ.Visible = False
        '
        'cmbTabl
        '
        Me.cmbTabl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTabl.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbTabl.FormattingEnabled = True
        Me.cmbTabl.Items.AddRange(New Object() {"Доходи за КВЕД (Ф2)", "Інші доходи", "Інформація про майно", "Податкова знижка (Ф3)", "Додаток ЄСВ (ЄСВ1)", "Земельні ділянки (МПЗ)", "Розрахунок суми (МПЗ)", "Продаж майна (Ф4)", "Документи (pdf-файли)"})
        Me.cmbTabl.Location = New System.Drawing.Point(397, 342)
        Me.cmbTabl.Name = "cmbTabl"
        Me.cmbTabl.Size = New System.Drawing.Size(254, 26)
        Me.cmbTabl.TabIndex = 106
        Me.cmbTabl.TabStop = False
        '
        'Gr3
        '
        Me.Gr3.Controls.Add(Me.txt1506)
        Me.Gr3.Controls.Add(Me.txt1505)
        Me.Gr3.Controls.Add(Me.txt1504)
        Me.Gr3.Controls.Add(Me.txt1503)
        Me.Gr3.Controls.Add(Me.txt1502)
        Me.Gr3.Controls.Add(Me.txt1501)
        Me.Gr3.Controls.Add(Me.txt1406)
        Me.Gr3.Controls.Add(Me.txt1405)
        Me.Gr3.Controls.Add(Me.txt1404)
        Me.Gr3.Controls.Add(Me.txt1403)
        Me.Gr3.Controls.Add(Me.txt1402)
        Me.Gr3.Controls.Add(Me.txt1401)
        Me.Gr3.Controls.Add(Me.txt1306)
        Me.Gr3.Controls.Add(Me.txt1305)
        Me.Gr3.Controls.Add(Me.txt1304)
        Me.Gr3.Controls.Add(Me.txt1303)
        Me.Gr3.Controls.Add(Me.txt1302)
        Me.Gr3.Controls.Add(Me.txt1301)
        Me.Gr3.Controls.Add(Me.txt1206)
        Me.Gr3.Controls.Add(Me.txt1205)
        Me.Gr3.Controls.Add(Me.txt1204)
        Me.Gr3.Controls.Add(Me.txt1203)
        Me.Gr3.Controls.Add(Me.txt1202)
        Me.Gr3.Controls.Add(Me.txt1201)
        Me.Gr3.Controls.Add(Me.txt1106)
        Me.Gr3.Controls.Add(Me.txt1105)
        Me.Gr3.Controls.Add(Me.txt1104)
        Me.Gr3.Controls.Add(Me.txt1103)
        Me.Gr3.Controls.Add(Me.txt1102)
        Me.Gr3.Controls.Add(Me.txt1101)
        Me.Gr3.Controls.Add(Me.txt1006)
        Me.Gr3.Controls.Add(Me.txt1005)
        Me.Gr3.Controls.Add(Me.txt1004)
        Me.Gr3.Controls.Add(Me.txt1003)
        Me.Gr3.Controls.Add(Me.txt1002)
        Me.Gr3.Controls.Add(Me.txt1001)
        Me.Gr3.Controls.Add(Me.TextBox4)
        Me.Gr3.Controls.Add(Me.TextBox5)
        Me.Gr3.Controls.Add(Me.TextBox8)
        Me.Gr3.Controls.Add(Me.TextBox9)
        Me.Gr3.Controls.Add(Me.TextBox10)
        Me.Gr3.Controls.Add(Me.TextBox11)
        Me.Gr3.Controls.Add(Me.txt0906)
        Me.Gr3.Controls.Add(Me.txt0905)
        Me.Gr3.Controls.Add(Me.txt0904)
        Me.Gr3.Controls.Add(Me.txt0903)
        Me.Gr3.Controls.Add(Me.txt0902)
        Me.Gr3.Controls.Add(Me.txt0901)
        Me.Gr3.Controls.Add(Me.txt0806)
        Me.Gr3.Controls.Add(Me.txt0805)
        Me.Gr3.Controls.Add(Me.txt0804)
        Me.Gr3.Controls.Add(Me.txt0803)
        Me.Gr3.Controls.Add(Me.txt0802)
        Me.Gr3.Controls.Add(Me.txt0801)
        Me.Gr3.Controls.Add(Me.txt0706)
        Me.Gr3.Controls.Add(Me.txt0705)
        Me.Gr3.Controls.Add(Me.txt0704)
        Me.Gr3.Controls.Add(Me.txt0703)
        Me.Gr3.Controls.Add(Me.txt0702)
        Me.Gr3.Controls.Add(Me.txt0701)
        Me.Gr3.Controls.Add(Me.txt0606)
        Me.Gr3.Controls.Add(Me.txt0605)
        Me.Gr3.Controls.Add(Me.txt0604)
        Me.Gr3.Controls.Add(Me.txt0603)
        Me.Gr3.Controls.Add(Me.txt0602)
        Me.Gr3.Controls.Add(Me.txt0601)
        Me.Gr3.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr3.Location = New System.Drawing.Point(12, 20)
        Me.Gr3.Name = "Gr3"
        Me.Gr3.Size = New System.Drawing.Size(640, 290)
        Me.Gr3.TabIndex = 107
        Me.Gr3.TabStop = False
        Me.Gr3.Text = "Інформація про майно (рухоме та нерухоме)"
        '
        'txt1506
        '
        Me.txt1506.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1506.Location = New System.Drawing.Point(537, 261)
        Me.txt1506.Name = "txt1506"
        Me.txt1506.Size = New System.Drawing.Size(98, 23)
        Me.txt1506.TabIndex = 71
        Me.txt1506.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt1506.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1505
        '
        Me.txt1505.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1505.Location = New System.Drawing.Point(450, 261)
        Me.txt1505.Name = "txt1505"
        Me.txt1505.Size = New System.Drawing.Size(87, 23)
        Me.txt1505.TabIndex = 70
        Me.txt1505.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt1505.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1504
        '
        Me.txt1504.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1504.Location = New System.Drawing.Point(360, 261)
        Me.txt1504.Name = "txt1504"
        Me.txt1504.Size = New System.Drawing.Size(90, 23)
        Me.txt1504.TabIndex = 69
        Me.txt1504.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt1504.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1503
        '
        Me.txt1503.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1503.Location = New System.Drawing.Point(290, 261)
        Me.txt1503.Name = "txt1503"
        Me.txt1503.Size = New System.Drawing.Size(70, 23)
        Me.txt1503.TabIndex = 68
        Me.txt1503.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt1503.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1502
        '
        Me.txt1502.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1502.Location = New System.Drawing.Point(60, 261)
        Me.txt1502.Name = "txt1502"
        Me.txt1502.Size = New System.Drawing.Size(230, 23)
        Me.txt1502.TabIndex = 67
        Me.txt1502.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt1501
        '
        Me.txt1501.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1501.Location = New System.Drawing.Point(5, 261)
        Me.txt1501.Name = "txt1501"
        Me.txt1501.Size = New System.Drawing.Size(55, 23)
        Me.txt1501.TabIndex = 66
        Me.txt1501.Tag = "Категорія об’єкта"
        Me.txt1501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1406
        '
        Me.txt1406.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1406.Location = New System.Drawing.Point(537, 238)
        Me.txt1406.Name = "txt1406"
        Me.txt1406.Size = New System.Drawing.Size(98, 23)
        Me.txt1406.TabIndex = 65
        Me.txt1406.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt1406.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1405
        '
        Me.txt1405.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1405.Location = New System.Drawing.Point(450, 238)
        Me.txt1405.Name = "txt1405"
        Me.txt1405.Size = New System.Drawing.Size(87, 23)
        Me.txt1405.TabIndex = 64
        Me.txt1405.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt1405.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1404
        '
        Me.txt1404.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1404.Location = New System.Drawing.Point(360, 238)
        Me.txt1404.Name = "txt1404"
        Me.txt1404.Size = New System.Drawing.Size(90, 23)
        Me.txt1404.TabIndex = 63
        Me.txt1404.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt1404.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1403
        '
        Me.txt1403.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1403.Location = New System.Drawing.Point(290, 238)
        Me.txt1403.Name = "txt1403"
        Me.txt1403.Size = New System.Drawing.Size(70, 23)
        Me.txt1403.TabIndex = 62
        Me.txt1403.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt1403.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1402
        '
        Me.txt1402.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1402.Location = New System.Drawing.Point(60, 238)
        Me.txt1402.Name = "txt1402"
        Me.txt1402.Size = New System.Drawing.Size(230, 23)
        Me.txt1402.TabIndex = 61
        Me.txt1402.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt1401
        '
        Me.txt1401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1401.Location = New System.Drawing.Point(5, 238)
        Me.txt1401.Name = "txt1401"
        Me.txt1401.Size = New System.Drawing.Size(55, 23)
        Me.txt1401.TabIndex = 60
        Me.txt1401.Tag = "Категорія об’єкта"
        Me.txt1401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1306
        '
        Me.txt1306.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1306.Location = New System.Drawing.Point(537, 215)
        Me.txt1306.Name = "txt1306"
        Me.txt1306.Size = New System.Drawing.Size(98, 23)
        Me.txt1306.TabIndex = 59
        Me.txt1306.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt1306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1305
        '
        Me.txt1305.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1305.Location = New System.Drawing.Point(450, 215)
        Me.txt1305.Name = "txt1305"
        Me.txt1305.Size = New System.Drawing.Size(87, 23)
        Me.txt1305.TabIndex = 58
        Me.txt1305.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt1305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1304
        '
        Me.txt1304.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1304.Location = New System.Drawing.Point(360, 215)
        Me.txt1304.Name = "txt1304"
        Me.txt1304.Size = New System.Drawing.Size(90, 23)
        Me.txt1304.TabIndex = 57
        Me.txt1304.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt1304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1303
        '
        Me.txt1303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1303.Location = New System.Drawing.Point(290, 215)
        Me.txt1303.Name = "txt1303"
        Me.txt1303.Size = New System.Drawing.Size(70, 23)
        Me.txt1303.TabIndex = 56
        Me.txt1303.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt1303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1302
        '
        Me.txt1302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1302.Location = New System.Drawing.Point(60, 215)
        Me.txt1302.Name = "txt1302"
        Me.txt1302.Size = New System.Drawing.Size(230, 23)
        Me.txt1302.TabIndex = 55
        Me.txt1302.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt1301
        '
        Me.txt1301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1301.Location = New System.Drawing.Point(5, 215)
        Me.txt1301.Name = "txt1301"
        Me.txt1301.Size = New System.Drawing.Size(55, 23)
        Me.txt1301.TabIndex = 54
        Me.txt1301.Tag = "Категорія об’єкта"
        Me.txt1301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1206
        '
        Me.txt1206.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1206.Location = New System.Drawing.Point(537, 192)
        Me.txt1206.Name = "txt1206"
        Me.txt1206.Size = New System.Drawing.Size(98, 23)
        Me.txt1206.TabIndex = 53
        Me.txt1206.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt1206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1205
        '
        Me.txt1205.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1205.Location = New System.Drawing.Point(450, 192)
        Me.txt1205.Name = "txt1205"
        Me.txt1205.Size = New System.Drawing.Size(87, 23)
        Me.txt1205.TabIndex = 52
        Me.txt1205.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt1205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1204
        '
        Me.txt1204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1204.Location = New System.Drawing.Point(360, 192)
        Me.txt1204.Name = "txt1204"
        Me.txt1204.Size = New System.Drawing.Size(90, 23)
        Me.txt1204.TabIndex = 51
        Me.txt1204.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt1204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1203
        '
        Me.txt1203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1203.Location = New System.Drawing.Point(290, 192)
        Me.txt1203.Name = "txt1203"
        Me.txt1203.Size = New System.Drawing.Size(70, 23)
        Me.txt1203.TabIndex = 50
        Me.txt1203.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt1203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1202
        '
        Me.txt1202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1202.Location = New System.Drawing.Point(60, 192)
        Me.txt1202.Name = "txt1202"
        Me.txt1202.Size = New System.Drawing.Size(230, 23)
        Me.txt1202.TabIndex = 49
        Me.txt1202.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt1201
        '
        Me.txt1201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1201.Location = New System.Drawing.Point(5, 192)
        Me.txt1201.Name = "txt1201"
        Me.txt1201.Size = New System.Drawing.Size(55, 23)
        Me.txt1201.TabIndex = 48
        Me.txt1201.Tag = "Категорія об’єкта"
        Me.txt1201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1106
        '
        Me.txt1106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1106.Location = New System.Drawing.Point(537, 169)
        Me.txt1106.Name = "txt1106"
        Me.txt1106.Size = New System.Drawing.Size(98, 23)
        Me.txt1106.TabIndex = 47
        Me.txt1106.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt1106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1105
        '
        Me.txt1105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1105.Location = New System.Drawing.Point(450, 169)
        Me.txt1105.Name = "txt1105"
        Me.txt1105.Size = New System.Drawing.Size(87, 23)
        Me.txt1105.TabIndex = 46
        Me.txt1105.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt1105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1104
        '
        Me.txt1104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1104.Location = New System.Drawing.Point(360, 169)
        Me.txt1104.Name = "txt1104"
        Me.txt1104.Size = New System.Drawing.Size(90, 23)
        Me.txt1104.TabIndex = 45
        Me.txt1104.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt1104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1103
        '
        Me.txt1103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1103.Location = New System.Drawing.Point(290, 169)
        Me.txt1103.Name = "txt1103"
        Me.txt1103.Size = New System.Drawing.Size(70, 23)
        Me.txt1103.TabIndex = 44
        Me.txt1103.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt1103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1102
        '
        Me.txt1102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1102.Location = New System.Drawing.Point(60, 169)
        Me.txt1102.Name = "txt1102"
        Me.txt1102.Size = New System.Drawing.Size(230, 23)
        Me.txt1102.TabIndex = 43
        Me.txt1102.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt1101
        '
        Me.txt1101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1101.Location = New System.Drawing.Point(5, 169)
        Me.txt1101.Name = "txt1101"
        Me.txt1101.Size = New System.Drawing.Size(55, 23)
        Me.txt1101.TabIndex = 42
        Me.txt1101.Tag = "Категорія об’єкта"
        Me.txt1101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1006
        '
        Me.txt1006.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1006.Location = New System.Drawing.Point(537, 146)
        Me.txt1006.Name = "txt1006"
        Me.txt1006.Size = New System.Drawing.Size(98, 23)
        Me.txt1006.TabIndex = 41
        Me.txt1006.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt1006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1005
        '
        Me.txt1005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1005.Location = New System.Drawing.Point(450, 146)
        Me.txt1005.Name = "txt1005"
        Me.txt1005.Size = New System.Drawing.Size(87, 23)
        Me.txt1005.TabIndex = 40
        Me.txt1005.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt1005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1004
        '
        Me.txt1004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1004.Location = New System.Drawing.Point(360, 146)
        Me.txt1004.Name = "txt1004"
        Me.txt1004.Size = New System.Drawing.Size(90, 23)
        Me.txt1004.TabIndex = 39
        Me.txt1004.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt1004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1003
        '
        Me.txt1003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1003.Location = New System.Drawing.Point(290, 146)
        Me.txt1003.Name = "txt1003"
        Me.txt1003.Size = New System.Drawing.Size(70, 23)
        Me.txt1003.TabIndex = 38
        Me.txt1003.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt1003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1002
        '
        Me.txt1002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1002.Location = New System.Drawing.Point(60, 146)
        Me.txt1002.Name = "txt1002"
        Me.txt1002.Size = New System.Drawing.Size(230, 23)
        Me.txt1002.TabIndex = 37
        Me.txt1002.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt1001
        '
        Me.txt1001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1001.Location = New System.Drawing.Point(5, 146)
        Me.txt1001.Name = "txt1001"
        Me.txt1001.Size = New System.Drawing.Size(55, 23)
        Me.txt1001.TabIndex = 36
        Me.txt1001.Tag = "Категорія об’єкта"
        Me.txt1001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(450, 18)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(87, 36)
        Me.TextBox4.TabIndex = 34
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Частка в загальній площі"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(537, 18)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(98, 36)
        Me.TextBox5.TabIndex = 35
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Надання в оренду" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1 - так; ' ' - ні)"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(360, 18)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(90, 36)
        Me.TextBox8.TabIndex = 33
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Загальна площа" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(кв.м)"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(290, 18)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(70, 36)
        Me.TextBox9.TabIndex = 32
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Рік набуття у власність"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(60, 18)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(230, 36)
        Me.TextBox10.TabIndex = 31
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "Місцезнаходження нерухомого" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "або марка (модель) рухомого майна"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(5, 18)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(55, 36)
        Me.TextBox11.TabIndex = 30
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Категорія об’єкта"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0906
        '
        Me.txt0906.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0906.Location = New System.Drawing.Point(537, 123)
        Me.txt0906.Name = "txt0906"
        Me.txt0906.Size = New System.Drawing.Size(98, 23)
        Me.txt0906.TabIndex = 24
        Me.txt0906.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt0906.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0905
        '
        Me.txt0905.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0905.Location = New System.Drawing.Point(450, 123)
        Me.txt0905.Name = "txt0905"
        Me.txt0905.Size = New System.Drawing.Size(87, 23)
        Me.txt0905.TabIndex = 23
        Me.txt0905.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt0905.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0904
        '
        Me.txt0904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0904.Location = New System.Drawing.Point(360, 123)
        Me.txt0904.Name = "txt0904"
        Me.txt0904.Size = New System.Drawing.Size(90, 23)
        Me.txt0904.TabIndex = 22
        Me.txt0904.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt0904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0903
        '
        Me.txt0903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0903.Location = New System.Drawing.Point(290, 123)
        Me.txt0903.Name = "txt0903"
        Me.txt0903.Size = New System.Drawing.Size(70, 23)
        Me.txt0903.TabIndex = 21
        Me.txt0903.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt0903.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0902
        '
        Me.txt0902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0902.Location = New System.Drawing.Point(60, 123)
        Me.txt0902.Name = "txt0902"
        Me.txt0902.Size = New System.Drawing.Size(230, 23)
        Me.txt0902.TabIndex = 20
        Me.txt0902.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt0901
        '
        Me.txt0901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0901.Location = New System.Drawing.Point(5, 123)
        Me.txt0901.Name = "txt0901"
        Me.txt0901.Size = New System.Drawing.Size(55, 23)
        Me.txt0901.TabIndex = 19
        Me.txt0901.Tag = "Категорія об’єкта"
        Me.txt0901.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0806
        '
        Me.txt0806.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0806.Location = New System.Drawing.Point(537, 100)
        Me.txt0806.Name = "txt0806"
        Me.txt0806.Size = New System.Drawing.Size(98, 23)
        Me.txt0806.TabIndex = 18
        Me.txt0806.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt0806.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0805
        '
        Me.txt0805.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0805.Location = New System.Drawing.Point(450, 100)
        Me.txt0805.Name = "txt0805"
        Me.txt0805.Size = New System.Drawing.Size(87, 23)
        Me.txt0805.TabIndex = 17
        Me.txt0805.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt0805.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0804
        '
        Me.txt0804.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0804.Location = New System.Drawing.Point(360, 100)
        Me.txt0804.Name = "txt0804"
        Me.txt0804.Size = New System.Drawing.Size(90, 23)
        Me.txt0804.TabIndex = 16
        Me.txt0804.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt0804.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0803
        '
        Me.txt0803.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0803.Location = New System.Drawing.Point(290, 100)
        Me.txt0803.Name = "txt0803"
        Me.txt0803.Size = New System.Drawing.Size(70, 23)
        Me.txt0803.TabIndex = 15
        Me.txt0803.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt0803.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0802
        '
        Me.txt0802.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0802.Location = New System.Drawing.Point(60, 100)
        Me.txt0802.Name = "txt0802"
        Me.txt0802.Size = New System.Drawing.Size(230, 23)
        Me.txt0802.TabIndex = 14
        Me.txt0802.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt0801
        '
        Me.txt0801.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0801.Location = New System.Drawing.Point(5, 100)
        Me.txt0801.Name = "txt0801"
        Me.txt0801.Size = New System.Drawing.Size(55, 23)
        Me.txt0801.TabIndex = 13
        Me.txt0801.Tag = "Категорія об’єкта"
        Me.txt0801.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0706
        '
        Me.txt0706.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0706.Location = New System.Drawing.Point(537, 77)
        Me.txt0706.Name = "txt0706"
        Me.txt0706.Size = New System.Drawing.Size(98, 23)
        Me.txt0706.TabIndex = 12
        Me.txt0706.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt0706.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0705
        '
        Me.txt0705.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0705.Location = New System.Drawing.Point(450, 77)
        Me.txt0705.Name = "txt0705"
        Me.txt0705.Size = New System.Drawing.Size(87, 23)
        Me.txt0705.TabIndex = 11
        Me.txt0705.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt0705.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0704
        '
        Me.txt0704.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0704.Location = New System.Drawing.Point(360, 77)
        Me.txt0704.Name = "txt0704"
        Me.txt0704.Size = New System.Drawing.Size(90, 23)
        Me.txt0704.TabIndex = 10
        Me.txt0704.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt0704.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0703
        '
        Me.txt0703.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0703.Location = New System.Drawing.Point(290, 77)
        Me.txt0703.Name = "txt0703"
        Me.txt0703.Size = New System.Drawing.Size(70, 23)
        Me.txt0703.TabIndex = 9
        Me.txt0703.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt0703.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0702
        '
        Me.txt0702.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0702.Location = New System.Drawing.Point(60, 77)
        Me.txt0702.Name = "txt0702"
        Me.txt0702.Size = New System.Drawing.Size(230, 23)
        Me.txt0702.TabIndex = 8
        Me.txt0702.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt0701
        '
        Me.txt0701.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0701.Location = New System.Drawing.Point(5, 77)
        Me.txt0701.Name = "txt0701"
        Me.txt0701.Size = New System.Drawing.Size(55, 23)
        Me.txt0701.TabIndex = 7
        Me.txt0701.Tag = "Категорія об’єкта"
        Me.txt0701.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0606
        '
        Me.txt0606.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0606.Location = New System.Drawing.Point(537, 54)
        Me.txt0606.Name = "txt0606"
        Me.txt0606.Size = New System.Drawing.Size(98, 23)
        Me.txt0606.TabIndex = 6
        Me.txt0606.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt0606.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0605
        '
        Me.txt0605.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0605.Location = New System.Drawing.Point(450, 54)
        Me.txt0605.Name = "txt0605"
        Me.txt0605.Size = New System.Drawing.Size(87, 23)
        Me.txt0605.TabIndex = 5
        Me.txt0605.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt0605.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0604
        '
        Me.txt0604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0604.Location = New System.Drawing.Point(360, 54)
        Me.txt0604.Name = "txt0604"
        Me.txt0604.Size = New System.Drawing.Size(90, 23)
        Me.txt0604.TabIndex = 4
        Me.txt0604.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt0604.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0603
        '
        Me.txt0603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0603.Location = New System.Drawing.Point(290, 54)
        Me.txt0603.Name = "txt0603"
        Me.txt0603.Size = New System.Drawing.Size(70, 23)
        Me.txt0603.TabIndex = 3
        Me.txt0603.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt0603.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0602
        '
        Me.txt0602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0602.Location = New System.Drawing.Point(60, 54)
        Me.txt0602.Name = "txt0602"
        Me.txt0602.Size = New System.Drawing.Size(230, 23)
        Me.txt0602.TabIndex = 2
        Me.txt0602.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt0601
        '
        Me.txt0601.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0601.Location = New System.Drawing.Point(5, 54)
        Me.txt0601.Name = "txt0601"
        Me.txt0601.Size = New System.Drawing.Size(55, 23)
        Me.txt0601.TabIndex = 1
        Me.txt0601.Tag = "Категорія об’єкта"
        Me.txt0601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gr2
        '
        Me.Gr2.Controls.Add(Me.txt2205)
        Me.Gr2.Controls.Add(Me.txt2204)
        Me.Gr2.Controls.Add(Me.txt2203)
        Me.Gr2.Controls.Add(Me.txt2202)
        Me.Gr2.Controls.Add(Me.txt2201)
        Me.Gr2.Controls.Add(Me.TextBox33)
        Me.Gr2.Controls.Add(Me.txt1705)
        Me.Gr2.Controls.Add(Me.txt1704)
        Me.Gr2.Controls.Add(Me.txt1703)
        Me.Gr2.Controls.Add(Me.txt1702)
        Me.Gr2.Controls.Add(Me.txt1701)
        Me.Gr2.Controls.Add(Me.TextBox13)
        Me.Gr2.Controls.Add(Me.txt2301)
        Me.Gr2.Controls.Add(Me.TextBox39)
        Me.Gr2.Controls.Add(Me.s016)
        Me.Gr2.Controls.Add(Me.s015)
        Me.Gr2.Controls.Add(Me.s014)
        Me.Gr2.Controls.Add(Me.s013)
        Me.Gr2.Controls.Add(Me.s012)
        Me.Gr2.Controls.Add(Me.s011)
        Me.Gr2.Controls.Add(Me.txt2303)
        Me.Gr2.Controls.Add(Me.TextBox25)
        Me.Gr2.Controls.Add(Me.txt2302)
        Me.Gr2.Controls.Add(Me.TextBox12)
        Me.Gr2.Controls.Add(Me.TextBox18)
        Me.Gr2.Controls.Add(Me.TextBox48)
        Me.Gr2.Controls.Add(Me.TextBox47)
        Me.Gr2.Controls.Add(Me.txt2105)
        Me.Gr2.Controls.Add(Me.txt2104)
        Me.Gr2.Controls.Add(Me.txt2103)
        Me.Gr2.Controls.Add(Me.txt2102)
        Me.Gr2.Controls.Add(Me.txt2101)
        Me.Gr2.Controls.Add(Me.TextBox16)
        Me.Gr2.Controls.Add(Me.TextBox17)
        Me.Gr2.Controls.Add(Me.TextBox19)
        Me.Gr2.Controls.Add(Me.TextBox20)
        Me.Gr2.Controls.Add(Me.TextBox21)
        Me.Gr2.Controls.Add(Me.TextBox22)
        Me.Gr2.Controls.Add(Me.txt2005)
        Me.Gr2.Controls.Add(Me.txt2004)
        Me.Gr2.Controls.Add(Me.txt2003)
        Me.Gr2.Controls.Add(Me.txt2002)
        Me.Gr2.Controls.Add(Me.txt2001)
        Me.Gr2.Controls.Add(Me.TextBox28)
        Me.Gr2.Controls.Add(Me.txt1905)
        Me.Gr2.Controls.Add(Me.txt1904)
        Me.Gr2.Controls.Add(Me.txt1903)
        Me.Gr2.Controls.Add(Me.txt1902)
        Me.Gr2.Controls.Add(Me.txt1901)
        Me.Gr2.Controls.Add(Me.TextBox34)
        Me.Gr2.Controls.Add(Me.txt1805)
        Me.Gr2.Controls.Add(Me.txt1804)
        Me.Gr2.Controls.Add(Me.txt1803)
        Me.Gr2.Controls.Add(Me.txt1802)
        Me.Gr2.Controls.Add(Me.txt1801)
        Me.Gr2.Controls.Add(Me.TextBox40)
        Me.Gr2.Controls.Add(Me.txt1605)
        Me.Gr2.Controls.Add(Me.txt1604)
        Me.Gr2.Controls.Add(Me.txt1603)
        Me.Gr2.Controls.Add(Me.txt1602)
        Me.Gr2.Controls.Add(Me.txt1601)
        Me.Gr2.Controls.Add(Me.TextBox46)
        Me.Gr2.Controls.Add(Me.Label1)
        Me.Gr2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr2.Location = New System.Drawing.Point(12, 20)
        Me.Gr2.Name = "Gr2"
        Me.Gr2.Size = New System.Drawing.Size(640, 290)
        Me.Gr2.TabIndex = 108
        Me.Gr2.TabStop = False
        Me.Gr2.Text = "Інформація про інші джерела доходів"
        '
        'txt2205
        '
        Me.txt2205.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2205.Location = New System.Drawing.Point(542, 192)
        Me.txt2205.Name = "txt2205"
        Me.txt2205.Size = New System.Drawing.Size(93, 23)
        Me.txt2205.TabIndex = 151
        Me.txt2205.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt2205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2204
        '
        Me.txt2204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2204.Location = New System.Drawing.Point(449, 192)
        Me.txt2204.Name = "txt2204"
        Me.txt2204.Size = New System.Drawing.Size(93, 23)
        Me.txt2204.TabIndex = 150
        Me.txt2204.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt2204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2203
        '
        Me.txt2203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2203.Location = New System.Drawing.Point(356, 192)
        Me.txt2203.Name = "txt2203"
        Me.txt2203.Size = New System.Drawing.Size(93, 23)
        Me.txt2203.TabIndex = 149
        Me.txt2203.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt2203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2202
        '
        Me.txt2202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2202.Location = New System.Drawing.Point(263, 192)
        Me.txt2202.Name = "txt2202"
        Me.txt2202.Size = New System.Drawing.Size(93, 23)
        Me.txt2202.TabIndex = 148
        Me.txt2202.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt2202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2201
        '
        Me.txt2201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2201.Location = New System.Drawing.Point(169, 192)
        Me.txt2201.Name = "txt2201"
        Me.txt2201.Size = New System.Drawing.Size(94, 23)
        Me.txt2201.TabIndex = 147
        Me.txt2201.Tag = "Сума доходу за рік"
        Me.txt2201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox33
        '
        Me.TextBox33.Enabled = False
        Me.TextBox33.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(5, 192)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(164, 23)
        Me.TextBox33.TabIndex = 146
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = "інші доходи"
        '
        'txt1705
        '
        Me.txt1705.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1705.Location = New System.Drawing.Point(542, 77)
        Me.txt1705.Name = "txt1705"
        Me.txt1705.Size = New System.Drawing.Size(93, 23)
        Me.txt1705.TabIndex = 145
        Me.txt1705.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt1705.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1704
        '
        Me.txt1704.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1704.Location = New System.Drawing.Point(449, 77)
        Me.txt1704.Name = "txt1704"
        Me.txt1704.Size = New System.Drawing.Size(93, 23)
        Me.txt1704.TabIndex = 144
        Me.txt1704.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt1704.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1703
        '
        Me.txt1703.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1703.Location = New System.Drawing.Point(356, 77)
        Me.txt1703.Name = "txt1703"
        Me.txt1703.Size = New System.Drawing.Size(93, 23)
        Me.txt1703.TabIndex = 143
        Me.txt1703.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt1703.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1702
        '
        Me.txt1702.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1702.Location = New System.Drawing.Point(263, 77)
        Me.txt1702.Name = "txt1702"
        Me.txt1702.Size = New System.Drawing.Size(93, 23)
        Me.txt1702.TabIndex = 142
        Me.txt1702.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt1702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1701
        '
        Me.txt1701.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1701.Location = New System.Drawing.Point(169, 77)
        Me.txt1701.Name = "txt1701"
        Me.txt1701.Size = New System.Drawing.Size(94, 23)
        Me.txt1701.TabIndex = 141
        Me.txt1701.Tag = "Сума доходу за рік"
        Me.txt1701.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(5, 77)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(164, 23)
        Me.TextBox13.TabIndex = 140
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "винагорода по ЦПХ"
        '
        'txt2301
        '
        Me.txt2301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2301.Location = New System.Drawing.Point(169, 215)
        Me.txt2301.Name = "txt2301"
        Me.txt2301.Size = New System.Drawing.Size(94, 23)
        Me.txt2301.TabIndex = 134
        Me.txt2301.Tag = "Сума доходу за рік"
        Me.txt2301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox39
        '
        Me.TextBox39.Enabled = False
        Me.TextBox39.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox39.ForeColor = System.Drawing.Color.Green
        Me.TextBox39.Location = New System.Drawing.Point(5, 215)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(164, 23)
        Me.TextBox39.TabIndex = 133
        Me.TextBox39.Tag = ""
        Me.TextBox39.Text = "на єдиному податку"
        '
        's016
        '
        Me.s016.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s016.Location = New System.Drawing.Point(542, 261)
    End Sub

End Class
