<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txt00 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txt01 = New System.Windows.Forms.TextBox()
        Me.txt02 = New System.Windows.Forms.TextBox()
        Me.txt03 = New System.Windows.Forms.TextBox()
        Me.GrBox = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt16 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt17 = New System.Windows.Forms.TextBox()
        Me.txt15 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt14 = New System.Windows.Forms.TextBox()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.txt04 = New System.Windows.Forms.TextBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt09 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt08 = New System.Windows.Forms.TextBox()
        Me.txt07 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt06 = New System.Windows.Forms.TextBox()
        Me.txt05 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsError = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbYR = New System.Windows.Forms.ComboBox()
        Me.cmbTP = New System.Windows.Forms.ComboBox()
        Me.GrBox.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt00
        '
        Me.txt00.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt00.Location = New System.Drawing.Point(13, 5)
        Me.txt00.Name = "txt00"
        Me.txt00.Size = New System.Drawing.Size(190, 26)
        Me.txt00.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Location = New System.Drawing.Point(209, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 24)
        Me.Button4.TabIndex = 61
        Me.Button4.TabStop = False
        Me.Button4.Text = "E"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txt01
        '
        Me.txt01.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt01.Location = New System.Drawing.Point(6, 22)
        Me.txt01.Name = "txt01"
        Me.txt01.Size = New System.Drawing.Size(190, 24)
        Me.txt01.TabIndex = 62
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt02.Location = New System.Drawing.Point(202, 22)
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(184, 24)
        Me.txt02.TabIndex = 63
        '
        'txt03
        '
        Me.txt03.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt03.Location = New System.Drawing.Point(392, 22)
        Me.txt03.Name = "txt03"
        Me.txt03.Size = New System.Drawing.Size(190, 24)
        Me.txt03.TabIndex = 64
        '
        'GrBox
        '
        Me.GrBox.Controls.Add(Me.Label14)
        Me.GrBox.Controls.Add(Me.txt16)
        Me.GrBox.Controls.Add(Me.Label13)
        Me.GrBox.Controls.Add(Me.Label12)
        Me.GrBox.Controls.Add(Me.Label11)
        Me.GrBox.Controls.Add(Me.Label10)
        Me.GrBox.Controls.Add(Me.Label9)
        Me.GrBox.Controls.Add(Me.Label8)
        Me.GrBox.Controls.Add(Me.Label7)
        Me.GrBox.Controls.Add(Me.Label6)
        Me.GrBox.Controls.Add(Me.Label5)
        Me.GrBox.Controls.Add(Me.txt17)
        Me.GrBox.Controls.Add(Me.txt15)
        Me.GrBox.Controls.Add(Me.Label4)
        Me.GrBox.Controls.Add(Me.txt12)
        Me.GrBox.Controls.Add(Me.Label3)
        Me.GrBox.Controls.Add(Me.txt14)
        Me.GrBox.Controls.Add(Me.txt13)
        Me.GrBox.Controls.Add(Me.txt04)
        Me.GrBox.Controls.Add(Me.txt11)
        Me.GrBox.Controls.Add(Me.txt10)
        Me.GrBox.Controls.Add(Me.txt09)
        Me.GrBox.Controls.Add(Me.Label2)
        Me.GrBox.Controls.Add(Me.txt08)
        Me.GrBox.Controls.Add(Me.txt07)
        Me.GrBox.Controls.Add(Me.Label1)
        Me.GrBox.Controls.Add(Me.txt06)
        Me.GrBox.Controls.Add(Me.txt05)
        Me.GrBox.Controls.Add(Me.txt03)
        Me.GrBox.Controls.Add(Me.txt02)
        Me.GrBox.Controls.Add(Me.txt01)
        Me.GrBox.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GrBox.Location = New System.Drawing.Point(7, 33)
        Me.GrBox.Name = "GrBox"
        Me.GrBox.Size = New System.Drawing.Size(589, 279)
        Me.GrBox.TabIndex = 65
        Me.GrBox.TabStop = False
        Me.GrBox.Text = "Реєстраційні дані ДРФО"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 234)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 18)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "Назва банку"
        '
        'txt16
        '
        Me.txt16.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt16.Location = New System.Drawing.Point(6, 254)
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(576, 24)
        Me.txt16.TabIndex = 91
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(392, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(152, 18)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "Код ЄДРПОУ банку"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(76, 192)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 18)
        Me.Label12.TabIndex = 89
        Me.Label12.Text = "номер рахунку"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(272, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 18)
        Me.Label11.TabIndex = 88
        Me.Label11.Text = "e-mail"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(517, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 18)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "кв."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(461, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 18)
        Me.Label9.TabIndex = 86
        Me.Label9.Text = "корп."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(388, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 18)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "буд."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(198, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 18)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "вулиця"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(272, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 18)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "район"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 18)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "область"
        '
        'txt17
        '
        Me.txt17.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt17.Location = New System.Drawing.Point(392, 210)
        Me.txt17.Name = "txt17"
        Me.txt17.ReadOnly = True
        Me.txt17.Size = New System.Drawing.Size(190, 24)
        Me.txt17.TabIndex = 81
        '
        'txt15
        '
        Me.txt15.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt15.Location = New System.Drawing.Point(80, 210)
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(306, 24)
        Me.txt15.TabIndex = 80
        Me.txt15.Text = "UA"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 18)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "МФО"
        '
        'txt12
        '
        Me.txt12.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt12.Location = New System.Drawing.Point(6, 166)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(264, 24)
        Me.txt12.TabIndex = 78
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 18)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "телефон"
        '
        'txt14
        '
        Me.txt14.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt14.Location = New System.Drawing.Point(6, 210)
        Me.txt14.Name = "txt14"
        Me.txt14.ReadOnly = True
        Me.txt14.Size = New System.Drawing.Size(68, 24)
        Me.txt14.TabIndex = 76
        '
        'txt13
        '
        Me.txt13.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt13.Location = New System.Drawing.Point(276, 166)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(306, 24)
        Me.txt13.TabIndex = 75
        '
        'txt04
        '
        Me.txt04.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt04.Location = New System.Drawing.Point(6, 70)
        Me.txt04.Name = "txt04"
        Me.txt04.Size = New System.Drawing.Size(68, 24)
        Me.txt04.TabIndex = 74
        '
        'txt11
        '
        Me.txt11.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt11.Location = New System.Drawing.Point(521, 118)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(61, 24)
        Me.txt11.TabIndex = 73
        '
        'txt10
        '
        Me.txt10.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt10.Location = New System.Drawing.Point(465, 118)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(50, 24)
        Me.txt10.TabIndex = 72
        '
        'txt09
        '
        Me.txt09.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt09.Location = New System.Drawing.Point(392, 118)
        Me.txt09.Name = "txt09"
        Me.txt09.Size = New System.Drawing.Size(67, 24)
        Me.txt09.TabIndex = 71
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 18)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "населений пункт"
        '
        'txt08
        '
        Me.txt08.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt08.Location = New System.Drawing.Point(202, 118)
        Me.txt08.Name = "txt08"
        Me.txt08.Size = New System.Drawing.Size(184, 24)
        Me.txt08.TabIndex = 69
        '
        'txt07
        '
        Me.txt07.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt07.Location = New System.Drawing.Point(6, 118)
        Me.txt07.Name = "txt07"
        Me.txt07.Size = New System.Drawing.Size(190, 24)
        Me.txt07.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 18)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "індекс"
        '
        'txt06
        '
        Me.txt06.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt06.Location = New System.Drawing.Point(276, 70)
        Me.txt06.Name = "txt06"
        Me.txt06.ReadOnly = True
        Me.txt06.Size = New System.Drawing.Size(306, 24)
        Me.txt06.TabIndex = 66
        '
        'txt05
        '
        Me.txt05.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt05.Location = New System.Drawing.Point(80, 70)
        Me.txt05.Name = "txt05"
        Me.txt05.ReadOnly = True
        Me.txt05.Size = New System.Drawing.Size(190, 24)
        Me.txt05.TabIndex = 65
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(209, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 26)
        Me.Button1.TabIndex = 66
        Me.Button1.Text = "Створити звіт"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsError})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 315)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(603, 22)
        Me.StatusStrip1.TabIndex = 67
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsError
        '
        Me.tsError.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tsError.ForeColor = System.Drawing.Color.Red
        Me.tsError.Name = "tsError"
        Me.tsError.Size = New System.Drawing.Size(0, 17)
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(527, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 26)
        Me.Button2.TabIndex = 68
        Me.Button2.Text = "#ДПС"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmbYR
        '
        Me.cmbYR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYR.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbYR.FormattingEnabled = True
        Me.cmbYR.Location = New System.Drawing.Point(319, 5)
        Me.cmbYR.Name = "cmbYR"
        Me.cmbYR.Size = New System.Drawing.Size(74, 24)
        Me.cmbYR.TabIndex = 70
        '
        'cmbTP
        '
        Me.cmbTP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTP.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbTP.FormattingEnabled = True
        Me.cmbTP.Items.AddRange(New Object() {"Звітна", "Звітна нова", "Уточнююча"})
        Me.cmbTP.Location = New System.Drawing.Point(399, 5)
        Me.cmbTP.Name = "cmbTP"
        Me.cmbTP.Size = New System.Drawing.Size(122, 24)
        Me.cmbTP.TabIndex = 71
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(603, 337)
        Me.Controls.Add(Me.cmbTP)
        Me.Controls.Add(Me.cmbYR)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txt00)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GrBox)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WelvaZa - Створення звітності"
        Me.GrBox.ResumeLayout(False)
        Me.GrBox.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txt00 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txt01 As System.Windows.Forms.TextBox
    Friend WithEvents txt02 As System.Windows.Forms.TextBox
    Friend WithEvents txt03 As System.Windows.Forms.TextBox
    Friend WithEvents GrBox As System.Windows.Forms.GroupBox
    Friend WithEvents txt06 As System.Windows.Forms.TextBox
    Friend WithEvents txt05 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt08 As System.Windows.Forms.TextBox
    Friend WithEvents txt07 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt09 As System.Windows.Forms.TextBox
    Friend WithEvents txt04 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsError As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents cmbYR As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTP As System.Windows.Forms.ComboBox

End Class
