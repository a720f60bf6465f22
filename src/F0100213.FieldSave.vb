' Partial form that writes the document's fields into the ZV table through the dbZvit OleDb
' connection, asks whether to save before closing, and builds and prints output files. FieldSave
' deletes the document's old rows by GUIDzv, rebuilds GUIDzv and renames matching scan PDFs, then
' inserts one row per group of fields. Each inserted row carries TN, a numeric code, 30 text
' values and GUIDzv. FieldChanged links saving and closing: FieldSave clears it, and Button4
' prompts only while it is set.
Partial Public Class F0100213
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With no pending changes But stays No, so the form closes without a prompt; a Yes answer
    ''' saves before disposing.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim But As Integer = MsgBoxResult.No
        If FieldChanged Then But = MsgBox("Документ було змінено. Зберегти зміни?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        If But = MsgBoxResult.Yes Then
            FieldSave()
            Me.Dispose()
        End If
        If But = MsgBoxResult.No Then
            FieldChanged = False
            Me.Dispose()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        formFile(True)
    End Sub

    ''' <summary>
    ''' FromForm only suppresses the success message; the database work is identical either way.
    ''' </summary>
    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i, j As Integer
        Dim j1 As Integer = 0

        Dim comm As New OleDb.OleDbCommand()
        comm.Connection = dbZvit

        ' Removing every row of the current GUIDzv first makes re-saving replace rows rather than
        ' duplicate them.
        comm.CommandText = "DELETE FROM ZV WHERE GUIDzv=?"
        comm.Parameters.Clear()
        comm.Parameters.AddWithValue("?", "" & GUIDzv)
        comm.ExecuteNonQuery()

        'на випадок якщо обидва файли ще запущені
        Dim ExtGUID As String = GUIDzv
        ' ExtGUID keeps the old identifier for the renames below; for example CN = 3 gives the
        ' first 18 characters plus "03".
        GUIDzv = Strings.Left(GUIDzv, 18) & CN.ToString("00")

        ' Scan suffixes 01 to 10 are tried; a missing source or an existing target raises an
        ' error, and the empty Catch skips that file.
        For j = 1 To 10
            Try
                System.IO.File.Move(Application.StartupPath & "\fop\scans\" & ExtGUID & j.ToString("00") & ".pdf", Application.StartupPath & "\fop\scans\" & GUIDzv & j.ToString("00") & ".pdf")
            Catch ex As Exception

            End Try
        Next
        'На випадок помилки є строка 100, за неї заходить і з неї видаляє
        comm.Parameters.Clear()
        comm.Parameters.AddWithValue("?", "" & TN)
        ' Only TN and GUIDzv go in as OleDb parameters, and "?" placeholders are positional, so TN
        ' must be added before GUIDzv; every text value is cut to 50 characters.
        comm.CommandText = "INSERT INTO ZV VALUES (?," & 100 & ""
        For j = 1 To 25
            If IsNothing(Pole(0, j)) Then
                ' The first value opens with ",'" and each later one closes the previous quote,
                ' which is why the statement ends with "',?)".
                comm.CommandText = comm.CommandText & IIf(j = 1, ",'", "','")
            Else
                comm.CommandText = comm.CommandText & IIf(j = 1, ",'", "','") & Mid(Quot(Pole(0, j).Text), 1, 50)
            End If
        Next
        ' Check boxes append as True or False text and the combo index as a number, giving 25 + 5
        ' = 30 values.
        comm.CommandText = comm.CommandText & "','" & chESV.Checked & "','" & cmbLikv.SelectedIndex & "','" & ch02.Checked & "','" & ch03.Checked & "','" & ch04.Checked

        comm.CommandText = comm.CommandText & "',?)"
        comm.Parameters.AddWithValue("?", "" & GUIDzv)
        comm.ExecuteNonQuery()
        For j1 = 0 To 8
            comm.Parameters.Clear()
            comm.Parameters.AddWithValue("?", "" & TN)
            ' Codes run 101 to 109; for j1 below 8 the rows come from Pole rows j1*3+1 to j1*3+3,
            ' e.g. j1 = 2 reads rows 7 to 9.
            comm.CommandText = "INSERT INTO ZV VALUES (?," & j1 + 101 & ""
            For i = 1 To 3
                If j1 = 8 Then
                    For j = 1 To 7
                        If IsNothing(Pole(24, j + 7)) Then
                            ' i*j equals 1 only for the first field of the first group, so only
                            ' that one gets the opening ",'".
                            comm.CommandText = comm.CommandText & IIf(i * j = 1, ",'", "','")
                        Else
                            comm.CommandText = comm.CommandText & IIf(i * j = 1, ",'", "','") & Mid(Quot(Pole(24, j + 7).Text), 1, 50)
                        End If
                    Next
                Else
                    For j = 1 To 7
                        If IsNothing(Pole(j1 * 3 + i, j)) Then
                            comm.CommandText = comm.CommandText & IIf(i * j = 1, ",'", "','")
                        Else
                            comm.CommandText = comm.CommandText & IIf(i * j = 1, ",'", "','") & Mid(Quot(Pole(j1 * 3 + i, j).Text), 1, 50)
                        End If
                    Next
                End If

                ' Characters 51 to 200 of field 2 fill three more columns, so each group gives 7 +
                ' 3 values and the row totals 30.
                If Not IsNothing(Pole(j1 * 3 + i, 2)) Then
                    comm.CommandText = comm.CommandText & "','" & Mid(Quot(Pole(j1 * 3 + i, 2).Text), 51, 50)
                    comm.CommandText = comm.CommandText & "','" & Mid(Quot(Pole(j1 * 3 + i, 2).Text), 101, 50)
                    comm.CommandText = comm.CommandText & "','" & Mid(Quot(Pole(j1 * 3 + i, 2).Text), 151, 50)
                Else
                    comm.CommandText = comm.CommandText & "','','','"
                End If
            Next
            comm.CommandText = comm.CommandText & "',?)"
            comm.Parameters.AddWithValue("?", "" & GUIDzv)
            comm.ExecuteNonQuery()
        Next
        'Права сторона Раздел 2 
        For j = 31 To 99
            ' Rows 31 to 99 get codes j + 84, e.g. 31 becomes 115; a row is skipped when its first
            ' two fields are empty or when Pole(j, 1) or Pole(j, 2) is Nothing and .Text throws.
            Try
                If Pole(j, 1).Text <> "" Or Pole(j, 2).Text <> "" Then
                    comm.Parameters.Clear()
                    comm.Parameters.AddWithValue("?", "" & TN)
                    comm.CommandText = "INSERT INTO ZV VALUES (?," & j + 84 & ""
                    For i = 1 To 30
                        If IsNothing(Pole(j, i)) Then
                            comm.CommandText = comm.CommandText & IIf(i = 1, ",'", "','")
                        Else
                            comm.CommandText = comm.CommandText & IIf(i = 1, ",'", "','") & Mid(Quot(Pole(j, i).Text), 1, 50)
                        End If
                    Next
                    comm.CommandText = comm.CommandText & "',?)"
                    comm.Parameters.AddWithValue("?", "" & GUIDzv)
                    comm.ExecuteNonQuery()
                End If
            Catch ex As Exception
            End Try
        Next

        ' Cleared so Button4 closes without asking again.
        FieldChanged = False
        If Not FromForm Then MsgBox("Дані збережено успішно...")
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        FieldSave()
    End Sub

    ''' <summary>
    ''' Builds s by comparing each position of FileN(0, 2) with the entries 1 to 3 flagged in
    ''' FileN(i, 0); for example "AB1" against "AB2" gives "AB?".
    ''' </summary>
    Private Sub mnuExp2Flash_Click()
        Dim s As String = ""
        Dim bb As Boolean = True
        For k = 0 To FileN(0, 2).ToString.Length - 1
            For i = 1 To 3
                If FileN(i, 0) Then

                    If FileN(i, 2).ToString(k) = FileN(0, 2).ToString(k) Then
                        bb = True
                    Else
                        bb = False
                        Exit For
                    End If

                End If
            Next
            If bb Then
                s &= FileN(0, 2).ToString(k)
            Else
                s &= "?"
            End If
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim PathF As String = Application.StartupPath & "\output"

        formFile(False)
        For I = 0 To 5
            ' The second argument is the 8 characters starting at position 15 of the file name.
            If FileN(I, 0) Then PrnZvit(FileN(I, 2), Mid(FileN(I, 2), 15, 8))
        Next
        If FileN(6, 0) Then
            ' CN is padded to seven digits, e.g. 3 becomes "0000003"; Dir is called again on each
            ' pass, and the loop runs while it still returns a match.
            Do While Dir(PathF & "\*" & TN & "F13601*" & CN.ToString().PadLeft(7, "0"c) & "*.xml") <> ""
                PrnZvit(Strings.Left(Dir(PathF & "\*" & TN & "F13601*" & CN.ToString().PadLeft(7, "0"c) & "*.xml"), 43), Mid(Dir(PathF & "\*" & TN & "F13601*" & CN.ToString().PadLeft(7, "0"c) & "*.xml"), 15, 8))
            Loop
        End If

    End Sub

End Class
