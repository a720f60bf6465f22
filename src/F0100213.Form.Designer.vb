Partial Class F0100213
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txt9601.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9601.Location = New System.Drawing.Point(5, 211)
        Me.txt9601.Name = "txt9601"
        Me.txt9601.Size = New System.Drawing.Size(130, 23)
        Me.txt9601.TabIndex = 252
        Me.txt9601.Tag = "Сума доходу за рік"
        Me.txt9601.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9504
        '
        Me.txt9504.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9504.Location = New System.Drawing.Point(315, 187)
        Me.txt9504.Name = "txt9504"
        Me.txt9504.Size = New System.Drawing.Size(140, 23)
        Me.txt9504.TabIndex = 245
        Me.txt9504.Tag = "Сума доходу за рік"
        Me.txt9504.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9503
        '
        Me.txt9503.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9503.Location = New System.Drawing.Point(225, 187)
        Me.txt9503.Name = "txt9503"
        Me.txt9503.Size = New System.Drawing.Size(90, 23)
        Me.txt9503.TabIndex = 246
        Me.txt9503.Tag = "Сума доходу за рік"
        Me.txt9503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9502
        '
        Me.txt9502.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9502.Location = New System.Drawing.Point(135, 187)
        Me.txt9502.Name = "txt9502"
        Me.txt9502.Size = New System.Drawing.Size(90, 23)
        Me.txt9502.TabIndex = 247
        Me.txt9502.Tag = "Сума доходу за рік"
        Me.txt9502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9501
        '
        Me.txt9501.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9501.Location = New System.Drawing.Point(5, 187)
        Me.txt9501.Name = "txt9501"
        Me.txt9501.Size = New System.Drawing.Size(130, 23)
        Me.txt9501.TabIndex = 248
        Me.txt9501.Tag = "Сума доходу за рік"
        Me.txt9501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9404
        '
        Me.txt9404.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9404.Location = New System.Drawing.Point(315, 163)
        Me.txt9404.Name = "txt9404"
        Me.txt9404.Size = New System.Drawing.Size(140, 23)
        Me.txt9404.TabIndex = 241
        Me.txt9404.Tag = "Сума доходу за рік"
        Me.txt9404.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9403
        '
        Me.txt9403.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9403.Location = New System.Drawing.Point(225, 163)
        Me.txt9403.Name = "txt9403"
        Me.txt9403.Size = New System.Drawing.Size(90, 23)
        Me.txt9403.TabIndex = 242
        Me.txt9403.Tag = "Сума доходу за рік"
        Me.txt9403.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9402
        '
        Me.txt9402.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9402.Location = New System.Drawing.Point(135, 163)
        Me.txt9402.Name = "txt9402"
        Me.txt9402.Size = New System.Drawing.Size(90, 23)
        Me.txt9402.TabIndex = 243
        Me.txt9402.Tag = "Сума доходу за рік"
        Me.txt9402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9401
        '
        Me.txt9401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9401.Location = New System.Drawing.Point(5, 163)
        Me.txt9401.Name = "txt9401"
        Me.txt9401.Size = New System.Drawing.Size(130, 23)
        Me.txt9401.TabIndex = 244
        Me.txt9401.Tag = "Сума доходу за рік"
        Me.txt9401.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9304
        '
        Me.txt9304.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9304.Location = New System.Drawing.Point(315, 139)
        Me.txt9304.Name = "txt9304"
        Me.txt9304.Size = New System.Drawing.Size(140, 23)
        Me.txt9304.TabIndex = 237
        Me.txt9304.Tag = "Сума доходу за рік"
        Me.txt9304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9303
        '
        Me.txt9303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9303.Location = New System.Drawing.Point(225, 139)
        Me.txt9303.Name = "txt9303"
        Me.txt9303.Size = New System.Drawing.Size(90, 23)
        Me.txt9303.TabIndex = 238
        Me.txt9303.Tag = "Сума доходу за рік"
        Me.txt9303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9302
        '
        Me.txt9302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9302.Location = New System.Drawing.Point(135, 139)
        Me.txt9302.Name = "txt9302"
        Me.txt9302.Size = New System.Drawing.Size(90, 23)
        Me.txt9302.TabIndex = 239
        Me.txt9302.Tag = "Сума доходу за рік"
        Me.txt9302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9301
        '
        Me.txt9301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9301.Location = New System.Drawing.Point(5, 139)
        Me.txt9301.Name = "txt9301"
        Me.txt9301.Size = New System.Drawing.Size(130, 23)
        Me.txt9301.TabIndex = 240
        Me.txt9301.Tag = "Сума доходу за рік"
        Me.txt9301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9204
        '
        Me.txt9204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9204.Location = New System.Drawing.Point(315, 115)
        Me.txt9204.Name = "txt9204"
        Me.txt9204.Size = New System.Drawing.Size(140, 23)
        Me.txt9204.TabIndex = 233
        Me.txt9204.Tag = "Сума доходу за рік"
        Me.txt9204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9203
        '
        Me.txt9203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9203.Location = New System.Drawing.Point(225, 115)
        Me.txt9203.Name = "txt9203"
        Me.txt9203.Size = New System.Drawing.Size(90, 23)
        Me.txt9203.TabIndex = 234
        Me.txt9203.Tag = "Сума доходу за рік"
        Me.txt9203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9202
        '
        Me.txt9202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9202.Location = New System.Drawing.Point(135, 115)
        Me.txt9202.Name = "txt9202"
        Me.txt9202.Size = New System.Drawing.Size(90, 23)
        Me.txt9202.TabIndex = 235
        Me.txt9202.Tag = "Сума доходу за рік"
        Me.txt9202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9201
        '
        Me.txt9201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9201.Location = New System.Drawing.Point(5, 115)
        Me.txt9201.Name = "txt9201"
        Me.txt9201.Size = New System.Drawing.Size(130, 23)
        Me.txt9201.TabIndex = 236
        Me.txt9201.Tag = "Сума доходу за рік"
        Me.txt9201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9104
        '
        Me.txt9104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9104.Location = New System.Drawing.Point(315, 91)
        Me.txt9104.Name = "txt9104"
        Me.txt9104.Size = New System.Drawing.Size(140, 23)
        Me.txt9104.TabIndex = 229
        Me.txt9104.Tag = "Сума доходу за рік"
        Me.txt9104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9103
        '
        Me.txt9103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9103.Location = New System.Drawing.Point(225, 91)
        Me.txt9103.Name = "txt9103"
        Me.txt9103.Size = New System.Drawing.Size(90, 23)
        Me.txt9103.TabIndex = 230
        Me.txt9103.Tag = "Сума доходу за рік"
        Me.txt9103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9102
        '
        Me.txt9102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9102.Location = New System.Drawing.Point(135, 91)
        Me.txt9102.Name = "txt9102"
        Me.txt9102.Size = New System.Drawing.Size(90, 23)
        Me.txt9102.TabIndex = 231
        Me.txt9102.Tag = "Сума доходу за рік"
        Me.txt9102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9101
        '
        Me.txt9101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9101.Location = New System.Drawing.Point(5, 91)
        Me.txt9101.Name = "txt9101"
        Me.txt9101.Size = New System.Drawing.Size(130, 23)
        Me.txt9101.TabIndex = 232
        Me.txt9101.Tag = "Сума доходу за рік"
        Me.txt9101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9004
        '
        Me.txt9004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9004.Location = New System.Drawing.Point(315, 67)
        Me.txt9004.Name = "txt9004"
        Me.txt9004.Size = New System.Drawing.Size(140, 23)
        Me.txt9004.TabIndex = 225
        Me.txt9004.Tag = "Сума доходу за рік"
        Me.txt9004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9003
        '
        Me.txt9003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9003.Location = New System.Drawing.Point(225, 67)
        Me.txt9003.Name = "txt9003"
        Me.txt9003.Size = New System.Drawing.Size(90, 23)
        Me.txt9003.TabIndex = 226
        Me.txt9003.Tag = "Сума доходу за рік"
        Me.txt9003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9002
        '
        Me.txt9002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9002.Location = New System.Drawing.Point(135, 67)
        Me.txt9002.Name = "txt9002"
        Me.txt9002.Size = New System.Drawing.Size(90, 23)
        Me.txt9002.TabIndex = 227
        Me.txt9002.Tag = "Сума доходу за рік"
        Me.txt9002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt9001
        '
        Me.txt9001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt9001.Location = New System.Drawing.Point(5, 67)
        Me.txt9001.Name = "txt9001"
        Me.txt9001.Size = New System.Drawing.Size(130, 23)
        Me.txt9001.TabIndex = 228
        Me.txt9001.Tag = "Сума доходу за рік"
        Me.txt9001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(5, 19)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(130, 23)
        Me.TextBox27.TabIndex = 224
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "Назва документа"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(135, 19)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(90, 23)
        Me.TextBox30.TabIndex = 217
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = "Номер"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(225, 19)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(90, 23)
        Me.TextBox31.TabIndex = 218
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = "Дата"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(315, 19)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(140, 23)
        Me.TextBox32.TabIndex = 219
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = "Назва файла"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt8904
        '
        Me.txt8904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt8904.Location = New System.Drawing.Point(315, 43)
        Me.txt8904.Name = "txt8904"
        Me.txt8904.Size = New System.Drawing.Size(140, 23)
        Me.txt8904.TabIndex = 220
        Me.txt8904.Tag = "Сума доходу за рік"
        Me.txt8904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt8903
        '
        Me.txt8903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt8903.Location = New System.Drawing.Point(225, 43)
        Me.txt8903.Name = "txt8903"
        Me.txt8903.Size = New System.Drawing.Size(90, 23)
        Me.txt8903.TabIndex = 221
        Me.txt8903.Tag = "Сума доходу за рік"
        Me.txt8903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt8902
        '
        Me.txt8902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt8902.Location = New System.Drawing.Point(135, 43)
        Me.txt8902.Name = "txt8902"
        Me.txt8902.Size = New System.Drawing.Size(90, 23)
        Me.txt8902.TabIndex = 222
        Me.txt8902.Tag = "Сума доходу за рік"
        Me.txt8902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt8901
        '
        Me.txt8901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt8901.Location = New System.Drawing.Point(5, 43)
        Me.txt8901.Name = "txt8901"
        Me.txt8901.Size = New System.Drawing.Size(130, 23)
        Me.txt8901.TabIndex = 223
        Me.txt8901.Tag = "Сума доходу за рік"
        Me.txt8901.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OFD1
        '
        Me.OFD1.DefaultExt = "pdf"
        Me.OFD1.Filter = "PDF|*.pdf"
        '
        'chESV
        '
        Me.chESV.AutoSize = True
        Me.chESV.Enabled = False
        Me.chESV.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chESV.ForeColor = System.Drawing.Color.Blue
        Me.chESV.Location = New System.Drawing.Point(419, 21)
        Me.chESV.Name = "chESV"
        Me.chESV.Size = New System.Drawing.Size(237, 22)
        Me.chESV.TabIndex = 124
        Me.chESV.Text = "Формувати Додаток ЄСВ"
        Me.chESV.UseVisualStyleBackColor = True
        '
        'F0100213
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(664, 555)
        Me.Controls.Add(Me.chESV)
        Me.Controls.Add(Me.sESV)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.sVZ)
        Me.Controls.Add(Me.sPDFO)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Gr0)
        Me.Controls.Add(Me.cmbTabl)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PanelSPR)
        Me.Controls.Add(Me.Gr8)
        Me.Controls.Add(Me.Gr4)
        Me.Controls.Add(Me.Gr5)
        Me.Controls.Add(Me.Gr1)
        Me.Controls.Add(Me.Gr9)
        Me.Controls.Add(Me.Gr3)
        Me.Controls.Add(Me.Gr6)
        Me.Controls.Add(Me.Gr7)
        Me.Controls.Add(Me.Gr2)
        Me.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "F0100213"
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
