' Runs the form for the income declaration, whose title shows MN and YR. On load it reads year and
' type from Form1's combo boxes. It maps every txt text box inside Gr containers and inside Panel3
' into the Pole grid, using the number in the box's name: hundreds give the row, the rest the
' column. It then hooks shared focus and key handlers to each box, and those handlers decode the
' same names into the form-level N, i and j, so each call overwrites them. Keystrokes set
' FieldChanged, which FormClosing checks before offering FieldSave, and buttons attach or open
' scan files kept under fop\scans by GUIDzv and a two-digit slot.
Imports System.IO

Partial Public Class F0100214
    Inherits System.Windows.Forms.Form

#Region "!!! Локальне середовище 3"

    Private Sub FormZv_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
        ' Form1 is shown again once this form is disposed.
        Form1.Show()
    End Sub

    Private Sub FormZv_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FieldChanged Then
            ' FieldSave(False) runs only when mBox returns 1; any other answer lets the form close
            ' without saving.
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", mBoxTyp.Quest, 160) = 1 Then Call FieldSave(False)
        End If
    End Sub

    Private Sub FormZv_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon

        ' Combo indexes are zero-based, so index 0 gives year 2018 and type 1.
        YR = Form1.cmbYR.SelectedIndex + 2018
        TP = Form1.cmbTP.SelectedIndex + 1

        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Декларація про доходи (" & MN & "'" & YR & ")"

        If TP = 3 Then
            Gr0.Visible = True
        Else
            ' The hidden Gr0 block leaves 145 units of height, scaled by Siz, to remove.
            Me.Height = Me.Height - (145 * Siz)
            Gr0.Visible = False
        End If


        Try
            lblTin.Text = Form1.txt00.Text & " - " & Form1.txt01.Text & " " & Form1.txt02.Text & " " & Form1.txt03.Text

            '------------------------------------------------------------------------------------------------------
            ' Заведення таблиць
            '0-----------------------------------------------------------------------------------------------------
            Dim iCtl As Integer, iGr As Integer
            For iGr = 0 To Me.Controls.Count - 1
                If Microsoft.VisualBasic.Left(Me.Controls(iGr).Name, 2) = "Gr" Then
                    For iCtl = 0 To Me.Controls(iGr).Controls.Count - 1
                        If Microsoft.VisualBasic.Left(Me.Controls(iGr).Controls(iCtl).Name, 3) = "txt" Then
                            ' A box named "txt1203" gives N = 1203, so it becomes Pole(12, 3).
                            N = num(Mid(Me.Controls(iGr).Controls(iCtl).Name, 4), 0)
                            i = N \ 100 : j = N Mod 100
                            Pole(i, j) = Me.Controls(iGr).Controls(iCtl)
                            AddHandler Pole(i, j).LostFocus, AddressOf txt_LostFocus
                            AddHandler Pole(i, j).GotFocus, AddressOf txt_GotFocus
                            AddHandler Pole(i, j).KeyDown, AddressOf txt_KeyDown
                        End If
                        If Microsoft.VisualBasic.Left(Me.Controls(iGr).Controls(iCtl).Name, 3) = "btn" Then
                            ' A six-character name such as "btn989" picks a file; any longer name
                            ' opens the stored scan instead.
                            If Me.Controls(iGr).Controls(iCtl).Name.Length = 6 Then
                                AddHandler Me.Controls(iGr).Controls(iCtl).Click, AddressOf btnSel_Click
                            Else
                                AddHandler Me.Controls(iGr).Controls(iCtl).Click, AddressOf btnView_Click
                            End If
                        End If
                    Next
                End If
            Next

            ' This inner Try swallows errors from Panel3, so a failure there shows no message and
            ' the Gr mapping above is kept.
            Try
                For iGr = 0 To Panel3.Controls.Count - 1
                    If Microsoft.VisualBasic.Mid(Panel3.Controls(iGr).Name, 1, 3) = "txt" Then
                        N = num(Mid(Panel3.Controls(iGr).Name, 4), 0)
                        i = N \ 100 : j = N Mod 100
                        Pole(i, j) = Panel3.Controls(iGr)
                        AddHandler Pole(i, j).LostFocus, AddressOf txt_LostFocus
                        AddHandler Pole(i, j).GotFocus, AddressOf txt_GotFocus
                        AddHandler Pole(i, j).KeyDown, AddressOf txt_KeyDown
                    End If
                Next
            Catch ex As Exception
            End Try


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        chESV.Checked = False

        Loading()
        Loaded = True

        If MN < 5 Then
            cmbLikv.SelectedIndex = 0
            cmbLikv.Enabled = False
        End If

        cmbTabl.SelectedIndex = 1
        ch_CheckedChanged(ch02, Nothing)

        ' The flag is cleared after Loading and ch_CheckedChanged have filled the fields, so the
        ' closing prompt reflects only later edits.
        FieldChanged = False
        flg = True

        DGV1.Font = New Font("Courier New", 10, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' Names of exactly six characters come here. For "btn989", k = 989, so the scan is slot 1 and
    ''' is saved as GUIDzv &amp; "01" plus the extension of the picked file name (.jpeg as .jpg). An
    ''' existing file is overwritten. Columns 4, 3 and 2 of row k receive the file name, today's
    ''' date and the slot number.
    ''' </summary>
    Private Sub btnSel_Click(sender As Object, e As EventArgs)
        Try
            Dim k As Integer
            k = Mid(sender.name, 4, 3)
            If OFD1.ShowDialog() <> DialogResult.OK Then Exit Sub
            Pole(k, 4).Text = OFD1.SafeFileName
            Pole(k, 3).Text = Now.ToShortDateString
            Pole(k, 2).Text = k - 988
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\fop\scans\")
            Dim ext As String = System.IO.Path.GetExtension(OFD1.SafeFileName).ToLower
            If ext = ".jpeg" Then ext = ".jpg"
            Dim baseName As String = Application.StartupPath & "\fop\scans\" & GUIDzv & (k - 988).ToString.PadLeft(2, "0"c)
            ' File.Delete does nothing when the file is absent; removing the other extensions
            ' leaves one file per slot. An extension outside these three removes all three.
            For Each oldExt As String In {".pdf", ".jpg", ".png"}
                If oldExt <> ext Then System.IO.File.Delete(baseName & oldExt)
            Next
            System.IO.File.Copy(OFD1.FileName, baseName & ext, True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnView_Click(sender As Object, e As EventArgs)
        Try
            Dim k As Integer
            ' The name's 4th to 6th characters give the row, so k = 990 opens GUIDzv & "02" with
            ' its extension.
            k = Mid(sender.name, 4, 3)
            ' Lookup order is pdf, then jpg, then png; png is started without a check, so when
            ' none exists Process.Start raises and the message box shows the error.
            If System.IO.File.Exists(Application.StartupPath & "\fop\scans\" & GUIDzv & (k - 988).ToString.PadLeft(2, "0"c) & ".pdf") Then
                Process.Start(Application.StartupPath & "\fop\scans\" & GUIDzv & (k - 988).ToString.PadLeft(2, "0"c) & ".pdf")
            ElseIf System.IO.File.Exists(Application.StartupPath & "\fop\scans\" & GUIDzv & (k - 988).ToString.PadLeft(2, "0"c) & ".jpg") Then
                Process.Start(Application.StartupPath & "\fop\scans\" & GUIDzv & (k - 988).ToString.PadLeft(2, "0"c) & ".jpg")
            Else
                Process.Start(Application.StartupPath & "\fop\scans\" & GUIDzv & (k - 988).ToString.PadLeft(2, "0"c) & ".png")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAddRow_Click(sender As Object, e As EventArgs) Handles btAddRow.Click
        Dim t As Integer
        ' Scrolling back to the origin makes the existing boxes' Top values unscrolled, so the new
        ' row lands directly under the last one.
        Panel3.AutoScrollPosition = New Point(0, 0)
        ' Rows stop at 500; further clicks do nothing.
        If MaxRow < 500 Then
            MaxRow += 1
            t = Pole(MaxRow - 1, 1).Top + (Pole(MaxRow - 1, 1).Height)
            For col As Integer = 1 To 6
                Dim tb As System.Windows.Forms.TextBox
                tb = New System.Windows.Forms.TextBox With {
                    .Top = t,
                    .TextAlign = IIf(col = 1, HorizontalAlignment.Center, HorizontalAlignment.Right),
                    .Left = Pole(MaxRow - 1, col).Left,
                    .Width = Pole(MaxRow - 1, col).Width,
                    .Height = Pole(MaxRow - 1, col).Height,
                    .Name = "txt" & MaxRow * 100 + col
                }

                AddHandler tb.KeyDown, AddressOf txt_KeyDown
                AddHandler tb.LostFocus, AddressOf txt_LostFocus
                AddHandler tb.GotFocus, AddressOf txt_GotFocus

                Panel3.Controls.Add(tb)

                Pole(MaxRow, col) = tb
            Next
        End If

    End Sub

#End Region

#Region "Процедури обробки полів таблиць"

    Public Sub txt_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyValue = Keys.Enter Then
            ' Suppressing Enter keeps the box from acting on it; Enter then only moves focus.
            e.SuppressKeyPress = True
        End If

        If e.KeyValue = Keys.Enter Or e.KeyValue = Keys.Tab Then
            N = num(Mid(sender.name, 4), 0)
            i = N \ 100
            j = N Mod 100

            Try
                ' When the next column has no box, Pole(i, j+1) raises and focus wraps to column 1
                ' of the next row; past the last row nothing happens.
                Pole(i, j + 1).Focus()
            Catch ex As Exception
                Try
                    Pole(i + 1, 1).Focus()
                Catch

                End Try
            End Try
        Else
            ' Any other key counts as an edit, which FormClosing checks.
            poleChange = True
            FieldChanged = True
        End If
    End Sub

    Private Sub txt_GotFocus(sender As Object, e As EventArgs)
        ' The status label shows the Errors entry keyed by the digits of the box's name.
        tsLblError.Text = Errors(Mid(sender.name, 4))
        poleChange = False

        Filler(sender)
        N = num(Mid(sender.name, 4), 0)
        i = N \ 100
        j = N Mod 100


        inTab(1) = i
        inTab(2) = j

        ' Empty branches leave PanelSPR as it was, so on table 0 with a row above zero the list
        ' stays visible or hidden.
        If cmbTabl.SelectedIndex = 0 AndAlso inTab(1) > 0 Then
        ElseIf cmbTabl.SelectedIndex = 2 Then
            If inTab(2) = 1 Then
                Dim s As String = "2"
                FillSPR(s, "OZN", "NAME", "Довідник категорій об’єктів")
                PanelSPR.Visible = True
                PanelSPR.BringToFront()
            Else
                PanelSPR.Visible = False
            End If
        ElseIf inTab(1) = 25 Then
        ElseIf cmbTabl.SelectedIndex = 7 Then
            If inTab(2) = 3 Then
                Dim s As String = "4"
                FillSPR(s, "OZN", "NAME", "Довідник ставок ПДФО")
                PanelSPR.Visible = True
                PanelSPR.BringToFront()
            Else
                PanelSPR.Visible = False
            End If
        Else
            PanelSPR.Visible = False
        End If
    End Sub

    Private Sub lstSPR_MouseClick(sender As Object, e As MouseEventArgs) Handles lstSPR.MouseClick
        ' Clicking a list entry copies its text to the status label; it writes nothing into the
        ' focused box.
        tsLblError.Text = lstSPR.Text
    End Sub

#End Region

End Class
