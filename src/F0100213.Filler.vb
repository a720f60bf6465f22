' Normalises and recalculates cells of a declaration grid when a text box loses focus, and fills a
' pick list from fixed code tables. Filler decodes the control name into a row c and a column d.
' It rewrites the edited cell and dependent cells of that row according to the band of rows c
' falls in, then passes the combined code to Errors and usually calls Itog. All of this is gated
' by the shared poleChange flag and goes through Pole(row, column), so cells changed here are what
' later edits read back. FillSPR separately replaces lstSPR's items and caption.
Partial Public Class F0100213
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the list first, so an spr value other than "1" to "4" leaves it empty, with only the
    ''' caption set from sprN.
    ''' </summary>
    Private Sub FillSPR(ByRef spr As String, ByVal kod As String, ByVal nam As String, ByVal sprN As String)
        lstSPR.Items.Clear()
        lblSPR.Text = sprN
        If spr = "1" Then
            lstSPR.Items.Add("0 - фізична особа - підприємець")
            lstSPR.Items.Add("1 - приватний нотаріус")
            lstSPR.Items.Add("2 - адвокат")
            lstSPR.Items.Add("3 - арбітражний керуючий")
            lstSPR.Items.Add("4 - аудитор")
            lstSPR.Items.Add("5 - бухгалтер")
            lstSPR.Items.Add("6 - оцінщик")
            lstSPR.Items.Add("7 - інженер чи архітектор")
            lstSPR.Items.Add("8 - особа, зайнята релігійною діяльністю")
            lstSPR.Items.Add("9 - науковий, артистичний, освітній діяч")
            lstSPR.Items.Add("10 - лікар")
            lstSPR.Items.Add("11 - інша подібна діяльність")
        ElseIf spr = "2" Then
            lstSPR.Items.Add("1 – земельні ділянки")
            lstSPR.Items.Add("2 - житлові будинки")
            lstSPR.Items.Add("3 - квартири")
            lstSPR.Items.Add("4 - садові (дачні) будинки")
            lstSPR.Items.Add("5 - гаражі")
            lstSPR.Items.Add("6 - водойми")
            lstSPR.Items.Add("7 - автомобілі легкові")
            lstSPR.Items.Add("8 - автомобілі вантажні (спеціальні)")
            lstSPR.Items.Add("9 - водні транспортні засоби")
            lstSPR.Items.Add("10 - повітряні судна")
            lstSPR.Items.Add("11 - мотоцикли (мопеди)")
            lstSPR.Items.Add("12 – інше нерухоме (рухоме) майно")
        ElseIf spr = "3" Then
            ' This table's codes are listed out of numeric order (5, 9, 4), so an item's position
            ' is not its code.
            lstSPR.Items.Add("5 - ФОП на загальній системі")
            lstSPR.Items.Add("9 - незалежна діяльність")
            lstSPR.Items.Add("4 – член фермерського господарства")
        ElseIf spr = "4" Then
            lstSPR.Items.Add("0 - 0% (п.172.1 ПКУ або абз.1 п.173.2)")
            lstSPR.Items.Add("5 - 5% (абз.1 п.172.2 або абз.2 п.173.2)")
            lstSPR.Items.Add("18 – 18% (абз.2 п.172.2 або абз.3 п.173.2)")
        End If
    End Sub

    ''' <summary>
    ''' Delegates to Filler with the control that lost focus, whose name must carry its row and
    ''' column for Filler to decode.
    ''' </summary>
    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Filler(sender)
    End Sub

    Private Sub Filler(ByVal sender As Object)
        ' The name from its fourth character on is read as a number; a name such as "txt1203"
        ' gives row c = 12 here and column d = 3 on the next line.
        Dim c As Integer = CInt(Mid$(sender.name, 4) \ 100)
        Dim d As Integer = CInt(Mid$(sender.name, 4) Mod 100)

        ' With poleChange off nothing is rewritten, and neither Errors nor Itog runs.
        If poleChange Then
            If sender.text <> "" Then
                If c < 1 Then 'start_1
                    sender.text = to_num(sender.text, 2)
                ElseIf c < 6 Then 'start_6
                    If d = 1 Then
                        ' In rows 1 to 5, editing column 1 blanks it again.
                        Pole(c, d).Text = ""
                    End If
                    If d = 2 Then
                        sender.text = Replace(sender.text, ",", ".")
                    ElseIf d < 7 And d > 2 Then '(3, 4, 5, 6)
                        sender.text = to_num(sender.text, 2)
                    End If
                ElseIf c < 16 Then 'start_7_15
                    ' Rows 6 to 15: a column-1 kind code of 7 to 11 blanks columns 4 to 6, and
                    ' those columns are cleared again if edited while the kind stays in that
                    ' range.
                    If d = 1 And num(Pole(c, 1).Text, 2) > 6 And num(Pole(c, 1).Text, 2) < 12 Then
                        Pole(c, 4).Text = ""
                        Pole(c, 5).Text = ""
                        Pole(c, 6).Text = ""
                    End If
                    ' Kind codes outside 0 to 12 fall back to 1.
                    If d = 1 And (num(Pole(c, d).Text, 2) < 0 Or num(Pole(c, d).Text, 2) > 12) Then Pole(c, d).Text = CStr(1)
                    If d = 3 Then Pole(c, d).Text = CStr(num(Pole(c, d).Text, 0))
                    ' Column 3 has just been truncated to a whole number; a value below 1901 or
                    ' above YR becomes YR.
                    If d = 3 And (num(Pole(c, d).Text, 2) < 1901 Or num(Pole(c, d).Text, 2) > YR) Then Pole(c, d).Text = CStr(YR)
                    If d = 4 And num(Pole(c, 1).Text, 2) > 6 And num(Pole(c, 1).Text, 2) < 12 Then Pole(c, d).Text = ""
                    If d = 4 And (num(Pole(c, 1).Text, 2) < 7 Or num(Pole(c, 1).Text, 2) = 12) And Pole(c, d).Text <> "" Then
                        Pole(c, d).Text = to_num(Pole(c, d).Text, 4)
                    End If
                    If d = 5 And num(Pole(c, 1).Text, 2) > 6 And num(Pole(c, 1).Text, 2) < 12 Then Pole(c, d).Text = ""
                    ' Column 5 accepts only values from 0 to 1; a negative or larger entry becomes
                    ' 1.
                    If d = 5 And (num(Pole(c, d).Text, 2) < 0 Or num(Pole(c, d).Text, 2) > 1) And Pole(c, d).Text <> "" Then
                        Pole(c, d).Text = CStr(1)
                    End If
                    If d = 5 And Pole(c, d).Text <> "" Then Pole(c, d).Text = to_num(Pole(c, d).Text, 4)
                    ' Column 6 keeps only the value 1; anything else is blanked.
                    If d = 6 And num(Pole(c, d).Text, 2) <> 1 Then Pole(c, d).Text = ""
                ElseIf c < 23 Then 'start_16_22
                    ' Rows 16 to 22 derive their charges from the column-1 amount; a zero or
                    ' negative amount clears the row instead.
                    If num(Pole(c, 1).Text, 2) > 0 Then
                        ' Row 16's columns 4 and 5 hold "x" markers, so only its first three
                        ' columns are reformatted.
                        If ((c <> 16) Or ((c = 16) And d < 4)) Then Pole(c, d).Text = to_num(Pole(c, d).Text, 2)
                        If d = 1 Then
                            If c = 16 Then
                                ' The rate is 0.18 when YR exceeds 2015 and 0.15 otherwise, and
                                ' the second charge is 1.5%; an amount of 1000 with YR at 2016
                                ' writes 180 and 15.
                                Pole(c, 2).Text = to_num(CStr(num(Pole(c, 1).Text, 2) * IIf(YR > 2015, 0.18, 0.15)), 2)
                                Pole(c, 3).Text = to_num(CStr(CDbl(num(Pole(c, 1).Text, 2)) * 0.015), 2)
                                Pole(c, 4).Text = "x"
                                Pole(c, 5).Text = "x"
                            ElseIf c = 23 Then
                            Else
                                Pole(c, 2).Text = "" : Pole(c, 3).Text = ""
                                ' Other rows put the charges in columns 4 and 5 and clear columns
                                ' 2 and 3; after 2015, row 20 uses 0.05 instead of 0.18, so 1000
                                ' gives 50 and 15 there.
                                Pole(c, 4).Text = to_num(CStr(num(Pole(c, 1).Text, 2) * IIf(YR > 2015, IIf(c = 20, 0.05, 0.18), 0.15)), 2)
                                Pole(c, 5).Text = to_num(CStr(CDbl(num(Pole(c, 1).Text, 2)) * 0.015), 2)
                            End If
                        End If
                        ' Columns 2 and 4, and columns 3 and 5, are alternatives: typing into 2 or
                        ' 3 blanks its partner.
                        If c <> 16 And c <> 23 Then
                            If d = 2 And Pole(c, 2).Text <> "" Then Pole(c, 4).Text = ""
                            If d = 3 And Pole(c, 3).Text <> "" Then Pole(c, 5).Text = ""
                        End If
                    Else
                        ' The loop starts at column 1, so a non-positive amount empties the whole
                        ' row, including the amount itself.
                        For i As Object = 1 To IIf(c = 16 Or c = 23, 3, 5) : Pole(c, i).Text = "" : Next
                    End If
                ElseIf c < 24 Then 'start_23
                    If sender.text <> "" Then sender.text = to_num(sender.text, 2)
                ElseIf c < 25 Then 'start_24
                    If sender.text <> "" Then sender.text = to_num(sender.text, 2)
                ElseIf c < 31 Then 'start_25
                    ' Rows 25 to 30 are handled entirely by FillerESV.
                    FillerESV(Pole(c, d), True)
                ElseIf c < 32 Then 'start_31
                    If sender.text <> "" Then sender.text = to_num(sender.text, 2)
                ElseIf c < 41 Then 'start_32_40
                    ' Rows 32 to 40: while column 1 is empty, an edit to column 2 or later is
                    ' discarded; column 3 becomes a whole number, and columns 4 onward are
                    ' reformatted only when column 1 is set.
                    If d = 3 AndAlso Pole(c, 1).Text <> "" AndAlso Pole(c, 3).Text <> "" Then sender.text = to_num(sender.text, 0)
                    If d > 1 AndAlso Pole(c, 1).Text = "" Then sender.text = ""
                    If d > 3 AndAlso Pole(c, 1).Text <> "" Then sender.text = to_num(sender.text, 2)

                    ' Column 5 is capped at column 4 and kept only when column 3 is "18"; both
                    ' charges use column 4 minus column 5 as their base.
                    If num(Pole(c, 5).Text, 2) > num(Pole(c, 4).Text, 2) Then Pole(c, 5).Text = Pole(c, 4).Text
                    If Pole(c, 3).Text <> "18" Then Pole(c, 5).Text = ""

                    ' With 1000 in column 4, 200 in column 5 and rate 18, the base is 800, so
                    ' column 6 is 144 and column 7 is 12; at rate 5, column 5 is cleared first,
                    ' giving 50 and 15.
                    Pole(c, 6).Text = to_num(CStr(((num(Pole(c, 4).Text, 2) - num(Pole(c, 5).Text, 2)) * num(Pole(c, 3).Text, 2)) / 100), 2)
                    Pole(c, 7).Text = to_num(CStr((num(Pole(c, 4).Text, 2) - num(Pole(c, 5).Text, 2)) * IIf(num(Pole(c, 3).Text, 2) = 0, 0, 0.015)), 2)

                    ' At rate 0 nothing is charged, so the deduction and both charges are blanked.
                    If num(Pole(c, 3).Text, 2) = 0 Then
                        Pole(c, 5).Text = "" : Pole(c, 6).Text = "" : Pole(c, 7).Text = ""
                    End If

                    ' Columns 8 and 9 may not exceed the charges just computed.
                    If num(Pole(c, 8).Text, 2) > num(Pole(c, 6).Text, 2) Then Pole(c, 8).Text = Pole(c, 6).Text
                    If num(Pole(c, 9).Text, 2) > num(Pole(c, 7).Text, 2) Then Pole(c, 9).Text = Pole(c, 7).Text
                ElseIf c < 42 Then 'start_41
                    If sender.text <> "" Then sender.text = to_num(sender.text, 2)
                ElseIf c < 89 Then 'start_42_88
                    ' Rows 42 to 88: column 6 outside 1 to 12 becomes 12.
                    If d = 6 AndAlso (num(Pole(c, d).Text, 2) < 1 OrElse num(Pole(c, d).Text, 2) > 12) Then Pole(c, d).Text = CStr(12)
                    ' Columns 3 and 4 exclude each other; whichever was just filled clears the
                    ' other.
                    If d = 3 AndAlso Pole(c, 3).Text <> "" Then
                        Pole(c, 3).Text = num(Pole(c, 3).Text, 4)
                        Pole(c, 4).Text = ""
                    End If
                    If d = 4 AndAlso Pole(c, 4).Text <> "" Then
                        Pole(c, 4).Text = num(Pole(c, 4).Text, 4)
                        Pole(c, 3).Text = ""
                    End If
                    If d = 5 Then Pole(c, 5).Text = num(Pole(c, 5).Text, 2)
                    If d = 1 AndAlso Pole(c, 1).Text <> "" Then
                        ' Dots, commas and semicolons are unified to colons before the code is
                        ' looked up.
                        Pole(c, 1).Text = Pole(c, 1).Text.Replace(".", ":").Replace(",", ":").Replace(";", ":")
                        Try
                            ' Looks up the first ten characters and, if the result has N_lvl 0,
                            ' retries with the first eight plus "01"; a code shorter than ten
                            ' characters makes Substring throw, which lands in the Catch and
                            ' blanks column 2.
                            tCity = SelCity(ECity.C_TERRIT, Pole(c, 1).Text.Substring(0, 10))
                            If tCity.N_lvl = 0 Then tCity = SelCity(ECity.C_TERRIT, Pole(c, 1).Text.Substring(0, 8) + "01")
                            Pole(c, 2).Text = tCity.C_katottg_otg
                        Catch ex As Exception
                            Pole(c, 2).Text = ""
                        End Try
                    End If
                ElseIf c < 99 Then 'start_89_98
                    Try
                        ' Rows 89 to 98: column 3 must convert with CDate, and an entry that fails
                        ' is emptied.
                        If d = 3 AndAlso sender.text <> "" Then sender.text = CDate(sender.text)
                    Catch ex As Exception
                        sender.text = ""
                    End Try
                Else
                    ' Rows 99 and above are rewritten through to_num whatever the column.
                    Pole(c, d).Text = to_num(Pole(c, d).Text, 2)
                End If
                ' Errors receives the decoded name number again, for example 1203 for row 12,
                ' column 3.
                Errors(c * 100 + d)
            Else 'start_892
                ' Emptying column 2 in a row below 6 also empties columns 3 to 6.
                If (sender.text = "") And (c < 6) And (d = 2) Then
                    For i As Integer = 3 To 6
                        Pole(c, i).Text = ""
                    Next i
                End If
            End If 'end_892
            ' Itog runs after every edit except in row 99, where only columns 1, 4 and 7 trigger
            ' it.
            If (c <> 99) Or ((c = 99) And ((d = 1) Or (d = 4) Or (d = 7))) Then Itog()
        End If

    End Sub

End Class
