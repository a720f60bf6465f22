Imports WelvaZa.Module1

''' <summary>F0100214: saving, loading, earlier reports, the correcting declaration and closing.</summary>
Public Class SaveTests

    ''' <summary>The texts of every field that FieldSave keeps, and the check boxes.</summary>
    Private Function Saved(ByVal f As Global.WelvaZa.F0100214) As List(Of String)
        ' Covers saving with Button1, loading a saved declaration, carrying data into a later
        ' report, the correcting report with its fine and penalty, the closing prompts and mBox.
        ' Saved gives a snapshot of the three check boxes and of every cell text, tagged
        ' "row,column=". A test compares this snapshot before closing and after reopening.
        ' FillAndSave fills some of each kept table, saves, and returns that snapshot. The
        ' correcting test compares against the saved first report of the same TIN, so it saves one
        ' first.
        Saved = New List(Of String) From {f.chESV.Checked, f.ch02.Checked, f.ch03.Checked}
        For i As Integer = 0 To 41
            ' Row 0 is read up to column 19 and every other row up to column 30.
            For j As Integer = 1 To IIf(i = 0, 19, 30)
                ' Rows 1 to 23 are cut at column 7.
                If i > 0 AndAlso i < 24 AndAlso j > 7 Then Exit For
                ' Cells that do not exist come back as Nothing and are skipped, so the list holds
                ' only real fields.
                If Pole(i, j) IsNot Nothing Then Saved.Add(i & "," & j & "=" & Pole(i, j).Text)
            Next
        Next
    End Function

    ''' <summary>Fills a little of every table that FieldSave keeps and saves with "Зберегти".</summary>
    Private Function FillAndSave(ByVal tin As String, ByVal tp As Integer) As List(Of String)
        Dim f = Open(tin, 2024, tp)
        Type(Pole(0, 2), "100")
        Type(Pole(16, 1), "100000")
        Type(Pole(6, 1), "3")
        ' A text of more than 150 characters checks that long property names survive saving whole.
        Type(Pole(6, 2), "квартира " & New String("Ж"c, 150) & " кінець")
        Type(Pole(6, 4), "65.5")
        Type(Pole(24, 1), "3000")
        Type(Pole(24, 9), "500")
        Raise(f.ch02, "OnClick", EventArgs.Empty)
        ' 5000 here is stored as the floor of 8000 in cell 27,4, as the assertion in the next test
        ' shows.
        Type(Pole(26, 4), "5000")
        f.chESV.Checked = True
        Type(Pole(41, 2), "300")
        f.Button1.PerformClick()
        ' The snapshot is taken before Close, while the cells still exist.
        FillAndSave = Saved(f)
        Close(f)
    End Function

    <Fact>
    Public Sub ASavedDeclarationComesBackWhenOpenedAgain()
        Run(Sub()
                Dim before = FillAndSave("3333333331", 1)
                Assert.Equal("Dialog1: Дані збережено успішно...", Seen.Last())
                Assert.Contains("6,2=квартира " & New String("Ж"c, 150) & " кінець", before)
                Assert.Contains("27,4=8000.00", before)
                Dim f = Open("3333333331", 2024, 1)
                Try
                    Assert.Equal(before, Saved(f))
                    ' A freshly loaded declaration must not count as changed.
                    Assert.False(FieldChanged)
                Finally
                    Close(f)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ANewDeclarationStartsFromAnEarlierOne()
        Run(Sub()
                FillAndSave("4444444441", 1)
                ' "Звітна нова" of the same year starts with the whole report.
                Dim f = Open("4444444441", 2024, 2)
                Try
                    ' A second report of the same year (type 2) takes every table, paid amounts
                    ' included.
                    Assert.Equal({"100.00", "100000.00", "3", "65.5000", "500.00", "300.00"}, {Pole(0, 2).Text, Pole(16, 1).Text, Pole(6, 1).Text, Pole(6, 4).Text, Pole(24, 9).Text, Pole(41, 2).Text})
                Finally
                    Close(f)
                End Try
                ' The next year's report takes only the property and what was paid before.
                f = Open("4444444441", 2025, 1)
                Try
                    ' A report for 2025 keeps cell 0,2 and the property row but leaves income and
                    ' earlier payments empty.
                    Assert.Equal({"100.00", "3", "65.5000", "", "", ""}, {Pole(0, 2).Text, Pole(6, 1).Text, Pole(6, 4).Text, Pole(16, 1).Text, Pole(24, 9).Text, Pole(41, 2).Text})
                Finally
                    Close(f)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ACorrectingDeclarationChargesAFineAndPenaltyOnTheDifference()
        Run(Sub()
                Dim f = Open("7777777771", 2024, 1)
                Type(Pole(17, 1), "5000")
                f.Button1.PerformClick()
                Close(f)
                f = Open("7777777771", 2024, 3)
                Try
                    Assert.True(f.Gr0.Visible)
                    ' The correcting report (type 3) shows the first report's 900 and 75 in row
                    ' 999.
                    Assert.Equal({"900.00", "75.00"}, {Pole(999, 1).Text, Pole(999, 4).Text})
                    Type(Pole(17, 1), "10000")
                    ' Doubling the income raises the tax to 1800; the fines are 3 % of the
                    ' differences: 900 gives 27.00 and 75 gives 2.25.
                    Assert.Equal({"1800.00", "27.00", "2.25"}, {f.sPDFO.Text, Pole(999, 2).Text, Pole(999, 5).Text})
                    ' The penalty is Penia from the date used here on the 900 difference.
                    Assert.Equal(Penia(#2/19/2025#, 900).ToString, Pole(999, 3).Text)
                    Assert.True(num(Pole(999, 3).Text) > 0)
                    Type(Pole(17, 1), "4000")
                    ' A lower income gives no difference to charge, so the fines and penalty are
                    ' zero.
                    Assert.Equal({"0.00", "0.00", "0.00", "0.00"}, {Pole(999, 2).Text, Pole(999, 3).Text, Pole(999, 5).Text, Pole(999, 6).Text})
                Finally
                    Close(f)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub PenaltyFollowsTheDiscountRateOfEachDay()
        Run(Sub()
                ' 13.06.2024 at 13.5 %, 14.06.2024 at 13.0 %: S / 365 is 1000.
                Assert.Equal(265D, Penia(#6/12/2024#, 365000) - Penia(#6/14/2024#, 365000))
                ' One day, yesterday, is expected to give 155, that is 1000 × 15.5 %.
                Assert.Equal(155D, Penia(Today.AddDays(-1), 365000))
                ' A start of today or later, a zero sum or a negative sum gives no penalty.
                Assert.Equal(0D, Penia(Today, 365000))
                Assert.Equal(0D, Penia(Today.AddDays(3), 365000))
                Assert.Equal(0D, Penia(#1/1/2024#, 0))
                Assert.Equal(0D, Penia(#1/1/2024#, -100))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingAChangedDeclarationAsksWhetherToSave()
        Dim buttons As String = ""
        ' Counts this TIN's saved rows in ZV, showing whether closing saved the declaration.
        Dim rowsOf = Function(tin As String) Rows("Zt.mdb", "SELECT * FROM ZV WHERE TIN='" & tin & "'").Count
        Run(Sub()
                Dim answer As Integer
                Reply = Sub(d)
                            ' Any dialog not starting with "Документ" is just closed; only the
                            ' save question is answered, and its visible buttons are recorded.
                            If Not CType(d, Global.WelvaZa.Dialog1).RTextBox1.Text.StartsWith("Документ") Then d.Close() : Exit Sub
                            buttons = String.Join(",", Enumerable.Range(0, 4).Select(Function(n) d.Controls("bt" & n)).Where(Function(b) b.Visible).Select(Function(b) b.Text))
                            CType(d.Controls("bt" & answer), Button).PerformClick()
                        End Sub
                Try
                    Dim f = Open("8888888881", 2024, 1)
                    ' A key press in an income cell marks the declaration as changed, so closing
                    ' asks the question.
                    Raise(Pole(16, 1), "OnKeyDown", New KeyEventArgs(Keys.D1))
                    answer = 0
                    f.Button4.PerformClick()
                    ' Answer 0 is "Відміна": the form stays open.
                    Assert.Equal("Відміна,Ні,Так", buttons)
                    Assert.False(f.IsDisposed)
                    answer = 1
                    f.Button4.PerformClick()
                    Assert.True(f.IsDisposed)
                    ' "Ні" closes without writing anything to ZV.
                    Assert.Equal(0, rowsOf("8888888881"))

                    f = Open("8888888881", 2024, 1)
                    Raise(Pole(16, 1), "OnKeyDown", New KeyEventArgs(Keys.D1))
                    answer = 2
                    buttons = ""
                    f.Button4.PerformClick()
                    Assert.Equal("Відміна,Ні,Так", buttons)
                    Assert.True(f.IsDisposed)
                    ' "Так" (bt2) saves before closing.
                    Assert.True(rowsOf("8888888881") > 0)

                    ' The window's close box asks with two answers; "Так" saves.
                    f = Open("8888888882", 2024, 1)
                    Raise(Pole(16, 1), "OnKeyDown", New KeyEventArgs(Keys.D1))
                    answer = 1
                    f.Close()
                    ' With two answers, bt1 is "Так", so this close saves as well.
                    Assert.Equal("Ні,Так", buttons)
                    Assert.True(rowsOf("8888888882") > 0)
                    Close(f)
                Finally
                    Reply = Nothing
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub MessageBoxAnswersTheButtonClicked()
        Dim shown As New List(Of String)
        Run(Sub()
                For n As Integer = 0 To 3
                    ' b copies n, so each handler clicks the button of its own round.
                    Dim b As Integer = n
                    Reply = Sub(d)
                                Dim dlg = CType(d, Global.WelvaZa.Dialog1)
                                shown.Add(dlg.RTextBox1.Text & ":" & String.Join(",", Enumerable.Range(0, 4).Select(Function(k) dlg.Controls("bt" & k)).Where(Function(c) c.Visible).Select(Function(c) c.Text)) & ":" & (dlg.PictureBox1.Image IsNot Nothing))
                                CType(dlg.Controls("bt" & b), Button).PerformClick()
                            End Sub
                    ' mBox is expected to return the index of the clicked button, 0 to 3.
                    Assert.Equal(n, mBox("Питання №" & n, 4, 0, "Нуль", "Один", "Два", "Три", mBoxTyp.Quest))
                Next
                Reply = Nothing
                ' Without a handler the call is expected to return 0, and mBoxShow is then false.
                Assert.Equal(0, mBox("Закрито", 2, 1, "Ні", "Так"))
                Assert.False(mBoxShow)
            End Sub)
        Assert.Equal("Питання №3:Нуль,Один,Два,Три:True", shown(3))
        Assert.Equal(4, shown.Count)
    End Sub
End Class
