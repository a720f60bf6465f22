' Shows one numbered group panel chosen in a combo box and moves focus to its starting field, and
' manages three check boxes that fill or clear year-long date ranges in the Pole(30, n) fields.
' Each check box Click sets its pair to the first and last day of year YR or blanks it, sets
' poleChange, then passes the pair's first field to FillerESV. The shared CheckedChanged handler
' enables each pair only while its box is checked.
Partial Public Class F0100213
    Inherits System.Windows.Forms.Form

    Private Sub chESV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chESV.CheckedChanged

    End Sub
    Private Sub cmbTabl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTabl.SelectedIndexChanged
        ' All Gr1 to Gr9 are hidden first, so only the group numbered SelectedIndex + 1 stays
        ' visible; index 3, for example, shows Gr4 and focuses Pole(24, 1).
        Dim cmb As Integer
        For cmb = 1 To 9
            Controls("Gr" & cmb).Visible = False
        Next cmb
        chESV.Visible = (cmbTabl.SelectedIndex = 4)
        Controls("Gr" & cmbTabl.SelectedIndex + 1).Visible = True

        Select Case cmbTabl.SelectedIndex

            Case 1
                Pole(16, 1).Focus()

            Case 2
                Pole(6, 1).Focus()
            Case 3
                Pole(24, 1).Focus()
            Case 7
                Pole(33, 1).Focus()
            Case 8
                Pole(89, 1).Focus()
            ' Any index not listed above resets the selection to 1, which raises this handler
            ' again and shows Gr2.
            Case Else
                cmbTabl.SelectedIndex = 1
        End Select

    End Sub
    ''' <summary>
    ''' All three pairs are resynced whichever box changed.
    ''' </summary>
    Private Sub ch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch04.CheckedChanged, ch03.CheckedChanged, ch02.CheckedChanged
        ch03.Enabled = True
        ch04.Enabled = True

        Pole(30, 3).Enabled = ch02.Checked
        Pole(30, 4).Enabled = ch02.Checked

        Pole(30, 7).Enabled = ch03.Checked
        Pole(30, 8).Enabled = ch03.Checked

        Pole(30, 9).Enabled = ch04.Checked
        Pole(30, 10).Enabled = ch04.Checked

    End Sub
    Private Sub ch02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch02.Click
        If sender.checked Then
            ' DateSerial gives 1 January and 31 December of YR, stored as text.
            Pole(30, 3).Text = DateSerial(YR, 1, 1)
            Pole(30, 4).Text = DateSerial(YR, 12, 31)
            Pole(30, 5).Text = ""
            Pole(30, 6).Text = ""
        Else
            Pole(30, 3).Text = ""
            Pole(30, 4).Text = ""
            Pole(30, 5).Text = ""
            Pole(30, 6).Text = ""
        End If
        poleChange = True
        FillerESV(Pole(30, 3), True)
    End Sub

    Private Sub ch03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch03.Click

        If sender.checked Then
            Pole(30, 7).Text = DateSerial(YR, 1, 1)
            Pole(30, 8).Text = DateSerial(YR, 12, 31)
        Else

            Pole(30, 7).Text = ""
            Pole(30, 8).Text = ""


        End If
        poleChange = True
        FillerESV(Pole(30, 7), True)
    End Sub

    Private Sub ch04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch04.Click
        If sender.checked Then
            Pole(30, 9).Text = DateSerial(YR, 1, 1)
            Pole(30, 10).Text = DateSerial(YR, 12, 31)
        Else
            Pole(30, 9).Text = ""
            Pole(30, 10).Text = ""


        End If
        poleChange = True
        FillerESV(Pole(30, 9), True)
    End Sub
End Class
