' Normalises what the user types into the form's grid of text boxes and fills in the values that
' depend on it. Double-clicking an entry in the code picker writes the entry's leading code into
' the cell selected by inTab, then runs Filler on that cell, just as leaving a text box does.
' Filler reads the row and column from the control's name and applies the rules for that row's
' band: it cleans the value, clears cells that conflict with it and computes derived columns. It
' does nothing unless poleChange is set, and it finishes by calling Errors and Itog. FillSPR loads
' one of four fixed code lists into the picker.
Partial Public Class F0100214
    Inherits System.Windows.Forms.Form

    Private Sub lstSPR_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSPR.MouseDoubleClick
        If lstSPR.SelectedIndex > -1 Then
            ' Each list item is a code, a space and a description, and only the code is stored.
            ' For example, "12 - лікар" stores "12".
            Pole(inTab(1), inTab(2)).Text = Strings.Left(lstSPR.Text, InStr(lstSPR.Text, " ") - 1)
            ' Filler ignores the cell unless poleChange is True, so the flag must be set before
            ' the call.
            poleChange = True
            Filler(Pole(inTab(1), inTab(2)))
            ' Text boxes are named "txt" plus row*100+column as four digits, inside a container
            ' named "Gr" plus the one-based table index. For example, row 16, column 3 of the
            ' first table is Gr1.txt1603.
            Me.Controls("Gr" & (cmbTabl.SelectedIndex + 1).ToString).Controls("txt" & (inTab(1) * 100 + inTab(2)).ToString("0000")).Focus()
            PanelSPR.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Any spr other than "1" to "4" leaves the list empty, with only the label set.
    ''' </summary>
    Private Sub FillSPR(ByRef spr As String, ByVal kod As String, ByVal nam As String, ByVal sprN As String)
        lstSPR.Items.Clear()
        lblSPR.Text = sprN
        If spr = "1" Then
            lstSPR.Items.Add("0 - фізична особа - підприємець")
            lstSPR.Items.Add("1 - приватний нотаріус")
            lstSPR.Items.Add("2 - адвокат")
            lstSPR.Items.Add("3 - арбітражний керуючий")
            lstSPR.Items.Add("4 - приватний виконавець")
            lstSPR.Items.Add("5 - судовий експерт")
            lstSPR.Items.Add("6 - аудитор")
            lstSPR.Items.Add("7 - бухгалтер")
            lstSPR.Items.Add("8 - оцінювач")
            lstSPR.Items.Add("9 - інженер")
            lstSPR.Items.Add("10 - архітектор")
            lstSPR.Items.Add("11 - особа, зайнята релігійною діяльністю")
            lstSPR.Items.Add("12 - викладацький діяч (освіта, мистецтво)")
            lstSPR.Items.Add("13 - лікар")
            lstSPR.Items.Add("14 - інша діяльність")
        ElseIf spr = "2" Then
            lstSPR.Items.Add("1 – земельні ділянки (крім с/г угідь)")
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
            lstSPR.Items.Add("12 – земельні ділянки (с/г угіддя)")
            lstSPR.Items.Add("13 – інше нерухоме (рухоме) майно")
        ElseIf spr = "3" Then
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
    ''' There is no Handles clause here, so this runs only for text boxes that have been attached to
    ''' it with AddHandler.
    ''' </summary>
    Private Sub txt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Filler(sender)
    End Sub

    Private Sub Filler(ByVal sender As Object)
        ' The digits after "txt" give N. For example, "txt1603" gives N=1603, so i=16 and j=3. N,
        ' i and j are not declared here, so their values outlive this call.
        N = num(Mid(sender.name, 4), 0)
        i = N \ 100 : j = N Mod 100
        If poleChange Then
            If sender.text <> "" Then
                If i < 1 Then
                    sender.text = to_num(sender.text, 2)
                ElseIf i < 6 Then
                    'блок стор 00 не друкуєтья і показники можуть включати тільки дані по ФОП
                Else
                    ' Rows 6 to 15. A column-1 code from 7 to 11 blanks columns 4 to 6. A code
                    ' outside 0 to 13 becomes 1. A column-3 year outside 1901..YR becomes YR, so
                    ' 1850 becomes YR.
                    If i < 16 Then
                        If j = 1 And num(Pole(i, 1).Text, 2) > 6 And num(Pole(i, 1).Text, 2) < 12 Then
                            Pole(i, 4).Text = ""
                            Pole(i, 5).Text = ""
                            Pole(i, 6).Text = ""
                        End If
                        If j = 1 And (num(Pole(i, j).Text, 2) < 0 Or num(Pole(i, j).Text, 2) > 13) Then Pole(i, j).Text = 1
                        If j = 3 Then Pole(i, j).Text = num(Pole(i, j).Text, 0)
                        If j = 3 And (num(Pole(i, j).Text, 2) < 1901 Or num(Pole(i, j).Text, 2) > YR) Then Pole(i, j).Text = YR
                        If j = 4 And num(Pole(i, 1).Text, 2) > 6 And num(Pole(i, 1).Text, 2) < 12 Then Pole(i, j).Text = ""
                        If j = 4 And (num(Pole(i, 1).Text, 2) < 7 Or num(Pole(i, 1).Text, 2) >= 12) And Pole(i, j).Text <> "" Then Pole(i, j).Text = to_num(Pole(i, j).Text, 4)
                        If j = 5 And num(Pole(i, 1).Text, 2) > 6 And num(Pole(i, 1).Text, 2) < 12 Then Pole(i, j).Text = ""
                        ' Column 5 accepts only 0 or 1, and any other non-blank value becomes 1.
                        ' Column 6 keeps only the value 1.
                        If j = 5 And (num(Pole(i, j).Text, 2) < 0 Or num(Pole(i, j).Text, 2) > 1) And Pole(i, j).Text <> "" Then Pole(i, j).Text = 1
                        If j = 5 And Pole(i, j).Text <> "" Then Pole(i, j).Text = to_num(Pole(i, j).Text, 4)
                        If j = 6 And num(Pole(i, j).Text, 2) <> 1 Then Pole(i, j).Text = ""
                    ElseIf i < 24 Then
                        If i = 23 Then sender.text = to_num(sender.text, 2)
                        If i < 23 Then
                            ' For rows 16 to 22, column 1 drives the row. A positive value there
                            ' recomputes the dependent columns. Otherwise the row is cleared:
                            ' columns 1 to 3 for row 16, and 1 to 5 for the other rows.
                            If num(Pole(i, 1).Text, 2) > 0 Then
                                If i <> 16 Or (i = 16 And j < 4) Then Pole(i, j).Text = to_num(Pole(i, j).Text, 2)
                                If j = 1 Then
                                    If i = 16 Then
                                        ' Take column 1 = 1000. With YR 2016, column 2 becomes 180
                                        ' and column 3 becomes 15. With YR 2015, column 2 becomes
                                        ' 150.
                                        Pole(i, 2).Text = to_num(num(Pole(i, 1).Text, 2) * IIf(YR > 2015, 0.18, 0.15), 2)
                                        Pole(i, 3).Text = to_num(num(Pole(i, 1).Text, 2) * 0.015, 2)
                                        Pole(i, 4).Text = "x"
                                        Pole(i, 5).Text = "x"
                                    Else
                                        Pole(i, 2).Text = ""
                                        Pole(i, 3).Text = ""
                                        ' The other rows fill columns 4 and 5 instead of 2 and 3.
                                        ' From 2016 on, row 20 uses 0.05, so 1000 gives 50.
                                        Pole(i, 4).Text = to_num(num(Pole(i, 1).Text, 2) * IIf(YR > 2015, IIf(i = 20, 0.05, 0.18), 0.15), 2)
                                        Pole(i, 5).Text = to_num(num(Pole(i, 1).Text, 2) * 0.015, 2)
                                    End If
                                End If
                                ' Column 2 excludes column 4, and column 3 excludes column 5.
                                ' Typing into one clears its partner, and re-entering column 1
                                ' restores the computed pair.
                                If i <> 16 And i <> 23 Then
                                    If j = 2 And Pole(i, 2).Text <> "" Then Pole(i, 4).Text = ""
                                    If j = 3 And Pole(i, 3).Text <> "" Then Pole(i, 5).Text = ""
                                End If
                            Else
                                For jj As Object = 1 To IIf(i = 16 Or i = 23, 3, 5)
                                    Pole(i, jj).Text = ""
                                Next
                            End If
                        End If
                    ElseIf i < 25 Then
                        If sender.text <> "" Then sender.text = to_num(sender.text, 2)
                    ElseIf i < 31 Then
                        ' Rows 25 to 30 are left entirely to FillerESV.
                        FillerESV(Pole(i, j), True)
                    ElseIf i < 32 Then
                        If sender.text <> "" Then sender.text = to_num(sender.text, 2)
                    ElseIf i < 41 Then
                        ' Rows 32 to 40 work as follows. Column 3 is a rate and column 4 an
                        ' amount. Column 5 is capped at column 4 and kept only when the rate is
                        ' "18". Column 6 is (col4-col5)*rate/100, and column 7 is
                        ' (col4-col5)*0.015. For example, 1000, 200 and rate 18 give 144 and 12. A
                        ' zero rate blanks columns 5 to 7.
                        If j = 3 AndAlso Pole(i, 1).Text <> "" AndAlso Pole(i, 3).Text <> "" Then sender.text = to_num(sender.text, 0)
                        ' While column 1 is blank, any other column that is edited is blanked.
                        If j > 1 AndAlso Pole(i, 1).Text = "" Then sender.text = ""
                        If j > 3 AndAlso Pole(i, 1).Text <> "" Then sender.text = to_num(sender.text, 2)
                        If num(Pole(i, 5).Text, 2) > num(Pole(i, 4).Text, 2) Then Pole(i, 5).Text = Pole(i, 4).Text
                        If Pole(i, 3).Text <> "18" Then Pole(i, 5).Text = ""
                        Pole(i, 6).Text = to_num((num(Pole(i, 4).Text, 2) - num(Pole(i, 5).Text, 2)) * num(Pole(i, 3).Text, 2) / 100, 2)
                        Pole(i, 7).Text = to_num((num(Pole(i, 4).Text, 2) - num(Pole(i, 5).Text, 2)) * IIf(num(Pole(i, 3).Text, 2) = 0, 0, 0.015), 2)
                        If num(Pole(i, 3).Text, 2) = 0 Then
                            Pole(i, 5).Text = ""
                            Pole(i, 6).Text = ""
                            Pole(i, 7).Text = ""
                        End If
                        ' Columns 8 and 9 cannot exceed the computed columns 6 and 7.
                        If num(Pole(i, 8).Text, 2) > num(Pole(i, 6).Text, 2) Then Pole(i, 8).Text = Pole(i, 6).Text
                        If num(Pole(i, 9).Text, 2) > num(Pole(i, 7).Text, 2) Then Pole(i, 9).Text = Pole(i, 7).Text
                    ElseIf i < 42 Then
                        If sender.text <> "" Then sender.text = to_num(sender.text, 2)
                    ElseIf i < 989 Then
                        ' Rows 42 to 988: column 6 outside 0..12 becomes 12. Columns 3 and 4 are
                        ' mutually exclusive, so filling one clears the other.
                        If j = 6 AndAlso (num(Pole(i, j).Text, 2) < 0 OrElse num(Pole(i, j).Text, 2) > 12) Then Pole(i, j).Text = 12
                        If j = 3 AndAlso Pole(i, 3).Text <> "" Then
                            Pole(i, 3).Text = num(Pole(i, 3).Text, 4)
                            Pole(i, 4).Text = ""
                        End If
                        If j = 4 AndAlso Pole(i, 4).Text <> "" Then
                            Pole(i, 4).Text = num(Pole(i, 4).Text, 4)
                            Pole(i, 3).Text = ""
                        End If
                        If j = 5 Then Pole(i, 5).Text = num(Pole(i, 5).Text, 2)
                        If j = 1 AndAlso Pole(i, 1).Text <> "" Then
                            ' Dots, commas and semicolons become colons before the lookup.
                            Pole(i, 1).Text = Pole(i, 1).Text.Replace(".", ":").Replace(",", ":").Replace(";", ":")
                            Try
                                ' The lookup uses the first ten characters. If the result has
                                ' N_lvl 0, it retries with the first eight characters plus "01".
                                ' Any exception, including text shorter than ten characters
                                ' failing Substring, blanks column 2.
                                tCity = SelCity(ECity.C_TERRIT, Pole(i, 1).Text.Substring(0, 10))
                                If tCity.N_lvl = 0 Then
                                    tCity = SelCity(ECity.C_TERRIT, Pole(i, 1).Text.Substring(0, 8) & "01")
                                End If
                                Pole(i, 2).Text = tCity.C_katottg_otg
                            Catch ex As Exception
                                Pole(i, 2).Text = ""
                            End Try
                        End If
                    ElseIf i < 999 Then
                        Try
                            ' For rows 989 to 998, column 3 is reformatted through CDate, and text
                            ' that CDate cannot read is cleared.
                            If j = 3 AndAlso sender.text <> "" Then sender.text = CDate(sender.text)
                        Catch ex As Exception
                            sender.text = ""
                        End Try
                    Else
                        Pole(i, j).Text = to_num(Pole(i, j).Text, 2)
                    End If
                End If
                ' Errors receives the same four-digit number that appears in the control's name.
                Errors(i * 100 + j)
            ElseIf sender.Text = "" And i < 6 And j = 2 Then
                For jj As Integer = 3 To 6
                    Pole(i, jj).Text = ""
                Next
            End If
            ' Totals are recalculated after every processed edit, including empty ones. The
            ' exception is row 999, where only columns 1, 4, 7 and 10 trigger Itog.
            If i <> 999 Or (i = 999 And (j = 1 Or j = 4 Or j = 7 Or j = 10)) Then Itog()
        End If
    End Sub

End Class
