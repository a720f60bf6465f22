' Validates and recalculates a form whose fields are addressed as Pole(row, column). Errors takes
' a field code of row*100+column, marks missing or malformed entries yellow, turns tsLblError red
' on a bad month and returns the status text for that field. Itog rebuilds the computed fields of
' tables 1 and 2, the PDFO, VZ and ESV totals and, when TP = 3, the penalty row 999. It shares
' form-level state such as t, F4, TP, MN, YR and FieldChanged with the rest of the class. The two
' buttons close the form, with an optional save, or call formFile.
Imports WelvaZa.Module1

Partial Public Class F0100214
    Inherits System.Windows.Forms.Form

    Function Errors(ByVal SNDRName As Integer) As String
        ' The code is split into row k and column kk. For example, 4302 gives k = 43 and kk = 2.
        Dim ttx As String = "", k As Integer = SNDRName \ 100, kk As Integer = SNDRName Mod 100

        ' When TP = 3, an empty tHNUMU is highlighted on every check, whichever field is being
        ' checked.
        If TP = 3 AndAlso tHNUMU.TextLength = 0 Then
            tHNUMU.BackColor = Color.Yellow
        Else
            tHNUMU.BackColor = Color.Empty
        End If

        ' The label starts green on each call and only the month check below turns it red.
        tsLblError.ForeColor = Color.Green
        'табл.1
        If k > 5 And k < 16 Then
            Pole(k, kk).BackColor = Color.White
            Pole(k, kk).ForeColor = Color.Black

            ' The month is checked only once column 1 of the same row is filled, so a blank row
            ' stays unmarked.
            If Len(Pole(k, 1).Text) > 0 Then
                Select Case kk
                    Case 1  'місяць
                        If Not IsNumeric(Pole(k, kk).Text) Then
                            Pole(k, kk).BackColor = Color.Yellow
                            tsLblError.ForeColor = Color.Red
                        ElseIf num(Pole(k, kk).Text) > 13 Or num(Pole(k, kk).Text) < 1 Then
                            Pole(k, kk).BackColor = Color.Yellow
                            tsLblError.ForeColor = Color.Red
                        End If
                End Select
            End If
        End If
        '----------------------------

        If k > 41 And k < 989 Then
            ' The completeness check on rows 42 to 988 runs only when column 1 holds text. The
            ' colours are reset first, so fields filled since the last check lose their yellow.
            If Pole(k, 1).Text <> "" Then
                For n As Integer = 1 To 6  'повнота заповнення рядка
                    Pole(k, n).BackColor = Color.Empty
                Next
                If Pole(k, 2).Text = "" Then
                    Pole(k, 2).BackColor = Color.Yellow
                End If
                ' Either column 3 or column 4 is enough, and both are marked only when both are
                ' empty.
                If Pole(k, 3).Text = "" And Pole(k, 4).Text = "" Then
                    Pole(k, 3).BackColor = Color.Yellow
                    Pole(k, 4).BackColor = Color.Yellow
                End If
                If Pole(k, 5).Text = "" Then
                    Pole(k, 5).BackColor = Color.Yellow
                End If
                If Pole(k, 6).Text = "" Then
                    Pole(k, 6).BackColor = Color.Yellow
                End If

            End If
            Try
                ' A cadastral number needs ':' at zero-based positions 10, 13 and 17. Filled text
                ' shorter than 18 characters is marked as well.
                If Pole(k, 1).Text <> "" AndAlso (Pole(k, 1).Text.Length < 18 OrElse Pole(k, 1).Text.Substring(10, 1) <> ":" OrElse Pole(k, 1).Text.Substring(13, 1) <> ":" OrElse Pole(k, 1).Text.Substring(17, 1) <> ":") Then
                    Pole(k, 1).BackColor = Color.Yellow
                    ttx &= "Невірний формат кадастрового номера"
                End If
            Catch x As Exception
            End Try
            ' The KATOTTG lookup runs only when the checked field is column 2. A found entry's
            ' name becomes the message text, and a failed lookup adds the not-found text.
            If kk = 2 Then
                Try
                    tCity = SelCity(ECity.C_KATOTTG, Pole(k, 2).Text)
                    ttx = tCity.T_Name
                Catch x As Exception
                    ttx &= "КАТОТТГ не знайдено в довіднику"
                End Try
            End If
        End If

        ' Every check except the one for field 2613 also re-checks 2613, so that flag stays
        ' current, and keeps its own label colour. The recursion stops because the call for 2613
        ' does not recurse again.
        If k * 100 + kk <> 2613 Then
            Dim lblColor As Color = tsLblError.ForeColor
            Call Errors(2613)
            tsLblError.ForeColor = lblColor
        End If
        ' Any exception here, for example from reading Pole(k, kk).Tag, leaves ttx as it was built
        ' above.
        Try
            Select Case True
                Case ttx = ""
                    ' With no error text, the field's Tag is returned. Rows 42 to 988 get a row
                    ' number, so code 4302 yields "Ряд 2:" followed by that Tag.
                    ttx = IIf(k > 41 And k < 989, "Ряд " & k - 41 & ":", "") & Pole(k, kk).Tag
                Case Else
                    ttx = IIf(k > 41 And k < 989, "Ряд " & k - 41 & ":", "") & ttx
            End Select
        Catch x As Exception
        End Try
        Return ttx
    End Function

    Private Sub Itog()
        ' A failing statement is skipped and the next one runs, so one unreadable field does not
        ' stop the other totals.
        On Error Resume Next
        Dim s(21) As Decimal

        i = 1
        Do While i <= 5 'табл.2
            ' Column 7 is column 3 minus columns 4, 5 and 6. For example, 1000 - 200 - 100 - 50
            ' gives 650. Columns 3 to 7 of rows 1 to 5 are then summed into s(3) to s(7).
            Pole(i, 7).Text = to_num(num(Pole(i, 3).Text) - num(Pole(i, 4).Text) - num(Pole(i, 5).Text) - num(Pole(i, 6).Text))
            For n As Integer = 3 To 7
                s(n) += num(Pole(i, n).Text)
            Next
            i += 1
        Loop
        s003.Text = s(3)
        s004.Text = s(4)
        s005.Text = s(5)
        s006.Text = s(6)

        'Перевірка обнулення ЄСВ оплачена
        If num(s007.Text) <> s(7) Then
            s007.Text = s(7)
            Call FillerESV(Pole(30, 3), False)
        Else
            s007.Text = s(7)
        End If
        'Перерахунок об сумми ЄСВ
        Pole(0, 1).Text = to_num(IIf(s(7) > 0, s(7), 0) * 0.18D)
        Pole(0, 3).Text = to_num(num(Pole(0, 1).Text) - num(Pole(0, 2).Text))
        Pole(0, 4).Text = to_num(IIf(s(7) > 0, s(7), 0) * 0.015D)
        Pole(0, 6).Text = to_num(num(Pole(0, 4).Text) - num(Pole(0, 5).Text))

        'табл.1 заполнение автом. полей--------------------------------------------
        Dim VPr As Decimal = 0, tPr As Boolean = False
        ' ReDim without Preserve gives a new zeroed array, so the sums start at zero on each run.
        ReDim t(7)
        'Прибуток
        j = 1
        Do : t(3) += num(Pole(24, j).Text) : j += 1 : Loop While j <= 10
        If t(3) > 0 Then
            ' The figure is Pole(16, 2) / 0.18, capped at Pole(16, 1) and snapped to it when
            ' within 10. For example, 900 / 0.18 = 5000, which stays 5000 against 6000.
            t(4) = num(CStr(num(Pole(16, 2).Text) / 0.18)) 'Нормативний прибуток
            If t(4) > num(Pole(16, 1).Text) Then t(4) = num(Pole(16, 1).Text)
            If Math.Abs(t(4) - num(Pole(16, 1).Text)) < 10 Then t(4) = num(Pole(16, 1).Text)
            t(0) = t(4) 'VPr 
            ' A value the user has typed into Pole(24, 12) replaces the computed one. That field
            ' turns red when it no longer matches the computed t(0).
            If Pole(24, 12).Text = "" Then
                Pole(24, 12).Text = to_num(CStr(t(4)))
            Else
                t(4) = num(Pole(24, 12).Text)
            End If
            If num(Pole(24, 12).Text) = to_num(CStr(t(0))) Then
                Pole(24, 12).ForeColor = Color.Empty
            Else
                Pole(24, 12).ForeColor = Color.Red
            End If
            t(5) = num(Pole(16, 2).Text)
            t(6) = Math.Min(t(3), t(4))
            ' Continuing the example with t(3) = 4000: t(6) = 4000 and t(7) = 900 - (5000 - 4000)
            ' * 0.18 = 720.
            t(7) = t(5) - (t(4) - t(6)) * 0.18
            Pole(24, 11).Text = to_num(CStr(t(3)))
            Pole(24, 13).Text = to_num(CStr(t(7)))
            j = 1 : Do : If num(Pole(24, j).Text) <> 0 Then tPr = True
                j += 1 : Loop While j <= 10
        End If
        ' tPr is set only inside the t(3) > 0 branch, so the three result fields are cleared
        ' exactly when the row 24 sum is 0 or less.
        If Not tPr Then
            Pole(24, 13).Text = ""
            Pole(24, 12).Text = ""
            Pole(24, 11).Text = ""
        End If
        FillMPZ()

        'табл.2 розрахункові поля(23,3)-----------------------------------------
        Dim MPZ As Decimal = 0
        DGV1.Rows.Clear()
        ReDim F4(7)
        For rw As Integer = 33 To 40
            ' A row with zero in column 3 only adds its column 4 to F4(0). Other rows add the
            ' positive part of the column 4-5, 6-8 and 7-9 differences, plus the column 8 and
            ' column 9 sums.
            If num(Pole(rw, 3).Text) = 0 Then
                F4(0) += num(Pole(rw, 4).Text)
            Else
                F4(1) += IIf(num(Pole(rw, 4).Text) > num(Pole(rw, 5).Text), num(Pole(rw, 4).Text) - num(Pole(rw, 5).Text), num(0))
                F4(2) += num(Pole(rw, 6).Text)
                F4(3) += num(Pole(rw, 8).Text)
                F4(4) += IIf(num(Pole(rw, 6).Text) > num(Pole(rw, 8).Text), num(Pole(rw, 6).Text) - num(Pole(rw, 8).Text), num(0))
                F4(5) += num(Pole(rw, 7).Text)
                F4(6) += num(Pole(rw, 9).Text)
                F4(7) += IIf(num(Pole(rw, 7).Text) > num(Pole(rw, 9).Text), num(Pole(rw, 7).Text) - num(Pole(rw, 9).Text), num(0))
            End If
        Next

        ' Rows 21 and 23 must be written before the loop below, which sums rows 16 to 22 and reads
        ' row 23.
        Pole(23, 3).Text = F4(0)
        Pole(21, 1).Text = F4(1)
        Pole(21, 2).Text = F4(3)
        Pole(21, 4).Text = F4(4)
        Pole(21, 3).Text = F4(6)
        Pole(21, 5).Text = F4(7)

        'табл.2 ЄСВ
        s(12) = num(Pole(23, 1).Text) + num(Pole(23, 2).Text) + num(Pole(23, 3).Text)
        For i = 16 To 22
            For col As Integer = 1 To 5
                s(col + 11) += num(Pole(i, col).Text)
            Next
        Next
        s012.Text = s(12)
        s013.Text = s(13)
        s014.Text = s(14)
        s015.Text = s(15)
        s016.Text = s(16)
        ' PDFO is the amount in Pole(0, 3) plus the column 4 total, less the table 1 result in
        ' Pole(24, 13).
        sPDFO.Text = to_num(num(Pole(0, 3).Text) + s(15) - num(Pole(24, 13).Text))
        sVZ.Text = to_num(num(Pole(0, 6).Text) + s(16))

        If chESV.Checked Then sESV.Text = Pole(29, 13).Text Else sESV.Text = ""


        '!!табл.2 МПЗ розрах -------------------------------------------------------------------

        tMPZ.Text = MPZ

        'PENIA
        If TP = 3 Then
            ' Each of the four totals is compared with its entry in row 999. Only the excess draws
            ' a penalty: 3%, or 10% for ESV, with the accrued amount from Penia. For example, 1500
            ' against 1000 gives 15. A field holding "-" is left untouched.
            If num(sPDFO.Text) > num(Pole(999, 1).Text) Then
                If Pole(999, 2).Text <> "-" Then Pole(999, 2).Text = to_num(CStr((num(sPDFO.Text) - num(Pole(999, 1).Text)) * 0.03))       'ПДФО сума пені
                ' The date is the 19th of month MN*3+2, and MN = 4 rolls into February of YR + 1.
                ' So MN 1 to 3 give May, August and November.
                If Pole(999, 3).Text <> "-" Then Pole(999, 3).Text = Penia(DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19), num(sPDFO.Text) - num(Pole(999, 1).Text)) 'ПДФО сума пені нараховано
            Else
                If Pole(999, 2).Text <> "-" Then Pole(999, 2).Text = to_num("0")       'ПДФО сума пені
                If Pole(999, 3).Text <> "-" Then Pole(999, 3).Text = to_num("0")       'ПДФО сума пені нараховано
            End If
            If num(sVZ.Text) > num(Pole(999, 4).Text) Then
                If Pole(999, 5).Text <> "-" Then Pole(999, 5).Text = to_num(CStr((num(sVZ.Text) - num(Pole(999, 4).Text)) * 0.03))       'ВЗ сума пені
                If Pole(999, 6).Text <> "-" Then Pole(999, 6).Text = Penia(DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19), num(sVZ.Text) - num(Pole(999, 4).Text)) 'ВЗ сума пені нараховано
            Else
                If Pole(999, 5).Text <> "-" Then Pole(999, 5).Text = to_num("0")       'ВЗ сума пені
                If Pole(999, 6).Text <> "-" Then Pole(999, 6).Text = to_num("0")       'ВЗ сума пені нараховано
            End If
            If num(sESV.Text) > num(Pole(999, 7).Text) Then
                If Pole(999, 8).Text <> "-" Then Pole(999, 8).Text = to_num(CStr((num(sESV.Text) - num(Pole(999, 7).Text)) * 0.1))       'ЄСВ сума пені
                If Pole(999, 9).Text <> "-" Then Pole(999, 9).Text = Penia(DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19), num(sESV.Text) - num(Pole(999, 7).Text)) 'ЄСВ сума пені нараховано
            Else
                If Pole(999, 8).Text <> "-" Then Pole(999, 8).Text = to_num("0")       'ЄСВ сума пені
                If Pole(999, 9).Text <> "-" Then Pole(999, 9).Text = to_num("0")       'ЄСВ сума пені нараховано
            End If
            If num(tMPZ.Text) > num(Pole(999, 10).Text) Then
                If Pole(999, 11).Text <> "-" Then Pole(999, 11).Text = to_num(CStr((num(tMPZ.Text) - num(Pole(999, 10).Text)) * 0.03))       'МПЗ сума пені
                If Pole(999, 12).Text <> "-" Then Pole(999, 12).Text = Penia(DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19), num(tMPZ.Text) - num(Pole(999, 10).Text)) 'МПЗ сума пені нараховано
            Else
                If Pole(999, 11).Text <> "-" Then Pole(999, 11).Text = to_num("0")       'МПЗ сума пені
                If Pole(999, 12).Text <> "-" Then Pole(999, 12).Text = to_num("0")       'МПЗ сума пені нараховано
            End If
        End If


    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim OtvetBox As Integer = 1
        ' Without unsaved changes OtvetBox stays 1 and the form closes without a prompt. A result
        ' other than 1 or 2 leaves it open.
        If FieldChanged Then OtvetBox = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", mBoxTyp.Quest, 160)
        If OtvetBox = 2 Then  'Save
            FieldSave(False)
            Me.Dispose()
        End If
        If OtvetBox = 1 Then 'not Save
            ' The flag is cleared before Dispose, so the discarded edits are no longer reported as
            ' pending.
            FieldChanged = False
            Me.Dispose()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        formFile(True)
    End Sub

End Class
