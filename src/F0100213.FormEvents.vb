' Event handlers for the income declaration form. On load, each text box named "txt" inside a
' container whose name starts with "Gr" goes into the Pole grid at a row and column read from its
' name, and gets focus and key handlers. Focus moves through that grid, and some cells open a
' lookup list whose chosen code is written back into the cell. Edits set FieldChanged, which makes
' closing ask whether to save. Disposing the form shows Form1 again.
Imports System.IO

Partial Public Class F0100213
    Inherits System.Windows.Forms.Form

    Private Sub FormZv_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Form1 is shown again once this form goes away.
        Form1.Show()
    End Sub

    Private Sub FormZv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FieldChanged Then
            ' Answering Yes saves through FieldSave(False). Either way the close is not cancelled.
            If MsgBox("Документ було змінено. Зберегти зміни?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                FieldSave(False)
            End If
        End If
    End Sub

    Private Sub FormZv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon
        ' Both values come from Form1's combo boxes, for example year index 3 gives YR 2022 and
        ' type index 0 gives TP 1.
        YR = Form1.cmbYR.SelectedIndex + 2018
        TP = Form1.cmbTP.SelectedIndex + 1
        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Декларація про доходи (" & YR & ")"
        If TP = 3 Then
            Gr0.Visible = True
        Else
            ' Only type 3 uses group Gr0, so for the other types the form is made 125 pixels
            ' shorter.
            Me.Height = Me.Height - 125
            Gr0.Visible = False
        End If
        Try
            lblTin.Text = Form1.txt00.Text & " - " & Form1.txt01.Text & " " & Form1.txt02.Text & " " & Form1.txt03.Text

            Dim dk, r, c, cm As Integer
            For dk = 0 To Controls.Count - 1
                If Microsoft.VisualBasic.Left(Controls.Item(dk).Name, 2) = "Gr" Then
                    For c = 0 To Controls.Item(dk).Controls.Count - 1
                        If Microsoft.VisualBasic.Left(Controls.Item(dk).Controls.Item(c).Name, 3) = "txt" Then
                            ' Names follow "txt" plus a two-digit row plus the column, so
                            ' "txt0503" gives row 5 and column 3.
                            r = CInt(Mid(Controls.Item(dk).Controls.Item(c).Name, 4, 2))
                            cm = CInt(Mid(Controls.Item(dk).Controls.Item(c).Name, 6))
                            Pole(r, cm) = Controls.Item(dk).Controls.Item(c)
                            AddHandler Pole(r, cm).LostFocus, AddressOf txt_LostFocus
                            AddHandler Pole(r, cm).GotFocus, AddressOf txt_GotFocus
                            AddHandler Pole(r, cm).KeyDown, AddressOf txt_KeyDown
                        End If
                        If Microsoft.VisualBasic.Left(Controls.Item(dk).Controls.Item(c).Name, 3) = "btn" Then
                            ' A button name five characters long, such as "btn" plus two digits,
                            ' picks a file. Longer names open the copied scan.
                            If Controls.Item(dk).Controls.Item(c).Name.Length = 5 Then
                                AddHandler Controls.Item(dk).Controls.Item(c).Click, AddressOf btnSel_Click
                            Else
                                AddHandler Controls.Item(dk).Controls.Item(c).Click, AddressOf btnView_Click
                            End If
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' FieldChanged is cleared after loading and after choosing the table, so the close prompt
        ' reflects only later edits.
        Loading()
        cmbTabl.SelectedIndex = 1
        FieldChanged = False
        flg = True
        DGV1.Font = New Font("Courier New", 10, FontStyle.Bold)
    End Sub

    Private Sub btnSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As Integer
        Try
            ' Digits 4 and 5 of the button name give the row. The scan is saved as GUIDzv plus
            ' (row - 88) padded to two digits, so row 90 gives GUIDzv & "02.pdf". The existing
            ' file is overwritten.
            c = CInt(Mid(CStr(sender.name), 4, 2))
            If OFD1.ShowDialog() <> DialogResult.OK Then Exit Sub
            Pole(c, 4).Text = OFD1.SafeFileName

            Directory.CreateDirectory(Application.StartupPath & "\fop\scans\")
            File.Copy(OFD1.FileName, Application.StartupPath & "\fop\scans\" & GUIDzv & (c - 88).ToString.PadLeft(2, "0"c) & ".pdf", True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As Integer
        Try
            c = CInt(Mid(CStr(sender.name), 4, 2))
            ' Opens, with the default PDF handler, the same path that btnSel_Click copied to.
            Process.Start(Application.StartupPath & "\fop\scans\" & GUIDzv & (c - 88).ToString.PadLeft(2, "0"c) & ".pdf")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub txt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        On Error Resume Next
        ' Enter is suppressed and then treated like Tab to move focus. On Error Resume Next skips
        ' moves to cells that are not in Pole.
        If e.KeyValue = 13 Then e.SuppressKeyPress = True

        If e.KeyValue = 13 Or e.KeyValue = 9 Then
            ' When the column equals CR for the current table, focus wraps to column 1 of the next
            ' row. With CR = 3, "txt0503" moves to Pole(6, 1).
            If CDbl(Mid(CStr(sender.name), 6)) = CR(cmbTabl.SelectedIndex + 1) Then
                Pole(CDbl(Mid(CStr(sender.name), 4, 2)) + 1, 1).Focus()
            Else
                Pole(CInt(Mid(CStr(sender.name), 4, 2)), CDbl(Mid(CStr(sender.name), 6)) + 1).Focus()
            End If
        Else
            ' Any other key counts as an edit.
            poleChange = True
            FieldChanged = True
        End If
    End Sub

    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Errors is indexed by the whole rrcc number, so "txt0503" shows Errors(503).
        tsLblError.Text = Errors(CInt(Mid(CStr(sender.name), 4)))

        poleChange = False
        Filler(sender)
        Dim r, c As Integer
        ' 503 \ 100 gives row 5 and 503 Mod 100 gives column 3. inTab keeps them so a double-click
        ' in the lookup list knows which cell to fill.
        r = CLng(Mid(CStr(sender.name), 4)) \ 100
        c = CDbl(Mid(CStr(sender.name), 4)) Mod 100
        inTab(1) = r
        inTab(2) = c

        ' The checks run in order. Table 0 shows list "1" in column 1 for rows above 0, and table
        ' 2 shows list "2" in column 1. Row 25 in any other table shows list "3", and table 7
        ' shows list "4" in column 3.
        If cmbTabl.SelectedIndex = 0 AndAlso inTab(1) > 0 Then
            If inTab(2) = 1 Then
                Dim s1 = "1"
                FillSPR(s1, "OZN", "NAME", "Довідник категорій діяльності")
                PanelSPR.Visible = True
                PanelSPR.BringToFront()
            Else
                PanelSPR.Visible = False
            End If
        ElseIf cmbTabl.SelectedIndex = 2 Then
            If inTab(2) = 1 Then
                Dim s1 = "2"
                FillSPR(s1, "OZN", "NAME", "Довідник категорій об’єктів")
                PanelSPR.Visible = True
                PanelSPR.BringToFront()
            Else
                PanelSPR.Visible = False
            End If
        ElseIf inTab(1) = 25 Then
            Dim s1 = "3"
            FillSPR(s1, "OZN", "NAME", "Довідник категорій ЗО")
            PanelSPR.Visible = True
            PanelSPR.BringToFront()
        ElseIf cmbTabl.SelectedIndex = 7 Then
            If inTab(2) = 3 Then
                Dim s1 = "4"
                FillSPR(s1, "OZN", "NAME", "Довідник ставок ПДФО")
                PanelSPR.Visible = True
                PanelSPR.BringToFront()
            Else
                PanelSPR.Visible = False
            End If

        Else
            PanelSPR.Visible = False
        End If
    End Sub

    Private Sub lstSPR_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSPR.MouseClick

        ' A single click only shows the full item text in the status label.
        tsLblError.Text = lstSPR.Text

    End Sub


    Private Sub lstSPR_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSPR.MouseDoubleClick
        If lstSPR.SelectedIndex > -1 Then
            ' The cell receives the text before the first space, so "12 Name" stores "12".
            Pole(inTab(1), inTab(2)).Text = Microsoft.VisualBasic.Left(lstSPR.Text, (InStr(lstSPR.Text, " ") - 1))
            poleChange = True
            Filler(Pole(inTab(1), inTab(2)))

            ' Focus goes back to the cell that was filled, found by name: group "Gr" plus the
            ' table index + 1, then "txt" plus four digits, so row 5 and column 3 give "txt0503".
            Me.Controls("Gr" & (cmbTabl.SelectedIndex + 1).ToString).Controls("txt" & ((inTab(1) * 100 + inTab(2)).ToString("0000"))).Focus()

            PanelSPR.Visible = False

        End If
    End Sub

End Class
