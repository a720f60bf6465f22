''' <summary>
''' Module-wide state and helpers: two Jet OLE DB connections to Access files in the startup folder
''' (Zt.mdb and GZBase.mdb), shared command and reader slots, and public fields that forms fill and
''' read between calls. Lookups against GZBase need dbSpr to be open already, because nothing here
''' opens it. These include SelCity's walk up the D_KATOTTG hierarchy and Penia's day-by-day rate
''' sum. The text-to-number and XML helpers (num, to_num, to_nul, to_nil) normalise decimal
''' separators, and the "[x]" zero marker from to_nul is written by to_nil as a nil element.
''' Printing turns output\&lt;name&gt;.xml into a PDF: PrnConf writes the FOP font configuration
''' that cmdJ points to, PrnZvit and PrnZvit2020 copy a .fo template from fop\conf into fop, run
''' fonet.exe and open the result, and PrnZvitJava runs java with a caller-built command line. mBox
''' shows Dialog1 modally and returns whatever mRes holds when the dialog closes.
''' </summary>
Module Module1
    ''' <summary>
    ''' The connection object is only created here and is not opened, so code that queries Zt.mdb
    ''' has to open it first.
    ''' </summary>
    Public dbZvit As New OleDb.OleDbConnection("PROVIDER = Microsoft.Jet.OLEDB.4.0; DATA SOURCE =" & Application.StartupPath & "\Zt.mdb")
    ''' <summary>
    ''' The reference base that SelCity and Penia query. ExecuteReader fails on a closed connection,
    ''' so it must be opened before either of them is called.
    ''' </summary>
    Public dbSpr As New OleDb.OleDbConnection("PROVIDER = Microsoft.Jet.OLEDB.4.0; DATA SOURCE =" & Application.StartupPath & "\GZBase.mdb;Jet OLEDB:Database Password=<db-password>;")
    ''' <summary>
    ''' comSpr and readSpr are shared slots: SelCity assigns a new command and reader to them for
    ''' each query, so anything still holding the old values sees them replaced after a call.
    ''' </summary>
    Public comRee As New OleDb.OleDbCommand
    Public comZvit As New OleDb.OleDbCommand
    Public comSpr As New OleDb.OleDbCommand
    Public readRee As OleDb.OleDbDataReader
    Public readZvit As OleDb.OleDbDataReader
    Public readSpr As OleDb.OleDbDataReader

    Public Criter, crTIN As String
    Public GUIDzv As String
    Public FileN As String
    Public cDoc, cDocSub, cDocVer As String
    Public cDocSubD, cDocVerD As String
    Public cNAME, sNAME As String
    Public cTel, cTelP, cTelB, cEmail As String
    Public SQL As String
    Public cmd As OleDb.OleDbCommand
    Public cmdCat As OleDb.OleDbCommand
    Public rdrCat As OleDb.OleDbDataReader
    ''' <summary>
    ''' TextBox references indexed 0 to 999 by 0 to 30; the slots start empty (Nothing) until a form
    ''' stores controls in them.
    ''' </summary>
    Public Pole(999, 30) As TextBox
    Public RdataN(20) As TextBox
    Public poleChange As Boolean
    Public FieldChanged As Boolean
    Public ClrPrfl As String
    Public YR As Integer
    Public mzp As Decimal
    Public FDate As String
    Public tmpFDate As Date
    Public DReg As Date
    Public tCity As SCity
    Public TN As String
    Public mRes As Integer
    Public RData As SData
    Public RCity As SCity 'Структура даних, що містять словникові значення

    Public cDPI As String = "1606"          'ДПІ
    Public nDPI As String = ""              'ДПІ назва
    Public cSTI As Integer = 0              'Код СТІ
    Public aSTI As String = ""              'Адреса СТІ
    Public cPFU As String = ""              'Код ПФУ
    Public cBnkMFO As String = ""           'Банк МФО
    Public cBnkNAM As String = ""           'Банк назва
    Public cBnkCHT As String = ""           'Банк рах
    Public nREG As String = ""              'Область
    Public nRAJ As String = ""              'Район
    Public cREG As String = ""              'Область код
    Public cRAJ As String = ""              'Район код
    Public nOBL As String = ""
    Public cKVED As String = "47.11"        'Основний КВЕД
    Public sKVED(,) As String = New String(99, 2) {}      'sKVED(0,x)-Код, (1)-Назва КВЕД, (2)-Найменування підприємства  =cKVED
    ''' <summary>
    ''' Both dimensions run 0 to 2, so there are three slots each.
    ''' </summary>
    Public cDir(2, 2) As String             'Керівник 1-З посади, 2-ПІБ, 3-Стать (0-2)
    Public sDir(2) As String
    Public cAdr As String = "", cCity As String = "", cStreet As String = "", cBuild As String = "", cApt As String = "", cZIP As String = "", cTerrit As String = ""  'Адреса
    Public cBudj As Boolean = False
    Public cUTOG As Boolean = False
    Public cInva As Boolean = False

    ''' <summary>
    ''' Java arguments: a classpath of six jars under fop\jar joined by ';', a 256 MB heap limit,
    ''' the FOP main class with -d, and -c pointing at the userconfig.xml that PrnConf writes. The
    ''' string ends with a space so input and output arguments can be appended directly.
    ''' </summary>
    Public cmdJ As String = " -cp """ & Application.StartupPath & "\fop\jar\fop.jar;" & Application.StartupPath & "\fop\jar\xml-apis.jar;" & Application.StartupPath & "\fop\jar\xercesImpl-2.2.1.jar;" & Application.StartupPath & "\fop\jar\xalan-2.4.1.jar;" & Application.StartupPath & "\fop\jar\batik.jar;" & Application.StartupPath & "\fop\jar\avalon-framework-cvs-20020806.jar"" -Xmx256m org.apache.fop.apps.Fop -d -c  """ & Application.StartupPath & "\fop\conf\userconfig.xml"" "
    ''' <summary>
    ''' Read once when the module is initialised; num and to_num turn both ',' and '.' in their
    ''' input into this separator before converting.
    ''' </summary>
    Public SysSep = System.Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
    Public isInBase As Boolean = False
    Public Inf(3) As String
    Public frmName As String = "WelvaZa-" & Application.ProductVersion
    ''' <summary>
    ''' Scale factor that mBox applies to Dialog1's size; 1 leaves the designed size.
    ''' </summary>
    Public Siz As Decimal = 1
    Public FZvit As Boolean = True
    Public ffNames As String = "" 'ім'я файла для друку .fo

    Public ZV As Integer = 1    '1-Щоденник, 2-Підсумки
    Public MN As Integer = 4    'Місяць+1
    Public TP As Integer = 1
    Public CN As Integer = 1
    ''' <summary>
    ''' Index 0 is a placeholder and 13 is the whole year, so a month number 1 to 12 indexes its
    ''' name directly.
    ''' </summary>
    Public MonName() As String = {"місяць", "Січень", "Лютий", "Березень", "Квітень", "Травень", "Червень", "Липень", "Серпень", "Вересень", "Жовтень", "Листопад", "Грудень", "Рік"}
    ''' <summary>
    ''' Guard used by mBox: the dialog is shown only while this is False. While it is True, mBox
    ''' returns 0 without showing anything.
    ''' </summary>
    Public mBoxShow As Boolean = False

    Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As Long, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Long) As Long
    Declare Function ActivateKeyboardLayout Lib "user32" (ByVal HKL As Long, ByVal flags As Long) As Long
    Declare Function GetKeyboardLayout Lib "user32" (ByVal dwLayout As Long) As Long
    Public Declare Function GetKeyboardLayoutName Lib "user32" Alias "GetKeyboardLayoutNameA" (ByVal pwszKLID As String) As Long

    Public Sub PrnConf()

        ' Dir returns an empty string for a missing file, so Kill only runs when there is an old
        ' copy to remove.
        If Dir(Application.StartupPath & "\fop\conf\userconfig.xml") <> "" Then
            Kill(Application.StartupPath & "\fop\conf\userconfig.xml")
        End If
        If Not System.IO.Directory.Exists(Application.StartupPath & "\fop\conf\") Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\fop\conf\")
        End If
        ' Code page 1251 matches the encoding declared in the XML header written next, so
        ' non-Latin characters in the startup path inside fontBaseDir are read back correctly.
        Dim Uconf As New System.IO.StreamWriter(Application.StartupPath & "\fop\conf\userconfig.xml", False, System.Text.Encoding.GetEncoding(1251))

        Uconf.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        Uconf.WriteLine("<configuration>")
        Uconf.WriteLine("  <entry>")
        Uconf.WriteLine("    <key>fontBaseDir</key>")
        ' The font entries below give bare file names, so the .xml metrics and .ttf files are
        ' expected in this folder.
        Uconf.WriteLine("    <value>" & Application.StartupPath & "\fop\conf\fonts\</value>")
        Uconf.WriteLine("  </entry>")
        Uconf.WriteLine("	<fonts>")
        Uconf.WriteLine("		<font metrics-file=""arial.xml"" kerning=""yes"" embed-file=""arial.ttf"">")
        Uconf.WriteLine("			<font-triplet name=""Arial"" style=""normal"" weight=""normal""/>")
        Uconf.WriteLine("			<font-triplet name=""ArialMT"" style=""normal"" weight=""normal""/>")
        Uconf.WriteLine("		</font>")
        Uconf.WriteLine("		<font metrics-file=""arialbd.xml"" kerning=""yes"" embed-file=""arialbd.ttf"">")
        Uconf.WriteLine("			<font-triplet name=""Arial"" style=""normal"" weight=""bold""/>")
        Uconf.WriteLine("			<font-triplet name=""ArialMT"" style=""normal"" weight=""bold""/>")
        Uconf.WriteLine("		</font>")
        Uconf.WriteLine("		<font metrics-file=""ariali.xml"" kerning=""yes"" embed-file=""ariali.ttf"">")
        Uconf.WriteLine("			<font-triplet name=""Arial"" style=""italic"" weight=""normal""/>")
        Uconf.WriteLine("			<font-triplet name=""ArialMT"" style=""italic"" weight=""normal""/>")
        Uconf.WriteLine("		</font>")
        Uconf.WriteLine("		<font metrics-file=""arialbi.xml"" kerning=""yes"" embed-file=""arialbi.ttf"">")
        Uconf.WriteLine("			<font-triplet name=""Arial"" style=""italic"" weight=""bold""/>")
        Uconf.WriteLine("			<font-triplet name=""ArialMT"" style=""italic"" weight=""bold""/>")
        Uconf.WriteLine("		</font>")
        Uconf.WriteLine("		<font metrics-file=""times.xml"" kerning=""yes"" embed-file=""times.ttf"">")
        Uconf.WriteLine("			<font-triplet name=""TimesNewRoman"" style=""normal"" weight=""normal""/>")
        Uconf.WriteLine("			<font-triplet name=""TimesNewRomanMT"" style=""normal"" weight=""normal""/>")
        Uconf.WriteLine("		</font>")
        Uconf.WriteLine("		<font metrics-file=""timesbd.xml"" kerning=""yes"" embed-file=""timesbd.ttf"">")
        Uconf.WriteLine("			<font-triplet name=""TimesNewRoman"" style=""normal"" weight=""bold""/>")
        Uconf.WriteLine("			<font-triplet name=""TimesNewRomanMT"" style=""normal"" weight=""bold""/>")
        Uconf.WriteLine("		</font>")
        Uconf.WriteLine("		<font metrics-file=""timesi.xml"" kerning=""yes"" embed-file=""timesi.ttf"">")
        Uconf.WriteLine("			<font-triplet name=""TimesNewRoman"" style=""italic"" weight=""normal""/>")
        Uconf.WriteLine("			<font-triplet name=""TimesNewRomanMT"" style=""italic"" weight=""normal""/>")
        Uconf.WriteLine("		</font>")
        Uconf.WriteLine("		<font metrics-file=""timesbi.xml"" kerning=""yes"" embed-file=""timesbi.ttf"">")
        Uconf.WriteLine("			<font-triplet name=""TimesNewRoman"" style=""italic"" weight=""bold""/>")
        Uconf.WriteLine("			<font-triplet name=""TimesNewRomanMT"" style=""italic"" weight=""bold""/>")
        Uconf.WriteLine("		</font>")
        Uconf.WriteLine("	</fonts>")
        Uconf.WriteLine("</configuration>")

        ' Closing flushes the buffered text; until then the file on disk may be incomplete.
        Uconf.Close()

    End Sub

    ''' <summary>
    ''' Shows a modal message with 1 to 4 buttons (bt0..bt3) and returns mRes, which is reset to 0
    ''' here and must be set by Dialog1's buttons before it closes. mKOL is the button count, mDEF
    ''' the index of the Enter button, m0..m3 the captions. For one button, bt0 takes the right
    ''' half; for two, bt1 takes the middle third and bt0 the right third. Example with width 450
    ''' and two buttons: bt1.Left 150 and bt0.Left 300, both 135 wide. Three or four buttons keep
    ''' their designed positions.
    ''' </summary>
    Public Function mBox(ByVal mTXT As String, ByVal mKOL As Integer, ByVal mDEF As Integer, Optional ByVal m0 As String = "Відміна", Optional ByVal m1 As String = "ОК", Optional ByVal m2 As String = "", Optional ByVal m3 As String = "", Optional ByVal mTYP As mBoxTyp = mBoxTyp.Info, Optional ByVal h As Integer = 160) As Integer
        mRes = 0
        Dim mBt(3) As String
        mBt(0) = m0
        mBt(1) = m1
        mBt(2) = m2
        mBt(3) = m3
        If (mKOL = 1) Then
            Dialog1.bt0.Left = Dialog1.Width / 2
            Dialog1.bt0.Width = (Dialog1.Width / 2 - 15)
        End If
        If (mKOL = 2) Then
            Dialog1.bt1.Left = Dialog1.Width / 3
            Dialog1.bt0.Left = Dialog1.Width / 3 * 2
            Dialog1.bt1.Width = (Dialog1.Width / 3 - 15)
            Dialog1.bt0.Width = (Dialog1.Width / 3 - 15)
        End If
        ' The text is wrapped as RTF with code page 1251: backslashes are escaped and CRLF becomes
        ' \par. Then " \\b " and " \\b0 " are turned back into bold controls, so a caller can
        ' write "Sum \b 5 \b0 UAH" with spaces around the markers to get a bold 5.
        Dialog1.RTextBox1.Rtf = "{\rtf1\ansicpg1251 " & mTXT.Replace("\", "\\").Replace(Chr(13) & Chr(10), " \par ").Replace(" \\b ", " \b ").Replace(" \\b0 ", " \b0 ") & "}"
        ' Buttons whose index is below mKOL get their caption and are shown, and the rest are
        ' hidden; for example, mKOL = 2 shows bt0 and bt1.
        For i As Integer = 0 To 3
            If i < mKOL Then
                Dialog1.Controls("bt" & i).Text = mBt(i)
                Dialog1.Controls("bt" & i).Visible = True
            Else
                Dialog1.Controls("bt" & i).Visible = False
            End If
        Next
        Select Case mTYP
            Case mBoxTyp.Quest
                Dialog1.PictureBox1.Image = My.Resources.fzd1
            Case mBoxTyp.Alarm
                Dialog1.PictureBox1.Image = My.Resources.fzd2
            Case Else
                Dialog1.PictureBox1.Image = My.Resources.fzd0
        End Select
        ' The default button is looked up by name, so mDEF should name one of the visible buttons.
        Dialog1.AcceptButton = Dialog1.Controls("bt" & mDEF)
        ' Height is set from h each call, while width is multiplied from Dialog1's current width.
        Dialog1.Height = h * Siz
        With Dialog1
            .Width = .Width * Siz
        End With
        ' The guard is set before ShowDialog, which blocks until the dialog closes, so mRes is
        ' read only after the user's choice.
        If mBoxShow = False Then
            mBoxShow = True
            Dialog1.ShowDialog()
        End If
        Return mRes
    End Function

    ''' <summary>
    ''' Chooses the icon mBox shows: Quest and Alarm have their own images, and every other value
    ''' uses the Info image.
    ''' </summary>
    Public Enum mBoxTyp
        Info
        Quest
        Alarm
    End Enum
    ''' <summary>
    ''' Tells SelCity which D_KATOTTG column val is matched against; C_X3 lets SelCity pick by the
    ''' length of val.
    ''' </summary>
    Public Enum ECity
        C_X3 = 0
        C_CITY = 1
        C_TERRIT = 2
        C_KATOTTG = 3
    End Enum
    ''' <summary>
    ''' Result of SelCity. Lvl_k, Lvl_n and Lvl_s are sized 0 to 5 with slot 0 unused: slots 1 to 4
    ''' hold the hierarchy levels and slot 5 the additional level. Lvl_k holds codes, Lvl_n names
    ''' with the type word added by ReplTPoint, and Lvl_s bare names.
    ''' </summary>
    Public Structure SCity
        Public C_reg As Integer 'Код області
        Public C_raj As Integer 'Код району
        Public C_sti As Integer 'Код СТІ
        Public C_city As Integer    'Код міста
        Public Zip_code As String   'Поштовий індекс
        Public Pfix_tel As String   'Префікс телефону
        Public C_territ As String
        Public C_territ_otg As String   'Код територіальної громади
        Public C_katottg As String 'КАТОТТГ
        Public C_katottg_otg As String 'КАТОТТГ Ядра ТГ (Для визначення населеного пункту)
        Public C_katottg_dps As String 'КАТОТТГ ДПІ
        Public T_point As Integer
        Public T_Name As String
        Public N_lvl As Integer
        Public Lvl_k() As String
        Public Lvl_n() As String
        Public Lvl_s() As String
    End Structure
    ''' <summary>
    ''' Array members stay Nothing until code that fills the structure allocates them.
    ''' </summary>
    Public Structure SData
        Public HNAME As String  'назва суб'єкта
        Public HSTI() As String 'Код СТІ [ID], Адреса {ADR}
        Public C_REG As Integer 'Код Області
        Public C_RAJ As Integer 'Код Області+Району
        Public HTEL() As String 'Телефон [Код міста], +[Префікс міста]+Номер
        Public HEMAIL As String 'Пошта
        Public HKOPFG() As String   'Код форми [ID], Назва[WR_10,DOC_INF_1] 
        Public HBNK() As String 'МФО, Назва, Рахунок 
        Public HDIR(,) As String    '0-Посада-Головний бухгалтер(), 1-Прізвище П.К.-Головний бухгалтер(), 2-Код статі-()
        Public HKVED As String  'Основний КВЕД 
        Public HKVEDS(,) As String  'КВЕД id, Назва, Найменування підприємства
        ' Юридична адреса 
        Public HZIP As String        'Поштовий індекс
        Public HSTREET As String     'Вулиця
        Public HBUILD As String      'Будинок
        Public HCORP As String       'Корпус
        Public HAPT As String        'Квартира
        Public HLOC As String        'Населений пункт (C_CITY)
        Public HADR As String        'Адреса (ADDRESS)
        Public HKATOTTG As String    'КАТОТТГ
        Public HSYS As Integer        'Система оподаткування
        Public HESV() As String     'ЄСВ
    End Structure 'Структура даних, що містять Основні дані суб'єкта
    ''' <summary>
    ''' Finds the D_KATOTTG rows for val and walks up the hierarchy to fill every level name. The
    ''' matched rows are read in N_LEVEL order, so the shared fields end up from the highest-level
    ''' row and ff holds that level. The If blocks that follow are not exclusive: each parent query
    ''' sets ff to the parent's level, so a level-5 record also triggers the level-3, 2 and 1
    ''' lookups in turn, each keyed by a level code from the original record. kod is ByRef and is
    ''' rewritten, so a caller passing C_X3 gets back C_TERRIT or C_KATOTTG.
    ''' </summary>
    Public Function SelCity(ByRef kod As ECity, ByRef val As String) As SCity
        Dim T_Point As String = ""
        Dim ff As Integer = 0

        SelCity.Lvl_k = New String(5) {}
        SelCity.Lvl_n = New String(5) {}
        SelCity.Lvl_s = New String(5) {}
        Select Case kod
            Case ECity.C_X3
                ' Example: a 12-character val is looked up as a KATOTTG code, and a 10-character
                ' one as a territory code.
                If val.Length > 10 Then
                    T_Point = "C_KATOTTG"
                    kod = ECity.C_KATOTTG
                Else
                    T_Point = "C_TERRIT"
                    kod = ECity.C_TERRIT
                End If
            Case ECity.C_CITY
                T_Point = "C_CITY"
                kod = ECity.C_CITY
            Case ECity.C_TERRIT
                T_Point = "C_TERRIT"
                kod = ECity.C_TERRIT
            Case ECity.C_KATOTTG
                T_Point = "C_KATOTTG"
                kod = ECity.C_KATOTTG
        End Select

        ' T_Point only ever holds one of the fixed column names above, so the value itself still
        ' travels as a parameter.
        comSpr = New OleDb.OleDbCommand("SELECT * FROM D_KATOTTG where " & T_Point & "=? Order By N_LEVEL;", dbSpr)
        ' A KATOTTG code is passed as typed text. A city code is passed as a Double, and a
        ' territory code as text after num rounds it to 0 decimals. For example, "0123" becomes
        ' 123, then "123", so leading zeros are dropped before the match.
        comSpr.Parameters.AddWithValue("?", IIf(kod = ECity.C_KATOTTG, val, IIf(kod = ECity.C_CITY, CDbl(num(val, 0)), CStr(num(val, 0)))))
        readSpr = comSpr.ExecuteReader()
        ' Each row overwrites the common fields, while names go into the slot of that row's level,
        ' so one query can fill several levels.
        For Each rec As System.Data.Common.DbDataRecord In readSpr
            SelCity.C_city = CInt(rec.Item("C_CITY").ToString)
            SelCity.C_reg = CInt(rec.Item("C_REGION").ToString)
            SelCity.C_raj = CInt(rec.Item("C_DISTRICT").ToString)
            SelCity.C_sti = CInt(rec.Item("CODE_STI").ToString)
            SelCity.Zip_code = rec.Item("ZIP_CODE").ToString
            SelCity.Pfix_tel = rec.Item("PFIX_TEL").ToString.Replace("-", "")
            SelCity.C_territ = rec.Item("C_territ").ToString
            SelCity.C_katottg = rec.Item("C_katottg")
            SelCity.N_lvl = rec.Item("N_Level")
            ff = SelCity.N_lvl
            SelCity.Lvl_k(1) = rec.Item("LEVEL_1").ToString
            SelCity.Lvl_k(2) = rec.Item("LEVEL_2").ToString
            SelCity.Lvl_k(3) = rec.Item("LEVEL_3").ToString
            SelCity.Lvl_k(4) = rec.Item("LEVEL_4").ToString
            SelCity.Lvl_k(5) = rec.Item("LEVEL_DOD").ToString
            Select Case ff
                Case 1
                    SelCity.Lvl_n(1) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                    SelCity.Lvl_s(1) = rec.Item("Name")
                Case 2
                    SelCity.Lvl_n(2) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                    SelCity.Lvl_s(2) = rec.Item("Name")
                Case 3
                    SelCity.Lvl_n(3) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                    SelCity.Lvl_s(3) = rec.Item("Name")
                    SelCity.C_territ_otg = rec.Item("C_territ").ToString
                Case 4
                    SelCity.Lvl_n(4) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                    SelCity.Lvl_s(4) = rec.Item("Name")
                Case 5
                    SelCity.Lvl_n(5) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                    SelCity.Lvl_s(5) = rec.Item("Name")
            End Select
        Next
        readSpr.Close()
        ' For a level-5 record, the parent is the level-4 code taken from the record's LEVEL_4
        ' column.
        If ff = 5 Then
            comSpr = New OleDb.OleDbCommand("SELECT * FROM D_KATOTTG where C_KATOTTG=? Order By N_LEVEL;", dbSpr)
            comSpr.Parameters.AddWithValue("?", SelCity.Lvl_k(4))
            readSpr = comSpr.ExecuteReader()
            For Each rec As System.Data.Common.DbDataRecord In readSpr
                ff = rec.Item("N_LEVEL")
                Select Case ff
                    Case 1
                        SelCity.Lvl_n(1) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(1) = rec.Item("Name")
                    Case 2
                        SelCity.Lvl_n(2) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(2) = rec.Item("Name")
                    Case 3
                        SelCity.Lvl_n(3) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(3) = rec.Item("Name")
                        SelCity.C_territ_otg = rec.Item("C_territ").ToString
                    Case 4
                        SelCity.Lvl_n(4) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(4) = rec.Item("Name")
                End Select
            Next
            readSpr.Close()
        End If
        ' Reached either directly for a level-4 record or after the block above sets ff to 4 from
        ' the parent row.
        If ff = 4 Then
            comSpr = New OleDb.OleDbCommand("SELECT * FROM D_KATOTTG where C_KATOTTG=? Order By N_LEVEL;", dbSpr)
            comSpr.Parameters.AddWithValue("?", SelCity.Lvl_k(3))
            readSpr = comSpr.ExecuteReader()
            For Each rec As System.Data.Common.DbDataRecord In readSpr
                ff = rec.Item("N_LEVEL")
                Select Case ff
                    Case 1
                        SelCity.Lvl_n(1) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(1) = rec.Item("Name")
                    Case 2
                        SelCity.Lvl_n(2) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(2) = rec.Item("Name")
                    Case 3
                        SelCity.Lvl_n(3) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(3) = rec.Item("Name")
                        SelCity.C_territ_otg = rec.Item("C_territ").ToString
                End Select
            Next
            readSpr.Close()
        End If
        ' Only levels 1 and 2 are filled here, because level 3 is the record being climbed from.
        If ff = 3 Then
            comSpr = New OleDb.OleDbCommand("SELECT * FROM D_KATOTTG where C_KATOTTG=? Order By N_LEVEL;", dbSpr)
            comSpr.Parameters.AddWithValue("?", SelCity.Lvl_k(2))
            readSpr = comSpr.ExecuteReader()
            For Each rec As System.Data.Common.DbDataRecord In readSpr
                ff = rec.Item("N_LEVEL")
                Select Case ff
                    Case 1
                        SelCity.Lvl_n(1) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(1) = rec.Item("Name")
                    Case 2
                        SelCity.Lvl_n(2) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(2) = rec.Item("Name")
                End Select
            Next
            readSpr.Close()
        End If
        If ff = 2 Then
            comSpr = New OleDb.OleDbCommand("SELECT * FROM D_KATOTTG where C_KATOTTG=? Order By N_LEVEL;", dbSpr)
            comSpr.Parameters.AddWithValue("?", SelCity.Lvl_k(1))
            readSpr = comSpr.ExecuteReader()
            For Each rec As System.Data.Common.DbDataRecord In readSpr
                ff = rec.Item("N_LEVEL")
                Select Case ff
                    Case 1
                        SelCity.Lvl_n(1) = ReplTPoint(rec.Item("T_point"), rec.Item("Name"), rec.Item("N_Level"))
                        SelCity.Lvl_s(1) = rec.Item("Name")
                End Select
            Next
            readSpr.Close()
        End If
        ' The display name joins non-empty levels with ", ". It takes level 1, then level 2 only
        ' when there is no additional level, then levels 4 and 5, and level 3 only when both 4 and
        ' 5 are empty. Example: levels 1 to 4 as "X область", "Y район", "Z ТГ", "м. W" give "X
        ' область, Y район, м. W".
        SelCity.T_Name = ""
        If SelCity.Lvl_n(1) <> "" Then SelCity.T_Name &= IIf(SelCity.T_Name <> "", ", ", "") & SelCity.Lvl_n(1)
        If SelCity.Lvl_n(2) <> "" And SelCity.Lvl_n(5) = "" Then SelCity.T_Name &= IIf(SelCity.T_Name <> "", ", ", "") & SelCity.Lvl_n(2)  ' це, якщо ДОД не запрацював
        If SelCity.Lvl_n(4) <> "" Then SelCity.T_Name &= IIf(SelCity.T_Name <> "", ", ", "") & SelCity.Lvl_n(4)
        If SelCity.Lvl_n(5) <> "" Then SelCity.T_Name &= IIf(SelCity.T_Name <> "", ", ", "") & SelCity.Lvl_n(5)
        If SelCity.Lvl_n(4) = "" AndAlso SelCity.Lvl_n(5) = "" AndAlso SelCity.Lvl_n(3) <> "" Then SelCity.T_Name &= IIf(SelCity.T_Name <> "", ", ", "") & SelCity.Lvl_n(3)

        ' The community code comes from LEVEL_DOD for a level-5 record and from LEVEL_3 otherwise.
        ' An empty code falls back to the record's own KATOTTG.
        If SelCity.N_lvl = 5 Then
            SelCity.C_katottg_otg = SelCity.Lvl_k(5)
        Else
            SelCity.C_katottg_otg = SelCity.Lvl_k(3)
        End If
        If SelCity.C_katottg_otg = "" Then
            SelCity.C_katottg_otg = SelCity.C_katottg
        End If
        ' C_territ_otg is assigned only when a level-3 row was read; otherwise it stays Nothing
        ' and takes the record's own territory code.
        If IsNothing(SelCity.C_territ_otg) Then
            SelCity.C_territ_otg = SelCity.C_territ
        End If

        ' This default is kept only if none of the tax-office queries below returns a row.
        SelCity.C_katottg_dps = IIf(SelCity.N_lvl <> 4, SelCity.C_katottg, SelCity.C_katottg_otg)
        ' If exactly one D_KATOTTG row has this tax-office code, its KATOTTG is used. Otherwise
        ' the next query looks for rows above level 3 whose upper-cased NAME occurs inside the
        ' last ADRESS in D_RAJ_00 for that office. INSTR returns a position, and any non-zero
        ' value counts as true.
        comSpr = New OleDb.OleDbCommand("SELECT count(C_KATOTTG) as Cou FROM D_KATOTTG where CODE_STI=" & SelCity.C_sti & ";", dbSpr)
        readSpr = comSpr.ExecuteReader()
        readSpr.Read()
        If readSpr.Item("Cou") = 1 Then
            readSpr.Close()
            comSpr = New OleDb.OleDbCommand("SELECT C_KATOTTG FROM D_KATOTTG where CODE_STI=" & SelCity.C_sti & ";", dbSpr)
            readSpr = comSpr.ExecuteReader()
        Else
            readSpr.Close()
            comSpr = New OleDb.OleDbCommand("SELECT count(C_KATOTTG) as Cou FROM D_KATOTTG where N_LEVEL>3 and CODE_STI=" & SelCity.C_sti & " AND INSTR((SELECT last(ADRESS) FROM D_RAJ_00 WHERE OZNBD=" & SelCity.C_sti & "),UCASE(NAME)) ;", dbSpr)
            readSpr = comSpr.ExecuteReader()
            readSpr.Read()
            ' With matches under the same office, the one with the lowest C_CITY is read first.
            ' With none, the same address match is tried across the whole region.
            If readSpr.Item("Cou") > 0 Then
                readSpr.Close()
                comSpr = New OleDb.OleDbCommand("SELECT C_KATOTTG FROM D_KATOTTG where N_LEVEL>3 and CODE_STI=" & SelCity.C_sti & " AND INSTR((SELECT last(ADRESS) FROM D_RAJ_00 WHERE OZNBD=" & SelCity.C_sti & "),UCASE(NAME)) Order By C_CITY;", dbSpr)
                readSpr = comSpr.ExecuteReader()
            Else
                readSpr.Close()
                comSpr = New OleDb.OleDbCommand("SELECT C_KATOTTG FROM D_KATOTTG where N_LEVEL>3 and C_REGION=" & SelCity.C_reg & " AND INSTR((SELECT last(ADRESS) FROM D_RAJ_00 WHERE OZNBD=" & SelCity.C_sti & "),UCASE(NAME)) ;", dbSpr)
                readSpr = comSpr.ExecuteReader()
            End If
        End If
        ' Only the first row of whichever query ran is used.
        If readSpr.Read() Then SelCity.C_katottg_dps = readSpr.Item("C_KATOTTG").ToString
        readSpr.Close()
        comSpr.Dispose()

    End Function
    ''' <summary>
    ''' Turns a one-letter settlement type into a display name. Example: ("O", "X") gives "X
    ''' область". K and M both give "м. ", and P and B both give " район". Any other letter returns
    ''' an empty string, so SelCity leaves out that level when building T_Name.
    ''' </summary>
    Public Function ReplTPoint(ByRef inpT As String, ByRef inpN As String, ByRef inpL As Integer) As String
        Dim OutS As String = ""
        Select Case inpT
            Case "K"
                OutS = "м. " & inpN 'м. Київ 
            Case "O"
                OutS = inpN & " область"
            Case "P"
                OutS = inpN & " район"
            Case "H"
                OutS = inpN & " ТГ"
            Case "M"
                OutS = "м. " & inpN
            Case "C"
                OutS = "село " & inpN
            Case "T"
                OutS = "смт. " & inpN
            Case "X"
                OutS = "с-ще " & inpN
            Case "B"
                OutS = inpN & " район"

        End Select

        Return OutS
    End Function
    ''' <summary>
    ''' Penalty on the amount S: for each day from the day after yMdT up to today, 100 % a year of
    ''' the NBU discount rate in force on that day (D_NBU in GZBase), over 365 days, rounded to 2
    ''' decimals. 0 when S is not positive or the date is not past.
    ''' </summary>
    Public Function Penia(ByVal yMdT As Date, ByVal S As Decimal) As Decimal
        '! Пеня
        Dim dFrom As New List(Of Date), stavka As New List(Of Decimal), sumSt As Decimal = 0, r As Integer = -1
        ' With no positive amount, GZBase is not queried at all.
        If S <= 0 Then Return 0
        Dim comP As New OleDb.OleDbCommand("SELECT D_FROM, STAVKA FROM D_NBU WHERE D_FROM<=? ORDER BY D_FROM;", dbSpr)
        ' The date is passed as yyyy-MM-dd text, and the rows come back in ascending D_FROM order,
        ' which the day loop below relies on.
        comP.Parameters.AddWithValue("@D_FROM", Today.ToString("yyyy-MM-dd"))
        Dim rdP As OleDb.OleDbDataReader = comP.ExecuteReader
        While rdP.Read()
            dFrom.Add(Date.ParseExact(rdP.Item("D_FROM").ToString, "yyyy-MM-dd", Nothing))
            stavka.Add(num(rdP.Item("STAVKA").ToString, 2))
        End While
        rdP.Close()
        ' sumSt adds up the rate of each day; r follows the last change on or before that day.
        For d As Integer = 1 To (Today - yMdT.Date).Days
            ' Because dFrom is ascending, r only moves forward, so the rate list is walked once
            ' over the whole period. Days before the first change add nothing while r is still -1.
            While r + 1 < dFrom.Count AndAlso dFrom(r + 1) <= yMdT.Date.AddDays(d)
                r += 1
            End While
            If r >= 0 Then sumSt += stavka(r)
        Next
        ' Example: S = 1000, a date three days back and a rate of 25 on each day give sumSt 75,
        ' and 1000 × 75 / 100 / 365 = 2.0547…, which rounds to 2.05.
        Return Math.Round(S * sumSt / 100 / 365, 2, MidpointRounding.AwayFromZero)
    End Function
    ''' <summary>
    ''' Doubles apostrophes so the text can sit inside a single-quoted SQL literal; for example,
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Public Function Quot(ByVal t As String) As String
        Dim Out As String = Replace(t, "'", "''")
        ' A Nothing result becomes an empty string, so callers can concatenate it directly.
        Out = IIf(IsNothing(Out), "", Out)
        Return Out
    End Function
    ''' <summary>
    ''' Converts text to a Decimal rounded to dc places. Empty and non-numeric text both give 0.
    ''' Example with a comma separator: "3.14159" becomes "3,14159", is formatted as "3,14" and
    ''' converts to 3.14. "1,234.5" under a dot separator becomes "1.234.5", which is not numeric,
    ''' so it gives 0.
    ''' </summary>
    Public Function num(ByVal str As String, Optional ByVal dc As Integer = 2) As Decimal
        If str = "" Then str = 0
        If SysSep = "." Then str = Replace(str, ",", ".")
        If SysSep = "," Then str = Replace(str, ".", ",")

        If IsNumeric(str) = False Then str = 0

        ' Digit grouping is switched off so the formatted string has no thousands separators and
        ' converts back to Decimal under the current culture.
        Return FormatNumber(str, dc, TriState.UseDefault, TriState.UseDefault, TriState.False)
    End Function
    ''' <summary>
    ''' Like num, but returns the formatted text instead of a Decimal, for example "5" with dc 2
    ''' gives "5.00" or "5,00" depending on the system separator.
    ''' </summary>
    Public Function to_num(ByVal str As String, Optional ByVal dc As Integer = 2) As String

        On Error GoTo L0
        Err.Clear()
' An error in the formatting below jumps back here. The non-zero Err.Number then resets str to 0,
' so text that is not a number comes back as zero formatted with dc decimals.
L0:
        If (Err.Number <> 0) Then
            str = 0
        End If

        If (str = "") Then
            str = 0
        End If

        If SysSep = "." Then
            str = Replace(str, ",", ".")
        End If

        If SysSep = "," Then
            str = Replace(str, ".", ",")
        End If

        Return FormatNumber(str, dc, TriState.UseDefault, TriState.UseDefault, TriState.False)

    End Function
    ''' <summary>
    ''' Builds one indented XML element line: ots spaces, the tag str, and a ROWNUM attribute when
    ''' rn &gt; 0. Empty values and the "[x]" marker from to_nul become xsi:nil elements. Numeric
    ''' values have commas turned into dots, and other text is trimmed. Example: ("R01G3", "12,5",
    ''' 2) gives two spaces and &lt;R01G3 ROWNUM="2"&gt;12.5&lt;/R01G3&gt;.
    ''' </summary>
    Public Function to_nil(ByRef str As String, ByRef zn As String, Optional ByRef rn As Integer = 0, Optional ByRef ots As Integer = 2) As String
        Dim spRn As String = ""
        If rn > 0 Then spRn = " ROWNUM=""" & rn & """"
        If zn = "" Or zn = "[x]" Then
            Return Space(ots) & "<" & str & spRn & " xsi:nil=""true""></" & str & ">" '<zvl_fed xsi:nil="true"></zvl_fed>
        Else
            If IsNumeric(zn) Then
                Return Space(ots) & "<" & str & spRn & ">" & Replace(zn, ",", ".") & "</" & str & ">" '<zvl_fed>5</zvl_fed>
            Else
                Return Space(ots) & "<" & str & spRn & ">" & Trim(zn) & "</" & str & ">" '<zvl_fed>5</zvl_fed>

            End If
        End If
    End Function
    ''' <summary>
    ''' Formats a number with dc decimals and a dot separator, for example 7 with dc 2 gives "7.00".
    ''' When noPrn is False, a zero result such as "0.00" (or "0" with dc 0) becomes "[x]", which
    ''' to_nil writes as a nil element. Empty input counts as 0, while other non-numeric text makes
    ''' CDec throw.
    ''' </summary>
    Public Function to_nul(ByVal zn As String, Optional ByRef dc As Integer = 2, Optional ByRef noPrn As Boolean = True) As String
        If zn = "" Then zn = 0
        Dim nulo As String = Replace(FormatNumber(CDec(zn), dc, TriState.UseDefault, TriState.UseDefault, TriState.False), ",", ".")
        If nulo = "0" & IIf(dc > 0, ".", "") & StrDup(dc, "0") And noPrn = False Then nulo = "[x]"
        Return nulo
    End Function
    ''' <summary>
    ''' Checks a 10-digit number: digits 1 to 9 are weighted -1, 5, 7, 9, 4, 6, 10, 5, 7 and summed.
    ''' The sum's remainder mod 11 (10 counts as 0) must equal digit 10. Example: "1234567899" sums
    ''' to 295, 295 − 26 × 11 = 9, matching the last digit, so it returns True. Non-digit characters
    ''' or fewer than nine characters make the multiplication throw, which returns False.
    ''' </summary>
    Public Function CheckINN(ByVal INN As String) As Boolean 'ИПН

        Try
            Dim S As Integer = (Mid(INN, 1, 1) * -1 + Mid(INN, 2, 1) * 5 + Mid(INN, 3, 1) * 7 + Mid(INN, 4, 1) * 9 + Mid(INN, 5, 1) * 4 + Mid(INN, 6, 1) * 6 + Mid(INN, 7, 1) * 10 + Mid(INN, 8, 1) * 5 + Mid(INN, 9, 1) * 7)
            ' Int rounds down, so a negative sum still gives a remainder 0 to 10; for example, −9
            ' gives −9 + 11 = 2.
            Dim C As Integer = (S - Int(S / 11) * 11)
            If C = 10 Then C = 0
            If num(Mid(INN, 10, 1), 2) = C Then
                CheckINN = True
            Else
                CheckINN = False
            End If
        Catch ex As Exception
            CheckINN = False
        End Try
    End Function
    ''' <summary>
    ''' Replaces three characters with Ukrainian letters. Ї is turned into Є before ° is turned into
    ''' Ї, so the Ї letters produced by the last step are not changed again.
    ''' </summary>
    Public Function DOS_WIN(ByVal DosStr As String) As String
        DOS_WIN = Replace(DosStr, "Ў", "І")
        DOS_WIN = Replace(DOS_WIN, "Ї", "Є")
        DOS_WIN = Replace(DOS_WIN, "°", "Ї")
    End Function
    ''' <summary>
    ''' Prints through fonet.exe with fixed paths: output\FileN.xml plus fop\fo.fo produces
    ''' output\FileN.pdf, which is opened with its associated program. Afterwards the XML and the
    ''' working copy of the template are deleted, and each failure is reported with the diagnostic
    ''' lines collected in getMsg.
    ''' </summary>
    Public Sub PrnZvit2020(ByVal cmdL As String, ByVal FileN As String, ByVal fo As String)

        Dim l2 As Integer, dr As String = Application.StartupPath & "\output"
        Dim cmdF As String = " -xml """ & dr & "\" & FileN & ".xml"" -fo """ & Application.StartupPath & "\fop\" & fo & ".fo"" -pdf """ & dr & "\" & FileN & ".pdf"""
        Dim cmdW As String
        Try
            ' File.Copy refuses to overwrite, so the old working copy is removed first; deleting a
            ' missing file does not throw. If the copy fails, the message is shown and the run
            ' continues, ending in the missing-template message.
            System.IO.File.Delete(Application.StartupPath & "\fop\" & fo & ".fo")
            System.IO.File.Copy(Application.StartupPath & "\fop\conf\" & fo & ".fo", Application.StartupPath & "\fop\" & fo & ".fo")
        Catch ex As Exception
            MsgBox("Помилка шаблону." & vbCrLf & "Проблема з правами доступу до файла." & vbCrLf & ex.Message)
        End Try
        cmdW = Application.StartupPath & "\fop\fonet.exe"
        Try
            ' The call waits for fonet to finish, so the checks below see its final output.
            l2 = Shell("""" & cmdW & """" & cmdF, AppWinStyle.MinimizedNoFocus, True)
        Catch ex As Exception
            MsgBox("Помилка fonet" & vbCrLf & ex.Message & vbCrLf & cmdW & cmdF)
        End Try

        Dim getMsg As String = l2.ToString & vbCrLf
        getMsg &= IO.File.Exists(cmdW) & " Fonet.exe" & vbCrLf
        getMsg &= IO.File.Exists(Application.StartupPath & "\fop\fonet.fzz") & " Fonet.fzz" & vbCrLf
        getMsg &= IO.File.Exists(Application.StartupPath & "\fop\" & fo & ".fo") & " " & fo & ".fo" & vbCrLf
        getMsg &= IO.File.Exists(dr & "\" & FileN & ".xml") & " " & dr & "\" & FileN & ".xml" & vbCrLf
        Try
            ' The XML deleted is the input passed to fonet, output\FileN.xml, with or without an
            ' underscore in FileN.
            System.IO.File.Delete(dr & "\" & FileN & ".xml")
            ' The working template is removed only when it exists; its absence is reported as a
            ' missing template, without trying to open a PDF.
            If System.IO.File.Exists(Application.StartupPath & "\fop\" & fo & ".fo") Then
                System.IO.File.Delete(Application.StartupPath & "\fop\" & fo & ".fo")
                If System.IO.File.Exists(dr & "\" & FileN & ".pdf") Then
                    System.Diagnostics.Process.Start(dr & "\" & FileN & ".pdf")
                Else
                    MsgBox("Файл pdf (" & fo & ") для друку не сформовано. Помилка .xml, .fo або Fonet" & vbCrLf & "Помилка " & Err.Number & ": " & Err.Description & vbCrLf & getMsg)
                End If
            Else
                MsgBox("Файл pdf (" & fo & ") для друку не сформовано. Відсутній файл шаблону .fo" & vbCrLf & getMsg)
            End If
        Catch ex As Exception
            MsgBox("Помилка формування файлу для друку. " & vbCrLf & "Помилка " & Err.Number & ": " & Err.Description & vbCrLf & getMsg)
        End Try
    End Sub
    ''' <summary>
    ''' Prints like PrnZvit2020 but with a fallback and retries. i is declared above the NoPdf label
    ''' so the count survives each jump back. A PDF of zero bytes is deleted and the whole pass
    ''' repeats; the fourth empty result gives up with a message, so there are at most four passes.
    ''' The XML is kept while retrying and deleted in every final branch.
    ''' </summary>
    Public Sub PrnZvit(ByVal FileN As String, ByVal fo As String)
        Dim i As Byte = 0, stts As String = ""
NoPdf:
        Dim dr As String = Application.StartupPath & "\output"
        Dim cmdF As String = " -xml """ & dr & "\" & FileN & ".xml"" -fo """ & Application.StartupPath & "\fop\" & fo & ".fo"" -pdf """ & dr & "\" & FileN & ".pdf"""
        ' A FileN containing "_" reads its XML from the seven characters after the first
        ' underscore, while the PDF keeps the full name. Example: "ab_1234567x" reads
        ' output\1234567.xml and writes output\ab_1234567x.pdf.
        If InStr(FileN, "_") > 0 Then
            cmdF = " -xml """ & dr & "\" & Mid(FileN, InStr(FileN, "_") + 1, 7) & ".xml"" -fo """ & Application.StartupPath & "\fop\" & fo & ".fo"" -pdf """ & dr & "\" & FileN & ".pdf"""
        End If
        Dim cmdW As String
        Dim l2 As Integer
        Try
            System.IO.File.Delete(Application.StartupPath & "\fop\" & fo & ".fo")
            System.IO.File.Copy(Application.StartupPath & "\fop\conf\" & fo & ".fo", Application.StartupPath & "\fop\" & fo & ".fo")
        Catch ex As Exception
            MsgBox("Шаблон " & fo & ".fo не знайдено")
        End Try
        cmdW = Application.StartupPath & "\fop\Fonet.exe"
        ' A missing fonet.exe is only reported; the run continues, and the failure shows up in the
        ' checks below.
        If Not System.IO.File.Exists(Application.StartupPath & "\fop\fonet.exe") Then
            MsgBox("Fonet.exe " & fo & ".fo не знайдено")
        End If

        Try
            l2 = Shell("""" & cmdW & """" & cmdF, AppWinStyle.MinimizedNoFocus, True)
        Catch ex As Exception
            MsgBox("Помилка fonet" & vbCrLf & ex.Message & vbCrLf & cmdW & cmdF)
        End Try
        ' With no PDF after the first run, the template is copied again and fonet is started a
        ' second time with its console output captured, so the text can be shown in the error
        ' message.
        If System.IO.File.Exists(dr & "\" & FileN & ".pdf") = False Then
            Try
                System.IO.File.Delete(Application.StartupPath & "\fop\" & fo & ".fo")
                System.IO.File.Copy(Application.StartupPath & "\fop\conf\" & fo & ".fo", Application.StartupPath & "\fop\" & fo & ".fo")
            Catch ex As Exception
                MsgBox("Шаблон " & fo & ".fo не знайдено")
            End Try
            Try
                Dim myProcess As New Process()
                myProcess.StartInfo.UseShellExecute = False
                myProcess.StartInfo.FileName = cmdW
                myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
                myProcess.StartInfo.Arguments = cmdF
                myProcess.StartInfo.RedirectStandardOutput = True
                ' Console output is decoded as code page 866.
                myProcess.StartInfo.StandardOutputEncoding = System.Text.Encoding.GetEncoding(866)
                myProcess.Start()
                l2 = myProcess.Id
                Dim strRd As System.IO.StreamReader = myProcess.StandardOutput()

                ' Reading all output before waiting keeps fonet from blocking on a full output
                ' pipe. The wait is capped at 600000 ms, ten minutes. Any exception in this
                ' fallback is swallowed, and the checks below decide the outcome.
                Dim strTmp As String = strRd.ReadToEnd()

                stts = strTmp
                myProcess.WaitForExit(600000)

            Catch ex As Exception
            End Try

        End If
        ' Diagnostic text for the messages: the process number, whether fonet.exe and fonet.dll
        ' exist with their timestamps and sizes, whether the template and XML exist, and the
        ' captured fonet output.
        Dim getMsg As String = "Процесс: " & l2.ToString & " " & cmdW & vbCrLf
        Dim fs As System.IO.FileInfo = New System.IO.FileInfo(cmdW)
        getMsg &= IO.File.Exists(cmdW) & " Fonet.exe " & fs.LastWriteTime & " "
        If fs.Exists Then getMsg &= fs.Length
        getMsg &= vbCrLf
        fs = New System.IO.FileInfo(Application.StartupPath & "\fop\fonet.dll")
        getMsg &= IO.File.Exists(Application.StartupPath & "\fop\fonet.dll") & " Fonet.dll " & fs.LastWriteTime & " "
        If fs.Exists Then getMsg &= fs.Length
        getMsg &= vbCrLf
        getMsg &= IO.File.Exists(Application.StartupPath & "\fop\" & fo & ".fo") & " " & fo & ".fo" & vbCrLf
        getMsg &= IO.File.Exists(dr & "\" & FileN & ".xml") & " " & dr & "\" & FileN & ".xml" & vbCrLf
        getMsg &= vbCrLf & stts
        Try
            ' The working template is deleted on every path that reaches here, so the next call
            ' always copies a fresh one from fop\conf.
            If System.IO.File.Exists(Application.StartupPath & "\fop\" & fo & ".fo") Then
                System.IO.File.Delete(Application.StartupPath & "\fop\" & fo & ".fo")
                If System.IO.File.Exists(dr & "\" & FileN & ".pdf") Then
                    ' A PDF file can exist with zero bytes; only a non-empty one counts as
                    ' success.
                    If My.Computer.FileSystem.GetFileInfo(dr & "\" & FileN & ".pdf").Length > 0 Then
                        If InStr(FileN, "_") > 0 Then
                            System.IO.File.Delete(dr & "\" & Mid(FileN, InStr(FileN, "_") + 1, 7) & ".xml")
                        Else
                            System.IO.File.Delete(dr & "\" & FileN & ".xml")
                        End If
                        System.Diagnostics.Process.Start(dr & "\" & FileN & ".pdf")
                    Else
                        System.IO.File.Delete(dr & "\" & FileN & ".pdf")
                        i += 1
                        If i > 3 Then
                            If InStr(FileN, "_") > 0 Then
                                System.IO.File.Delete(dr & "\" & Mid(FileN, InStr(FileN, "_") + 1, 7) & ".xml")
                            Else
                                System.IO.File.Delete(dr & "\" & FileN & ".xml")
                            End If
                            MsgBox("Файл pdf (" & fo & ") для друку не сформовано. Невідома помилка." & vbCrLf & "Помилка " & Err.Number & ": " & Err.Description & vbCrLf & getMsg)
                        Else
                            ' The XML is left in place here because the next pass needs it as
                            ' input again.
                            GoTo NoPdf
                        End If
                    End If
                Else
                    If InStr(FileN, "_") > 0 Then
                        System.IO.File.Delete(dr & "\" & Mid(FileN, InStr(FileN, "_") + 1, 7) & ".xml")
                    Else
                        System.IO.File.Delete(dr & "\" & FileN & ".xml")
                    End If
                    MsgBox("Файл pdf (" & fo & ") для друку не сформовано. Помилка .xml, .fo або Fonet" & vbCrLf & "Помилка " & Err.Number & ": " & Err.Description & vbCrLf & getMsg)
                End If
            Else
                If InStr(FileN, "_") > 0 Then
                    System.IO.File.Delete(dr & "\" & Mid(FileN, InStr(FileN, "_") + 1, 7) & ".xml")
                Else
                    System.IO.File.Delete(dr & "\" & FileN & ".xml")
                End If
                MsgBox("Файл pdf (" & fo & ") для друку не сформовано. Відсутній файл шаблону .fo" & vbCrLf & getMsg)
            End If
        Catch ex As Exception
            MsgBox("Помилка формування файлу для друку. " & vbCrLf & "Помилка " & Err.Number & ": " & Err.Description & vbCrLf & getMsg)
        End Try
    End Sub
    ''' <summary>
    ''' Runs java with the command line cmdL and opens output\FileN.pdf if it appears. Unlike the
    ''' fonet routines, it neither copies nor deletes the template, and the .fo check only chooses
    ''' which error text is shown.
    ''' </summary>
    Public Sub PrnZvitJava(ByVal cmdL As String, ByVal FileN As String, ByVal fo As String)
        Dim dr As String = Application.StartupPath & "\output"
        ' From here on a failing statement is skipped rather than stopping the routine, including
        ' errors from folder listings during the search for java.
        On Error Resume Next
        Dim myProcess As New Process()
        Err.Clear()
        myProcess.StartInfo.UseShellExecute = True
        myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal

        'Шукаєм Java
        Dim JavaFolder As String = "", sStartLocation As String

        sStartLocation = Environment.GetEnvironmentVariable("SystemDrive") & "/"

        ' Looks in top-level folders on the system drive whose names start with "Prog", then in
        ' their subfolders starting with "Java", and searches those recursively for java.exe. The
        ' first hit ends all three loops.
        For Each progFolder As String In My.Computer.FileSystem.GetDirectories(sStartLocation, _
                                      Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "Prog*")
            Dim aa As String
            For Each aa In My.Computer.FileSystem.GetDirectories(progFolder, FileIO.SearchOption.SearchTopLevelOnly, "Java*")
                For Each File In My.Computer.FileSystem.GetFiles(aa, FileIO.SearchOption.SearchAllSubDirectories, "java.exe")
                    If File <> "" Then
                        JavaFolder = File
                        Exit For
                    End If
                Next
                If JavaFolder <> "" Then Exit For
            Next
            If JavaFolder <> "" Then Exit For
        Next
        ' The copy bundled under fop\lib is used only when no installed java.exe was found.
        If JavaFolder = "" Then
            If System.IO.File.Exists(Application.StartupPath & "\fop\lib\java.exe") Then
                JavaFolder = Application.StartupPath & "\fop\lib\java.exe"
            Else
                MsgBox("Ваша система видалила файл " & Application.StartupPath & "\fop\lib\java.exe, який відповідає за формування pdf-файлів для друку." & vbCrLf & vbCrLf & "Ви можете спробувати відключити антивірус або додати вказаний файл у виключення, після чого встановити останнє оновлення повторно." & vbCrLf & vbCrLf & "Також можна спробувати встановити системну Java з сайту https://www.java.com/ru/download/manual.jsp")
                ' Every XML file in output is removed before leaving, so the caller has to
                ' regenerate them before printing again.
                Kill(dr & "\*.xml")
                Exit Sub
            End If
        End If
        myProcess.StartInfo.FileName = JavaFolder
        myProcess.StartInfo.Arguments = cmdL
        myProcess.Start()
        ' Waits at most 1200000 ms, twenty minutes, for java to finish before checking for the
        ' PDF.
        myProcess.WaitForExit(1200000)
        If System.IO.File.Exists(Application.StartupPath & "\fop\" & fo & ".fo") Then
            If System.IO.File.Exists(dr & "\" & FileN & ".pdf") Then
                System.Diagnostics.Process.Start(dr & "\" & FileN & ".pdf")
            Else
                MsgBox("Файл pdf (" & fo & ") для друку не сформовано. Помилка .xml", MsgBoxStyle.Critical)
            End If
        Else
            If System.IO.File.Exists(dr & "\" & FileN & ".pdf") Then
                System.Diagnostics.Process.Start(dr & "\" & FileN & ".pdf")
            Else
                MsgBox("Файл pdf (" & fo & ") для друку не сформовано. Помилка .fo", MsgBoxStyle.Critical)
            End If
        End If
    End Sub

End Module
