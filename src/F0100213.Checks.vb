' Computes and checks the figures of a tax return form whose input boxes form the Pole grid,
' addressed by row and column. FillMPZ copies land rows 42-53 into the MPZ array and works out
' each row's amount from area, rate and months. It then spreads the row 41 balance over those rows
' by area and totals each share per code in MPZk. Errors checks one field, keyed as row*100+col,
' colours it and returns a status message. Itog recomputes row sums, tax amounts, table totals
' and, when TP is 3, surcharges from the grid text, so its results depend on what the other
' routines wrote into Pole.
Imports System.Environment
Partial Public Class F0100213
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds MPZ from the land grid rows, then derives the row 41 total and balance from it.
    ''' Pole(41,1) and Pole(41,8) must be written before the per-row shares in column 14 are
    ''' computed.
    ''' </summary>
    Private Sub FillMPZ()
        '------------Перевірка МПЗ--------------------
        ReDim MPZ(50, 14)
        Try
            ' Rows 42-53 map to MPZ rows 1-12. An exception ends the loop, so the later rows stay
            ' Nothing. A row with no area keeps 0 as its amount per unit.
            For j As Integer = 42 To 53
                MPZ(j - 41, 2) = Pole(j, 1).Text
                MPZ(j - 41, 3) = Pole(j, 2).Text
                MPZ(j - 41, 4) = num(Pole(j, 3).Text, 4)
                MPZ(j - 41, 5) = num(Pole(j, 4).Text, 4)
                ' With no cadastral number, column 5 holds a total that is turned into a per-unit
                ' amount. For example, 1000 over areas 4 + 6 gives 100.00 per unit, and a zero
                ' area sum gives 0 instead of a division.
                If Pole(j, 1).Text = "" Then
                    MPZ(j - 41, 7) = If(MPZ(j - 41, 4) + MPZ(j - 41, 5) = 0, 0, num(num(Pole(j, 5).Text, 2) / (MPZ(j - 41, 4) + MPZ(j - 41, 5)), 2))
                Else
                    MPZ(j - 41, 6) = num(Pole(j, 5).Text, 2)
                End If
                ' The rate depends only on YR: 0.04 for years before 2024 and 0.05 from 2024 on.
                MPZ(j - 41, 8) = IIf(YR < 2024, 0.04, 0.05)
                MPZ(j - 41, 9) = num(Pole(j, 6).Text, 0) 'months
                If Pole(j, 1).Text = "" Then
                    MPZ(j - 41, 11) = num(MPZ(j - 41, 7) * (MPZ(j - 41, 4) + MPZ(j - 41, 5)) * MPZ(j - 41, 8) * MPZ(j - 41, 9) / 12, 2)
                Else
                    ' The yearly amount is prorated by months. For example, 10000 at 0.05 for 6
                    ' months gives 10000*0.05*6/12 = 250.00.
                    MPZ(j - 41, 10) = num(MPZ(j - 41, 6) * MPZ(j - 41, 8) * MPZ(j - 41, 9) / 12, 2)
                End If
            Next
        Catch ex As Exception
            Exit Try
        End Try
        Try
            Dim sSR As Decimal = 0
            Dim sR As Decimal = 0
            For i As Integer = 1 To 12
                ' A row uses either column 10 or column 11, so adding both gives its amount. sR
                ' collects the total area that the shares below are divided by.
                sSR += MPZ(i, 10) + MPZ(i, 11)
                sR += MPZ(i, 4) + MPZ(i, 5)
            Next i
            Pole(41, 1).Text = num(sSR, 2)
            ' The balance is the total minus the six amounts already entered in row 41, columns
            ' 2-7.
            Pole(41, 8).Text = sSR _
            - num(Pole(41, 2).Text, 2) - num(Pole(41, 3).Text, 2) _
            - num(Pole(41, 4).Text, 2) - num(Pole(41, 5).Text, 2) _
            - num(Pole(41, 6).Text, 2) - num(Pole(41, 7).Text, 2)
            ' A negative balance is shown as zero, so the shares below are never negative.
            If num(Pole(41, 8).Text, 2) < 0 Then Pole(41, 8).Text = num(0, 2)
            Dim fExist As Boolean
            ' MPZk holds one column per distinct code (row 0) with the summed share in row 2. Its
            ' last column is always an empty slot waiting for the next new code.
            ReDim MPZk(2, 0)
            fExist = False
            For i As Integer = 1 To 12
                ' Column 13 is the row's fraction of the total area. For example, area 4 of 10
                ' gives 0.40 and a share of 0.40 of a 500 balance gives 200.00 in column 14.
                MPZ(i, 13) = num((MPZ(i, 4) + MPZ(i, 5)) / sR, 2)
                MPZ(i, 14) = num((MPZ(i, 4) + MPZ(i, 5)) * num(Pole(41, 8).Text, 2) / sR, 2)
                ' MPZk.Length / 3 is the column count, because the array has three rows.
                For v As Double = 0 To MPZk.Length / 3 - 1
                    If MPZk(0, v) = MPZ(i, 3) Then
                        fExist = True
                    End If
                Next v
                If fExist = False Then
                    ' A new code fills the empty last column, and the array is then widened by one
                    ' column to make a new empty slot.
                    MPZk(0, MPZk.Length / 3 - 1) = MPZ(i, 3)
                    ReDim Preserve MPZk(2, MPZk.Length / 3)
                    fExist = True
                End If
                ' Adds the row's share to the matching code, so rows with the same code in column
                ' 2 are summed. For example, codes A, B, A give columns A and B, with A holding
                ' two shares.
                For v As Double = 0 To MPZk.Length / 3 - 1
                    If MPZk(0, v) = MPZ(i, 3) Then
                        MPZk(2, v) += MPZ(i, 14)
                    End If
                Next v
                ' The flag is reset so the next MPZ row starts its search afresh.
                fExist = False
            Next i
        Catch ex As Exception
            Exit Try
        End Try
    End Sub
    Private Sub FillerESV(ByVal sender As Object, Optional ByVal Errs As Boolean = True)
    End Sub
    Private Sub ItogESV()
    End Sub
    ''Виведення коментарів про помилки на рядку станів- повідомлень
    Function Errors(ByVal SNDRName As Integer) As String
        Errors = ""
        ' The field key packs the grid position. For example, 4302 gives row 43 and column 2.
        Dim row As Integer = SNDRName \ 100, col As Integer = SNDRName Mod 100
        Dim CurP As String = Pole(row, col).Text
        ' The label starts green and turns red only when a check below fails.
        tsLblError.ForeColor = Color.Green
        If row > 0 And row < 6 And col < 7 Then
            Pole(row, col).BackColor = Color.White
            Pole(row, col).ForeColor = Color.Black
            If Len(Pole(row, 2).Text) > 0 Then
                Select Case col
                    Case 2 '-----------КВЕД------------------
                        ' Codes in the lookup table are stored with a leading "_", so the typed
                        ' code is prefixed before the query.
                        comZvit = New OleDb.OleDbCommand("SELECT * FROM d_kved where KOD=?;", dbSpr)
                        comZvit.Parameters.AddWithValue("@KOD", "_" & Pole(row, col).Text)
                        readZvit = comZvit.ExecuteReader()
                        If Not readZvit.HasRows Then
                            Pole(row, col).BackColor = Color.Yellow
                            tsLblError.ForeColor = Color.Red
                            Errors = Pole(row, col).Text & " - КВЕД відсутній у довіднику!"
                        Else
                            ' Only the last matching record's text survives, cut to 66 characters.
                            For Each rr As Data.Common.DbDataRecord In readZvit
                                Errors = Pole(row, col).Text & " - " & _
                                Strings.Left(rr("NU"), 66) & "..."
                            Next
                        End If
                        readZvit.Close()
                End Select
            End If
        End If
        If row > 5 And row < 16 Then
            Pole(row, col).BackColor = Color.White
            Pole(row, col).ForeColor = Color.Black
            If Len(Pole(row, 1).Text) > 0 Then
                Select Case col
                    Case 1 '-------Дата внесення змін---------------
                        ' Rows 6-15, column 1, must hold a month number from 1 to 12. Anything
                        ' else is marked yellow without a message.
                        If Not IsNumeric(Pole(row, col).Text) Then
                            Pole(row, col).BackColor = Color.Yellow
                            tsLblError.ForeColor = Color.Red
                        Else
                            If num(Pole(row, col).Text, 2) > 12 Or num(Pole(row, col).Text, 2) < 1 Then
                                Pole(row, col).BackColor = Color.Yellow
                                tsLblError.ForeColor = Color.Red
                            End If
                        End If
                End Select
            End If

        End If
        If row > 24 And row < 30 Then
        End If
        If row = 30 Then
        End If
        ' For land rows with a cadastral number, every missing required field is marked yellow.
        ' Column 3 or column 4 is enough for the area.
        If row > 41 And row < 89 Then
            If Pole(row, 1).Text <> "" Then
                For i As Integer = 1 To 6
                    Pole(row, i).BackColor = Color.Empty
                Next i
                If Pole(row, 2).Text = "" Then Pole(row, 2).BackColor = Color.Yellow
                If Pole(row, 3).Text = "" And Pole(row, 4).Text = "" Then
                    Pole(row, 3).BackColor = Color.Yellow
                    Pole(row, 4).BackColor = Color.Yellow
                End If
                If Pole(row, 5).Text = "" Then Pole(row, 5).BackColor = Color.Yellow
                If Pole(row, 6).Text = "" Then Pole(row, 6).BackColor = Color.Yellow
            End If
            Try
                ' The cadastral number needs ":" as its 11th character. Non-empty text shorter than
                ' 11 characters throws inside Substring, and the field is flagged in the handler.
                If Not (Pole(row, 1).Text.Substring(10, 1) = ":" AndAlso Pole(row, 1).Text.Substring(10, 1) = ":") _
                OrElse Pole(row, 1).Text.Substring(10, 1) <> ":" Then
                    Pole(row, 1).BackColor = Color.Yellow
                    Errors = "Невірний формат кадастрового номера"
                End If
            Catch ex As Exception
                If Pole(row, 1).Text <> "" Then
                    Pole(row, 1).BackColor = Color.Yellow
                    Errors = "Невірний формат кадастрового номера"
                End If
            End Try
            If col = 2 Then 'назва рідного міста
                Try
                    ' The text in column 2 is looked up as a code, and the found name becomes the
                    ' status message. A failed lookup gives the not-found message instead.
                    tCity = SelCity(ECity.C_KATOTTG, Pole(row, 2).Text)
                    Errors = tCity.T_Name
                Catch ex As Exception
                    Errors = "КАТОТТГ не знайдено в довіднику"
                End Try
            End If
        End If
        ' Re-runs the check for field 2613 whenever another field is checked. The guard stops the
        ' call from repeating itself, and the saved colour keeps this field's red or green result.
        If row * 100 + col <> 26 * 100 + 13 Then
            Dim lblColor As Color = tsLblError.ForeColor
            Errors(26 * 100 + 13)
            tsLblError.ForeColor = lblColor
        End If

        ' When no check produced a message, the field's Tag text is shown instead.
        If Errors = "" Then
            Errors = Pole(row, col).Tag
        End If
    End Function
    Private Function check60let(Optional ByVal msg As Boolean = True) As Boolean
    End Function
    Private Sub Itog()
        ' A failing step is skipped and the rest of the totals are still computed.
        On Error Resume Next
        Dim sZ(21) As Decimal, FErs As Boolean
        For i As Integer = 1 To 5
            ' Column 7 of rows 1-5 is column 3 minus columns 4-6. For example, 1000 - 200 - 100 -
            ' 0 gives 700.00.
            Pole(i, 7).Text = to_num(num(Pole(i, 3).Text, 2) _
            - num(Pole(i, 4).Text, 2) - num(Pole(i, 5).Text, 2) _
            - num(Pole(i, 6).Text, 2), 2)
            For c As Integer = 3 To 7
                sZ(c) += num(Pole(i, c).Text, 2)
            Next c
        Next i
        s003.Text = sZ(3)
        s004.Text = sZ(4)
        s005.Text = sZ(5)
        s006.Text = sZ(6)
        ' FillerESV runs only when the column 7 total has changed, not on every recount.
        If num(s007.Text, 2) <> sZ(7) Then
            s007.Text = sZ(7)
            FillerESV(Pole(30, 3), False)
        Else
            s007.Text = sZ(7)
        End If

        ' Tax is 18% of a positive total. For example, 1000 gives 180.00, and a total of zero or
        ' below gives 0.
        Pole(0, 1).Text = to_num(IIf(sZ(7) > 0, sZ(7), 0) * 0.18D, 2)
        If YR > 2015 Then
        End If
        Pole(0, 3).Text = to_num(num(Pole(0, 1).Text, 2) - num(Pole(0, 2).Text, 2), 2)
        '----------Нараховано внесків у фонд соціального страхування 
        Pole(0, 4).Text = to_num(IIf(sZ(7) > 0, sZ(7), 0) * 0.015D, 2)

        Dim F_60 As Decimal = 0, F_ As Boolean = False
        ReDim t(7)
        '-----------------Знаходимо суму доходів на користь фізособи--------
        For i As Integer = 1 To 10
            t(3) += num(Pole(24, i).Text, 2)
        Next i
        '-------------------------Заповнюємо формульними даними таблицю 3----------------------
        If t(3) > 0 Then
            ' The base is recovered from the tax by dividing by 0.18 and capped at Pole(16,1). It
            ' snaps to Pole(16,1) when within 10. For example, 180 and 1005 give 1000, which then
            ' becomes 1005.
            t(4) = num(System.Convert.ToDouble(num(Pole(16, 2).Text, 2)) / 0.18, 2)
            If t(4) > num(Pole(16, 1).Text, 2) Then t(4) = num(Pole(16, 1).Text, 2)
            If Math.Abs(t(4) - num(Pole(16, 1).Text, 2)) < 10 Then t(4) = num(Pole(16, 1).Text, 2)
            t(0) = t(4)
            ' A value typed into Pole(24,12) overrides the computed base. It turns red when it
            ' differs from that base.
            If Pole(24, 12).Text = "" Then
                Pole(24, 12).Text = to_num(t(4), 2)
            Else
                t(4) = num(Pole(24, 12).Text, 2)
            End If
            If num(Pole(24, 12).Text, 2) = to_num(t(0), 2) Then
                Pole(24, 12).ForeColor = Color.Empty
            Else
                Pole(24, 12).ForeColor = Color.Red
            End If
            t(5) = num(Pole(16, 2).Text, 2)
            t(6) = Math.Min(t(3), t(4))
            ' For example, t(3)=600, t(4)=1000 and t(5)=180 give t(6)=600 and
            ' t(7)=180-400*0.18=108.
            t(7) = t(5) - (t(4) - t(6)) * 0.18
            Pole(24, 11).Text = to_num(t(3), 2)
            Pole(24, 13).Text = to_num(t(7), 2)
            For i As Integer = 1 To 10
                If num(Pole(24, i).Text, 2) <> 0 Then F_ = True
            Next i
        End If
        ' When every column in row 24 is zero, the derived cells are cleared instead of showing
        ' zeros.
        If F_ = False Then
            Pole(24, 13).Text = ""
            Pole(24, 12).Text = ""
            Pole(24, 11).Text = ""
        End If
        '------------РОЗРАХУНОК 10 ТАБЛИЦІ---------------------------
        ReDim F4(7)
        For i As Integer = 33 To 40
            ' Rows 33-40 with no amount in column 3 only add column 4 to F4(0). The other rows add
            ' their columns, and the differences count only when positive.
            If num(Pole(i, 3).Text, 2) = 0 Then
                F4(0) += num(Pole(i, 4).Text, 2)
            Else
                F4(1) += IIf(num(Pole(i, 4).Text, 2) > num(Pole(i, 5).Text, 2), num(Pole(i, 4).Text, 2) - num(Pole(i, 5).Text, 2), 0)
                F4(2) += num(Pole(i, 6).Text, 2)
                F4(3) += num(Pole(i, 8).Text, 2)
                F4(4) += IIf(num(Pole(i, 6).Text, 2) > num(Pole(i, 8).Text, 2), num(Pole(i, 6).Text, 2) - num(Pole(i, 8).Text, 2), 0)
                F4(5) += num(Pole(i, 9).Text, 2)
                F4(6) += num(Pole(i, 9).Text, 2)
                F4(7) += IIf(num(Pole(i, 7).Text, 2) > num(Pole(i, 9).Text, 2), num(Pole(i, 7).Text, 2) - num(Pole(i, 9).Text, 2), 0)
            End If
        Next
        Pole(23, 3).Text = F4(0)
        Pole(21, 1).Text = F4(1)
        Pole(21, 2).Text = F4(3)
        Pole(21, 4).Text = F4(4)
        Pole(21, 3).Text = F4(6)
        Pole(21, 5).Text = F4(7)
        sZ(12) = num(Pole(23, 1).Text, 2) + num(Pole(23, 2).Text, 2) + num(Pole(23, 3).Text, 2)
        ' j=1 adds column 1 of rows 16-22 into sZ(12) on top of the row 23 sum. Columns 2-5 fill
        ' sZ(13) to sZ(16).
        For i As Integer = 16 To 22
            For j As Integer = 1 To 5
                sZ(j + 11) += num(Pole(i, j).Text, 2)
            Next j
        Next i
        s012.Text = sZ(12) : s013.Text = sZ(13) : s014.Text = sZ(14) : s015.Text = sZ(15) : s016.Text = sZ(16)
        ' Tax due is the computed tax plus the table total, minus the amount in Pole(24,13).
        sPDFO.Text = to_num(num(Pole(0, 1).Text, 2) + sZ(15) - num(Pole(24, 13).Text, 2), 2)
        sVZ.Text = to_num(num(Pole(0, 4).Text, 2) + sZ(16), 2)
        If chESV.Checked Then
            sESV.Text = Pole(29, 13).Text
        Else
            sESV.Text = ""
        End If
        ' For TP 3, any excess over the amounts in row 99 draws a surcharge: 3% for the first two
        ' totals and 10% for the third. For example, 1100 against 1000 gives 3.00. A field holding
        ' "-" is left unchanged.
        If TP = 3 Then
            If num(sPDFO.Text, 2) > num(Pole(99, 1).Text, 2) Then
                If Pole(99, 2).Text <> "-" Then Pole(99, 2).Text = to_num((num(sPDFO.Text, 2) - num(Pole(99, 1).Text, 2)) * 0.03, 2)
                ' Penia gets the excess and 19 February of the year after YR.
                If Pole(99, 3).Text <> "-" Then Pole(99, 3).Text = Penia(DateSerial(YR + 1, 2, 19), num(sPDFO.Text, 2) - num(Pole(99, 1).Text, 2))
            Else
                If Pole(99, 2).Text <> "-" Then Pole(99, 2).Text = to_num(0, 2)
                If Pole(99, 3).Text <> "-" Then Pole(99, 3).Text = to_num(0, 2)
            End If
            If num(sVZ.Text, 2) > num(Pole(99, 4).Text, 2) Then
                If Pole(99, 5).Text <> "-" Then Pole(99, 5).Text = to_num((num(sVZ.Text, 2) - num(Pole(99, 4).Text, 2)) * 0.03, 2)
                If Pole(99, 6).Text <> "-" Then Pole(99, 6).Text = Penia(DateSerial(YR + 1, 2, 19), num(sVZ.Text, 2) - num(Pole(99, 4).Text, 2))
            Else
                If Pole(99, 5).Text <> "-" Then Pole(99, 5).Text = to_num(0, 2)
                If Pole(99, 6).Text <> "-" Then Pole(99, 6).Text = to_num(0, 2)
            End If
            If num(sESV.Text, 2) > num(Pole(99, 7).Text, 2) Then
                If Pole(99, 8).Text <> "-" Then Pole(99, 8).Text = to_num((num(sESV.Text, 2) - num(Pole(99, 7).Text, 2)) * 0.1, 2)
                If Pole(99, 9).Text <> "-" Then Pole(99, 9).Text = Penia(DateSerial(YR + 1, 2, 19), num(sESV.Text, 2) - num(Pole(99, 7).Text, 2))
            Else
                If Pole(99, 8).Text <> "-" Then Pole(99, 8).Text = to_num(0, 2)
                If Pole(99, 9).Text <> "-" Then Pole(99, 9).Text = to_num(0, 2)
            End If
        End If
    End Sub
End Class
