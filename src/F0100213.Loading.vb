' Fills the form's grid of text cells (Pole) and a few header controls from the ZV table for the
' report whose key is in GUIDzv. Loading first reads the rows stored under that exact key. If
' there are none, it looks up another stored report by the first 18 characters of the key, using a
' search chosen by TP, and copies part of it. Each record's ROW value decides which cells its p1,
' p2… fields go to, and after each grid row is written Errors gets that row number times 100 plus
' 1. At the end Itog runs, and for TP 3 three empty cells in grid row 99 can be filled from sPDFO,
' sVZ and sESV.
Imports System.Math, System.Data, System.Data.OleDb, System.Data.Common

Partial Public Class F0100213
    Inherits Form

    ''' <summary>
    ''' Uses the comZvit and readZvit fields on the open connection dbZvit and reads GUIDzv, TP, ZV,
    ''' YR and MN, so these must be set first; the first query is not inside a Try, so an error
    ''' there leaves the method.
    ''' </summary>
    Sub Loading()
        ' OleDb matches ? placeholders by position, so only the order of the added parameters
        ' counts, not their names.
        comZvit = New OleDbCommand("SELECT * FROM ZV where GUIDzv=?;", dbZvit)
        comZvit.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        readZvit = comZvit.ExecuteReader
        If readZvit.HasRows Then
            ' Looping over the reader gives one DbDataRecord per row; the Try around each record
            ' means a failing value stops only the rest of that record, and the loop goes on with
            ' the next one.
            For Each k As DbDataRecord In readZvit
                Try
                    ' A ROW below 100 is a grid row number used as is, e.g. ROW 7 writes p1 to p7
                    ' into Pole(7,1) to Pole(7,7).
                    If k.Item("ROW") < 100 Then
                        For a = 1 To 7
                            Pole(k.Item("ROW"), a).Text = k.Item("p" & a)
                            ' Only for grid rows 6 to 15, column 2 also gets p28, p29 and p30
                            ' appended to p2, so the cell holds four fields joined with no
                            ' separator.
                            If k.Item("ROW") > 5 And k.Item("ROW") < 16 And a = 2 Then
                                Pole(k.Item("ROW"), a).Text = Pole(k.Item("ROW"), a).Text & k.Item("p28") & k.Item("p29") & k.Item("p30")
                            End If
                        Next a
                        ' Called once per grid row after its seven cells are set; grid row 7 gives
                        ' 701.
                        Errors(k.Item("ROW") * 100 + 1)
                    Else

                        ' ROW 100 is the header record: p2 and p5 go to grid row 0, and p26 to p30
                        ' set the check boxes and the combo box.
                        If k.Item("ROW") = 100 Then
                            Try
                                ' ToString turns a database null into an empty string, so the cell
                                ' is cleared rather than the step failing.
                                Pole(0, 2).Text = k.Item("p2").ToString
                            Catch ex As Exception
                            End Try

                            Try
                                Pole(0, 5).Text = k.Item("p5").ToString
                            Catch ex As Exception
                            End Try
                            ' The five settings share one Try, so if one value fails to convert,
                            ' the ones after it keep their current state.
                            Try
                                ' The text is converted by late binding to Boolean for Checked and
                                ' to Integer for SelectedIndex.
                                chESV.Checked = k.Item("p26").ToString
                                cmbLikv.SelectedIndex = k.Item("p27").ToString
                                ch02.Checked = k.Item("p28").ToString
                                ch03.Checked = k.Item("p29").ToString
                                ch04.Checked = k.Item("p30").ToString
                            Catch ex As Exception
                            End Try
                        ElseIf k.Item("ROW") = 109 Then
                            ' ROW 109 fills columns 8 to 20 of grid row 24 from p1 to p13.
                            For a = 1 To 13
                                Pole(24, a + 7).Text = k.Item("p" & a).ToString
                            Next
                        ElseIf k.Item("ROW") > 109 Then
                            ' A ROW above 109 maps to grid row ROW minus 84 with 13 columns, e.g.
                            ' ROW 110 goes to grid row 26.
                            For a = 1 To 13
                                Pole(k.Item("ROW") - 84, a).Text = k.Item("p" & a).ToString
                            Next
                        Else
                            ' ROW 101 to 108 packs three grid rows into one record: the grid row
                            ' is (ROW-101)*3+b, and block b starts at p((b-1)*10+1). E.g. ROW 103
                            ' with b 2 gives grid row 8 from p11 to p17, and because 8 is in
                            ' 6..15, column 2 also gets p18, p19 and p20.
                            For b = 1 To 3
                                For a = 1 To 7
                                    Try
                                        ' Each cell has its own Try, so one bad field leaves only
                                        ' that cell unchanged.
                                        Pole((k.Item("ROW") - 101) * 3 + b, a).Text = k.Item("p" & (b - 1) * 10 + a)
                                        If (k.Item("ROW") - 101) * 3 + b > 5 And (k.Item("ROW") - 101) * 3 + b < 16 And a = 2 Then
                                            Pole((k.Item("ROW") - 101) * 3 + b, a).Text = Pole((k.Item("ROW") - 101) * 3 + b, a).Text & k.Item("p" & (b - 1) * 10 + 8) & k.Item("p" & (b - 1) * 10 + 9) & k.Item("p" & (b - 1) * 10 + 10)
                                        End If
                                    Catch ex As Exception
                                    End Try
                                Next
                                ' Called for each of the three grid rows, e.g. 801 for grid row 8.
                                Errors(((k.Item("ROW") - 101) * 3 + b) * 100 + 1)
                            Next
                        End If
                    End If
                Catch ex As Exception
                End Try
            Next
        Else
            ' No row has the exact key. The reader is closed before any new command runs, and the
            ' form is filled from another report found by an 18-character key prefix that TP
            ' selects.
            readZvit.Close()
            If TP = 2 Then
                Try
                    comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                    ' The prefix is the first 10 characters of GUIDzv, then 1, 1, YR and 12; with
                    ' a four-character YR this is 10+1+1+4+2 = 18 characters, matching
                    ' left(GUIDzv,18).
                    comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & 1 & 1 & YR & 12)
                    readZvit = comZvit.ExecuteReader
                    If readZvit.HasRows Then
                        ' Here the whole loop shares one Try, so an error in any record outside
                        ' the per-cell Try blocks stops the copy for all later records.
                        For Each k As DbDataRecord In readZvit
                            If k.Item("ROW") < 100 Then
                                For a = 1 To 7
                                    Pole(k.Item("ROW"), a).Text = k.Item("p" & a)
                                    If k.Item("ROW") > 5 And k.Item("ROW") < 16 And a = 2 Then
                                        Pole(k.Item("ROW"), a).Text = Pole(k.Item("ROW"), a).Text & k.Item("p28") & k.Item("p29") & k.Item("p30")
                                    End If
                                Next a
                                Errors(k.Item("ROW") * 100 + 1)
                            Else
                                If k.Item("ROW") = 100 Then
                                    ' Only p2 of the header is copied; the check boxes and combo
                                    ' box keep their values.
                                    Pole(0, 2).Text = k.Item("p2")
                                ElseIf k.Item("ROW") = 109 Then
                                    For a = 1 To 13
                                        Pole(24, a + 7).Text = k.Item("p" & a).ToString
                                    Next
                                ElseIf k.Item("ROW") > 108 Then
                                    ' Only a ROW above 109 reaches this point, because 109 is
                                    ' handled just before, so the mapping is the same as on the
                                    ' exact-key path.
                                    For a = 1 To 13
                                        Pole(k.Item("ROW") - 84, a).Text = k.Item("p" & a).ToString
                                    Next
                                Else
                                    For b = 1 To 3
                                        For a = 1 To 7
                                            Try
                                                Pole((k.Item("ROW") - 101) * 3 + b, a).Text = k.Item("p" & (b - 1) * 10 + a)
                                                If (k.Item("ROW") - 101) * 3 + b > 5 And (k.Item("ROW") - 101) * 3 + b < 16 And a = 2 Then
                                                    Pole((k.Item("ROW") - 101) * 3 + b, a).Text = Pole((k.Item("ROW") - 101) * 3 + b, a).Text & k.Item("p" & (b - 1) * 10 + 8) & k.Item("p" & (b - 1) * 10 + 9) & k.Item("p" & (b - 1) * 10 + 10)
                                                End If
                                            Catch ex As Exception
                                            End Try
                                        Next
                                        Errors(((k.Item("ROW") - 101) * 3 + b) * 100 + 1)
                                    Next
                                End If
                            End If
                        Next
                    End If
                    readZvit.Close()
                Catch ex As Exception
                End Try
            ElseIf TP = 3 Then
                Try
                    comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                    ' Looks first for the key with 2 after ZV and, if nothing is found, with 1,
                    ' both for the same YR and the two-digit month (MN 3 becomes 03).
                    comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & ZV & 2 & YR & MN.ToString("00"))
                    readZvit = comZvit.ExecuteReader
                    If Not readZvit.HasRows Then
                        readZvit.Close()
                        comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                        comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & ZV & 1 & YR & MN.ToString("00"))
                        readZvit = comZvit.ExecuteReader
                    End If
                    If readZvit.HasRows Then
                        For Each k As DbDataRecord In readZvit
                            If k.Item("ROW") < 100 Then
                                For a = 1 To 7
                                    Pole(k.Item("ROW"), a).Text = k.Item("p" & a)
                                    If k.Item("ROW") > 5 And k.Item("ROW") < 16 And a = 2 Then
                                        Pole(k.Item("ROW"), a).Text = Pole(k.Item("ROW"), a).Text & k.Item("p28") & k.Item("p29") & k.Item("p30")
                                    End If
                                Next a
                                Errors(k.Item("ROW") * 100 + 1)
                            Else

                                If k.Item("ROW") = 100 Then
                                    Pole(0, 2).Text = k.Item("p2")
                                ElseIf k.Item("ROW") = 109 Then
                                    For a = 1 To 13
                                        Pole(24, a + 7).Text = k.Item("p" & a).ToString
                                    Next
                                ElseIf k.Item("ROW") > 108 Then
                                    For a = 1 To 13
                                        Try
                                            Pole(k.Item("ROW") - 84, a).Text = k.Item("p" & a).ToString
                                        Catch ex As Exception
                                        End Try
                                    Next
                                Else
                                    For b = 1 To 3
                                        For a = 1 To 7
                                            Try
                                                Pole((k.Item("ROW") - 101) * 3 + b, a).Text = k.Item("p" & (b - 1) * 10 + a)
                                                If (k.Item("ROW") - 101) * 3 + b > 5 And (k.Item("ROW") - 101) * 3 + b < 16 And a = 2 Then
                                                    Pole((k.Item("ROW") - 101) * 3 + b, a).Text = Pole((k.Item("ROW") - 101) * 3 + b, a).Text & k.Item("p" & (b - 1) * 10 + 8) & k.Item("p" & (b - 1) * 10 + 9) & k.Item("p" & (b - 1) * 10 + 10)
                                                End If
                                            Catch ex As Exception
                                            End Try
                                        Next
                                        Errors(((k.Item("ROW") - 101) * 3 + b) * 100 + 1)
                                    Next
                                End If
                            End If
                        Next
                    End If
                    readZvit.Close()
                Catch ex As Exception
                End Try

            Else
                Try
                    comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                    ' Arithmetic binds tighter than &, so YR - 1 is calculated as a number before
                    ' being joined with the fixed text 04; the search tries 3, then 2, then 1
                    ' after ZV.
                    comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & ZV & 3 & YR - 1 & "04")
                    readZvit = comZvit.ExecuteReader
                    If Not readZvit.HasRows Then
                        readZvit.Close()
                        comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                        comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & ZV & 2 & YR - 1 & "04")
                        readZvit = comZvit.ExecuteReader
                        If Not readZvit.HasRows Then
                            readZvit.Close()
                            comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                            comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & ZV & 1 & YR - 1 & "04")
                            readZvit = comZvit.ExecuteReader
                        End If
                    End If

                    ' Only part of the found report is copied: grid rows 6 to 15 in full, p2 of
                    ' ROW 100, and packed records below ROW 106; ROW 106 and above is skipped.
                    If readZvit.HasRows Then
                        For Each k As DbDataRecord In readZvit
                            If k.Item("ROW") > 5 And k.Item("ROW") < 16 Then
                                For a = 1 To 7
                                    Pole(k.Item("ROW"), a).Text = k.Item("p" & a)
                                    If k.Item("ROW") > 5 And k.Item("ROW") < 16 And a = 2 Then
                                        Pole(k.Item("ROW"), a).Text = Pole(k.Item("ROW"), a).Text & k.Item("p28") & k.Item("p29") & k.Item("p30")
                                    End If
                                Next a
                                Errors(k.Item("ROW") * 100 + 1)
                            Else

                                If k.Item("ROW") = 100 Then
                                    Pole(0, 2).Text = k.Item("p2")
                                ElseIf k.Item("ROW") < 106 Then
                                    ' ROW 101 to 105 covers grid rows 1 to 15; rows 6 to 15 get
                                    ' all seven columns plus the appended text in column 2, while
                                    ' rows 1 to 5 get only columns 1 and 2.
                                    For b = 1 To 3
                                        For a = 1 To 7
                                            Try
                                                If (k.Item("ROW") - 101) * 3 + b > 5 And (k.Item("ROW") - 101) * 3 + b < 16 Then
                                                    Pole((k.Item("ROW") - 101) * 3 + b, a).Text = k.Item("p" & (b - 1) * 10 + a)
                                                    If a = 2 Then
                                                        Pole((k.Item("ROW") - 101) * 3 + b, a).Text = Pole((k.Item("ROW") - 101) * 3 + b, a).Text & k.Item("p" & (b - 1) * 10 + 8) & k.Item("p" & (b - 1) * 10 + 9) & k.Item("p" & (b - 1) * 10 + 10)
                                                    End If
                                                Else
                                                    If a < 3 Then
                                                        Pole((k.Item("ROW") - 101) * 3 + b, a).Text = k.Item("p" & (b - 1) * 10 + a)
                                                    End If
                                                End If
                                            Catch ex As Exception
                                            End Try
                                        Next
                                        ' Errors still runs for grid rows 1 to 5, even though only
                                        ' their first two columns were copied.
                                        Errors(((k.Item("ROW") - 101) * 3 + b) * 100 + 1)
                                    Next
                                End If
                            End If
                        Next
                    End If
                Catch ex As Exception
                End Try
            End If
        End If


        ' Runs after every path, including when no report was found at all.
        Try
            Itog()
            ' For TP 3 only, when cells 1, 4 and 7 of grid row 99 are all empty after the first
            ' Itog, they are filled from sPDFO, sVZ and sESV, and Itog runs again so that it sees
            ' those values.
            If TP = 3 And Pole(99, 1).Text = "" And Pole(99, 4).Text = "" And Pole(99, 7).Text = "" Then
                Pole(99, 1).Text = sPDFO.Text
                Pole(99, 4).Text = sVZ.Text
                Pole(99, 7).Text = sESV.Text
            End If
            Itog()
        Catch ex As Exception
        End Try


        Try
            ' On the exact-key path and the last fallback the reader is still open at this point,
            ' so this Close ends it; closing a reader that is already closed does nothing.
            readZvit.Close()
        Catch ex As Exception
        End Try
    End Sub


End Class
