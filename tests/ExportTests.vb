Imports System.Xml
Imports WelvaZa.Module1

''' <summary>F0100214: the declaration files (formFile), scanned documents and printing.</summary>
Public Class ExportTests

    ''' <summary>Fills the income, Ф3, Ф4 and МПЗ tables.</summary>
    Private Sub Fill()
        ' Exercises the form's export and print buttons and checks the files they leave in the
        ' send and output folders under Dir. Each test fills some tables inside Run, presses
        ' Button2 to export or Button3 to print, and closes the form. Only after that does it read
        ' the written files. Values needed from the form are copied into plain variables before
        ' the form closes. Annexes and scans are matched to the main declaration through the file
        ' names under LINKED_DOCS, and scans are picked through the form's own file dialog.
        Type(Pole(16, 1), "100000")
        Type(Pole(17, 1), "5000")
        Type(Pole(24, 1), "3000")
        Type(Pole(33, 1), "Квартира")
        Type(Pole(33, 2), "м. Полтава")
        Type(Pole(33, 3), "18")
        Type(Pole(33, 4), "100000")
        Type(Pole(33, 5), "20000")
        Type(Pole(42, 1), "5324086201:01:001:0001")
        Type(Pole(42, 3), "2.5")
        Type(Pole(42, 5), "100000")
        Type(Pole(42, 6), "12")
    End Sub

    ''' <summary>The files of one TIN in send\ or output\, by name.</summary>
    Private Function Written(ByVal folder As String, ByVal tin As String, ByVal ext As String) As Dictionary(Of String, String)
        ' The key is the eight characters after the 14-character prefix: "1606" plus a ten-digit
        ' TIN, then a document code such as F0100214. Two files with the same code would make
        ' ToDictionary throw.
        Return IO.Directory.GetFiles(IO.Path.Combine(Dir, folder), "1606" & tin & "*" & ext).ToDictionary(Function(p) IO.Path.GetFileNameWithoutExtension(p).Substring(14, 8), Function(p) p)
    End Function

    ''' <summary>Picks a file with the file dialog of a scan row's button, as the user does.</summary>
    Private Sub Attach(ByVal f As Global.WelvaZa.F0100214, ByVal row As Integer, ByVal file As String)
        ' The handler types the path into the dialog's editable combo box and presses Open, as a
        ' user would.
        Reply = Sub(d)
                    d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                    d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                End Sub
        ' The scan row's button opens the file dialog; the buttons are named "btn" followed by the
        ' row number inside the Gr9 group.
        CType(f.Controls("Gr9").Controls("btn" & row), Button).PerformClick()
        ' Cleared after the click so the handler does not answer dialogs in later steps or tests.
        Reply = Nothing
    End Sub

    ''' <summary>Mono keeps the file dialog's form, owned by the declaration, until the finalizer disposes it.</summary>
    Private Sub CloseWithDialog(ByVal f As Global.WelvaZa.F0100214)
        Reply = Nothing
        ' The dialog's form sits in CommonDialog's non-public field "form"; it is disposed before
        ' the declaration closes, because the declaration owns it.
        CType(GetType(CommonDialog).GetField("form", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.OFD1), Form).Dispose()
        Close(f)
    End Sub

    Private Function Xml(ByVal file As String) As XmlDocument
        Xml = New XmlDocument
        Xml.Load(file)
    End Function

    <Fact>
    Public Sub ExportWritesTheDeclarationAndItsAnnexesLinkedToEachOther()
        Dim files As Dictionary(Of String, String) = Nothing, shown As New Dictionary(Of String, String)
        Run(Sub()
                Dim f = Open("5555555551", 2024, 1)
                Try
                    Fill()
                    ' Button2 exports. Every value compared below is read here while the form is
                    ' still open.
                    f.Button2.PerformClick()
                    shown("R0201G3") = f.sPDFO.Text
                    shown("R0211G3") = f.sVZ.Text
                    shown("R014G3") = Pole(41, 8).Text
                    shown("R07G3") = Pole(24, 13).Text
                    shown("T1RXXXXG11") = Pole(33, 6).Text
                Finally
                    Close(f)
                End Try
            End Sub)
        ' The last message shown must report that the file was written.
        Assert.StartsWith("Dialog1: Файл сформовано:", Seen.Last())
        files = Written("send", "5555555551", ".xml")
        ' The filled tables give the main declaration plus three annexes, sorted by code.
        Assert.Equal({"F0100214", "F0121614", "F0122214", "F0122314"}, files.Keys.OrderBy(Function(k) k))
        Dim main = Xml(files("F0100214"))
        For Each kv In files
            Dim d = Xml(kv.Value)
            ' Every file carries the same header. C_DOC_SUB is the three characters after "F01" in
            ' the code, for example "216" for F0121614.
            Assert.Equal({"5555555551", "F01", kv.Key.Substring(3, 3), "14", "2024", "1606"}, {"TIN", "C_DOC", "C_DOC_SUB", "C_DOC_VER", "PERIOD_YEAR", "C_STI_ORIG"}.Select(Function(t) d.SelectSingleNode("/DECLAR/DECLARHEAD/" & t).InnerText))
            If kv.Key <> "F0100214" Then
                ' Each annex names the main file, and the main file lists each annex, compared
                ' without regard to case.
                Assert.Equal(IO.Path.GetFileName(files("F0100214")), d.SelectSingleNode("//LINKED_DOCS/DOC/FILENAME").InnerText, StringComparer.OrdinalIgnoreCase)
                Assert.Contains(IO.Path.GetFileName(kv.Value).ToUpper, main.SelectNodes("//LINKED_DOCS/DOC/FILENAME").Cast(Of XmlNode).Select(Function(n) n.InnerText.ToUpper))
            End If
        Next
        ' 1275 is 75 from row 17 plus 1200 from the sale row, and 5000 is the land row's tax.
        Assert.Equal({"14760.00", "1275.00", "5000.00"}, {shown("R0201G3"), shown("R0211G3"), shown("R014G3")})
        For Each t In {"R0201G3", "R0211G3", "R014G3"}
            Assert.Equal(shown(t), main.SelectSingleNode("//DECLARBODY/" & t).InnerText)
        Next
        Assert.Equal(shown("R07G3"), Xml(files("F0121614")).SelectSingleNode("//R07G3").InnerText)
        Assert.Equal(shown("T1RXXXXG11"), Xml(files("F0122214")).SelectSingleNode("//T1RXXXXG11[@ROWNUM='1']").InnerText)
        Assert.Equal("5324086201:01:001:0001", Xml(files("F0122314")).SelectSingleNode("//T1RXXXXG2S").InnerText)
        Assert.Equal("5000.00", Xml(files("F0122314")).SelectSingleNode("//R03G3").InnerText)
        ' Exporting also leaves a row for this TIN in the ZV table of Zt.mdb.
        Assert.NotEmpty(Rows("Zt.mdb", "SELECT * FROM ZV WHERE TIN='5555555551'"))
    End Sub

    <Fact>
    Public Sub AnEmptyDeclarationIsExportedWithoutAnnexes()
        Run(Sub()
                Dim f = Open("6666666661", 2024, 1)
                f.Button2.PerformClick()
                Close(f)
            End Sub)
        Dim files = Written("send", "6666666661", ".xml")
        Assert.Equal({"F0100214"}, files.Keys)
        ' With no annex, LINKED_DOCS is written as an element marked nil.
        Assert.Equal("true", Xml(files("F0100214")).SelectSingleNode("//LINKED_DOCS").Attributes.GetNamedItem("xsi:nil").Value)
    End Sub

    <Fact>
    Public Sub AnAttachedScanIsExportedWithTheDeclaration()
        Dim scan As String = IO.Path.Combine(IO.Path.GetTempPath(), "скан.pdf")
        ' The content only needs to start like a PDF; the test later compares it byte for byte
        ' with the exported Base64.
        IO.File.WriteAllText(scan, "%PDF-1.4 скан")
        Dim guid As String = ""
        Run(Sub()
                Dim f = Open("5555555552", 2024, 1)
                Try
                    Type(Pole(16, 1), "100000")
                    Type(Pole(24, 1), "3000")
                    f.cmbTabl.SelectedIndex = 8
                    Type(Pole(989, 1), "Паспорт")
                    Attach(f, 989, scan)
                    Assert.Equal({"Паспорт", "1", "скан.pdf"}, {Pole(989, 1).Text, Pole(989, 2).Text, Pole(989, 4).Text})
                    ' The attached copy is stored under the declaration's GUIDzv followed by the
                    ' two-digit scan number.
                    guid = GUIDzv
                    Assert.True(IO.File.Exists(IO.Path.Combine(Dir, "fop", "scans", guid & "01.pdf")))
                    f.Button2.PerformClick()
                    ' A scan whose PDF is gone is reported, and the export is not shown as done.
                    IO.File.Move(IO.Path.Combine(Dir, "fop", "scans", guid & "01.pdf"), scan & ".gone")
                    ' Counting Seen first lets the assertion look only at the messages from the
                    ' second export.
                    Dim seenBefore As Integer = Seen.Count
                    f.Button2.PerformClick()
                    ' The PDF is put back before the assertion, so a failure does not leave the
                    ' scan missing for the export checks below.
                    IO.File.Move(scan & ".gone", IO.Path.Combine(Dir, "fop", "scans", guid & "01.pdf"))
                    Assert.StartsWith("MessageBoxForm", Seen.Skip(seenBefore).Single())
                Finally
                    CloseWithDialog(f)
                End Try
            End Sub)
        Dim files = Written("send", "5555555552", ".xml")
        ' Scan documents have code F13601 in their name, after the TIN.
        Dim scanFile = IO.Directory.GetFiles(IO.Path.Combine(Dir, "send"), "*5555555552F13601*.xml").Single()
        Dim d1 = Xml(scanFile)
        Assert.Equal("Паспорт", d1.SelectSingleNode("//NAMEDOC").InnerText)
        ' The scan is embedded as Base64 and must decode to the original bytes.
        Assert.Equal(IO.File.ReadAllBytes(scan), Convert.FromBase64String(d1.SelectSingleNode("//R01G1B").InnerText))
        Assert.Contains(IO.Path.GetFileName(scanFile).ToUpper, Xml(files("F0100214")).SelectNodes("//LINKED_DOCS/DOC/FILENAME").Cast(Of XmlNode).Select(Function(n) n.InnerText.ToUpper))
    End Sub

    <Fact>
    Public Sub EachLinkedScanIsWrittenUnderItsLinkNumberAlsoWithoutAName()
        Dim scan As String = IO.Path.Combine(IO.Path.GetTempPath(), "скан.pdf")
        IO.File.WriteAllText(scan, "%PDF-1.4 скан")
        ' Old files of this TIN are removed first, so the Single calls below see only this run's
        ' files.
        Array.ForEach(IO.Directory.GetFiles(IO.Path.Combine(Dir, "send"), "*5555555555*"), AddressOf IO.File.Delete)
        Run(Sub()
                Dim f = Open("5555555555", 2024, 1)
                Try
                    Type(Pole(16, 1), "100000")
                    Type(Pole(24, 1), "3000")
                    f.cmbTabl.SelectedIndex = 8
                    Attach(f, 989, scan)
                    Attach(f, 990, scan)
                    f.Button2.PerformClick()
                Finally
                    CloseWithDialog(f)
                End Try
            End Sub)
        ' Both scans were attached without a name and still appear as two F13 links.
        Dim links = Xml(IO.Directory.GetFiles(IO.Path.Combine(Dir, "send"), "*5555555555F0100214*.xml").Single()).SelectNodes("//LINKED_DOCS/DOC[C_DOC='F13']").Cast(Of XmlNode).ToList()
        Assert.Equal(2, links.Count)
        For Each link In links
            Dim d = Xml(IO.Directory.GetFiles(IO.Path.Combine(Dir, "send")).Single(Function(p) String.Equals(IO.Path.GetFileName(p), link("FILENAME").InnerText, StringComparison.OrdinalIgnoreCase)))
            ' Each scan file's HNUM and C_DOC_CNT must equal the NUM attribute and C_DOC_CNT of
            ' its link.
            Assert.Equal({link.Attributes("NUM").Value, link("C_DOC_CNT").InnerText}, {d.SelectSingleNode("//HNUM").InnerText, d.SelectSingleNode("//C_DOC_CNT").InnerText})
        Next
    End Sub

    <Fact>
    Public Sub PrintMakesAPdfOfTheDeclarationAndEachAnnex()
        Dim pdfs As Dictionary(Of String, String) = Nothing
        Run(Sub()
                Dim f = Open("5555555553", 2024, 1)
                Try
                    Type(Pole(16, 1), "100000")
                    Type(Pole(17, 1), "5000")
                    Type(Pole(24, 1), "3000")
                    f.Button3.PerformClick()
                Finally
                    Close(f)
                End Try
            End Sub)
        pdfs = Written("output", "5555555553", ".pdf")
        ' Only the income and Ф3 tables were filled, so just those two PDFs appear and no XML is
        ' left in output.
        Assert.Equal({"F0100214", "F0121614"}, pdfs.Keys.OrderBy(Function(k) k))
        Assert.Empty(Written("output", "5555555553", ".xml"))
        ' pdftotext writes the PDF's text to standard output because of the "-" target, and that
        ' output is read to the end.
        Dim text = Process.Start(New ProcessStartInfo("pdftotext", """" & pdfs("F0100214") & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Assert.Contains("5555555553", text)
        Assert.Contains("Податкова декларація про майновий стан і доходи", text)
        Assert.Contains("360.00", text)
    End Sub

    <Fact>
    Public Sub PrintWithoutItsTemplateMakesNoPdf()
        Dim fo = IO.Path.Combine(Dir, "fop", "conf", "F0121614.fo")
        ' The template is moved away and always put back in Finally, before any assertion runs.
        IO.File.Move(fo, fo & ".away")
        Try
            Run(Sub()
                    Dim f = Open("5555555554", 2024, 1)
                    Try
                        Type(Pole(16, 1), "100000")
                        Type(Pole(24, 1), "3000")
                        f.Button3.PerformClick()
                    Finally
                        Close(f)
                    End Try
                End Sub)
        Finally
            IO.File.Move(fo & ".away", fo)
        End Try
        ' Without the annex template only the main declaration's PDF is made.
        Assert.Equal({"F0100214"}, Written("output", "5555555554", ".pdf").Keys)
        Assert.Empty(Written("output", "5555555554", ".xml"))
    End Sub
End Class
