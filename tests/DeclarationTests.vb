Imports WelvaZa.Module1

''' <summary>F0100214: the live checks and totals of its tables.</summary>
Public Class DeclarationTests

    ''' <summary>
    ''' Drives the F0100214 form through its cells and checks the values its tables derive, one
    ''' scenario per test. Each test runs its steps inside Run and opens a declaration for its own
    ''' TIN, year 2024 and report type 1. It types into cells reached by Pole(row, column) and
    ''' closes the form in Finally, so a failed assertion still releases it. The expected strings
    ''' show the form's formatting: amounts with two decimals, areas with four, and cleared cells as
    ''' empty text.
    ''' </summary>
    <Fact>
    Public Sub IncomeRowsComputeTaxesAndTotals()
        Run(Sub()
                Dim f = Open("2222222221", 2024, 1)
                Try
                    Type(Pole(16, 1), "100000")
                    Type(Pole(17, 1), "5000")
                    ' An income of 100000 in column 1 gives 18000 in column 2 and 1500 in column
                    ' 3, which is 18 % and 1.5 %; this row shows x in columns 4 and 5.
                    Assert.Equal({"100000.00", "18000.00", "1500.00", "x", "x"}, Enumerable.Range(1, 5).Select(Function(j) Pole(16, j).Text))
                    ' Row 17 puts the same rates into columns 4 and 5 instead: 5000 gives 900 and
                    ' 75, and columns 2 and 3 stay empty.
                    Assert.Equal({"5000.00", "", "", "900.00", "75.00"}, Enumerable.Range(1, 5).Select(Function(j) Pole(17, j).Text))
                    Assert.Equal({"105000.00", "18000.00", "1500.00", "900.00", "75.00"}, {f.s012.Text, f.s013.Text, f.s014.Text, f.s015.Text, f.s016.Text})
                    Assert.Equal({"900.00", "75.00"}, {f.sPDFO.Text, f.sVZ.Text})
                    ' Tax withheld by the agent and tax to pay exclude each other.
                    Type(Pole(17, 2), "500")
                    ' Entering 500 as withheld tax empties column 4, so the 900 to pay drops out
                    ' and sPDFO falls to 0.00.
                    Assert.Equal({"500.00", ""}, {Pole(17, 2).Text, Pole(17, 4).Text})
                    Assert.Equal("0.00", f.sPDFO.Text)
                    Type(Pole(17, 1), "0")
                    Assert.Equal({"", ""}, {Pole(17, 1).Text, Pole(17, 2).Text})
                Finally
                    Close(f)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub PropertyRowsTakeTheCodeFromTheListAndAreChecked()
        Run(Sub()
                Dim f = Open("2222222222", 2024, 1)
                Try
                    f.cmbTabl.SelectedIndex = 2
                    Raise(Pole(6, 1), "OnGotFocus", EventArgs.Empty)
                    Assert.True(f.PanelSPR.Visible)
                    Assert.Equal(13, f.lstSPR.Items.Count)
                    f.lstSPR.SelectedIndex = 2
                    ' A left double click takes the selected entry: list index 2 writes code 3
                    ' into the cell and hides the panel again.
                    Raise(f.lstSPR, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                    Assert.Equal("3", Pole(6, 1).Text)
                    Assert.False(f.PanelSPR.Visible)
                    Type(Pole(6, 3), "1800")
                    Type(Pole(6, 4), "65.5")
                    ' The year 1800 is expected back as 2024, the year the declaration was opened
                    ' with, and the area gets four decimals.
                    Assert.Equal({"2024", "65.5000"}, {Pole(6, 3).Text, Pole(6, 4).Text})
                    Type(Pole(6, 1), "20")
                    ' A code of 20 lies beyond the 13 in the list and is expected to become 1.
                    Assert.Equal("1", Pole(6, 1).Text)
                    ' A vehicle has no area or share.
                    Type(Pole(6, 1), "8")
                    Assert.Equal("", Pole(6, 4).Text)
                Finally
                    Close(f)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub SaleRowsComputeTaxAndFeedTheSecondTable()
        Run(Sub()
                Dim f = Open("2222222223", 2024, 1)
                Try
                    Type(Pole(33, 1), "Квартира")
                    Type(Pole(33, 3), "18")
                    Type(Pole(33, 4), "100000")
                    Type(Pole(33, 5), "120000")
                    ' A column 5 amount above column 4's 100000 is expected to be cut to 100000.
                    Assert.Equal("100000.00", Pole(33, 5).Text)
                    Type(Pole(33, 5), "20000")
                    ' With 20000 in column 5 the base is 100000 - 20000 = 80000, taxed at column
                    ' 3's 18 to 14400 and at 1.5 % to 1200.
                    Assert.Equal({"14400.00", "1200.00"}, {Pole(33, 6).Text, Pole(33, 7).Text})
                    Type(Pole(34, 1), "Гараж")
                    Type(Pole(34, 3), "0")
                    Type(Pole(34, 4), "30000")
                    Assert.Equal({"", ""}, {Pole(34, 6).Text, Pole(34, 7).Text})
                    ' Only row 33 feeds row 21 (base 80000, taxes 14400 and 1200); row 34, with
                    ' rate 0, is expected to send its 30000 to cell 23,3.
                    Assert.Equal({80000D, 14400D, 1200D, 30000D}, {num(Pole(21, 1).Text), num(Pole(21, 4).Text), num(Pole(21, 5).Text), num(Pole(23, 3).Text)})
                    Assert.Equal("14400.00", f.sPDFO.Text)
                Finally
                    Close(f)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub LandRowsGiveTheMinimumTaxLiability()
        Run(Sub()
                Dim f = Open("2222222224", 2024, 1)
                Try
                    Type(Pole(42, 1), "5324086201.01.001.0001")
                    ' The dots typed as separators are expected to come back as colons, and column
                    ' 2 is filled with a code found from the number.
                    Assert.Equal({"5324086201:01:001:0001", "UA53080490000061324"}, {Pole(42, 1).Text, Pole(42, 2).Text})
                    Raise(Pole(42, 2), "OnGotFocus", EventArgs.Empty)
                    Assert.Equal("Ряд 1:Полтавська область, Полтавський район, Щербанівська ТГ", f.tsLblError.Text)
                    Type(Pole(42, 3), "2.5")
                    Type(Pole(42, 5), "100000")
                    Type(Pole(42, 6), "14")
                    ' A month count of 14 is expected to be cut to 12.
                    Assert.Equal("12", Pole(42, 6).Text)
                    Type(Pole(41, 2), "1000")
                    ' One row worth 100000 over 12 months gives 5000 in cell 41,1; cell 41,8 is
                    ' expected to be 1000 lower, the amount typed in 41,2.
                    Assert.Equal({5000D, 4000D}, {num(Pole(41, 1).Text), num(Pole(41, 8).Text)})
                    ' A number too short for a cadastral number finds no community.
                    Type(Pole(43, 1), "53240")
                    Assert.Equal("", Pole(43, 2).Text)
                    Assert.Equal(Drawing.Color.Yellow, Pole(43, 1).BackColor)
                    ' An empty row between filled ones does not end the sum.
                    Type(Pole(45, 1), "5324086201:01:001:0002")
                    Type(Pole(45, 3), "1")
                    Type(Pole(45, 5), "100000")
                    Type(Pole(45, 6), "12")
                    ' Row 45 adds another 5000, so 41,1 becomes 10000 and 41,8 becomes 9000, even
                    ' though row 44 is empty and row 43 has no code.
                    Assert.Equal({10000D, 9000D}, {num(Pole(41, 1).Text), num(Pole(41, 8).Text)})
                    Raise(f.btAddRow, "OnClick", EventArgs.Empty)
                    ' The added row 51 is found under the control name txt5101, which is the row
                    ' number followed by a two-digit column, and its column 6 lines up with row
                    ' 50's.
                    Assert.Same(f.Panel3.Controls("txt5101"), Pole(51, 1))
                    Assert.Equal(Pole(50, 6).Left, Pole(51, 6).Left)
                Finally
                    Close(f)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub EsvBaseIsTheMonthsMinimumWageAtLeastAndFifteenTimesItAtMost()
        Run(Sub()
                Dim f = Open("2222222225", 2024, 1)
                Try
                    Type(Pole(25, 1), "5")
                    Type(Pole(26, 1), "5000")
                    ' In column 1 the 5000 earned is raised to a base of 7100, and the 22 % rate
                    ' in row 28 gives 1562.
                    Assert.Equal({"22.00", "7100.00", "1562.00"}, {Pole(28, 1).Text, Pole(27, 1).Text, Pole(29, 1).Text})
                    Type(Pole(25, 4), "5")
                    Type(Pole(26, 4), "5000")
                    ' Column 4 has a higher floor, so 5000 becomes a base of 8000, taxed to 1760.
                    Assert.Equal({"8000.00", "1760.00"}, {Pole(27, 4).Text, Pole(29, 4).Text})
                    Type(Pole(26, 4), "50000")
                    Assert.Equal({"50000.00", "11000.00"}, {Pole(27, 4).Text, Pole(29, 4).Text})
                    Type(Pole(26, 4), "200000")
                    ' 200000 is capped at 120000, fifteen times column 4's floor of 8000, which is
                    ' 26400 at 22 %.
                    Assert.Equal({"120000.00", "26400.00"}, {Pole(27, 4).Text, Pole(29, 4).Text})
                    ' Column 13 adds the contributions of the filled columns: 1562 + 26400 =
                    ' 27962.
                    Assert.Equal("27962.00", Pole(29, 13).Text)
                Finally
                    Close(f)
                End Try
            End Sub)
    End Sub
End Class
