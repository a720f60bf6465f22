' Builds a set of XML return files in Windows-1251 encoding from the form's fields, and writes
' them under the application folder in either "send" or "output". formFile first works out the
' state, month and type codes and fills the FileN table. In that table, row 0 is the main document
' and rows 1 to 6 are linked documents, each with a produce flag, a sub-code and a file name stem.
' The main document is written first, and its header lists the flagged linked rows and the filled
' scan rows. Then the documents for rows 2, 4 and 5 are written, plus one document per filled scan
' row, and each of these links back to the main file by its name. Every written name is appended
' to ffNames, which is shown to the user after FieldSave when NotPrn is true.
Imports System
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography

Partial Public Class F0100213
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' NotPrn picks the target folder: "send" when true and "output" when false. It also decides
    ''' whether the fields are saved and the result message shown at the end. Several members set
    ''' here are class-level and keep their values after the call: ffNames, cDoc, cDocSub, cDocVer,
    ''' FileN and sNAME.
    ''' </summary>
    Private Sub formFile(Optional ByRef NotPrn As Boolean = True)
        Dim S As String = Application.StartupPath & IIf(NotPrn, "\send", "\output")
        Dim i As Integer
        ' Any TP above 3 collapses to state 1, while smaller values pass through. For example, TP
        ' 4 gives nST 1 and TP 3 gives nST 3. nST later selects the HZ, HZN or HZU flag.
        Dim nST As Integer = If(TP > 3, 1, TP)
        ' When MN is below 5, nMonth is MN * 3, so MN 2 gives 6. Otherwise it is MN - 4, so MN 7
        ' gives 3. nType is 1 when MN is above 4, 5 when MN is exactly 4, and 2 otherwise. So MN 4
        ' yields nMonth 12 with nType 5.
        Dim nMonth As Integer = If(MN < 5, MN * 3, MN - 4)
        Dim nType As Integer = If(MN > 4, 1, If(MN = 4, 5, 2))
        ' ffNames starts as the folder path plus a backslash, so it is never empty. Each file name
        ' added below therefore goes on its own line under the folder line.
        ffNames = S & "\"
        ' Mid(cDocSub, 3, 1) is "2", so rows 1 to 5 get the sub-codes "214", "216", "219", "222"
        ' and "223". The header blocks below read these fields for their C_DOC, C_DOC_SUB and
        ' C_DOC_VER values.
        cDoc = "F01" : cDocSub = "002" : cDocVer = "13"
        ' Each stem is built as Inf(1), then TN padded to 10 digits, cDoc, the sub-code, the
        ' version, nST, CN padded to 9 digits, nType, nMonth as two digits ("06" for 6), YR, and
        ' Inf(1) again. Row 0 is always flagged, so the main document is always written.
        FileN(0, 0) = True : FileN(0, 1) = cDocSub : FileN(0, 2) = _
          Inf(1) & TN.ToString.PadLeft(10, "0"c) & cDoc & FileN(0, 1) _
        & cDocVer & nST & CN.ToString.PadLeft(9, "0"c) & nType & nMonth.ToString("00") & YR & Inf(1)
        ' Rows 1, 2, 4, 5 and 6 all require TP <> 4, so TP 4 suppresses every linked row except
        ' row 3. Row 3 depends only on chESV.
        FileN(1, 0) = (TP <> 4 AndAlso Pole(1, 2).Text <> "") : FileN(1, 1) = Mid(cDocSub, 3, 1) & "14" : FileN(1, 2) = _
          Inf(1) & TN.ToString.PadLeft(10, "0"c) & cDoc & FileN(1, 1) _
        & cDocVer & nST & CN.ToString.PadLeft(9, "0"c) & nType & nMonth.ToString("00") & YR & Inf(1)
        FileN(2, 0) = (TP <> 4 AndAlso Pole(24, 13).Text <> "") : FileN(2, 1) = Mid(cDocSub, 3, 1) & "16" : FileN(2, 2) = _
          Inf(1) & TN.ToString.PadLeft(10, "0"c) & cDoc & FileN(2, 1) _
        & cDocVer & nST & CN.ToString.PadLeft(9, "0"c) & nType & nMonth.ToString("00") & YR & Inf(1)
        FileN(3, 0) = chESV.Checked : FileN(3, 1) = Mid(cDocSub, 3, 1) & "19" : FileN(3, 2) = _
          Inf(1) & TN.ToString.PadLeft(10, "0"c) & cDoc & FileN(3, 1) _
        & cDocVer & nST & CN.ToString.PadLeft(9, "0"c) & nType & nMonth.ToString("00") & YR & Inf(1)
        ' Plain Or evaluates all four cells. Rows 33 and 37 are the first rows of the two tables
        ' that the row-4 document writes.
        FileN(4, 0) = (TP <> 4 AndAlso (Pole(33, 1).Text <> "" Or Pole(33, 2).Text <> "" Or Pole(37, 1).Text <> "" Or Pole(37, 2).Text <> "")) : _
          FileN(4, 1) = Mid(cDocSub, 3, 1) & "22" : FileN(4, 2) = _
          Inf(1) & TN.ToString.PadLeft(10, "0"c) & cDoc & FileN(4, 1) & cDocVer & nST.ToString _
          & CN.ToString.PadLeft(9, "0"c) & nType & nMonth.ToString("00") & YR & Inf(1)
        FileN(5, 0) = (TP <> 4 AndAlso Pole(42, 1).Text <> "") : FileN(5, 1) = Mid(cDocSub, 3, 1) & "23" : FileN(5, 2) = _
          Inf(1) & TN.ToString.PadLeft(10, "0"c) & cDoc & FileN(5, 1) _
        & cDocVer & nST & CN.ToString.PadLeft(9, "0"c) & nType & nMonth.ToString("00") & YR & Inf(1)
        ' Row 6 uses its own fixed code, sub-code and version instead of the cDoc fields. Its
        ' padded CN part is later replaced with a per-scan number, so this stem is a template
        ' shared by every scan file.
        FileN(6, 0) = (TP <> 4 AndAlso Pole(89, 1).Text <> "") : FileN(6, 1) = "601" : FileN(6, 2) = _
          Inf(1) & TN.ToString.PadLeft(10, "0"c) & "F13" & FileN(6, 1) _
        & "02" & nST & CN.ToString.PadLeft(9, "0"c) & nType & nMonth.ToString("00") & YR & Inf(1)
        ' nDoc numbers the linked entries in the main header. It is reset and rebuilt before the
        ' scan files are written, so that both sequences give the same numbers.
        Dim nDoc As Integer = 0
        ffNames = ffNames & IIf(ffNames <> "", vbCrLf, "") & FileN(0, 2) & ".xml"
        If FileN(0, 0) Then
            ' Passing False overwrites any file with the same name. Code page 1251 matches the
            ' encoding declared on the next line.
            Dim sw As New System.IO.StreamWriter(S & "\" & FileN(0, 2) & ".xml", False, System.Text.Encoding.GetEncoding(1251))
            sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            ' The schema name is the concatenation of cDoc, the sub-code and the version, giving
            ' "F0100213.xsd" for the main document.
            sw.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" + cDoc & FileN(0, 1) & cDocVer & ".xsd"">")
            sw.WriteLine(" <DECLARHEAD>")
            sw.WriteLine("  <TIN>" & TN & "</TIN>")
            sw.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            sw.WriteLine("  <C_DOC_SUB>" & FileN(0, 1) & "</C_DOC_SUB>")
            ' CDec turns the version string into a number, so any leading zero would be dropped in
            ' the tag, while the file name keeps the string form.
            sw.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
            sw.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
            sw.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
            ' The numeric Inf(1) is split into its leading digits and its last two digits. For
            ' example, 2650 gives C_REG 26 and C_RAJ 50, and the full value goes into C_STI_ORIG.
            sw.WriteLine("  <C_REG>" & num(Inf(1), 0) \ 100 & "</C_REG>")
            sw.WriteLine("  <C_RAJ>" & num(Inf(1), 0) Mod 100 & "</C_RAJ>")
            sw.WriteLine("  <PERIOD_MONTH>" & nMonth & "</PERIOD_MONTH>")
            sw.WriteLine("  <PERIOD_TYPE>" & nType & "</PERIOD_TYPE>")
            sw.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            sw.WriteLine("  <C_STI_ORIG>" & num(Inf(1), 0) & "</C_STI_ORIG>")
            sw.WriteLine("  <C_DOC_STAN>" & nST & "</C_DOC_STAN>")
            ' The whole LINKED_DOCS list, including the scan entries, is written only when at
            ' least one of rows 1 to 5 is flagged. Otherwise an empty element is produced through
            ' to_nil.
            If FileN(1, 0) Or FileN(2, 0) Or FileN(3, 0) Or FileN(4, 0) Or FileN(5, 0) Then
                sw.WriteLine("  <LINKED_DOCS>")
                ' NUM counts only the flagged rows, in row order. With rows 2 and 4 flagged, they
                ' get NUM 1 and NUM 2.
                For i = 1 To 5
                    If FileN(i, 0) Then
                        nDoc = nDoc + 1
                        sw.WriteLine("    <DOC TYPE=""1"" NUM=""" & nDoc & """><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & FileN(i, 1) & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & nST & "</C_DOC_STAN><FILENAME>" & FileN(i, 2) & ".XML</FILENAME></DOC>")
                    End If
                Next
                ' Scan rows 89 to 98 count when column 4 has text. Each one continues the NUM
                ' sequence and gets CN * 100 + nDoc as its counter. With CN 7 and two linked rows
                ' before it, the first scan gets 703, and the padded "000000007" in the stem
                ' becomes "000000703".
                For i = 89 To 98
                    If Pole(i, 4).Text <> "" Then
                        nDoc = nDoc + 1
                        sw.WriteLine("    <DOC TYPE=""1"" NUM=""" & nDoc & """><C_DOC>F13</C_DOC><C_DOC_SUB>" & FileN(6, 1) & "</C_DOC_SUB><C_DOC_VER>2</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN * 100 + nDoc & "</C_DOC_CNT><C_DOC_STAN>" & nST & "</C_DOC_STAN><FILENAME>" & FileN(6, 2).ToString.Replace(CN.ToString.PadLeft(9, "0"c), (CN * 100 + nDoc).ToString.PadLeft(9, "0"c)) & ".XML</FILENAME></DOC>")
                    End If
                Next
                sw.WriteLine("  </LINKED_DOCS>")
            Else
                sw.WriteLine(to_nil("LINKED_DOCS", ""))
            End If
            sw.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            sw.WriteLine("  <SOFTWARE>WelvaZa-9.1.22</SOFTWARE>")
            sw.WriteLine(" </DECLARHEAD>")
            sw.WriteLine(" <DECLARBODY>")
            ' Exactly one of the three state flags is written. Only the third branch, taken when
            ' nST is neither 1 nor 2, also adds HNUM_U from tHNUMU.
            If nST = 1 Then
                sw.WriteLine("  <HZ>1</HZ>")
            ElseIf nST = 2 Then
                sw.WriteLine("  <HZN>1</HZN>")
            Else
                sw.WriteLine("  <HZU>1</HZU>")
                sw.WriteLine(to_nil("HNUM_U", tHNUMU.Text))
            End If
            sw.WriteLine("  <HZY>" & YR & "</HZY>")
            ' TP 3 adds the HZYP element with the same year as HZY.
            If TP = 3 Then
                sw.WriteLine(to_nil("HZYP", YR))
                If cDocSub = "001" Then sw.WriteLine(to_nil("HZKVP", IIf(MN < 4, MN, "")))
            End If
            ' HNAME joins RdataN(1), RdataN(2) and RdataN(3) with single spaces, so an empty part
            ' leaves a doubled space.
            sw.WriteLine(to_nil("HNAME", RdataN(1).Text + " " + RdataN(2).Text + " " + RdataN(3).Text))
            sw.WriteLine(to_nil("HTIN", TN))
            sw.WriteLine(to_nil("HREG", RdataN(5).Text))
            sw.WriteLine(to_nil("HRAJ", RdataN(6).Text))
            sw.WriteLine(to_nil("HCITY", RdataN(7).Text))

            ' HSTREET is written directly rather than through to_nil, with "-" substituted when
            ' the street field is empty.
            sw.WriteLine("  <HSTREET>" & IIf(RdataN(8).Text = "", "-", RdataN(8).Text) & "</HSTREET>")

            sw.WriteLine(to_nil("HBUILD", RdataN(9).Text))
            sw.WriteLine(to_nil("HCORP", RdataN(10).Text))
            sw.WriteLine(to_nil("HAPT", RdataN(11).Text))
            sw.WriteLine(to_nil("HZIP", RdataN(4).Text))
            sw.WriteLine(to_nil("HTEL", RdataN(12).Text))
            sw.WriteLine(to_nil("HEMAIL", RdataN(13).Text))
            sw.WriteLine(to_nil("HSTI", Inf(1) & " " & Inf(2)))
            sw.WriteLine(to_nil("H01", "1"))
            sw.WriteLine(to_nil("H03", "1"))
            ' H08 and H05 are mutually exclusive, and the choice depends only on whether row 2 is
            ' flagged.
            If FileN(2, 0) Then
                sw.WriteLine(to_nil("H08", "1"))
            Else
                sw.WriteLine(to_nil("H05", "1"))
            End If
            If FileN(3, 0) Then
                sw.WriteLine(to_nil("R008G1", "1"))
            End If
            sw.WriteLine(to_nil("HNAMEAG", ""))
            sw.WriteLine(to_nil("HTINAG", ""))
            ' For each column j from 1 to 5, i1(j) accumulates num over Pole rows 16 to 22. For
            ' example, column 1 holding 100 in row 16 and 50 in row 19 gives i1(1) = 150. i1(0)
            ' separately sums the three cells of row 23.
            Dim i1(5) As Decimal

            For j = 1 To 5
                For i = 16 To 22
                    i1(j) += num(Pole(i, j).Text, 2)
                Next
            Next
            i1(0) = num(Pole(23, 1).Text, 2) + num(Pole(23, 2).Text, 2) + num(Pole(23, 3).Text, 2)
            ' Column 3 of R010 adds the s007 amount to the column-1 total.
            sw.WriteLine(to_nil("R010G3", to_num(i1(1) + num(s007.Text, 2), 2)))
            sw.WriteLine(to_nil("R010G4", to_num(i1(2), 2)))
            sw.WriteLine(to_nil("R010G5", to_num(i1(3), 2)))
            ' Pole(0, 1) is added to the column-4 total only when it is positive, so -20 adds
            ' nothing. Pole(0, 4) on the next line is added unconditionally.
            sw.WriteLine(to_nil("R010G6", to_num(i1(4) + IIf(num(Pole(0, 1).Text, 2) > 0, num(Pole(0, 1).Text, 2), 0), 2)))
            sw.WriteLine(to_nil("R010G7", to_num(i1(5) + num(Pole(0, 4).Text, 2), 2)))

            ' Row 16 contributes only columns 1 to 3. The element suffix is j + 2, so column 1
            ' becomes G3. A cell's raw text is passed only when num reads it as positive;
            ' otherwise an empty value is passed.
            For j = 1 To 3
                sw.WriteLine(to_nil("R0101G" & j + 2, IIf(num(Pole(16, j).Text, 2) > 0, Pole(16, j).Text, "")))
            Next j
            For j = 1 To 5
                sw.WriteLine(to_nil("R0102G" & j + 2, IIf(num(Pole(17, j).Text, 2) > 0, Pole(17, j).Text, "")))
            Next j
            ' Pole rows do not map to element numbers in order. Row 21 goes to R0105, row 18 to
            ' R0106, row 19 to R0107, row 20 to R0109 and row 22 to R01013.
            For j = 1 To 5
                sw.WriteLine(to_nil("R0105G" & j + 2, IIf(num(Pole(21, j).Text, 2) > 0, Pole(21, j).Text, "")))
            Next j
            For j = 1 To 5
                sw.WriteLine(to_nil("R0106G" & j + 2, IIf(num(Pole(18, j).Text, 2) > 0, Pole(18, j).Text, "")))
            Next j
            For j = 1 To 5
                sw.WriteLine(to_nil("R0107G" & j + 2, IIf(num(Pole(19, j).Text, 2) > 0, Pole(19, j).Text, "")))
            Next j
            For j = 1 To 5
                sw.WriteLine(to_nil("R0109G" & j + 2, IIf(num(Pole(20, j).Text, 2) > 0, Pole(20, j).Text, "")))
            Next j
            For j = 1 To 5
                sw.WriteLine(to_nil("R01013G" & j + 2, IIf(num(Pole(22, j).Text, 2) > 0, Pole(22, j).Text, "")))
            Next j
            ' The total of row 23 and its parts are written only when positive. R0112 takes column
            ' 3 and R0113 takes column 2, which is the reverse of the cell order.
            sw.WriteLine(to_nil("R011G3", IIf(i1(0) > 0, to_num(i1(0), 2), "")))
            sw.WriteLine(to_nil("R0111G3", IIf(num(Pole(23, 1).Text, 2) > 0, to_num(num(Pole(23, 1).Text, 2), 2), "")))
            sw.WriteLine(to_nil("R0112G3", IIf(num(Pole(23, 3).Text, 2) > 0, to_num(num(Pole(23, 3).Text, 2), 2), "")))
            sw.WriteLine(to_nil("R0113G3", IIf(num(Pole(23, 2).Text, 2) > 0, to_num(num(Pole(23, 2).Text, 2), 2), "")))
            ' R012G3 is the R010G3 amount plus the row-23 total.
            sw.WriteLine(to_nil("R012G3", to_num(i1(1) + num(s007.Text, 2) + i1(0), 2)))
            ' Here Pole(0, 1) is added to i1(4) whatever its sign, unlike the R010G6 sum above.
            sw.WriteLine(to_nil("R013G3", num(Pole(0, 1).Text, 2) + i1(4)))
            ' The same Pole(41, 8) amount appears again as R03G3 in the row-5 document.
            sw.WriteLine(to_nil("R014G3", num(Pole(41, 8).Text, 2)))
            Dim VZPod As Decimal = 0
            sw.WriteLine(to_nil("R015G3", num(VZPod, 2)))

            ' R016G3 repeats Pole(24, 13), the cell that flags row 2. The row-2 document writes
            ' the same value as its R07G3.
            If FileN(2, 0) Then sw.WriteLine(to_nil("R016G3", Pole(24, 13).Text))

            ' The sPDFO amount is split by sign. A positive amount goes to R0201G3 and a negative
            ' one goes, as its magnitude, to R0202G3. So -35.5 gives an empty R0201G3 and 35.5 in
            ' R0202G3.
            sw.WriteLine(to_nil("R0201G3", IIf(num(sPDFO.Text, 2) > 0, to_num(num(sPDFO.Text, 2), 2), "")))
            sw.WriteLine(to_nil("R0202G3", IIf(num(sPDFO.Text, 2) < 0, to_num(Math.Abs(num(sPDFO.Text, 2)), 2), "")))
            sw.WriteLine(to_nil("R0211G3", to_num(num(sVZ.Text, 2), 2)))
            sw.WriteLine(to_nil("R0221G3", to_num(num(sESV.Text, 2), 2)))
            ' For TP 3 the R023 columns take amounts from Pole row 99, and R024 repeats the
            ' current sESV, sPDFO and sVZ totals. R0251 holds the excess of the current amount
            ' over row 99 and R0252 holds the shortfall, each floored at 0. Column G3 pairs sESV
            ' with Pole(99, 7), G4 pairs sPDFO with Pole(99, 1), and G5 pairs sVZ with Pole(99,
            ' 4). For example, sESV 1000 against 800 gives R0251G3 200 and R0252G3 0.
            If TP = 3 Then
                sw.WriteLine(to_nil("R023G3", to_num(num(Pole(99, 7).Text, 2), 2)))
                sw.WriteLine(to_nil("R023G4", to_num(num(Pole(99, 1).Text, 2), 2)))
                sw.WriteLine(to_nil("R023G5", to_num(num(Pole(99, 4).Text, 2), 2)))
                sw.WriteLine(to_nil("R024G3", to_num(num(sESV.Text, 2), 2)))
                sw.WriteLine(to_nil("R024G4", to_num(num(sPDFO.Text, 2), 2)))
                sw.WriteLine(to_nil("R024G5", to_num(num(sVZ.Text, 2), 2)))
                sw.WriteLine(to_nil("R0251G3", to_num(IIf(num(sESV.Text, 2) > num(Pole(99, 7).Text, 2), num(sESV.Text, 2) - num(Pole(99, 7).Text, 2), 0), 2)))
                sw.WriteLine(to_nil("R0251G4", to_num(IIf(num(sPDFO.Text, 2) > num(Pole(99, 1).Text, 2), num(sPDFO.Text, 2) - num(Pole(99, 1).Text, 2), 0), 2)))
                sw.WriteLine(to_nil("R0251G5", to_num(IIf(num(sVZ.Text, 2) > num(Pole(99, 4).Text, 2), num(sVZ.Text, 2) - num(Pole(99, 4).Text, 2), 0), 2)))
                sw.WriteLine(to_nil("R0252G3", to_num(IIf(num(sESV.Text, 2) < num(Pole(99, 7).Text, 2), num(Pole(99, 7).Text, 2) - num(sESV.Text, 2), 0), 2)))
                sw.WriteLine(to_nil("R0252G4", to_num(IIf(num(sPDFO.Text, 2) < num(Pole(99, 1).Text, 2), num(Pole(99, 1).Text, 2) - num(sPDFO.Text, 2), 0), 2)))
                sw.WriteLine(to_nil("R0252G5", to_num(IIf(num(sVZ.Text, 2) < num(Pole(99, 4).Text, 2), num(Pole(99, 4).Text, 2) - num(sVZ.Text, 2), 0), 2)))
                sw.WriteLine(to_nil("R026G2", to_num(3, 0)))
                sw.WriteLine(to_nil("R026G4", to_num(num(Pole(99, 2).Text, 2), 2)))
                sw.WriteLine(to_nil("R026G5", to_num(num(Pole(99, 5).Text, 2), 2)))
                sw.WriteLine(to_nil("R027G3", to_num(num(Pole(99, 9).Text, 2), 2)))
                sw.WriteLine(to_nil("R027G4", to_num(num(Pole(99, 3).Text, 2), 2)))
                sw.WriteLine(to_nil("R027G5", to_num(num(Pole(99, 6).Text, 2), 2)))
            End If
            ' Bank details are written only when row 2 is flagged and the account text is longer
            ' than 10 characters.
            If FileN(2, 0) AndAlso RdataN(15).Text.Length > 10 Then
                Try
                    sw.WriteLine(to_nil("HBANKACC", RdataN(15).Text))
                    sw.WriteLine(to_nil("HBANKNAME", RdataN(16).Text))
                    sw.WriteLine(to_nil("HBANKKOD", RdataN(17).Text))
                Catch ex As Exception

                End Try
            End If
            ' Output is grouped by column, with all rows for column 1, then all rows for column 2,
            ' and so on. A cell is written only when its row's column 1 is filled. Pole rows 6 to
            ' 15 become row numbers 1 to 10 through i - 5. Column j becomes suffix j + 1, and
            ' column 2 also gets an "S" suffix.
            For j = 1 To 6 ' таблицы приложения
                For i = 6 To 15
                    If Pole(i, 1).Text <> "" And Pole(i, j).Text <> "" Then
                        sw.WriteLine(to_nil("T1RXXXXG" & j + 1 & IIf(j = 2, "S", ""), Pole(i, j).Text, i - 5))
                    End If
                Next
            Next j
            ' HD2, HD3, HD8 and HD9 mirror the flags of rows 1, 2, 4 and 5, and are skipped
            ' entirely for TP 4. HD5 mirrors row 3 and is always written.
            If TP <> 4 Then
                sw.WriteLine(to_nil("HD2", IIf(FileN(1, 0), "1", "")))
                sw.WriteLine(to_nil("HD3", IIf(FileN(2, 0), "1", "")))
                sw.WriteLine(to_nil("HD8", IIf(FileN(4, 0), "1", "")))
                sw.WriteLine(to_nil("HD9", IIf(FileN(5, 0), "1", "")))
            End If
            sw.WriteLine(to_nil("HD5", IIf(FileN(3, 0), "1", "")))
            sw.WriteLine(to_nil("HFILL", FDate))
            Dim S0() As String = Split(RdataN(0).Text, " ", 3)
            ReDim Preserve S0(3)
            ' sNAME is the class-level signer name. RdataN(2) gets an upper-case first letter and
            ' a lower-cased rest, then a space, then RdataN(1) in upper case, so "aBC" and "Xyz"
            ' give "Abc XYZ". The fallback form uses initials with periods, followed by RdataN(1)
            ' unchanged.
            Try
                sNAME = Mid(RdataN(2).Text, 1, 1).ToUpper & Mid(RdataN(2).Text, 2).ToLower & " " & _
                             RdataN(1).Text.ToUpper
            Catch ex As Exception
                sNAME = IIf(RdataN(2).Text = "", "", Strings.Left(RdataN(2).Text, 1) + ". ") + _
                        IIf(RdataN(3).Text = "", "", Strings.Left(RdataN(3).Text, 1) + ". ") + RdataN(1).Text
            End Try
            sw.WriteLine(to_nil("HBOS", sNAME))
            sw.WriteLine(" </DECLARBODY>")
            sw.WriteLine("</DECLAR>")
            sw.Close()
        End If
        ' The row-2 document links back to the main document with TYPE 2 and NUM 1, and the row-4,
        ' row-5 and scan documents below use the same link.
        If FileN(2, 0) Then
            ffNames = ffNames + IIf(ffNames <> "", vbCrLf, "") + FileN(2, 2) + ".xml"
            Dim sw As New System.IO.StreamWriter(S & "\" & FileN(2, 2) & ".xml", False, System.Text.Encoding.GetEncoding(1251))
            sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            sw.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" + cDoc & FileN(2, 1) & cDocVer & ".xsd"">")

            sw.WriteLine(" <DECLARHEAD>")
            sw.WriteLine("  <TIN>" & TN & "</TIN>")
            sw.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            sw.WriteLine("  <C_DOC_SUB>" & FileN(2, 1) & "</C_DOC_SUB>")
            sw.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
            sw.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
            sw.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
            sw.WriteLine("  <C_REG>" & num(Inf(1), 0) \ 100 & "</C_REG>")
            sw.WriteLine("  <C_RAJ>" & num(Inf(1), 0) Mod 100 & "</C_RAJ>")
            sw.WriteLine("  <PERIOD_MONTH>" & nMonth & "</PERIOD_MONTH>")
            sw.WriteLine("  <PERIOD_TYPE>" & nType & "</PERIOD_TYPE>")
            sw.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            sw.WriteLine("  <C_STI_ORIG>" & num(Inf(1), 0) & "</C_STI_ORIG>")
            sw.WriteLine("  <C_DOC_STAN>" & nST & "</C_DOC_STAN>")
            sw.WriteLine("  <LINKED_DOCS><DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & FileN(0, 1) & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & nST & "</C_DOC_STAN><FILENAME>" & FileN(0, 2) & ".XML</FILENAME></DOC></LINKED_DOCS>")
            sw.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            sw.WriteLine("  <SOFTWARE>WelvaZa-9.1.22</SOFTWARE>")
            sw.WriteLine(" </DECLARHEAD>")
            sw.WriteLine(" <DECLARBODY>")
            sw.WriteLine(to_nil("HTIN", TN))
            ' The tag suffix follows nST in the same way as the main document: nST 1 gives HZ, nST
            ' 2 gives HZN, and anything else gives HZU.
            sw.WriteLine(to_nil("HZ" & IIf(nST = 1, "", IIf(nST = 2, "N", "U")), 1))
            sw.WriteLine("  <HZY>" & YR & "</HZY>")
            If TP = 3 Then
                sw.WriteLine(to_nil("HZYP", YR))
            End If

            ' Filled cells Pole(24, 1) to Pole(24, 9) become R011G5 to R019G5. For example, i = 3
            ' gives "R013G5", and empty cells are skipped.
            For i = 1 To 9
                If Pole(24, i).Text <> "" Then
                    sw.WriteLine(to_nil("R01" & i & "G5", Pole(24, i).Text))
                End If
            Next
            ' Pole(24, 11) is written twice, as R02G5 and as R03G3.
            sw.WriteLine(to_nil("R02G5", Pole(24, 11).Text))
            sw.WriteLine(to_nil("R03G3", Pole(24, 11).Text))
            sw.WriteLine(to_nil("R04G3", Pole(24, 12).Text))
            sw.WriteLine(to_nil("R05G3", Pole(16, 2).Text))
            ' R06G3 is the smaller of the two numeric values, so 500 and 300 give 300.
            sw.WriteLine(to_nil("R06G3", Math.Min(num(Pole(24, 11).Text, 2), num(Pole(24, 12).Text, 2))))
            sw.WriteLine(to_nil("R07G3", Pole(24, 13).Text))
            ' M01 is added only when the ninth column of row 24 reads as positive.
            If num(Pole(24, 9).Text, 2) > 0 Then sw.WriteLine(to_nil("M01", "1"))

            Dim S0() As String = Split(RdataN(0).Text, " ", 3)
            ReDim Preserve S0(3)
            Try
                sNAME = Mid(RdataN(2).Text, 1, 1).ToUpper & Mid(RdataN(2).Text, 2).ToLower & " " & _
                             RdataN(1).Text.ToUpper
            Catch ex As Exception
                sNAME = IIf(RdataN(2).Text = "", "", Strings.Left(RdataN(2).Text, 1) + ". ") + _
                    IIf(RdataN(3).Text = "", "", Strings.Left(RdataN(3).Text, 1) + ". ") + RdataN(1).Text
            End Try
            sw.WriteLine(to_nil("HBOS", sNAME))
            sw.WriteLine(" </DECLARBODY>")
            sw.WriteLine("</DECLAR>")
            sw.Close()
        End If
        If FileN(4, 0) Then
            ffNames = ffNames + IIf(ffNames <> "", vbCrLf, "") + FileN(4, 2) + ".xml"
            Dim sw As New System.IO.StreamWriter(S & "\" & FileN(4, 2) & ".xml", False, System.Text.Encoding.GetEncoding(1251))
            sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            sw.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" + cDoc & FileN(4, 1) & cDocVer & ".xsd"">")
            sw.WriteLine(" <DECLARHEAD>")
            sw.WriteLine("  <TIN>" & TN & "</TIN>")
            sw.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            sw.WriteLine("  <C_DOC_SUB>" & FileN(4, 1) & "</C_DOC_SUB>")
            sw.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
            sw.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
            sw.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
            sw.WriteLine("  <C_REG>" & num(Inf(1), 0) \ 100 & "</C_REG>")
            sw.WriteLine("  <C_RAJ>" & num(Inf(1), 0) Mod 100 & "</C_RAJ>")
            sw.WriteLine("  <PERIOD_MONTH>" & nMonth & "</PERIOD_MONTH>")
            sw.WriteLine("  <PERIOD_TYPE>" & nType & "</PERIOD_TYPE>")
            sw.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            sw.WriteLine("  <C_STI_ORIG>" & num(Inf(1), 0) & "</C_STI_ORIG>")
            sw.WriteLine("  <C_DOC_STAN>" & nST & "</C_DOC_STAN>")
            sw.WriteLine("  <LINKED_DOCS><DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & FileN(0, 1) & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & nST & "</C_DOC_STAN><FILENAME>" & FileN(0, 2) & ".XML</FILENAME></DOC></LINKED_DOCS>")
            sw.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            sw.WriteLine("  <SOFTWARE>WelvaZa-9.1.22</SOFTWARE>")
            sw.WriteLine(" </DECLARHEAD>")
            sw.WriteLine(" <DECLARBODY>")
            sw.WriteLine(to_nil("HTIN", TN))
            sw.WriteLine(to_nil("HZ" & IIf(nST = 1, "", IIf(nST = 2, "N", "U")), 1))
            sw.WriteLine("  <HZY>" & YR & "</HZY>")
            If TP = 3 Then
                sw.WriteLine(to_nil("HZYP", YR))
            End If
            ' Table k reads Pole rows 32 + i + (k - 1) * 4, which is rows 33 to 36 for k = 1 and
            ' rows 37 to 40 for k = 2. idat is declared inside the loop, so the totals start from
            ' zero for each table. Each output column gets its own pass, so all rows for one
            ' column are written before the next column.
            For k = 1 To 2
                Dim idat(12) As Decimal
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG2S", Pole(32 + i + (k - 1) * 4, 1).Text, i, 2))
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG3S", Pole(32 + i + (k - 1) * 4, 2).Text, i, 2))
                    End If
                Next
                For i = 1 To 4
                    ' Column 3 of each row selects the output columns. A value of 0 writes G4, a
                    ' value of 5 writes G5 to G7, and a value of 18 writes G8 to G12. A row with
                    ' any other value contributes only G2S and G3S.
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 0 Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG4", Pole(32 + i + (k - 1) * 4, 4).Text, i, 2))
                        idat(4) += num(Pole(32 + i + (k - 1) * 4, 4).Text, 2)
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 5 Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG5", Pole(32 + i + (k - 1) * 4, 4).Text, i, 2))
                        idat(5) += num(Pole(32 + i + (k - 1) * 4, 4).Text, 2)
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 5 Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG6", Pole(32 + i + (k - 1) * 4, 6).Text, i, 2))
                        idat(6) += num(Pole(32 + i + (k - 1) * 4, 6).Text, 2)
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 5 Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG7", Pole(32 + i + (k - 1) * 4, 7).Text, i, 2))
                        idat(7) += num(Pole(32 + i + (k - 1) * 4, 7).Text, 2)
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 18 Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG8", Pole(32 + i + (k - 1) * 4, 4).Text, i, 2))
                        idat(8) += num(Pole(32 + i + (k - 1) * 4, 4).Text, 2)
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 18 Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG9", Pole(32 + i + (k - 1) * 4, 5).Text, i, 2))
                        idat(9) += num(Pole(32 + i + (k - 1) * 4, 5).Text, 2)
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 18 Then
                        ' G10 is computed per row as column 4 minus column 5 and is not summed
                        ' here. Its total is derived afterwards from the G8 and G9 totals.
                        sw.WriteLine(to_nil("T" & k & "RXXXXG10", num(Pole(i + 32 + (k - 1) * 4, 4).Text, 2) - num(Pole(i + 32 + (k - 1) * 4, 5).Text, 2), i, 2))
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 18 Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG11", Pole(32 + i + (k - 1) * 4, 6).Text, i, 2))
                        idat(11) += num(Pole(32 + i + (k - 1) * 4, 6).Text, 2)
                    End If
                Next
                For i = 1 To 4
                    If Pole(32 + i + (k - 1) * 4, 1).Text <> "" AndAlso num(Pole(32 + i + (k - 1) * 4, 3).Text, 2) = 18 Then
                        sw.WriteLine(to_nil("T" & k & "RXXXXG12", Pole(32 + i + (k - 1) * 4, 7).Text, i, 2))
                        idat(12) += num(Pole(32 + i + (k - 1) * 4, 7).Text, 2)
                    End If
                Next
                idat(10) = idat(8) - idat(9)
                ' This writes the table's totals as R0kG4 to R0kG12. For example, k = 2 and i = 8
                ' give "R02G8".
                For i = 4 To 12
                    sw.WriteLine(to_nil("R0" & k & "G" & i, to_num(idat(i), 2)))
                Next
            Next
            sw.WriteLine(to_nil("R03G3", to_num(F4(0), 2)))
            sw.WriteLine(to_nil("R04G3", to_num(F4(1), 2)))
            sw.WriteLine(to_nil("R05G3", to_num(F4(2), 2)))
            sw.WriteLine(to_nil("R051G3", to_num(F4(3), 2)))
            sw.WriteLine(to_nil("R052G3", to_num(F4(4), 2)))
            sw.WriteLine(to_nil("R06G3", to_num(F4(5), 2)))
            sw.WriteLine(to_nil("R061G3", to_num(F4(6), 2)))
            sw.WriteLine(to_nil("R062G3", to_num(F4(7), 2)))
            Dim S0() As String = Split(RdataN(0).Text, " ", 3)
            ReDim Preserve S0(3)
            Try
                sNAME = Mid(RdataN(2).Text, 1, 1).ToUpper & Mid(RdataN(2).Text, 2).ToLower & " " & _
                             RdataN(1).Text.ToUpper
            Catch ex As Exception
                sNAME = IIf(RdataN(2).Text = "", "", Strings.Left(RdataN(2).Text, 1) + ". ") + _
                        IIf(RdataN(3).Text = "", "", Strings.Left(RdataN(3).Text, 1) + ". ") + RdataN(1).Text
            End Try
            sw.WriteLine(to_nil("HBOS", sNAME))
            sw.WriteLine(" </DECLARBODY>")
            sw.WriteLine("</DECLAR>")
            sw.Close()
        End If
        If FileN(5, 0) Then
            ffNames = ffNames + IIf(ffNames <> "", vbCrLf, "") + FileN(5, 2) + ".xml"
            Dim sw As New System.IO.StreamWriter(S & "\" & FileN(5, 2) & ".xml", False, System.Text.Encoding.GetEncoding(1251))
            sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            sw.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" + cDoc & FileN(5, 1) & cDocVer & ".xsd"">")
            sw.WriteLine(" <DECLARHEAD>")
            sw.WriteLine("  <TIN>" & TN & "</TIN>")
            sw.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            sw.WriteLine("  <C_DOC_SUB>" & FileN(5, 1) & "</C_DOC_SUB>")
            sw.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
            sw.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
            sw.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
            sw.WriteLine("  <C_REG>" & num(Inf(1), 0) \ 100 & "</C_REG>")
            sw.WriteLine("  <C_RAJ>" & num(Inf(1), 0) Mod 100 & "</C_RAJ>")
            sw.WriteLine("  <PERIOD_MONTH>" & nMonth & "</PERIOD_MONTH>")
            sw.WriteLine("  <PERIOD_TYPE>" & nType & "</PERIOD_TYPE>")
            sw.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            sw.WriteLine("  <C_STI_ORIG>" & num(Inf(1), 0) & "</C_STI_ORIG>")
            sw.WriteLine("  <C_DOC_STAN>" & nST & "</C_DOC_STAN>")
            sw.WriteLine("  <LINKED_DOCS><DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & FileN(0, 1) & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & nST & "</C_DOC_STAN><FILENAME>" & FileN(0, 2) & ".XML</FILENAME></DOC></LINKED_DOCS>")
            sw.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            sw.WriteLine("  <SOFTWARE>WelvaZa-9.1.22</SOFTWARE>")
            sw.WriteLine(" </DECLARHEAD>")
            sw.WriteLine(" <DECLARBODY>")
            sw.WriteLine(to_nil("HTIN", TN))
            sw.WriteLine(to_nil("HZ" & IIf(nST = 1, "", IIf(nST = 2, "N", "U")), 1))
            sw.WriteLine("  <HZY>" & YR & "</HZY>")
            If TP = 3 Then
                sw.WriteLine(to_nil("HZYP", YR))
            End If
            ' MPZ rows 1 to 12 are used when column 2 or 3 has text. Column 12 is never written
            ' from the cells; R001G12 is derived below as the sum of the column-10 and column-11
            ' totals. Columns 2 and 3 are written with an "S" suffix and without the last
            ' argument, while columns above 3 are written only when nonzero. Columns 10 and 11 are
            ' summed, so totals of 300 and 50 give R001G12 350.
            Dim idat(12) As Decimal
            For i = 2 To 14
                For j = 1 To 12
                    If i <> 12 AndAlso (MPZ(j, 2) <> "" Or MPZ(j, 3) <> "") AndAlso Not (IsNothing(MPZ(j, i))) Then
                        If i > 3 Then
                            If num(MPZ(j, i), 2) <> 0 Then
                                sw.WriteLine(to_nil("T1RXXXXG" & i & IIf(i < 4, "S", ""), MPZ(j, i), j, 2))
                            End If
                        Else
                            If Not (IsNothing(MPZ(j, i))) Then
                                sw.WriteLine(to_nil("T1RXXXXG" & i & IIf(i < 4, "S", ""), MPZ(j, i), j))
                            End If
                        End If
                        If i = 10 Or i = 11 Then
                            idat(i) += MPZ(j, i)
                        End If
                    End If
                Next

            Next
            sw.WriteLine(to_nil("R001G10", to_num(idat(10), 2)))
            sw.WriteLine(to_nil("R001G11", to_num(idat(11), 2)))
            sw.WriteLine(to_nil("R001G12", to_num(idat(10) + idat(11), 2)))
            ' R02G3 is the sum of Pole(41, 2) to Pole(41, 7). The loop then writes each nonzero
            ' part as R021G3 to R026G3, with j = 1 taking Pole(41, 2).
            sw.WriteLine(to_nil("R01G3", to_num(Pole(41, 1).Text, 2)))
            sw.WriteLine(to_nil("R02G3", to_num(num(Pole(41, 2).Text, 2) + _
            num(Pole(41, 3).Text, 2) + num(Pole(41, 4).Text, 2) + num(Pole(41, 5).Text, 2) + _
            num(Pole(41, 6).Text, 2) + num(Pole(41, 7).Text, 2), 2)))
            For j = 1 To 6
                If num(Pole(41, j + 1).Text, 2) <> 0 Then sw.WriteLine( _
              to_nil("R02" & j & "G3", to_num(Pole(41, j + 1).Text, 2)))
            Next j
            sw.WriteLine(to_nil("R03G3", to_num(Pole(41, 8).Text, 2)))
            Dim S0() As String = Split(RdataN(0).Text, " ", 3)
            ReDim Preserve S0(3)
            Try
                sNAME = Mid(RdataN(2).Text, 1, 1).ToUpper & Mid(RdataN(2).Text, 2).ToLower & " " & _
                             RdataN(1).Text.ToUpper
            Catch ex As Exception
                sNAME = IIf(RdataN(2).Text = "", "", Strings.Left(RdataN(2).Text, 1) + ". ") + _
                        IIf(RdataN(3).Text = "", "", Strings.Left(RdataN(3).Text, 1) + ". ") + RdataN(1).Text
            End Try
            sw.WriteLine(to_nil("HBOS", sNAME))
            sw.WriteLine(" </DECLARBODY>")
            sw.WriteLine("</DECLAR>")
            sw.Close()
        End If
        ' The scan documents are written when any linked row is flagged. nDoc is recounted from
        ' the flagged rows 1 to 5 before scans are numbered. With rows 2 and 5 flagged, nDoc
        ' starts at 2, so the first filled scan gets 3.
        If FileN(6, 0) Or FileN(1, 0) Or FileN(2, 0) Or FileN(3, 0) Or FileN(4, 0) Or FileN(5, 0) Then
            nDoc = 0
            For i = 1 To 5
                If FileN(i, 0) Then nDoc = nDoc + 1
            Next
            For k = 89 To 98
                If Pole(k, 4).Text <> "" Then
                    nDoc = nDoc + 1
                    ' Any failure here, such as a missing PDF, is shown and ends the run before
                    ' the files are reported as made.
                    Try
                        ' The scan path ends in GUIDzv plus the two-digit row offset. For example,
                        ' row 91 gives "03".
                        Dim pathPDF As String = Application.StartupPath & "\fop\scans\" & GUIDzv & (k - 88).ToString.PadLeft(2, "0"c) & ".pdf"
                        ' The whole PDF is read into memory and embedded as Base64 in R01G1B, so
                        ' the size of the XML file grows with the size of the scan.
                        Dim pdfBase64 As String = Convert.ToBase64String(File.ReadAllBytes(pathPDF))
                        ' Here the running number is nDoc. It must give the same CN * 100 +
                        ' n value that the main return's header linked for this scan.
                        ffNames = ffNames + IIf(ffNames <> "", vbCrLf, "") + FileN(6, 2).ToString.Replace(CN.ToString.PadLeft(9, "0"c), (CN * 100 + nDoc).ToString.PadLeft(9, "0"c)) & ".xml"
                        Dim sw As New System.IO.StreamWriter(S & "\" & FileN(6, 2).ToString.Replace(CN.ToString.PadLeft(9, "0"c), (CN * 100 + nDoc).ToString.PadLeft(9, "0"c)) & ".xml", False, System.Text.Encoding.GetEncoding(1251))
                        sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
                        sw.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""F1360102.xsd"">")
                        sw.WriteLine(" <DECLARHEAD>")
                        sw.WriteLine("  <TIN>" & TN & "</TIN>")
                        sw.WriteLine("  <C_DOC>F13</C_DOC>")
                        sw.WriteLine("  <C_DOC_SUB>601</C_DOC_SUB>")
                        sw.WriteLine("  <C_DOC_VER>2</C_DOC_VER>")
                        sw.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
                        sw.WriteLine("  <C_DOC_CNT>" & CN * 100 + nDoc & "</C_DOC_CNT>")
                        sw.WriteLine("  <C_REG>" & num(Inf(1), 0) \ 100 & "</C_REG>")
                        sw.WriteLine("  <C_RAJ>" & num(Inf(1), 0) Mod 100 & "</C_RAJ>")
                        sw.WriteLine("  <PERIOD_MONTH>" & nMonth & "</PERIOD_MONTH>")
                        sw.WriteLine("  <PERIOD_TYPE>" & nType & "</PERIOD_TYPE>")
                        sw.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
                        sw.WriteLine("  <C_STI_ORIG>" & num(Inf(1), 0) & "</C_STI_ORIG>")
                        sw.WriteLine("  <C_DOC_STAN>" & nST & "</C_DOC_STAN>")
                        sw.WriteLine("  <LINKED_DOCS><DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & FileN(0, 1) & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & nST & "</C_DOC_STAN><FILENAME>" & FileN(0, 2) & ".XML</FILENAME></DOC></LINKED_DOCS>")
                        sw.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
                        sw.WriteLine("  <SOFTWARE>WelvaZa-9.1.22</SOFTWARE>")
                        sw.WriteLine(" </DECLARHEAD>")
                        sw.WriteLine(" <DECLARBODY>")
                        sw.WriteLine(to_nil("HFILL", FDate))
                        sw.WriteLine(to_nil("HNUM", nDoc))
                        sw.WriteLine(to_nil("HSTI", Inf(1) & " " & Inf(2)))
                        sw.WriteLine(to_nil("HNAME", RdataN(1).Text + " " + RdataN(2).Text + " " + RdataN(3).Text))
                        sw.WriteLine(to_nil("HTIN", TN))
                        sw.WriteLine(to_nil("NAMEDOC", Pole(k, 1).Text))
                        sw.WriteLine(to_nil("NUMDOC", Pole(k, 2).Text))
                        ' FILLDOC is written in ddMMyyyy form only when the text parses as a date;
                        ' otherwise it is empty.
                        sw.WriteLine(to_nil("FILLDOC", If(IsDate(Pole(k, 3).Text), CDate(Pole(k, 3).Text).ToString("ddMMyyyy"), "")))
                        sw.WriteLine(to_nil("R01G1S", Pole(k, 4).Text))
                        sw.WriteLine(to_nil("R01G1B", pdfBase64))
                        Dim S0() As String = Split(RdataN(0).Text, " ", 3)
                        ReDim Preserve S0(3)
                        ' Scan documents always use the initials form. For example, "Abc", an
                        ' empty RdataN(3) and "Xyz" give "A. Xyz".
                        sNAME = IIf(RdataN(2).Text = "", "", Strings.Left(RdataN(2).Text, 1) + ". ") + _
                                IIf(RdataN(3).Text = "", "", Strings.Left(RdataN(3).Text, 1) + ". ") + RdataN(1).Text
                        sw.WriteLine(to_nil("HBOS", sNAME))
                        sw.WriteLine(" </DECLARBODY>")
                        sw.WriteLine("</DECLAR>")
                        sw.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        ' Leaving here also skips FieldSave. Files written earlier in this run,
                        ' including earlier scans, stay in the folder.
                        Exit Sub
                    End Try
                End If
            Next
        End If

        ' Only when NotPrn is true are the fields saved and the file list shown. Dismissing the
        ' message with OK then runs mnuExp2Flash_Click.
        If NotPrn Then
            FieldSave(True)
            If MsgBox("Файл сформовано: " & ffNames) = vbOK Then
                mnuExp2Flash_Click()
            End If
        End If
    End Sub
End Class
