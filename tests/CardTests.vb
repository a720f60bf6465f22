Imports WelvaZa.Module1

''' <summary>Form1 (the taxpayer card), Form2 (the tax office) and the settlement lookup.</summary>
Public Class CardTests

    ''' <summary>
    ''' Enters an unknown code and then a known one into the Form2 that Form1.Button2 opens and
    ''' Reply handles. It saves 1617, and a second run then saves 1606.
    ''' </summary>
    <Fact>
    Public Sub TaxOfficeCodeGivesRegionAndOfficeAndIsSaved()
        Dim unknown As String = "", region As String = "", office As String = ""
        Run(Sub()
                Reply = Sub(f)
                            Dim f2 = CType(f, Global.WelvaZa.Form2)
                            f2.TextBox1.Text = "1699"
                            unknown = f2.TextBox2.Text
                            f2.TextBox1.Text = "1617"
                            region = f2.TextBox0.Text
                            office = f2.TextBox2.Text
                            f2.Button1.PerformClick()
                        End Sub
                Forms.Form1.Button2.PerformClick()
                Reply = Nothing
            End Sub)
        ' Info is read between the two runs, so it must still hold the first saved office.
        Dim info = Rows("Zt.mdb", "SELECT CSTI, NSTI, REG FROM Info")
        Run(Sub()
                Reply = Sub(f)
                            CType(f, Global.WelvaZa.Form2).TextBox1.Text = "1606"
                            CType(f, Global.WelvaZa.Form2).Button1.PerformClick()
                        End Sub
                Forms.Form1.Button2.PerformClick()
                Reply = Nothing
            End Sub)
        Assert.Equal("ДПІ не знайдено в довіднику", unknown)
        Assert.Equal("ПОЛТАВСЬКА", region)
        Assert.Equal("КРЕМЕНЧУЦЬКА ДПІ ГУ ДПС У ПОЛТАВСЬКІЙ ОБЛАСТІ", office)
        ' The saved row holds code, office name and region, in that column order.
        Assert.Equal({"1617", office, "ПОЛТАВСЬКА"}, info.Single().Select(Function(v) v.ToString()))
        ' Inf(1) follows the last save, so after the second run it holds 1606.
        Assert.Equal("1606", Inf(1))
    End Sub

    <Fact>
    Public Sub SavingTheCardOpensTheDeclarationAndTheTinFindsItAgain()
        Run(Sub()
                Dim f1 = Forms.Form1
                f1.txt00.Text = "1111111118"
                f1.txt01.Text = "КОВАЛЬ" : f1.txt02.Text = "ІВАН" : f1.txt03.Text = "ПЕТРОВИЧ"
                f1.txt08.Text = "ЛІСОВА" : f1.txt09.Text = "12" : f1.txt12.Text = "0501234567"
                ' Open opens the declaration for 2024 and type 1 and hides Form1.
                Dim f = Open("1111111118", 2024, 1)
                Assert.True(f.Visible)
                Assert.False(f1.Visible)
                ' The first 18 characters are TIN, 1, type, year and 12 (10 + 1 + 1 + 4 + 2), the
                ' prefix that Loading matches with left(GUIDzv,18).
                Assert.Equal("1111111118112024120" & CN, GUIDzv)
                Assert.Equal("1111111118 - КОВАЛЬ ІВАН ПЕТРОВИЧ", f.lblTin.Text)
                Close(f)
                ' Clearing the TIN empties the card, and typing it again reloads the saved fields.
                f1.txt00.Text = ""
                Assert.Equal("", f1.txt01.Text)
                f1.txt00.Text = "1111111118"
                Assert.Equal({"КОВАЛЬ", "ІВАН", "ПЕТРОВИЧ", "ЛІСОВА", "12", "0501234567"}, {f1.txt01.Text, f1.txt02.Text, f1.txt03.Text, f1.txt08.Text, f1.txt09.Text, f1.txt12.Text})
                Assert.Equal("ПОЛТАВСЬКА", f1.txt05.Text)

                ' A six-digit TIN is refused on Button1 with an error text, and Form1 stays shown.
                f1.txt00.Text = "123456"
                f1.Button1.PerformClick()
                Assert.Equal("Вкажіть 10-значний ідентифікаційний номер", f1.tsError.Text)
                Assert.True(f1.Visible)
            End Sub)
        ' The saved ZT row has 19 columns.
        Assert.Equal(19, Rows("Zt.mdb", "SELECT * FROM ZT WHERE TIN='1111111118'").Single().Length)
    End Sub

    <Fact>
    Public Sub LeavingTheSettlementFillsRegionAndDistrictOrSaysItIsNotFound()
        Dim buttons As String = ""
        Run(Sub()
                Dim f1 = Forms.Form1
                ' A known settlement fills region and district, and the name is stored in upper
                ' case.
                Type(f1.txt07, "Щербані")
                Assert.Equal({"ПОЛТАВСЬКА", "ПОЛТАВСЬКИЙ", "ЩЕРБАНІ"}, {f1.txt05.Text, f1.txt06.Text, f1.txt07.Text})
                ' For an unknown settlement a dialog appears. Reply records its visible buttons
                ' and closes it, and Seen keeps its text with the form name in front.
                Reply = Sub(d)
                            buttons = String.Join(",", d.Controls.OfType(Of Button).Where(Function(b) b.Visible).Select(Function(b) b.Text))
                            d.Close()
                        End Sub
                Type(f1.txt07, "Суми")
                Reply = Nothing
            End Sub)
        Assert.Equal("Dialog1: Населений пункт не знайдено в довіднику для території обслуговування ДПІ 1606", Seen.Last())
        Assert.Equal("OK", buttons)
    End Sub

    <Fact>
    Public Sub IbanFillsTheBankOrSaysItIsNotFound()
        Run(Sub()
                Dim f1 = Forms.Form1
                ' The six digits after UA and the two check digits, 305299 here, pick the bank and
                ' fill its code, name and the value beside them.
                f1.txt15.Text = "UA213052990000026007233566001"
                Assert.Equal({"305299", "АТ КБ ""ПРИВАТБАНК""", "14360570"}, {f1.txt14.Text, f1.txt16.Text, f1.txt17.Text})
                ' An unknown bank code empties both other fields and puts the not-found text in
                ' the name.
                f1.txt15.Text = "UA219999990000026007233566001"
                Assert.Equal({"", "банк не знайдено в довіднику", ""}, {f1.txt14.Text, f1.txt16.Text, f1.txt17.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub SelCityClimbsFromASettlementToItsRegion()
        Run(Sub()
                ' A settlement code climbs four levels. Lvl_s(0) is skipped, and the next four run
                ' from region to settlement.
                Dim c = SelCity(ECity.C_KATOTTG, "UA53080490010075648")
                Assert.Equal(4, c.N_lvl)
                Assert.Equal({"Полтавська", "Полтавський", "Щербанівська", "Щербані"}, c.Lvl_s.Skip(1).Take(4))
                Assert.Equal("Полтавська область, Полтавський район, село Щербані", c.T_Name)
                Assert.Equal("UA53080490000061324", c.C_katottg_otg)
                Assert.Equal("UA53080370010073240", c.C_katottg_dps)
                Assert.Equal(1606, c.C_sti)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelCityClimbsFromACityDistrict()
        Run(Sub()
                ' A city district gives five levels, and C_katottg_otg is the district code
                ' itself.
                Dim c = SelCity(ECity.C_KATOTTG, "UA53080370010184530")
                Assert.Equal(5, c.N_lvl)
                Assert.Equal({"Полтавська", "Полтавський", "Полтавська", "Полтава", "Київський"}, c.Lvl_s.Skip(1))
                Assert.Equal("Полтавська область, м. Полтава, Київський район", c.T_Name)
                Assert.Equal("UA53080370010184530", c.C_katottg_otg)
                Assert.Equal("UA53080370010073240", c.C_katottg_dps)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelCityPicksTheTaxOfficeSettlementOfAnotherOffice()
        Run(Sub()
                ' A C_TERRIT lookup; an unknown code gives an object with N_lvl 0.
                Dim c = SelCity(ECity.C_TERRIT, "5310400000")
                Assert.Equal("м. Кременчук", c.Lvl_n(4))
                Assert.Equal("UA53040110010075437", c.C_katottg_dps)
                Assert.Equal(0, SelCity(ECity.C_TERRIT, "5399999999").N_lvl)
            End Sub)
    End Sub
End Class
