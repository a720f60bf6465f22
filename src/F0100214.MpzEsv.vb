Partial Public Class F0100214
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads grid rows 42 to MaxRow into MPZ, grid row i going to MPZ row i - 41, and computes each
    ''' row's amount. It totals the amounts into Pole(41, 1) and spreads what is left after the
    ''' deductions in Pole(41, 2) to Pole(41, 7) over the rows in proportion to each row's columns 3
    ''' and 4. The shares are then summed per column-2 value in MPZk. Any exception silently ends
    ''' the current phase and keeps what was computed so far.
    ''' </summary>
    Private Sub FillMPZ()
        ReDim MPZ(MaxRow, 14)
        Dim Min_db As Integer
        Dim ITog_db As Decimal
        Try
            For i = 42 To MaxRow
                MPZ(i - 41, 2) = Pole(i, 1).Text
                MPZ(i - 41, 3) = Pole(i, 2).Text
                MPZ(i - 41, 4) = num(Pole(i, 3).Text, 4)
                MPZ(i - 41, 5) = num(Pole(i, 4).Text, 4)
                ' A non-empty column 1 takes column 5 as a whole value into MPZ column 6.
                ' Otherwise column 5 is divided by the sum of columns 3 and 4 into a per-unit
                ' value in MPZ column 7, and the other column stays as ReDim left it.
                If Not Pole(i, 1).Text = "" Then
                    MPZ(i - 41, 6) = num(Pole(i, 5).Text, 2)
                Else
                    ' A zero sum gives 0 instead of dividing. For example, 1000 over 30 + 10 gives
                    ' 25.00.
                    MPZ(i - 41, 7) = If(MPZ(i - 41, 4) + MPZ(i - 41, 5) = 0, 0, num((num(Pole(i, 5).Text, 2) / (MPZ(i - 41, 4) + MPZ(i - 41, 5))), 2))
                End If
                ' The rate is 0.04 for any year before 2024 and 0.05 from 2024 on.
                MPZ(i - 41, 8) = IIf(YR < 2024, 0.04, 0.05)
                MPZ(i - 41, 9) = num(Pole(i, 6).Text, 0)
                If Not Pole(i, 1).Text = "" Then
                    ' The amount is value × rate × months / 12. For example, 100000 × 0.05 × 6 /
                    ' 12 = 2500.
                    MPZ(i - 41, 10) = num(((MPZ(i - 41, 6) * MPZ(i - 41, 8) * MPZ(i - 41, 9)) / 12), 2)
                Else
                    ' Without column 1, the per-unit value is multiplied back by the summed
                    ' columns 3 and 4. For example, 25.00 × 40 × 0.05 × 12 / 12 = 50.00.
                    MPZ(i - 41, 11) = num(((MPZ(i - 41, 7) * (MPZ(i - 41, 4) + MPZ(i - 41, 5)) * MPZ(i - 41, 8) * MPZ(i - 41, 9)) / 12), 2)
                End If

                ' Min_db ends as the last row whose month count is positive. That row absorbs the
                ' rounding remainder below.
                If MPZ(i - 41, 9) > 0 Then
                    Min_db = i - 41
                End If
            Next
        Catch ex As Exception

        End Try
        Try
            Dim s1, s2 As Decimal
            s1 = 0
            s2 = 0
            Dim T As Boolean

            ' s1 sums the amounts of both branches, and s2 sums columns 3 and 4 of every row; s2
            ' serves as the weight base below.
            For j = 1 To MaxRow
                s1 = s1 + (MPZ(j, 10) + MPZ(j, 11))
                s2 = s2 + (MPZ(j, 4) + MPZ(j, 5))
            Next
            Pole(41, 1).Text = num(s1, 2)
            ' The remainder is the unrounded total less the six deductions in columns 2 to 7. A
            ' negative result is replaced by 0 just below, and then every share is 0.
            Pole(41, 8).Text = s1 - num(Pole(41, 2).Text, 2) - num(Pole(41, 3).Text, 2) - num(Pole(41, 4).Text, 2) - num(Pole(41, 5).Text, 2) - num(Pole(41, 6).Text, 2) - num(Pole(41, 7).Text, 2)
            If num(Pole(41, 8).Text, 2) < 0 Then
                Pole(41, 8).Text = num(0, 2)
            End If
            ' MPZk starts with one empty column. Row 0 holds each distinct column-2 value and row
            ' 2 the sum of the shares for it. A new value fills the last column and the array
            ' grows by one, so an empty column always trails.
            ReDim MPZk(2, 0)
            T = False
            For j = 1 To MaxRow
                ' The unrounded weight is used for the share so that rounding happens once, in MPZ
                ' column 14. Rows after Min_db keep their own rounded shares. If no row holds
                ' months, Min_db stays 0 and no row is adjusted.
                MPZ(j, 13) = CDec((MPZ(j, 4) + MPZ(j, 5)) / s2)
                MPZ(j, 14) = num(MPZ(j, 13) * num(Pole(41, 8).Text, 2), 2)
                ' Rows before the last row with months held keep their rounded share; that last
                ' row takes the total minus those shares, so the shares add up exactly to the
                ' amount in Pole(41, 8). For example, 100.00 over three equal areas gives 33.33,
                ' 33.33 and 33.34.
                If j < Min_db Then
                    ITog_db = ITog_db + MPZ(j, 14)
                ElseIf j = Min_db Then
                    MPZ(j, 14) = num(Pole(41, 8).Text, 2) - ITog_db
                End If
                ' The stored weight is replaced by its two-place value only after it has served
                ' the share above.
                MPZ(j, 13) = num(((MPZ(j, 4) + MPZ(j, 5)) / s2), 2)
                ' Looks for the row's column-2 value among the keys collected so far. MPZk.Length
                ' / 3 is the number of columns, because the first dimension has three entries.
                For k = 0 To MPZk.Length / 3 - 1
                    If MPZk(0, k) = MPZ(j, 3) Then
                        T = True
                    End If

                Next
                If T = False Then
                    MPZk(0, MPZk.Length / 3 - 1) = MPZ(j, 3)
                    ReDim Preserve MPZk(2, MPZk.Length / 3)
                    T = True
                End If
                ' Adds the row's share into the sum for its key, which now exists whether it was
                ' found or just added.
                For k = 0 To MPZk.Length / 3 - 1
                    If MPZk(0, k) = MPZ(j, 3) Then
                        MPZk(2, k) = MPZk(2, k) + MPZ(j, 14)

                    End If

                Next
                ' Reset per row so each key is looked up again.
                T = False

            Next


        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Recomputes the ESV grid after the cell sender changes. Rows 1 to 12 are months, with the
    ''' code in column 25, income in 26, base in 27, rate in 28 and contribution in 29. Column 30
    ''' holds a value in row 1 and date ranges in rows 3 to 10. Nested calls pass Errs = False.
    ''' </summary>
    Private Sub FillerESV(sender As Object, Optional ByVal Errs As Boolean = True)
        Dim k1 As Byte = 0
        Dim K2 As Decimal = 0
        Dim K3 As Decimal = 0
        Dim OstK2(12) As Decimal
        ' The control name carries the column in characters 4–5 and the row in characters 6–7. For
        ' example, "abc2503" gives c = 25 and r = 3.
        Dim c As Integer = CInt(num(Mid(sender.name, 4, 2), 2))
        Dim r As Integer = CInt(num(Mid(sender.name, 6, 2), 2))

        ' s007 is the amount spread below over the months coded 5 or 9.
        Dim s007 As Decimal = Module1.num(Me.s007.Text, 2)
        ' Before Loaded is set nothing is recomputed here; only the error pass, when Errs is set,
        ' and Itog run.
        If [Loaded] Then
            For i As Integer = 1 To 12
                If Pole(25, i).Text = "5" Or Pole(25, i).Text = "9" Then
                    k1 += 1
                End If
            Next

            If k1 > 0 Then
                ' s007 is split over the months coded 5 or 9, and the last such month gets the
                ' remainder. For example, 100 over 3 months gives 33.33, 33.33 and 33.34.
                K2 = num(s007 / k1, 2)
                K3 = num(s007, 2) - num(s007 / k1, 2) * (k1 - 1)
                For i As Integer = 1 To 12
                    If Pole(25, i).Text = "5" Or Pole(25, i).Text = "9" Then
                        ' k1 is decremented after each use, so only the final flagged month
                        ' receives K3.
                        OstK2(i) = IIf(k1 > 1, K2, K3)
                        k1 -= 1
                    End If
                    ' The loop stops once every flagged month has its part.
                    If k1 = 0 Then Exit For
                Next
            End If

            ' Dates behind an unchecked box are cleared so they cannot set month codes below.
            If ch02.Checked = False Then
                Pole(30, 3).Text = ""
                Pole(30, 4).Text = ""
                Pole(30, 5).Text = ""
                Pole(30, 6).Text = ""
            End If
            If ch03.Checked = False Then
                Pole(30, 7).Text = ""
                Pole(30, 8).Text = ""
            End If
            If ch04.Checked = False Then
                Pole(30, 9).Text = ""
                Pole(30, 10).Text = ""
            End If


            ' Row 13 holds the yearly totals and is never edited through here.
            If poleChange And Not r = 13 Then

                Dim mzp1 As Decimal
                ' The cap mzp1 is set only for columns below 30. From 2018 it is 15 monthly
                ' minimums, for example 15 × 6700 = 100500. Earlier years use mpmM with factor 25
                ' after 2015 and 17 before.
                If c < 30 Then
                    If YR > 2017 Then
                        mzp1 = mzpM(r) * 15
                    Else
                        mzp1 = mpmM(r) * IIf(YR > 2015, 25, 17)
                    End If
                End If
                If sender.text <> "" Or c = 30 Then

                    If c = 25 Then

                        ' A code edit turns the code into a whole number and sets the month's rate
                        ' to 22.
                        Pole(25, r).Text = to_num(Pole(25, r).Text, 0)
                        Pole(28, r).Text = num(22, 2)
                        ' The nested call passes Errs = False so the error pass runs once, at the
                        ' outer level.
                        If flg = True Then Pole(26, r).Text = OstK2(r)
                        FillerESV(Pole(26, r), False)
                    ElseIf c < 30 Then
                        sender.text = to_num(sender.text, 2)

                    ElseIf c = 30 Then
                        If r = 1 Then
                            ' In row 1, a value below 2 is cleared.
                            If sender.text < 2 Then sender.text = ""
                        End If

                        If r > 1 Then
                            ' Rows 2 to 10 hold dates: a valid one is rewritten as dd.MM.yyyy, and
                            ' anything else is cleared.
                            If IsDate(sender.text) Then
                                Dim d2 As Date = sender.text
                                sender.text = d2.ToString("dd.MM.yyyy")
                            Else
                                sender.text = ""
                            End If
                            ' Month codes are rebuilt from the date ranges. Later ranges overwrite
                            ' earlier ones where months overlap, and an empty end date runs to
                            ' month 12.
                            For i As Integer = 1 To 12
                                Pole(25, i).Text = ""
                            Next
                            Dim start_pos, stop_pos As Integer

                            If Not Pole(30, 3).Text = "" Then
                                start_pos = CDate(Pole(30, 3).Text).Month
                                stop_pos = If(Pole(30, 4).Text = "", 12, CDate(Pole(30, 4).Text).Month)
                                For i As Integer = start_pos To stop_pos
                                    Pole(25, i).Text = "5"
                                Next
                            End If
                            If Not Pole(30, 5).Text = "" Then
                                start_pos = CDate(Pole(30, 5).Text).Month
                                stop_pos = If(Pole(30, 6).Text = "", 12, CDate(Pole(30, 6).Text).Month)
                                For i As Integer = start_pos To stop_pos
                                    Pole(25, i).Text = "5"
                                Next
                            End If

                            If Not Pole(30, 7).Text = "" Then
                                start_pos = CDate(Pole(30, 7).Text).Month
                                stop_pos = If(Pole(30, 8).Text = "", 12, CDate(Pole(30, 8).Text).Month)
                                For i As Integer = start_pos To stop_pos
                                    Pole(25, i).Text = "9"
                                Next
                            End If
                            If Not Pole(30, 9).Text = "" Then
                                start_pos = CDate(Pole(30, 9).Text).Month
                                stop_pos = If(Pole(30, 10).Text = "", 12, CDate(Pole(30, 10).Text).Month)
                                For i As Integer = start_pos To stop_pos
                                    Pole(25, i).Text = "4"
                                Next
                            End If
                            ' Each month is recomputed so its base follows the new codes.
                            For i As Integer = 1 To 12
                                ' For a month left without a code, the nested call takes the
                                ' empty-sender branch and clears columns 25 to 29, income and base
                                ' included.
                                FillerESV(Pole(25, i), False)
                            Next

                        End If
                    End If
                    ' A changed income sets the base. A positive income under the month's minimum
                    ' mzpM(r) is raised to it, an income above the cap is cut to mzp1, and any
                    ' other income is copied. For example, with a minimum of 6700, 5000 gives
                    ' 6700. A zero income gives the minimum only from 2017 to 2020.
                    If c = 26 And r < 13 Then
                        Dim a As Decimal = Module1.num(Pole(c, r).Text, 2)
                        If a < mzpM(r) And a > 0 Then
                            ' One case keeps 1600 as the base: year 2017, code 6 and an income of
                            ' exactly 1600.
                            If YR = 2017 AndAlso Module1.num(Pole(25, r).Text, 2) = 6 AndAlso Module1.num(Pole(26, r).Text, 2) = 1600 Then
                                Pole(27, r).Text = to_num(1600, 2)
                            Else
                                Pole(27, r).Text = to_num(mzpM(r), 2)
                            End If
                        ElseIf a > mzp1 Then
                            Pole(27, r).Text = to_num(mzp1, 2)
                        ElseIf Not a > 0 Then
                            If YR > 2016 Then
                                If YR = 2020 And (r = 3 Or r = 4 Or r = 5) Then
                                    Pole(27, r).Text = to_num(0, 2)
                                ElseIf Not YR > 2020 Then
                                    Pole(27, r).Text = to_num(mzpM(r), 2)
                                Else
                                    Pole(27, r).Text = to_num(0, 2)

                                End If
                            Else
                                Pole(27, r).Text = to_num(0, 2)
                            End If
                        Else
                            Pole(27, r).Text = to_num(a, 2)
                        End If
                        ' Months 3 to 5 of 2020 end with a zero base, whatever the branches above
                        ' chose.
                        If YR = 2020 And (r = 3 Or r = 4 Or r = 5) Then Pole(27, r).Text = to_num(0, 2)
                        ' An empty income always leaves an empty base.
                        If Pole(26, r).Text = "" Then
                            Pole(27, r).Text = ""
                        End If
                    End If

                    ' A hand-edited base b is checked against the income a. If either is above the
                    ' cap, the base becomes the cap. If the income is at or above the minimum and
                    ' b is not above it, the income is restored before 2021 and b is kept from
                    ' 2021. With no income, a positive b below the minimum is raised to it, b of 0
                    ' or less becomes 0, and a larger b stays.
                    If c = 27 And r < 13 Then
                        Dim a As Decimal = Module1.num(Pole(26, r).Text, 2)
                        Dim b As Decimal = Module1.num(Pole(27, r).Text, 2)
                        If b > mzp1 Then
                            Pole(27, r).Text = to_num(mzp1, 2)
                        ElseIf a > mzp1 Then
                            Pole(27, r).Text = to_num(mzp1, 2)
                        ElseIf a >= mzpM(r) And Not (b > a) Then
                            ' Months 3, 4, 5 and 12 of 2020 keep a typed zero base.
                            If b = 0 And YR = 2020 And (r = 3 Or r = 4 Or r = 5 Or r = 12) Then
                                Pole(27, r).Text = to_num(0, 2)
                            ElseIf YR < 2021 Then
                                Pole(27, r).Text = to_num(a, 2)
                            Else
                                Pole(27, r).Text = to_num(b, 2)
                            End If
                        ElseIf Not a > 0 Then
                            If b > 0 And b < mzpM(r) Then
                                Pole(27, r).Text = to_num(mzpM(r), 2)
                            ElseIf Not b > 0 Then
                                Pole(27, r).Text = to_num(0, 2)

                            End If
                        Else
                            ' A positive income and a base both under the minimum give the minimum
                            ' before 2021 and keep the base later, for years after 2015. Any other
                            ' case keeps the typed base.
                            If a < mzpM(r) And a > 0 And b < mzpM(r) And
                           YR > 2015 Then
                                If b = 0 And YR = 2020 And (r = 3 Or r = 4 Or r = 5 Or r = 12) Then
                                    Pole(27, r).Text = to_num(0, 2)
                                ElseIf YR < 2021 Then
                                    Pole(27, r).Text = to_num(mzpM(r), 2)
                                Else
                                    Pole(27, r).Text = to_num(b, 2)
                                End If
                            Else
                                Pole(27, r).Text = to_num(b, 2)
                            End If
                        End If
                    End If

                ElseIf sender.text = "" Then
                    ' Clearing a code empties the whole month, columns 25 to 29.
                    If c = 25 Then
                        Pole(25, r).Text = ""
                        Pole(26, r).Text = ""
                        Pole(27, r).Text = ""
                        Pole(28, r).Text = ""
                        Pole(29, r).Text = ""
                    End If
                End If


                ' Totals are recomputed only after a change outside row 13.
                ItogESV()
            End If
        End If
        If Errs Then
            ' Column 30 is checked for rows 1–10 only; the other columns are checked for months
            ' 1–12.
            For cc As Integer = 25 To 30
                For rr As Object = 1 To IIf(cc = 30, 10, 12)
                    ' Each cell is passed as column × 100 + row, for example 2603 for column 26,
                    ' month 3.
                    Errors(cc * 100 + rr)
                Next
            Next


            ' Errors is also called for the sender's own cell, which covers row 13 too.
            Errors(c * 100 + r)
        End If
        ' Itog runs on every call, nested ones included.
        Itog()
    End Sub

    ''' <summary>
    ''' Rebuilds row 13 as the sum over the 12 months of columns 26, 27 and 29, computing each
    ''' month's contribution first.
    ''' </summary>
    Private Sub ItogESV()

        ' The totals are reset first because the loop adds onto them.
        Pole(26, 13).Text = 0
        Pole(27, 13).Text = 0
        Pole(29, 13).Text = 0
        For i As Integer = 1 To 12


            ' A month with an empty income keeps whatever contribution text it had, and that text
            ' is still added into the total.
            If Not Pole(26, i).Text = "" Then
                ' The contribution is base × rate / 100. For example, 6700 × 22 / 100 = 1474.00.
                Pole(29, i).Text = to_num(num(Pole(27, i).Text, 2) * num(Pole(28, i).Text, 2) / 100, 2)
            End If
            ' Each running total is read back from its text and written again to two places.
            Pole(26, 13).Text = to_num(num(Pole(26, 13).Text, 2) + num(Pole(26, i).Text, 2), 2)
            Pole(27, 13).Text = to_num(num(Pole(27, 13).Text, 2) + num(Pole(27, i).Text, 2), 2)
            Pole(29, 13).Text = to_num(num(Pole(29, 13).Text, 2) + num(Pole(29, i).Text, 2), 2)
        Next
    End Sub
End Class
