Public Class StartTests

    <Fact>
    Public Sub FirstRunMakesTheDatabaseAsksForTheTaxOfficeAndShowsForm1()
        Run(Sub()
                Assert.True(IO.File.Exists(IO.Path.Combine(Dir, "Zt.mdb")))
                Assert.Equal("MessageBoxForm", Seen(0).Split(":"c)(0))
                Assert.StartsWith("Form2", Seen(1))
                Dim f1 = Forms.Form1
                Assert.True(f1.Visible)
                Assert.Equal(ConnectionState.Open, Global.WelvaZa.Module1.dbZvit.State)
                Assert.Equal(ConnectionState.Open, Global.WelvaZa.Module1.dbSpr.State)
                Assert.Equal(2018, f1.cmbYR.Items(0))
                Assert.Equal(Year(Now), f1.cmbYR.Items(f1.cmbYR.Items.Count - 1))
                Assert.Equal("1606", Global.WelvaZa.Module1.Inf(1))
            End Sub)
    End Sub
End Class
