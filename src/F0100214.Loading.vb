Imports System.Data.OleDb, System.Data.Common

Partial Public Class F0100214
    Inherits Form

    ''' <summary>
    ''' Fills the form for report GUIDzv as FieldSave stored it. With no saved rows, an earlier
    ''' report, chosen by TP, is copied in. Every path ends with the recalculation below. The
    ''' minimum wage of each month of YR is read first, for the ESV bases.
    ''' </summary>
    Sub Loading()
        For m As Integer = 1 To 12
            comSpr = New OleDbCommand("SELECT MZP FROM D_MZP WHERE D_FROM<=? ORDER BY D_FROM DESC;", dbSpr)
            comSpr.Parameters.AddWithValue("@D_FROM", DateSerial(YR, m, 1).ToString("yyyy-MM-dd"))
            readSpr = comSpr.ExecuteReader
            If readSpr.Read() Then mzpM(m) = num(readSpr.Item("MZP").ToString, 2)
            readSpr.Close()
        Next

        Dim mode As Integer = 0
        comZvit = New OleDbCommand("SELECT * FROM ZV where GUIDzv=?;", dbZvit)
        comZvit.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        readZvit = comZvit.ExecuteReader
        If Not readZvit.HasRows Then
            ' The keys are built as Form1 builds GUIDzv and compared on its first 18 characters:
            ' TP 2 starts from the report of type 1, TP 3 from type 2, else type 1, of the same
            ' year; TP 1 from the previous year's report of type 3, else 2, else 1.
            Dim keys() As String
            If TP = 2 Then
                keys = {TN & 1 & 1 & YR & 12}
            ElseIf TP = 3 Then
                keys = {TN & 1 & 2 & YR & 12, TN & 1 & 1 & YR & 12}
            Else
                keys = {TN & 1 & 3 & YR - 1 & 12, TN & 1 & 2 & YR - 1 & 12, TN & 1 & 1 & YR - 1 & 12}
            End If
            mode = IIf(TP = 1, 2, 1)
            For Each key As String In keys
                readZvit.Close()
                comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("@GUIDzv", key)
                readZvit = comZvit.ExecuteReader
                If readZvit.HasRows Then Exit For
            Next
        End If
        For Each k As DbDataRecord In readZvit
            ' A failure skips only the rest of the current record; later records still load.
            Try
                LoadRecord(k, mode)
            Catch ex As Exception
            End Try
        Next

        Try
            Itog()
            ' Defaults come from the totals only for TP 3, and only when all these cells are
            ' empty.
            If TP = 3 And Pole(999, 1).Text = "" And Pole(999, 4).Text = "" And Pole(999, 7).Text = "" And Pole(999, 10).Text = "" Then
                Pole(999, 1).Text = sPDFO.Text
                Pole(999, 4).Text = sVZ.Text
                Pole(999, 7).Text = sESV.Text
                Pole(999, 10).Text = tMPZ.Text
            End If
            ' Itog runs again so the copied defaults are part of the recalculation.
            Itog()
        Catch ex As Exception
        End Try

        Try
            readZvit.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' One ZV record back into the fields, mirroring FieldSave. Mode 0 is the report's own record,
    ''' mode 1 a report of the same year (as F0100213 copies it: of ROW 100 only Pole(0, 2) and
    ''' row 24), mode 2 the previous year's (of ROW 100 only Pole(0, 2), the property rows 6 to 15
    ''' whole, and columns 1 and 2 of rows 1 to 5).
    ''' </summary>
    Private Sub LoadRecord(ByVal k As DbDataRecord, ByVal mode As Integer)
        Dim rw As Integer = k.Item("ROW")
        If rw = 100 Then
            Pole(0, 2).Text = k.Item("p2").ToString
            If mode = 2 Then Exit Sub
            For a As Integer = 8 To 13
                Pole(24, a).Text = k.Item("p" & a + 12).ToString
            Next
            If mode = 1 Then Exit Sub
            For a As Integer = 1 To 19
                If Not IsNothing(Pole(0, a)) Then Pole(0, a).Text = k.Item("p" & a).ToString
            Next
            ' These conversions share one Try, so the first that fails skips the rest.
            Try
                chESV.Checked = k.Item("p26").ToString
                cmbLikv.SelectedIndex = k.Item("p27").ToString
                ch02.Checked = k.Item("p28").ToString
                ch03.Checked = k.Item("p29").ToString
                ch04.Checked = k.Item("p30").ToString
            Catch ex As Exception
            End Try
        ElseIf rw < 109 Then
            ' Grid row (ROW - 101) * 3 + b reads p1-p7, p11-p17 or p21-p27 for b = 1, 2, 3, and
            ' column 2 goes on with p8-p10, p18-p20 or p28-p30.
            For b As Integer = 1 To 3
                Dim g As Integer = (rw - 101) * 3 + b
                If mode = 2 AndAlso g > 15 Then Exit For
                For a As Integer = 1 To 7
                    If IsNothing(Pole(g, a)) OrElse (mode = 2 AndAlso g < 6 AndAlso a > 2) Then Continue For
                    Pole(g, a).Text = k.Item("p" & (b - 1) * 10 + a).ToString
                    If a = 2 Then Pole(g, a).Text &= k.Item("p" & (b - 1) * 10 + 8).ToString & k.Item("p" & (b - 1) * 10 + 9).ToString & k.Item("p" & (b - 1) * 10 + 10).ToString
                Next
                Errors(g * 100 + 1)
            Next
        ElseIf mode < 2 Then
            ' ROW 109 to 125 hold grid rows 25 to 41, columns 1 to 30.
            For a As Integer = 1 To 30
                If Not IsNothing(Pole(rw - 84, a)) Then Pole(rw - 84, a).Text = k.Item("p" & a).ToString
            Next
        End If
    End Sub

End Class
