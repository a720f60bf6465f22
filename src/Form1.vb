' Main entry form for creating a report. On load it prepares the reports database: it copies a
' blank template if needed, adds missing columns and reads the tax-office row. It also wires the
' RdataN text boxes to shared focus and key handlers. Typing more than seven characters into txt00
' runs Poisk, which fills the boxes from table ZT and picks the settlement through RedimRCity's
' letter-pair match against D_KATOTTG. Btn_Click copies the boxes into RData through RedimRData,
' replaces the ZT row, builds GUIDzv and opens F0100214. Form1_Load fills RdataN and Inf, so it
' must run before the other handlers use them.
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Runs when Button4 disposes the form: it closes the reports connection and then ends the
    ''' whole application.
    ''' </summary>
    Private Sub Form1_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        dbZvit.Close()
        End
    End Sub
    Private Sub Form1_Invalidated(sender As Object, e As InvalidateEventArgs) Handles Me.Invalidated
        ' Saves the current layout in kll so it can be restored when no activated layout name
        ' contains "422".
        Dim layoutid(256) As Long, Lname As String
        Dim kll As Long
        Lname = StrDup(10, "0")
        kll = GetKeyboardLayout(Nothing)
        For i As Integer = 0 To 10
            ActivateKeyboardLayout(layoutid(i), 0)
            GetKeyboardLayoutName(Lname)
            If InStr(Lname, "422") > 0 Then Exit Sub
        Next i
        ActivateKeyboardLayout(kll, 0)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ComSQL As OleDbCommand
        ' A missing Zt.mdb is created from the blank template, and the user is told to set the
        ' four-digit office code through the button that opens Form2.
        If Not File.Exists(Application.StartupPath & "\Zt.mdb") Then
            File.Copy(Application.StartupPath & "\fop\ZTnull.mdb", Application.StartupPath & "\Zt.mdb")
            MsgBox("Натисніть на кнопку [#ДПС] та вкажіть код органу ДПС (4 цифри)")
        End If
        ' Connections are opened only when closed, so running Load again does not throw on an
        ' already open connection.
        If dbZvit.State = ConnectionState.Closed Then dbZvit.Open()    'відкрити базу даних Звіти
        If dbSpr.State = ConnectionState.Closed Then dbSpr.Open()      'відкрити базу даних Довідники
        PrnConf()
        ' The ALTER fails when the column already exists, and the empty Catch turns that into a
        ' no-op, so this step can run on every start.
        Try ' додає поле "bankedr" у таблицю БД, якщо така відсутня 03.01.2018
            ComSQL = New OleDbCommand("ALTER TABLE ZT ADD bankedr VARCHAR(10)", dbZvit)
            ComSQL.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try ' додає поля "p11 .. p30, GUIDzv" у таблицю БД, якщо такі відсутні 08.02.2018
            Dim fld As String = ""
            ' Builds "p11 VARCHAR(50), p12 VARCHAR(50), … p30 VARCHAR(50), " so the trailing comma
            ' joins GUIDzv into a single ALTER statement.
            For i As Integer = 11 To 30
                fld = fld & "p" & i & " VARCHAR(50), "
            Next i

            ComSQL = New OleDbCommand("ALTER TABLE ZV ADD " & fld & " GUIDzv VARCHAR(50)", dbZvit)
            ComSQL.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ComSQL = New OleDbCommand("SELECT * FROM Info;", dbZvit)            'повернення записів
        Dim DR As OleDbDataReader = ComSQL.ExecuteReader
        If DR.HasRows Then
            ' Every row overwrites Inf, so the last Info row wins. PadLeft restores leading zeros,
            ' turning 520 into "0520".
            For Each rw As DbDataRecord In DR
                Inf(1) = rw.Item("CSTI").ToString.PadLeft(4, "0")                               ' код органу
                Inf(2) = rw.Item("NSTI")
                Inf(0) = rw.Item("REG")
            Next
        Else
            ' With no Info row the office data must be entered in Form2 before the form can be
            ' used.
            Form2.ShowDialog()
        End If
        DR.Close()

        '---------------------------------------------------------------Event Leave prop textbox ----
        For i As Integer = 0 To 17
            ' RdataN(i) maps to txt00…txt17 by index. txt_KeyDown relies on this to move focus to
            ' the next number.
            If i = 0 Then
                RdataN(i) = txt00
            Else
                RdataN(i) = GrBox.Controls("txt" & i.ToString("00"))
            End If
            AddHandler RdataN(i).LostFocus, AddressOf txt_LostFocus 'фіксує вихід з поля
            AddHandler RdataN(i).KeyDown, AddressOf txt_KeyDown
        Next
        txt00.Focus()

        '------------------------------------------------------- ComboBox - установка значень
        Dim CurY As Integer = Year(Now())
        For i As Integer = 2018 To CurY                 ' встановлення поточного року
            cmbYR.Items.Add(i)
        Next
        ' Count-2 selects the year before the current one. When the current year is 2018 the list
        ' has one item, the index becomes -1 and nothing is selected.
        cmbYR.SelectedIndex = cmbYR.Items.Count - 2
        cmbTP.SelectedIndex = 0                         'Тип звіту - звітна

        '-------------------------------------------------------------слово-дата реєстрації ПП --
        DReg = Now()
        tmpFDate = Now()
        FDate = DReg.ToString("ddMMyyyy")

        Me.Text = frmName & " - Створення звітності"
    End Sub

    Private Sub txt_LostFocus(sender As Object, e As EventArgs)
        sender.text = UCase(sender.text)
        ' Only the settlement field (txt07) triggers the directory lookup. Fields 5, 6 and 7 are
        ' then overwritten with levels 1, 2 and 4 of the matched RCity entry.
        If sender.name.ToString.Contains("07") Then                           ' найменування НП
            If sender.text <> "" Then
                Try
                    RedimRCity()
                    RdataN(5).Text = RCity.Lvl_s(1).ToUpper
                    RdataN(6).Text = RCity.Lvl_s(2).ToUpper
                    RdataN(7).Text = RCity.Lvl_s(4).ToUpper
                Catch ex As Exception
                    mBox("Населений пункт не знайдено в довіднику для території обслуговування ДПІ " & Inf(1), 1, 0, "OK", "ОК", "", "", mBoxTyp.Info, 160)
                End Try
            End If
        End If
    End Sub
    Public Sub txt_KeyDown(sender As Object, e As KeyEventArgs)      'фіксує натиснення на клавішу
        On Error Resume Next
        If e.KeyValue = 13 Then e.SuppressKeyPress = True   'Enter
        If e.KeyValue = 13 Or e.KeyValue = 9 Then           'Enter або Tab
            ' Characters 4–5 of the control name give its index. For "txt05" the next focus is
            ' RdataN(6), and txt17 wraps back to RdataN(0). On Error Resume Next hides any failure
            ' in this arithmetic.
            If num(Mid(sender.name, 4, 2), 2) = 17 Then
                RdataN(0).Focus()
            Else
                RdataN(Mid(sender.name, 4, 2) + 1).Focus()
            End If
        Else
            ' Any key other than Enter or Tab marks the form as edited.
            poleChange = True
            FieldChanged = True
        End If
    End Sub

    Public Sub Poisk(Optional Cr As String = "")
        Dim InBse As Integer
        RdataN(0).ForeColor = Color.Empty : RdataN(0).BackColor = Color.Empty
        tsError.Text = ""
        If Len(txt00.Text) = 0 Then txt00.Focus()
        InBse = 0
        ' Counts digits among the first ten characters. Only ten digits give Criter "TIN", but the
        ' query below always filters by tin.
        For i = 1 To 10
            If InStr("0123456789", Mid(txt00.Text, i, 1)) Then InBse = InBse + 1
        Next
        Criter = If(InBse = 10, "TIN", "Name")
        Dim ComSQL As OleDbCommand                              ' пошук даних про організацію у БД звітів за кодом tin
        ComSQL = New OleDbCommand("SELECT * FROM ZT where tin = ?;", dbZvit)
        ComSQL.Parameters.AddWithValue("tin", txt00.Text)
        Dim DR As OleDbDataReader = ComSQL.ExecuteReader
        Dim ColChecked As Integer
        If DR.HasRows Then
            ColChecked = 0
            For Each rw As DbDataRecord In DR
                For i As Integer = 1 To 17
                    If i < 9 Then ColChecked = i
                    If i > 9 Then ColChecked = i + 1
                    RdataN(i).Text = IIf(IsDBNull(rw.Item(ColChecked)), "", rw.Item(ColChecked))
                    ' The region name always comes from Inf(0), not from the stored row.
                    If i = 5 Then RdataN(i).Text = Inf(0)
                    ' Field 9 joins columns 9 and 10 as "building/extra". Building "12" with
                    ' column 10 "А" shows "12/А", and an empty column 10 shows just "12".
                    If i = 9 Then RdataN(i).Text = IIf(IsDBNull(rw.Item(i)), "", rw.Item(i) & IIf(IsDBNull(rw.Item(i + 1)) OrElse rw.Item(i + 1) = "", "", "/" & rw.Item(i + 1)))
                Next
            Next
            '--------------------------------------------------------------------- Населений пункт
            Try
                RedimRCity()
                RdataN(5).Text = RCity.Lvl_s(1).ToUpper
                RdataN(6).Text = RCity.Lvl_s(2).ToUpper
                RdataN(7).Text = RCity.Lvl_s(4).ToUpper
            Catch ex As Exception
            End Try
            ' isInBase tells Btn_Click to delete the existing row before inserting.
            isInBase = True
        End If
        DR.Close()
        ' An empty account field gets the "UA" country prefix that the IBAN branch of
        ' txt15_TextChanged expects.
        If txt15.Text = "" Then txt15.Text = "UA"
    End Sub

    Private Sub Txtpoisk_TextChanged(sender As Object, e As EventArgs) Handles txt00.TextChanged
        ' Searching on every keystroke past seven characters. Shorter input clears fields 1–17 so
        ' stale data is not saved.
        If Len(txt00.Text) > 7 Then
            Poisk()
        Else
            For i As Integer = 1 To 17
                RdataN(i).Text = ""
            Next
            tsError.Text = ""
            RdataN(0).ForeColor = Color.Black : RdataN(0).BackColor = Color.White
        End If
    End Sub

    Private Sub Btn_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sGUID As String = ""
        Dim ComSQL As New OleDbCommand

        crTIN = Trim(Strings.Left(txt00.Text, 10))                           'ідентифікаційний номер
        RedimRData()
        TN = crTIN
        ' The report type is 1-based: the first combo item (reporting) gives TP = 1.
        TP = cmbTP.SelectedIndex + 1
        YR = cmbYR.Text
        FDate = Now.ToString("ddMMyyyy")
        If Len(RdataN(0).Text) > 7 Then                         'якщо код не порожній
            If isInBase Then                                    'якщо такий запис у БД є
                ComSQL.Connection = dbZvit
                ' The same command object is reused, so Parameters.Clear is needed. Otherwise the
                ' TIN parameter would shift every positional ? of the INSERT.
                ComSQL.CommandText = "DELETE FROM Zt WHERE TIN=?"
                ComSQL.Parameters.AddWithValue("TIN", RdataN(0).Text)
                ComSQL.ExecuteNonQuery()
                ComSQL.Parameters.Clear()
            End If
            ComSQL.Connection = dbZvit                          'вставка даних в таблицю Zt
            ' Builds 18 placeholders plus a literal '' after the tenth, giving 19 values. The ''
            ' fills column 10, which Poisk reads as the building suffix. OleDb binds by position,
            ' so the "p" names only label the parameters.
            ComSQL.CommandText = "INSERT INTO Zt VALUES (?"
            ComSQL.Parameters.AddWithValue("p0", RdataN(0).Text)
            For i As Integer = 1 To 17                          'З першого запиту беремо інформацію 
                ComSQL.CommandText = ComSQL.CommandText & ",?"
                ComSQL.Parameters.AddWithValue("p" & i, RdataN(i).Text)
                If i = 9 Then ComSQL.CommandText = ComSQL.CommandText & ",''"
            Next
            ComSQL.CommandText = ComSQL.CommandText & ")"
            ComSQL.ExecuteNonQuery()
            ' Example: TN "1234567890", TP 1, YR "2024", CN 3 give "1234567890" & "1" & "1" &
            ' "2024" & "12" & "03".
            GUIDzv = TN & 1 & TP & YR & 12 & CN.ToString("00")    ' записуємо GUID формуємого звіту (не включаємо dt)
            F0100214.Show()
            Me.Hide()
        Else
            tsError.Text = "Вкажіть 10-значний ідентифікаційний номер"
        End If
    End Sub

    Private Sub RedimRCity()                                                ' інформація щодо НП в RCity
        RCity = Nothing
        Dim ComSQL As OleDbCommand                                              ' пошук населених пунктів за кодом органу ДПС
        ' The office code is concatenated into the SQL rather than passed as a parameter. Only
        ' settlements served by office Inf(1) are scored.
        ComSQL = New OleDbCommand("SELECT * FROM D_KATOTTG where CODE_STI = " & num(Inf(1), 0) & ";", dbSpr)
        Dim DR As OleDbDataReader = ComSQL.ExecuteReader
        If DR.HasRows Then
            Dim tmp As Integer = 0
            Dim temp As Integer = 0
            For Each rw As DbDataRecord In DR
                tmp = 0
                ' Scores each row by how many two-letter slices of the typed name occur in NAME.
                ' "КИЇВ" yields КИ, ИЇ and ЇВ, so the maximum score is 3. Input shorter than two
                ' letters scores 0 and selects nothing.
                For i = 0 To RdataN(7).Text.ToString.Length - 2
                    If rw.Item("NAME").ToString.ToUpper.Contains(RdataN(7).Text.ToUpper.Substring(i, 2)) Then tmp += 1                       'якщо на 2 літери збігаються (2 літери назви)
                Next i
                ' The strict > keeps the first row among equal scores. A row scoring 0 is never
                ' chosen.
                If tmp > temp Then
                    RCity = SelCity(ECity.C_KATOTTG, rw.Item("C_KATOTTG"))
                    temp = tmp
                End If
            Next
        End If
        DR.Close()
    End Sub

    Private Sub RedimRData()                                                                       ' инфо u ComSQL
        RCity = Nothing
        RedimRCity()
        RData = Nothing
        ' Arrays are sized by upper bound, so HTEL holds indexes 0–2 and HDIR holds 0–2 by 0–5.
        ReDim RData.HTEL(2), RData.HDIR(2, 5), RData.HBNK(3), RData.HKOPFG(1), RData.HSTI(1), RData.HESV(2)
        RData.HNAME = RdataN(1).Text & " " & RdataN(2).Text & " " & RdataN(3).Text                          ' ім'я організатора
        RData.HSTI(0) = Inf(1)                                                                              ' код ДПС
        RData.HSTI(1) = Inf(2)                                                                              ' ДПІ
        ' Splits the four-digit office code: "0520" converts to 520, which gives region 5 and
        ' district 20.
        RData.C_REG = (Inf(1) \ 100)                                                                 ' Область
        RData.C_RAJ = Inf(1) Mod 100                                                                         ' район
        RData.HTEL(1) = RdataN(12).Text                                                                     ' телефон
        RData.HEMAIL = RdataN(13).Text                                                                     ' пошта
        RData.HKOPFG(0) = 97                                                                                ' код форми власності (97-ЮО, 98-ФОП, 99-ФО)
        RData.HBNK(0) = RdataN(14).Text                                                                     ' код банку
        RData.HBNK(1) = RdataN(15).Text                                                                     ' номер рахунку
        RData.HBNK(2) = RdataN(16).Text                                                                     ' ЄДРПОУ банку
        RData.HBNK(3) = RdataN(17).Text                                                                     ' назва банку
        ' For surname "SURNAME", name "FIRST" and patronymic "PATRON" the three variants are
        ' "SURNAME F.P.", "F. P. SURNAME" and "First SURNAME".
        RData.HDIR(1, 3) = RdataN(1).Text + " " & IIf(RdataN(2).Text = "", "", Mid(RdataN(2).Text, 1, 1) + ".") & IIf(RdataN(3).Text = "", "", Mid(RdataN(3).Text, 1, 1) + ".")
        RData.HDIR(1, 4) = IIf(RdataN(2).Text = "", "", Mid(RdataN(2).Text, 1, 1) + ". ") & IIf(RdataN(3).Text = "", "", Mid(RdataN(3).Text, 1, 1) + ". ") & RdataN(1).Text          ' ПІП керівника (2 - залежно від статі)
        RData.HDIR(1, 5) = IIf(RdataN(2).Text = "", "", UCase(Mid(RdataN(2).Text, 1, 1)) + LCase(Mid(RdataN(2).Text, 2))) & " " & UCase(RdataN(1).Text)          ' ПІП керівника (відмінок)
        RData.HZIP = RdataN(4).Text                                                                         ' індекс
        RData.HSTREET = RdataN(8).Text                                                                         ' вулиця
        RData.HBUILD = RdataN(9).Text                                                                         ' будинок
        RData.HCORP = RdataN(10).Text                                                                         ' корпус
        RData.HAPT = RdataN(11).Text                                                                         ' квартира
        RData.HSYS = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Dispose raises Form1_Disposed, which closes the database and ends the program.
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.ShowDialog()
    End Sub

    Private Sub txt15_TextChanged(sender As Object, e As EventArgs) Handles txt15.TextChanged
        ' Runs only at length 10 or 29 (IBAN). In both cases characters 5–10 are taken as the
        ' six-digit bank code (MFO).
        If txt15.TextLength = 10 Or txt15.TextLength = 29 Then                   'заповнюємо банк та МФО (рахунок IBAN) 29 символів
            Try
                Dim ComSQL As New OleDbCommand("SELECT * FROM D_BANK WHERE MFO=?", dbSpr)
                ComSQL.Parameters.AddWithValue("MFO", Mid(txt15.Text, 5, 6))
                Dim DReader As OleDbDataReader = ComSQL.ExecuteReader
                If DReader.HasRows Then
                    DReader.Read()
                    txt14.Text = Mid(txt15.Text, 5, 6)
                    txt16.Text = UCase(DReader.Item("SHORTNAME"))
                    txt17.Text = UCase(DReader.Item("KOD"))
                    DReader.Close()
                Else
                    ' With no matching bank the code and EDRPOU are cleared and the name field
                    ' shows a notice instead.
                    txt14.Text = ""                                                   'очищаємо рахунок та МФО 
                    txt16.Text = "банк не знайдено в довіднику"
                    txt17.Text = ""
                End If
                DReader.Close()
            Catch ex As Exception
                ' Any lookup failure leaves only the bank-name field blank.
                txt16.Text = ""
            End Try
        End If
    End Sub
End Class
