' Holds the save, print and tab-switching handlers of a data-entry form whose fields sit in the
' two-dimensional control array Pole. FieldSave replaces every ZV row for the current record: it
' deletes the old rows, rebuilds GUIDzv from CN, renames scan files to match, then inserts one
' header row and one row per filled group. AddValue grows each INSERT one placeholder at a time.
' The three checkboxes ch02 to ch04 fill and enable date pairs in Pole row 30, and cmbTabl shows
' one Gr panel at a time.
Partial Public Class F0100214
    Inherits Form

    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim l As Integer, rs As Integer, gr As Integer, rowFilled As Boolean
        Dim scanNo As Integer, ExtGUID As String
        gr = 0 : rowFilled = False
        Dim ICm As New OleDb.OleDbCommand
        ICm.Connection = dbZvit
        ' The old rows are deleted first, so saving the same record twice does not duplicate its
        ' rows.
        ICm.CommandText = "DELETE FROM ZV WHERE GUIDzv=?"
        ICm.Parameters.AddWithValue("GUIDzv", GUIDzv)
        ICm.ExecuteNonQuery()
        ICm.Parameters.Clear()
        ExtGUID = GUIDzv
        ' The new key keeps the first 18 characters and appends CN as two digits, so CN = 7 gives
        ' suffix "07". Scans are renamed from the old key to the new one, and any file that is
        ' missing or cannot be moved is skipped.
        GUIDzv = Strings.Left(GUIDzv, 18) & CN.ToString("00")
        For scanNo = 1 To 10
            Try
                IO.File.Move(Application.StartupPath & "\fop\scans\" & ExtGUID & scanNo.ToString("00") & ".pdf", Application.StartupPath & "\fop\scans\" & GUIDzv & scanNo.ToString("00") & ".pdf")
            Catch ex As Exception
            End Try
            Try
                IO.File.Move(Application.StartupPath & "\fop\scans\" & ExtGUID & scanNo.ToString("00") & ".jpg", Application.StartupPath & "\fop\scans\" & GUIDzv & scanNo.ToString("00") & ".jpg")
            Catch ex As Exception
            End Try
            Try
                IO.File.Move(Application.StartupPath & "\fop\scans\" & ExtGUID & scanNo.ToString("00") & ".png", Application.StartupPath & "\fop\scans\" & GUIDzv & scanNo.ToString("00") & ".png")
            Catch ex As Exception
            End Try
        Next

        ICm.Parameters.Clear()
        ' The row type is written into the SQL as a literal (100 for the header). TN fills the
        ' first placeholder, and each AddValue appends another, so the closing ")" must come after
        ' the last value.
        ICm.CommandText = "INSERT INTO ZV VALUES (?," & 100 & ""
        ICm.Parameters.AddWithValue("TN", TN)

        For rs = 1 To 19
            If IsNothing(Pole(0, rs)) = True Then
                AddValue(ICm, "")
            Else
                ' Every stored field is cut to its first 50 characters, and a missing control
                ' stores an empty string so column positions never shift.
                AddValue(ICm, Mid(Pole(0, rs).Text, 1, 50))
            End If
        Next
        'pidp
        For rs = 8 To 13
            If IsNothing(Pole(24, rs)) = True Then
                AddValue(ICm, "")
            Else
                AddValue(ICm, Mid(Pole(24, rs).Text, 1, 50))
            End If
        Next
        AddValue(ICm, CStr(chESV.Checked))
        AddValue(ICm, CStr(cmbLikv.SelectedIndex))
        AddValue(ICm, CStr(ch02.Checked))
        AddValue(ICm, CStr(ch03.Checked))
        AddValue(ICm, CStr(ch04.Checked))

        AddValue(ICm, GUIDzv)
        ICm.CommandText = ICm.CommandText & ")"
        ICm.ExecuteNonQuery()
        ' Groups 0 to 7 become row types 101 to 108. Each row covers three Pole rows; gr = 2 gives
        ' rows 7, 8 and 9 and type 103. Each of those rows adds 7 fields plus 3 more slices, for
        ' 30 values in all.
        For gr = 0 To 7
            ICm.Parameters.Clear()
            ICm.CommandText = "INSERT INTO ZV VALUES (?," & gr + 101 & ""
            ICm.Parameters.AddWithValue("TN", TN)
            For rs = 1 To 3
                For l = 1 To 7
                    If IsNothing(Pole(gr * 3 + rs, l)) = True Then
                        AddValue(ICm, "")
                    Else
                        AddValue(ICm, Mid(Pole(gr * 3 + rs, l).Text, 1, 50))
                        If Pole(gr * 3 + rs, l).Text <> "" Then rowFilled = True
                    End If
                Next
                If IsNothing(Pole(gr * 3 + rs, 2)) = False Then
                    ' Column 2 can hold up to 200 characters, so characters 51 to 200 are stored
                    ' in three further 50-character slices.
                    AddValue(ICm, Mid(Pole(gr * 3 + rs, 2).Text, 51, 50))
                    AddValue(ICm, Mid(Pole(gr * 3 + rs, 2).Text, 101, 50))
                    AddValue(ICm, Mid(Pole(gr * 3 + rs, 2).Text, 151, 50))
                Else
                    AddValue(ICm, "")
                    AddValue(ICm, "")
                    AddValue(ICm, "")
                End If
            Next
            AddValue(ICm, GUIDzv)
            ICm.CommandText = ICm.CommandText & ")"
            ' A group is written only if at least one of its fields has text. The flag is reset
            ' for the next group.
            If rowFilled Then ICm.ExecuteNonQuery()
            rowFilled = False
        Next

        ' Groups 25 to 41 become row types 109 to 125, with 30 fields each. A failure stops the
        ' save and is passed on to the caller.
        For gr = 25 To 41
            Try
                ICm.Parameters.Clear()
                ICm.CommandText = "INSERT INTO ZV VALUES (?," & gr + 84 & ""
                ICm.Parameters.AddWithValue("TN", TN)
                For rs = 1 To 30
                    If IsNothing(Pole(gr, rs)) = True Then
                        AddValue(ICm, "")
                    Else
                        AddValue(ICm, Mid(Pole(gr, rs).Text, 1, 50))
                        If Pole(gr, rs).Text <> "" Then rowFilled = True
                    End If
                Next
                AddValue(ICm, GUIDzv)
                ICm.CommandText = ICm.CommandText & ")"
                If rowFilled Then ICm.ExecuteNonQuery()
                rowFilled = False

            Catch ex As Exception
                Throw
            End Try

        Next
        ' Clearing FieldChanged marks the form as saved. The message box is skipped when FromForm
        ' is True.
        FieldChanged = False
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", mBoxTyp.Info, 160)



    End Sub

    ''' <summary>
    ''' OleDb binds "?" placeholders by position, so the names p1, p2 and so on only need to be
    ''' unique. The order of AddValue calls sets the column order.
    ''' </summary>
    Private Shared Sub AddValue(ByVal cmd As OleDb.OleDbCommand, ByVal value As Object)
        cmd.CommandText = cmd.CommandText & ",?"
        cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count.ToString(), value)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        FieldSave(False)
    End Sub

    Private Sub mnuExp2Flash_Click()
        Dim firma As String = ""
        Dim fl_firma As Boolean = True
        ' Builds a name mask one character at a time. A character of FileN(0, 2) is kept only if
        ' every row 1 to 3 with FileN(rw, 0) set has the same character at that place; otherwise
        ' "?" is used. So "AB1" and "AB2" give "AB?". Each selected name must be at least as long
        ' as FileN(0, 2).
        For i As Integer = 0 To FileN(0, 2).ToString.Length - 1
            For rw As Integer = 1 To 3
                If FileN(rw, 0) Then
                    If FileN(rw, 2).ToString().Chars(i) = FileN(0, 2).ToString().Chars(i) Then
                        fl_firma = True
                    Else
                        fl_firma = False : Exit For
                    End If
                End If
            Next
            If fl_firma = True Then
                firma = firma & FileN(0, 2).ToString().Chars(i)
            Else
                firma = firma & "?"
            End If
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Dim folderName As String
        folderName = Application.StartupPath & "\output"
        Dim fl As Boolean = False

        formFile(fl)

        ' Each selected row of FileN is printed, and characters 15 to 22 of its name are passed as
        ' the second argument.
        For rw As Integer = 0 To 5
            If FileN(rw, 0) Then PrnZvit(FileN(rw, 2), Mid(FileN(rw, 2), 15, 8))
        Next

        If FileN(6, 0) Then
            ' The pattern matches files in the output folder that contain TN, "F13601" and CN
            ' padded to seven digits, so CN = 42 gives "0000042". Each pass prints the first
            ' match, cut to its first 43 characters.
            Do While Dir(folderName & "\*" & TN & "F13601*" & CN.ToString.PadLeft(7, "0"c) & "*" & ".xml", vbNormal) <> ""
                PrnZvit(Strings.Left(Dir(folderName & "\*" & TN & "F13601*" & CN.ToString.PadLeft(7, "0"c) & "*" & ".xml", vbNormal), 43), Mid(Dir(folderName & "\*" & TN & "F13601*" & CN.ToString.PadLeft(7, "0"c) & "*" & ".xml", vbNormal), 15, 8))
            Loop
        End If
    End Sub

    Private Sub cmbTabl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTabl.SelectedIndexChanged
        ' All nine panels are hidden, then only the panel for the selected index is shown. chESV
        ' is visible only for index 4.
        For i = 1 To 9
            Me.Controls("Gr" & i).Visible = False
        Next
        chESV.Visible = (cmbTabl.SelectedIndex = 4)
        Me.Controls("Gr" & cmbTabl.SelectedIndex + 1).Visible = True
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
                Pole(989, 1).Focus()
            ' Indexes 0, 4, 5 and 6 are reset to 1, which raises this handler again and shows the
            ' second panel.
            Case Else
                cmbTabl.SelectedIndex = 1
        End Select

    End Sub

    Private Sub ch_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ch04.CheckedChanged, ch03.CheckedChanged, ch02.CheckedChanged
        ' Each checkbox enables its own pair of date fields in Pole row 30: ch02 fields 3 and 4,
        ' ch03 fields 7 and 8, ch04 fields 9 and 10.
        ch03.Enabled = True
        ch04.Enabled = True
        Pole(30, 3).Enabled = ch02.Checked
        Pole(30, 4).Enabled = ch02.Checked
        Pole(30, 7).Enabled = ch03.Checked
        Pole(30, 8).Enabled = ch03.Checked
        Pole(30, 9).Enabled = ch04.Checked
        Pole(30, 10).Enabled = ch04.Checked
    End Sub

    Private Sub ch02_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ch02.Click
        If sender.checked Then
            ' Checking sets the whole year YR, from its first day to its last, and unchecking
            ' clears the pair. Fields 5 and 6 are cleared in both cases.
            Pole(30, 3).Text = CStr(DateSerial(YR, 1, 1))
            Pole(30, 4).Text = CStr(DateSerial(YR, 12, 31))
            Pole(30, 5).Text = ""
            Pole(30, 6).Text = ""
        Else
            Pole(30, 3).Text = ""
            Pole(30, 4).Text = ""
            Pole(30, 5).Text = ""
            Pole(30, 6).Text = ""
        End If

        ' poleChange is set before FillerESV runs, so the change is handled as an edit of the
        ' first date field.
        poleChange = True : FillerESV(Pole(30, 3), True)
    End Sub

    Private Sub ch03_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ch03.Click
        If sender.checked Then
            Pole(30, 7).Text = CStr(DateSerial(YR, 1, 1))
            Pole(30, 8).Text = CStr(DateSerial(YR, 12, 31))
        Else
            Pole(30, 7).Text = ""
            Pole(30, 8).Text = ""
        End If
        ' Works like ch02_Click, with the pair 7 and 8.
        poleChange = True : FillerESV(Pole(30, 7), True)
    End Sub

    Private Sub ch04_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ch04.Click
        If sender.checked Then
            Pole(30, 9).Text = CStr(DateSerial(YR, 1, 1))
            Pole(30, 10).Text = CStr(DateSerial(YR, 12, 31))
        Else
            Pole(30, 9).Text = ""
            Pole(30, 10).Text = ""
        End If
        ' Works like ch02_Click, with the pair 9 and 10.
        poleChange = True : FillerESV(Pole(30, 9), True)
    End Sub
End Class
