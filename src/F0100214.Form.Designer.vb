Partial Class F0100214
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txt99402.Tag = "Сума доходу за рік"
        Me.txt99402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99401.Location = New System.Drawing.Point(5, 163)
        Me.txt99401.Name = "txt99401"
        Me.txt99401.Size = New System.Drawing.Size(130, 23)
        Me.txt99401.TabIndex = 244
        Me.txt99401.Tag = "Сума доходу за рік"
        Me.txt99401.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99304.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99304.Location = New System.Drawing.Point(315, 139)
        Me.txt99304.Name = "txt99304"
        Me.txt99304.Size = New System.Drawing.Size(140, 23)
        Me.txt99304.TabIndex = 237
        Me.txt99304.Tag = "Сума доходу за рік"
        Me.txt99304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99303.Location = New System.Drawing.Point(225, 139)
        Me.txt99303.Name = "txt99303"
        Me.txt99303.Size = New System.Drawing.Size(90, 23)
        Me.txt99303.TabIndex = 238
        Me.txt99303.Tag = "Сума доходу за рік"
        Me.txt99303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99302.Location = New System.Drawing.Point(135, 139)
        Me.txt99302.Name = "txt99302"
        Me.txt99302.Size = New System.Drawing.Size(90, 23)
        Me.txt99302.TabIndex = 239
        Me.txt99302.Tag = "Сума доходу за рік"
        Me.txt99302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99301.Location = New System.Drawing.Point(5, 139)
        Me.txt99301.Name = "txt99301"
        Me.txt99301.Size = New System.Drawing.Size(130, 23)
        Me.txt99301.TabIndex = 240
        Me.txt99301.Tag = "Сума доходу за рік"
        Me.txt99301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99204.Location = New System.Drawing.Point(315, 115)
        Me.txt99204.Name = "txt99204"
        Me.txt99204.Size = New System.Drawing.Size(140, 23)
        Me.txt99204.TabIndex = 233
        Me.txt99204.Tag = "Сума доходу за рік"
        Me.txt99204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99203.Location = New System.Drawing.Point(225, 115)
        Me.txt99203.Name = "txt99203"
        Me.txt99203.Size = New System.Drawing.Size(90, 23)
        Me.txt99203.TabIndex = 234
        Me.txt99203.Tag = "Сума доходу за рік"
        Me.txt99203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99202.Location = New System.Drawing.Point(135, 115)
        Me.txt99202.Name = "txt99202"
        Me.txt99202.Size = New System.Drawing.Size(90, 23)
        Me.txt99202.TabIndex = 235
        Me.txt99202.Tag = "Сума доходу за рік"
        Me.txt99202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99201.Location = New System.Drawing.Point(5, 115)
        Me.txt99201.Name = "txt99201"
        Me.txt99201.Size = New System.Drawing.Size(130, 23)
        Me.txt99201.TabIndex = 236
        Me.txt99201.Tag = "Сума доходу за рік"
        Me.txt99201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99104.Location = New System.Drawing.Point(315, 91)
        Me.txt99104.Name = "txt99104"
        Me.txt99104.Size = New System.Drawing.Size(140, 23)
        Me.txt99104.TabIndex = 229
        Me.txt99104.Tag = "Сума доходу за рік"
        Me.txt99104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99103.Location = New System.Drawing.Point(225, 91)
        Me.txt99103.Name = "txt99103"
        Me.txt99103.Size = New System.Drawing.Size(90, 23)
        Me.txt99103.TabIndex = 230
        Me.txt99103.Tag = "Сума доходу за рік"
        Me.txt99103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99102.Location = New System.Drawing.Point(135, 91)
        Me.txt99102.Name = "txt99102"
        Me.txt99102.Size = New System.Drawing.Size(90, 23)
        Me.txt99102.TabIndex = 231
        Me.txt99102.Tag = "Сума доходу за рік"
        Me.txt99102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99101.Location = New System.Drawing.Point(5, 91)
        Me.txt99101.Name = "txt99101"
        Me.txt99101.Size = New System.Drawing.Size(130, 23)
        Me.txt99101.TabIndex = 232
        Me.txt99101.Tag = "Сума доходу за рік"
        Me.txt99101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99004.Location = New System.Drawing.Point(315, 67)
        Me.txt99004.Name = "txt99004"
        Me.txt99004.Size = New System.Drawing.Size(140, 23)
        Me.txt99004.TabIndex = 225
        Me.txt99004.Tag = "Сума доходу за рік"
        Me.txt99004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99003.Location = New System.Drawing.Point(225, 67)
        Me.txt99003.Name = "txt99003"
        Me.txt99003.Size = New System.Drawing.Size(90, 23)
        Me.txt99003.TabIndex = 226
        Me.txt99003.Tag = "Сума доходу за рік"
        Me.txt99003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99002.Location = New System.Drawing.Point(135, 67)
        Me.txt99002.Name = "txt99002"
        Me.txt99002.Size = New System.Drawing.Size(90, 23)
        Me.txt99002.TabIndex = 227
        Me.txt99002.Tag = "Сума доходу за рік"
        Me.txt99002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt99001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt99001.Location = New System.Drawing.Point(5, 67)
        Me.txt99001.Name = "txt99001"
        Me.txt99001.Size = New System.Drawing.Size(130, 23)
        Me.txt99001.TabIndex = 228
        Me.txt99001.Tag = "Сума доходу за рік"
        Me.txt99001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox27.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(5, 19)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(130, 23)
        Me.TextBox27.TabIndex = 224
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "Назва документа"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox30.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(135, 19)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(90, 23)
        Me.TextBox30.TabIndex = 217
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = "Номер"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox31.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(225, 19)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(90, 23)
        Me.TextBox31.TabIndex = 218
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = "Дата"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox32.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(315, 19)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(140, 23)
        Me.TextBox32.TabIndex = 219
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = "Назва файла"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt98904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt98904.Location = New System.Drawing.Point(315, 43)
        Me.txt98904.Name = "txt98904"
        Me.txt98904.Size = New System.Drawing.Size(140, 23)
        Me.txt98904.TabIndex = 220
        Me.txt98904.Tag = "Сума доходу за рік"
        Me.txt98904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt98903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt98903.Location = New System.Drawing.Point(225, 43)
        Me.txt98903.Name = "txt98903"
        Me.txt98903.Size = New System.Drawing.Size(90, 23)
        Me.txt98903.TabIndex = 221
        Me.txt98903.Tag = "Сума доходу за рік"
        Me.txt98903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt98902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt98902.Location = New System.Drawing.Point(135, 43)
        Me.txt98902.Name = "txt98902"
        Me.txt98902.Size = New System.Drawing.Size(90, 23)
        Me.txt98902.TabIndex = 222
        Me.txt98902.Tag = "Сума доходу за рік"
        Me.txt98902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt98901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt98901.Location = New System.Drawing.Point(5, 43)
        Me.txt98901.Name = "txt98901"
        Me.txt98901.Size = New System.Drawing.Size(130, 23)
        Me.txt98901.TabIndex = 223
        Me.txt98901.Tag = "Сума доходу за рік"
        Me.txt98901.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OFD1.DefaultExt = "pdf"
        Me.OFD1.Filter = "PDF|*.pdf|JPG, PNG|*.jpg;*.png"
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(110, 319)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(53, 17)
        Me.Label55.TabIndex = 129
        Me.Label55.Text = "ПДФО:"
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(520, 319)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(44, 17)
        Me.Label57.TabIndex = 130
        Me.Label57.Text = "МПЗ:"
        Me.tMPZ.BackColor = System.Drawing.SystemColors.Control
        Me.tMPZ.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tMPZ.ForeColor = System.Drawing.Color.Brown
        Me.tMPZ.Location = New System.Drawing.Point(561, 315)
        Me.tMPZ.Name = "tMPZ"
        Me.tMPZ.ReadOnly = True
        Me.tMPZ.Size = New System.Drawing.Size(90, 26)
        Me.tMPZ.TabIndex = 131
        Me.tMPZ.Tag = "ЄСВ до сплати за рік"
        Me.tMPZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F0100214
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(664, 575)
        Me.Controls.Add(Me.tMPZ)
        Me.Controls.Add(Me.chESV)
        Me.Controls.Add(Me.sESV)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.sVZ)
        Me.Controls.Add(Me.sPDFO)
        Me.Controls.Add(Me.Gr0)
        Me.Controls.Add(Me.cmbTabl)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Gr5)
        Me.Controls.Add(Me.Gr1)
        Me.Controls.Add(Me.Gr9)
        Me.Controls.Add(Me.Gr3)
        Me.Controls.Add(Me.Gr6)
        Me.Controls.Add(Me.Gr7)
        Me.Controls.Add(Me.Gr2)
        Me.Controls.Add(Me.PanelSPR)
        Me.Controls.Add(Me.Gr4)
        Me.Controls.Add(Me.Gr8)
        Me.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "F0100214"
        Me.Text = "FreeZvit - Декларація про майновий стан"
        Me.Gr1.ResumeLayout(False)
        Me.Gr1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Gr3.ResumeLayout(False)
        Me.Gr3.PerformLayout()
        Me.Gr2.ResumeLayout(False)
        Me.Gr2.PerformLayout()
        Me.Gr0.ResumeLayout(False)
        Me.Gr0.PerformLayout()
        Me.PanelSPR.ResumeLayout(False)
        Me.PanelSPR.PerformLayout()
        Me.Gr4.ResumeLayout(False)
        Me.Gr4.PerformLayout()
        Me.Gr5.ResumeLayout(False)
        Me.Gr5.PerformLayout()
        Me.Gr6.ResumeLayout(False)
        Me.Gr6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Gr7.ResumeLayout(False)
        Me.Gr7.PerformLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gr8.ResumeLayout(False)
        Me.Gr8.PerformLayout()
        Me.Gr9.ResumeLayout(False)
        Me.Gr9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
