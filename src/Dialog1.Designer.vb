<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RTextBox1 = New RtfBox
        Me.bt0 = New System.Windows.Forms.Button
        Me.bt1 = New System.Windows.Forms.Button
        Me.bt2 = New System.Windows.Forms.Button
        Me.bt3 = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabStop = False
        '
        'RTextBox1
        '
        Me.RTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTextBox1.Location = New System.Drawing.Point(68, 10)
        Me.RTextBox1.Name = "RTextBox1"
        Me.RTextBox1.ReadOnly = True
        Me.RTextBox1.Size = New System.Drawing.Size(338, 70)
        Me.RTextBox1.TabStop = False
        '
        'bt0
        '
        Me.bt0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bt0.Location = New System.Drawing.Point(311, 88)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(95, 27)
        Me.bt0.TabIndex = 0
        '
        'bt1
        '
        Me.bt1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bt1.Location = New System.Drawing.Point(210, 88)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(95, 27)
        Me.bt1.TabIndex = 1
        '
        'bt2
        '
        Me.bt2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bt2.Location = New System.Drawing.Point(109, 88)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(95, 27)
        Me.bt2.TabIndex = 2
        '
        'bt3
        '
        Me.bt3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bt3.Location = New System.Drawing.Point(8, 88)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(95, 27)
        Me.bt3.TabIndex = 3
        '
        'Dialog1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(414, 125)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt1)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.RTextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "WelvaZa"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RTextBox1 As RtfBox
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
End Class
