Partial Class F0100214
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTin = New System.Windows.Forms.Label()
        Me.Gr1 = New System.Windows.Forms.GroupBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.txt005 = New System.Windows.Forms.TextBox()
        Me.txt004 = New System.Windows.Forms.TextBox()
        Me.txt0501 = New System.Windows.Forms.TextBox()
        Me.txt0507 = New System.Windows.Forms.TextBox()
        Me.txt0506 = New System.Windows.Forms.TextBox()
        Me.txt0505 = New System.Windows.Forms.TextBox()
        Me.txt0504 = New System.Windows.Forms.TextBox()
        Me.txt0503 = New System.Windows.Forms.TextBox()
        Me.txt0502 = New System.Windows.Forms.TextBox()
        Me.s001 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.txt0401 = New System.Windows.Forms.TextBox()
        Me.txt0301 = New System.Windows.Forms.TextBox()
        Me.txt0201 = New System.Windows.Forms.TextBox()
        Me.txt0101 = New System.Windows.Forms.TextBox()
        Me.txt006 = New System.Windows.Forms.TextBox()
        Me.txt003 = New System.Windows.Forms.TextBox()
        Me.txt002 = New System.Windows.Forms.TextBox()
        Me.txt001 = New System.Windows.Forms.TextBox()
        Me.s002 = New System.Windows.Forms.TextBox()
        Me.Nm15 = New System.Windows.Forms.TextBox()
        Me.Nm16 = New System.Windows.Forms.TextBox()
        Me.Nm14 = New System.Windows.Forms.TextBox()
        Me.Nm13 = New System.Windows.Forms.TextBox()
        Me.Nm12 = New System.Windows.Forms.TextBox()
        Me.Nm11 = New System.Windows.Forms.TextBox()
        Me.txt0407 = New System.Windows.Forms.TextBox()
        Me.txt0406 = New System.Windows.Forms.TextBox()
        Me.txt0405 = New System.Windows.Forms.TextBox()
        Me.txt0404 = New System.Windows.Forms.TextBox()
        Me.txt0403 = New System.Windows.Forms.TextBox()
        Me.txt0402 = New System.Windows.Forms.TextBox()
        Me.s007 = New System.Windows.Forms.TextBox()
        Me.s006 = New System.Windows.Forms.TextBox()
        Me.s005 = New System.Windows.Forms.TextBox()
        Me.s004 = New System.Windows.Forms.TextBox()
        Me.s003 = New System.Windows.Forms.TextBox()
        Me.txt0307 = New System.Windows.Forms.TextBox()
        Me.txt0306 = New System.Windows.Forms.TextBox()
        Me.txt0305 = New System.Windows.Forms.TextBox()
        Me.txt0304 = New System.Windows.Forms.TextBox()
        Me.txt0303 = New System.Windows.Forms.TextBox()
        Me.txt0302 = New System.Windows.Forms.TextBox()
        Me.txt0207 = New System.Windows.Forms.TextBox()
        Me.txt0206 = New System.Windows.Forms.TextBox()
        Me.txt0205 = New System.Windows.Forms.TextBox()
        Me.txt0204 = New System.Windows.Forms.TextBox()
        Me.txt0203 = New System.Windows.Forms.TextBox()
        Me.txt0202 = New System.Windows.Forms.TextBox()
        Me.txt0107 = New System.Windows.Forms.TextBox()
        Me.txt0106 = New System.Windows.Forms.TextBox()
        Me.txt0105 = New System.Windows.Forms.TextBox()
        Me.txt0104 = New System.Windows.Forms.TextBox()
        Me.txt0103 = New System.Windows.Forms.TextBox()
        Me.txt0102 = New System.Windows.Forms.TextBox()
        Me.Nm17 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsLblError = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsLblMPZ = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmbTabl = New System.Windows.Forms.ComboBox()
        Me.Gr3 = New System.Windows.Forms.GroupBox()
        Me.txt1506 = New System.Windows.Forms.TextBox()
        Me.txt1505 = New System.Windows.Forms.TextBox()
        Me.txt1504 = New System.Windows.Forms.TextBox()
        Me.txt1503 = New System.Windows.Forms.TextBox()
        Me.txt1502 = New System.Windows.Forms.TextBox()
        Me.txt1501 = New System.Windows.Forms.TextBox()
        Me.txt1406 = New System.Windows.Forms.TextBox()
        Me.txt1405 = New System.Windows.Forms.TextBox()
        Me.txt1404 = New System.Windows.Forms.TextBox()
        Me.txt1403 = New System.Windows.Forms.TextBox()
        Me.txt1402 = New System.Windows.Forms.TextBox()
        Me.txt1401 = New System.Windows.Forms.TextBox()
        Me.txt1306 = New System.Windows.Forms.TextBox()
        Me.txt1305 = New System.Windows.Forms.TextBox()
        Me.txt1304 = New System.Windows.Forms.TextBox()
        Me.txt1303 = New System.Windows.Forms.TextBox()
        Me.txt1302 = New System.Windows.Forms.TextBox()
        Me.txt1301 = New System.Windows.Forms.TextBox()
        Me.txt1206 = New System.Windows.Forms.TextBox()
        Me.txt1205 = New System.Windows.Forms.TextBox()
        Me.txt1204 = New System.Windows.Forms.TextBox()
        Me.txt1203 = New System.Windows.Forms.TextBox()
        Me.txt1202 = New System.Windows.Forms.TextBox()
        Me.txt1201 = New System.Windows.Forms.TextBox()
        Me.txt1106 = New System.Windows.Forms.TextBox()
        Me.txt1105 = New System.Windows.Forms.TextBox()
        Me.txt1104 = New System.Windows.Forms.TextBox()
        Me.txt1103 = New System.Windows.Forms.TextBox()
        Me.txt1102 = New System.Windows.Forms.TextBox()
        Me.txt1101 = New System.Windows.Forms.TextBox()
        Me.txt1006 = New System.Windows.Forms.TextBox()
        Me.txt1005 = New System.Windows.Forms.TextBox()
        Me.txt1004 = New System.Windows.Forms.TextBox()
        Me.txt1003 = New System.Windows.Forms.TextBox()
        Me.txt1002 = New System.Windows.Forms.TextBox()
        Me.txt1001 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.txt0906 = New System.Windows.Forms.TextBox()
        Me.txt0905 = New System.Windows.Forms.TextBox()
        Me.txt0904 = New System.Windows.Forms.TextBox()
        Me.txt0903 = New System.Windows.Forms.TextBox()
        Me.txt0902 = New System.Windows.Forms.TextBox()
        Me.txt0901 = New System.Windows.Forms.TextBox()
        Me.txt0806 = New System.Windows.Forms.TextBox()
        Me.txt0805 = New System.Windows.Forms.TextBox()
        Me.txt0804 = New System.Windows.Forms.TextBox()
        Me.txt0803 = New System.Windows.Forms.TextBox()
        Me.txt0802 = New System.Windows.Forms.TextBox()
        Me.txt0801 = New System.Windows.Forms.TextBox()
        Me.txt0706 = New System.Windows.Forms.TextBox()
        Me.txt0705 = New System.Windows.Forms.TextBox()
        Me.txt0704 = New System.Windows.Forms.TextBox()
        Me.txt0703 = New System.Windows.Forms.TextBox()
        Me.txt0702 = New System.Windows.Forms.TextBox()
        Me.txt0701 = New System.Windows.Forms.TextBox()
        Me.txt0606 = New System.Windows.Forms.TextBox()
        Me.txt0605 = New System.Windows.Forms.TextBox()
        Me.txt0604 = New System.Windows.Forms.TextBox()
        Me.txt0603 = New System.Windows.Forms.TextBox()
        Me.txt0602 = New System.Windows.Forms.TextBox()
        Me.txt0601 = New System.Windows.Forms.TextBox()
        Me.Gr2 = New System.Windows.Forms.GroupBox()
        Me.txt2205 = New System.Windows.Forms.TextBox()
        Me.txt2204 = New System.Windows.Forms.TextBox()
        Me.txt2203 = New System.Windows.Forms.TextBox()
        Me.txt2202 = New System.Windows.Forms.TextBox()
        Me.txt2201 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.txt1705 = New System.Windows.Forms.TextBox()
        Me.txt1704 = New System.Windows.Forms.TextBox()
        Me.txt1703 = New System.Windows.Forms.TextBox()
        Me.txt1702 = New System.Windows.Forms.TextBox()
        Me.txt1701 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.txt2301 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.s016 = New System.Windows.Forms.TextBox()
        Me.s015 = New System.Windows.Forms.TextBox()
        Me.s014 = New System.Windows.Forms.TextBox()
        Me.s013 = New System.Windows.Forms.TextBox()
        Me.s012 = New System.Windows.Forms.TextBox()
        Me.s011 = New System.Windows.Forms.TextBox()
        Me.txt2303 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.txt2302 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.txt2105 = New System.Windows.Forms.TextBox()
        Me.txt2104 = New System.Windows.Forms.TextBox()
        Me.txt2103 = New System.Windows.Forms.TextBox()
        Me.txt2102 = New System.Windows.Forms.TextBox()
        Me.txt2101 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.txt2005 = New System.Windows.Forms.TextBox()
        Me.txt2004 = New System.Windows.Forms.TextBox()
        Me.txt2003 = New System.Windows.Forms.TextBox()
        Me.txt2002 = New System.Windows.Forms.TextBox()
        Me.txt2001 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.txt1905 = New System.Windows.Forms.TextBox()
        Me.txt1904 = New System.Windows.Forms.TextBox()
        Me.txt1903 = New System.Windows.Forms.TextBox()
        Me.txt1902 = New System.Windows.Forms.TextBox()
        Me.txt1901 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.txt1805 = New System.Windows.Forms.TextBox()
        Me.txt1804 = New System.Windows.Forms.TextBox()
        Me.txt1803 = New System.Windows.Forms.TextBox()
        Me.txt1802 = New System.Windows.Forms.TextBox()
        Me.txt1801 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.txt1605 = New System.Windows.Forms.TextBox()
        Me.txt1604 = New System.Windows.Forms.TextBox()
        Me.txt1603 = New System.Windows.Forms.TextBox()
        Me.txt1602 = New System.Windows.Forms.TextBox()
        Me.txt1601 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Gr0 = New System.Windows.Forms.GroupBox()
        Me.txt99911 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txt99910 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txt99912 = New System.Windows.Forms.TextBox()
        Me.tHNUMU = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txt99908 = New System.Windows.Forms.TextBox()
        Me.txt99909 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txt99907 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txt99905 = New System.Windows.Forms.TextBox()
        Me.txt99906 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt99902 = New System.Windows.Forms.TextBox()
        Me.txt99903 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt99901 = New System.Windows.Forms.TextBox()
        Me.txt99904 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sVZ = New System.Windows.Forms.TextBox()
        Me.sPDFO = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelSPR = New System.Windows.Forms.Panel()
        Me.lstSPR = New System.Windows.Forms.ListBox()
        Me.lblSPR = New System.Windows.Forms.Label()
        Me.Gr4 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.txt2413 = New System.Windows.Forms.TextBox()
        Me.txt2412 = New System.Windows.Forms.TextBox()
        Me.txt2411 = New System.Windows.Forms.TextBox()
        Me.txt2410 = New System.Windows.Forms.TextBox()
        Me.txt2409 = New System.Windows.Forms.TextBox()
        Me.txt2408 = New System.Windows.Forms.TextBox()
        Me.txt2407 = New System.Windows.Forms.TextBox()
        Me.txt2406 = New System.Windows.Forms.TextBox()
        Me.txt2405 = New System.Windows.Forms.TextBox()
        Me.txt2404 = New System.Windows.Forms.TextBox()
        Me.txt2403 = New System.Windows.Forms.TextBox()
        Me.txt2402 = New System.Windows.Forms.TextBox()
        Me.txt2401 = New System.Windows.Forms.TextBox()
        Me.Gr5 = New System.Windows.Forms.GroupBox()
        Me.txt3001 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cmbLikv = New System.Windows.Forms.ComboBox()
        Me.txt3006 = New System.Windows.Forms.TextBox()
        Me.txt3005 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt3004 = New System.Windows.Forms.TextBox()
        Me.txt3003 = New System.Windows.Forms.TextBox()
        Me.txt3008 = New System.Windows.Forms.TextBox()
        Me.txt3007 = New System.Windows.Forms.TextBox()
        Me.txt3002 = New System.Windows.Forms.TextBox()
        Me.txt3010 = New System.Windows.Forms.TextBox()
        Me.txt3009 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ch04 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ch03 = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ch02 = New System.Windows.Forms.CheckBox()
        Me.txt2913 = New System.Windows.Forms.TextBox()
        Me.txt2912 = New System.Windows.Forms.TextBox()
        Me.txt2911 = New System.Windows.Forms.TextBox()
        Me.txt2910 = New System.Windows.Forms.TextBox()
        Me.txt2909 = New System.Windows.Forms.TextBox()
        Me.txt2908 = New System.Windows.Forms.TextBox()
        Me.txt2907 = New System.Windows.Forms.TextBox()
        Me.txt2906 = New System.Windows.Forms.TextBox()
        Me.txt2905 = New System.Windows.Forms.TextBox()
        Me.txt2904 = New System.Windows.Forms.TextBox()
        Me.txt2903 = New System.Windows.Forms.TextBox()
        Me.txt2902 = New System.Windows.Forms.TextBox()
        Me.txt2901 = New System.Windows.Forms.TextBox()
        Me.tx2813 = New System.Windows.Forms.TextBox()
        Me.txt2812 = New System.Windows.Forms.TextBox()
        Me.txt2811 = New System.Windows.Forms.TextBox()
        Me.txt2810 = New System.Windows.Forms.TextBox()
        Me.txt2809 = New System.Windows.Forms.TextBox()
        Me.txt2808 = New System.Windows.Forms.TextBox()
        Me.txt2807 = New System.Windows.Forms.TextBox()
        Me.txt2806 = New System.Windows.Forms.TextBox()
        Me.txt2805 = New System.Windows.Forms.TextBox()
        Me.txt2804 = New System.Windows.Forms.TextBox()
        Me.txt2803 = New System.Windows.Forms.TextBox()
        Me.txt2802 = New System.Windows.Forms.TextBox()
        Me.txt2801 = New System.Windows.Forms.TextBox()
        Me.txt2713 = New System.Windows.Forms.TextBox()
        Me.txt2712 = New System.Windows.Forms.TextBox()
        Me.txt2711 = New System.Windows.Forms.TextBox()
        Me.txt2710 = New System.Windows.Forms.TextBox()
        Me.txt2709 = New System.Windows.Forms.TextBox()
        Me.txt2708 = New System.Windows.Forms.TextBox()
        Me.txt2707 = New System.Windows.Forms.TextBox()
        Me.txt2706 = New System.Windows.Forms.TextBox()
        Me.txt2705 = New System.Windows.Forms.TextBox()
        Me.txt2704 = New System.Windows.Forms.TextBox()
        Me.txt2703 = New System.Windows.Forms.TextBox()
        Me.txt2702 = New System.Windows.Forms.TextBox()
        Me.txt2701 = New System.Windows.Forms.TextBox()
        Me.txt2613 = New System.Windows.Forms.TextBox()
        Me.txt2612 = New System.Windows.Forms.TextBox()
        Me.txt2611 = New System.Windows.Forms.TextBox()
        Me.txt2610 = New System.Windows.Forms.TextBox()
        Me.txt2609 = New System.Windows.Forms.TextBox()
        Me.txt2608 = New System.Windows.Forms.TextBox()
        Me.txt2607 = New System.Windows.Forms.TextBox()
        Me.txt2606 = New System.Windows.Forms.TextBox()
        Me.txt2605 = New System.Windows.Forms.TextBox()
        Me.txt2604 = New System.Windows.Forms.TextBox()
        Me.txt2603 = New System.Windows.Forms.TextBox()
        Me.txt2602 = New System.Windows.Forms.TextBox()
        Me.txt2601 = New System.Windows.Forms.TextBox()
        Me.tx2513 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt2512 = New System.Windows.Forms.TextBox()
        Me.txt2511 = New System.Windows.Forms.TextBox()
        Me.txt2510 = New System.Windows.Forms.TextBox()
        Me.txt2509 = New System.Windows.Forms.TextBox()
        Me.txt2508 = New System.Windows.Forms.TextBox()
        Me.txt2507 = New System.Windows.Forms.TextBox()
        Me.txt2506 = New System.Windows.Forms.TextBox()
        Me.txt2505 = New System.Windows.Forms.TextBox()
        Me.txt2504 = New System.Windows.Forms.TextBox()
        Me.txt2503 = New System.Windows.Forms.TextBox()
        Me.txt2502 = New System.Windows.Forms.TextBox()
        Me.txt2501 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.sESV = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.chESV = New System.Windows.Forms.CheckBox()
        Me.Gr6 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txt5003 = New System.Windows.Forms.TextBox()
        Me.txt5006 = New System.Windows.Forms.TextBox()
        Me.txt5005 = New System.Windows.Forms.TextBox()
        Me.txt5004 = New System.Windows.Forms.TextBox()
        Me.txt4201 = New System.Windows.Forms.TextBox()
        Me.txt4202 = New System.Windows.Forms.TextBox()
        Me.txt4204 = New System.Windows.Forms.TextBox()
        Me.txt4203 = New System.Windows.Forms.TextBox()
        Me.txt4301 = New System.Windows.Forms.TextBox()
        Me.txt4401 = New System.Windows.Forms.TextBox()
        Me.txt4501 = New System.Windows.Forms.TextBox()
        Me.txt4601 = New System.Windows.Forms.TextBox()
        Me.txt4701 = New System.Windows.Forms.TextBox()
        Me.txt4801 = New System.Windows.Forms.TextBox()
        Me.txt4901 = New System.Windows.Forms.TextBox()
        Me.txt5001 = New System.Windows.Forms.TextBox()
        Me.txt4302 = New System.Windows.Forms.TextBox()
        Me.txt4402 = New System.Windows.Forms.TextBox()
        Me.txt4502 = New System.Windows.Forms.TextBox()
        Me.txt4602 = New System.Windows.Forms.TextBox()
        Me.txt4702 = New System.Windows.Forms.TextBox()
        Me.txt4802 = New System.Windows.Forms.TextBox()
        Me.txt4902 = New System.Windows.Forms.TextBox()
        Me.txt5002 = New System.Windows.Forms.TextBox()
        Me.txt4304 = New System.Windows.Forms.TextBox()
        Me.txt4404 = New System.Windows.Forms.TextBox()
        Me.txt4504 = New System.Windows.Forms.TextBox()
        Me.txt4604 = New System.Windows.Forms.TextBox()
        Me.txt4704 = New System.Windows.Forms.TextBox()
        Me.txt4804 = New System.Windows.Forms.TextBox()
        Me.txt4904 = New System.Windows.Forms.TextBox()
        Me.txt4205 = New System.Windows.Forms.TextBox()
        Me.txt4305 = New System.Windows.Forms.TextBox()
        Me.txt4405 = New System.Windows.Forms.TextBox()
        Me.txt4505 = New System.Windows.Forms.TextBox()
        Me.txt4605 = New System.Windows.Forms.TextBox()
        Me.txt4705 = New System.Windows.Forms.TextBox()
        Me.txt4805 = New System.Windows.Forms.TextBox()
        Me.txt4905 = New System.Windows.Forms.TextBox()
        Me.txt4206 = New System.Windows.Forms.TextBox()
        Me.txt4306 = New System.Windows.Forms.TextBox()
        Me.txt4406 = New System.Windows.Forms.TextBox()
        Me.txt4506 = New System.Windows.Forms.TextBox()
        Me.txt4606 = New System.Windows.Forms.TextBox()
        Me.txt4706 = New System.Windows.Forms.TextBox()
        Me.txt4806 = New System.Windows.Forms.TextBox()
        Me.txt4906 = New System.Windows.Forms.TextBox()
        Me.txt4303 = New System.Windows.Forms.TextBox()
        Me.txt4403 = New System.Windows.Forms.TextBox()
        Me.txt4503 = New System.Windows.Forms.TextBox()
        Me.txt4603 = New System.Windows.Forms.TextBox()
        Me.txt4703 = New System.Windows.Forms.TextBox()
        Me.txt4803 = New System.Windows.Forms.TextBox()
        Me.txt4903 = New System.Windows.Forms.TextBox()
        Me.btAddRow = New System.Windows.Forms.Button()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Gr7 = New System.Windows.Forms.GroupBox()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt4108 = New System.Windows.Forms.TextBox()
        Me.txt4107 = New System.Windows.Forms.TextBox()
        Me.txt4106 = New System.Windows.Forms.TextBox()
        Me.txt4105 = New System.Windows.Forms.TextBox()
        Me.txt4104 = New System.Windows.Forms.TextBox()
        Me.txt4103 = New System.Windows.Forms.TextBox()
        Me.txt4102 = New System.Windows.Forms.TextBox()
        Me.txt4101 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Gr8 = New System.Windows.Forms.GroupBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox275 = New System.Windows.Forms.TextBox()
        Me.TextBox274 = New System.Windows.Forms.TextBox()
        Me.TextBox277 = New System.Windows.Forms.TextBox()
        Me.TextBox276 = New System.Windows.Forms.TextBox()
        Me.TextBox273 = New System.Windows.Forms.TextBox()
        Me.TextBox248 = New System.Windows.Forms.TextBox()
        Me.txt4009 = New System.Windows.Forms.TextBox()
        Me.txt4008 = New System.Windows.Forms.TextBox()
        Me.txt4007 = New System.Windows.Forms.TextBox()
        Me.txt4006 = New System.Windows.Forms.TextBox()
        Me.txt4005 = New System.Windows.Forms.TextBox()
        Me.txt4004 = New System.Windows.Forms.TextBox()
        Me.txt4003 = New System.Windows.Forms.TextBox()
        Me.txt4002 = New System.Windows.Forms.TextBox()
        Me.txt3909 = New System.Windows.Forms.TextBox()
        Me.txt3908 = New System.Windows.Forms.TextBox()
        Me.txt3907 = New System.Windows.Forms.TextBox()
        Me.txt3906 = New System.Windows.Forms.TextBox()
        Me.txt3905 = New System.Windows.Forms.TextBox()
        Me.txt3904 = New System.Windows.Forms.TextBox()
        Me.txt3903 = New System.Windows.Forms.TextBox()
        Me.txt3902 = New System.Windows.Forms.TextBox()
        Me.txt3809 = New System.Windows.Forms.TextBox()
        Me.txt3808 = New System.Windows.Forms.TextBox()
        Me.txt3807 = New System.Windows.Forms.TextBox()
        Me.txt3806 = New System.Windows.Forms.TextBox()
        Me.txt3805 = New System.Windows.Forms.TextBox()
        Me.txt3804 = New System.Windows.Forms.TextBox()
        Me.txt3803 = New System.Windows.Forms.TextBox()
        Me.txt3802 = New System.Windows.Forms.TextBox()
        Me.txt3709 = New System.Windows.Forms.TextBox()
        Me.txt3708 = New System.Windows.Forms.TextBox()
        Me.txt3707 = New System.Windows.Forms.TextBox()
        Me.txt3706 = New System.Windows.Forms.TextBox()
        Me.txt3705 = New System.Windows.Forms.TextBox()
        Me.txt3704 = New System.Windows.Forms.TextBox()
        Me.txt3703 = New System.Windows.Forms.TextBox()
        Me.txt3702 = New System.Windows.Forms.TextBox()
        Me.txt3609 = New System.Windows.Forms.TextBox()
        Me.txt3608 = New System.Windows.Forms.TextBox()
        Me.txt3607 = New System.Windows.Forms.TextBox()
        Me.txt3606 = New System.Windows.Forms.TextBox()
        Me.txt3605 = New System.Windows.Forms.TextBox()
        Me.txt3604 = New System.Windows.Forms.TextBox()
        Me.txt3603 = New System.Windows.Forms.TextBox()
        Me.txt3602 = New System.Windows.Forms.TextBox()
        Me.txt3509 = New System.Windows.Forms.TextBox()
        Me.txt3508 = New System.Windows.Forms.TextBox()
        Me.txt3507 = New System.Windows.Forms.TextBox()
        Me.txt3506 = New System.Windows.Forms.TextBox()
        Me.txt3505 = New System.Windows.Forms.TextBox()
        Me.txt3504 = New System.Windows.Forms.TextBox()
        Me.txt3503 = New System.Windows.Forms.TextBox()
        Me.txt3502 = New System.Windows.Forms.TextBox()
        Me.txt3409 = New System.Windows.Forms.TextBox()
        Me.txt3408 = New System.Windows.Forms.TextBox()
        Me.txt3407 = New System.Windows.Forms.TextBox()
        Me.txt3406 = New System.Windows.Forms.TextBox()
        Me.txt3405 = New System.Windows.Forms.TextBox()
        Me.txt3404 = New System.Windows.Forms.TextBox()
        Me.txt3403 = New System.Windows.Forms.TextBox()
        Me.txt3402 = New System.Windows.Forms.TextBox()
        Me.txt3309 = New System.Windows.Forms.TextBox()
        Me.txt3308 = New System.Windows.Forms.TextBox()
        Me.txt3307 = New System.Windows.Forms.TextBox()
        Me.txt3306 = New System.Windows.Forms.TextBox()
        Me.txt3305 = New System.Windows.Forms.TextBox()
        Me.txt3304 = New System.Windows.Forms.TextBox()
        Me.txt3303 = New System.Windows.Forms.TextBox()
        Me.txt3302 = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.txt4001 = New System.Windows.Forms.TextBox()
        Me.txt3901 = New System.Windows.Forms.TextBox()
        Me.txt3801 = New System.Windows.Forms.TextBox()
        Me.txt3701 = New System.Windows.Forms.TextBox()
        Me.txt3601 = New System.Windows.Forms.TextBox()
        Me.txt3501 = New System.Windows.Forms.TextBox()
        Me.txt3401 = New System.Windows.Forms.TextBox()
        Me.txt3301 = New System.Windows.Forms.TextBox()
        Me.TextBox244 = New System.Windows.Forms.TextBox()
        Me.TextBox245 = New System.Windows.Forms.TextBox()
        Me.TextBox246 = New System.Windows.Forms.TextBox()
        Me.TextBox247 = New System.Windows.Forms.TextBox()
        Me.Gr9 = New System.Windows.Forms.GroupBox()
        Me.btn9981 = New System.Windows.Forms.Button()
        Me.btn998 = New System.Windows.Forms.Button()
        Me.btn9971 = New System.Windows.Forms.Button()
        Me.btn997 = New System.Windows.Forms.Button()
        Me.btn9961 = New System.Windows.Forms.Button()
        Me.btn996 = New System.Windows.Forms.Button()
        Me.btn9951 = New System.Windows.Forms.Button()
        Me.btn995 = New System.Windows.Forms.Button()
        Me.btn9941 = New System.Windows.Forms.Button()
        Me.btn994 = New System.Windows.Forms.Button()
        Me.btn9931 = New System.Windows.Forms.Button()
        Me.btn993 = New System.Windows.Forms.Button()
        Me.btn9921 = New System.Windows.Forms.Button()
        Me.btn992 = New System.Windows.Forms.Button()
        Me.btn9911 = New System.Windows.Forms.Button()
        Me.btn991 = New System.Windows.Forms.Button()
        Me.btn9901 = New System.Windows.Forms.Button()
        Me.btn990 = New System.Windows.Forms.Button()
        Me.btn9891 = New System.Windows.Forms.Button()
        Me.btn989 = New System.Windows.Forms.Button()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.txt99804 = New System.Windows.Forms.TextBox()
        Me.txt99803 = New System.Windows.Forms.TextBox()
        Me.txt99802 = New System.Windows.Forms.TextBox()
        Me.txt99801 = New System.Windows.Forms.TextBox()
        Me.txt99704 = New System.Windows.Forms.TextBox()
        Me.txt99703 = New System.Windows.Forms.TextBox()
        Me.txt99702 = New System.Windows.Forms.TextBox()
        Me.txt99701 = New System.Windows.Forms.TextBox()
        Me.txt99604 = New System.Windows.Forms.TextBox()
        Me.txt99603 = New System.Windows.Forms.TextBox()
        Me.txt99602 = New System.Windows.Forms.TextBox()
        Me.txt99601 = New System.Windows.Forms.TextBox()
        Me.txt99504 = New System.Windows.Forms.TextBox()
        Me.txt99503 = New System.Windows.Forms.TextBox()
        Me.txt99502 = New System.Windows.Forms.TextBox()
        Me.txt99501 = New System.Windows.Forms.TextBox()
        Me.txt99404 = New System.Windows.Forms.TextBox()
        Me.txt99403 = New System.Windows.Forms.TextBox()
        Me.txt99402 = New System.Windows.Forms.TextBox()
        Me.txt99401 = New System.Windows.Forms.TextBox()
        Me.txt99304 = New System.Windows.Forms.TextBox()
        Me.txt99303 = New System.Windows.Forms.TextBox()
        Me.txt99302 = New System.Windows.Forms.TextBox()
        Me.txt99301 = New System.Windows.Forms.TextBox()
        Me.txt99204 = New System.Windows.Forms.TextBox()
        Me.txt99203 = New System.Windows.Forms.TextBox()
        Me.txt99202 = New System.Windows.Forms.TextBox()
        Me.txt99201 = New System.Windows.Forms.TextBox()
        Me.txt99104 = New System.Windows.Forms.TextBox()
        Me.txt99103 = New System.Windows.Forms.TextBox()
        Me.txt99102 = New System.Windows.Forms.TextBox()
        Me.txt99101 = New System.Windows.Forms.TextBox()
        Me.txt99004 = New System.Windows.Forms.TextBox()
        Me.txt99003 = New System.Windows.Forms.TextBox()
        Me.txt99002 = New System.Windows.Forms.TextBox()
        Me.txt99001 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.txt98904 = New System.Windows.Forms.TextBox()
        Me.txt98903 = New System.Windows.Forms.TextBox()
        Me.txt98902 = New System.Windows.Forms.TextBox()
        Me.txt98901 = New System.Windows.Forms.TextBox()
        Me.OFD1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.tMPZ = New System.Windows.Forms.TextBox()
        Me.Gr1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Gr3.SuspendLayout()
        Me.Gr2.SuspendLayout()
        Me.Gr0.SuspendLayout()
        Me.PanelSPR.SuspendLayout()
        Me.Gr4.SuspendLayout()
        Me.Gr5.SuspendLayout()
        Me.Gr6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Gr7.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gr8.SuspendLayout()
        Me.Gr9.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTin
        '
        Me.lblTin.AutoSize = True
        Me.lblTin.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTin.Location = New System.Drawing.Point(12, 3)
        Me.lblTin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTin.Name = "lblTin"
        Me.lblTin.Size = New System.Drawing.Size(109, 19)
        Me.lblTin.TabIndex = 2
        Me.lblTin.Text = "TIN - NAME"
        '
        'Gr1
        '
        Me.Gr1.Controls.Add(Me.TextBox38)
        Me.Gr1.Controls.Add(Me.TextBox41)
        Me.Gr1.Controls.Add(Me.txt005)
        Me.Gr1.Controls.Add(Me.txt004)
        Me.Gr1.Controls.Add(Me.txt0501)
        Me.Gr1.Controls.Add(Me.txt0507)
        Me.Gr1.Controls.Add(Me.txt0506)
        Me.Gr1.Controls.Add(Me.txt0505)
        Me.Gr1.Controls.Add(Me.txt0504)
        Me.Gr1.Controls.Add(Me.txt0503)
        Me.Gr1.Controls.Add(Me.txt0502)
        Me.Gr1.Controls.Add(Me.s001)
        Me.Gr1.Controls.Add(Me.TextBox24)
        Me.Gr1.Controls.Add(Me.txt0401)
        Me.Gr1.Controls.Add(Me.txt0301)
        Me.Gr1.Controls.Add(Me.txt0201)
        Me.Gr1.Controls.Add(Me.txt0101)
        Me.Gr1.Controls.Add(Me.txt006)
        Me.Gr1.Controls.Add(Me.txt003)
        Me.Gr1.Controls.Add(Me.txt002)
        Me.Gr1.Controls.Add(Me.txt001)
        Me.Gr1.Controls.Add(Me.s002)
        Me.Gr1.Controls.Add(Me.Nm15)
        Me.Gr1.Controls.Add(Me.Nm16)
        Me.Gr1.Controls.Add(Me.Nm14)
        Me.Gr1.Controls.Add(Me.Nm13)
        Me.Gr1.Controls.Add(Me.Nm12)
        Me.Gr1.Controls.Add(Me.Nm11)
        Me.Gr1.Controls.Add(Me.txt0407)
        Me.Gr1.Controls.Add(Me.txt0406)
        Me.Gr1.Controls.Add(Me.txt0405)
        Me.Gr1.Controls.Add(Me.txt0404)
        Me.Gr1.Controls.Add(Me.txt0403)
        Me.Gr1.Controls.Add(Me.txt0402)
        Me.Gr1.Controls.Add(Me.s007)
        Me.Gr1.Controls.Add(Me.s006)
        Me.Gr1.Controls.Add(Me.s005)
        Me.Gr1.Controls.Add(Me.s004)
        Me.Gr1.Controls.Add(Me.s003)
        Me.Gr1.Controls.Add(Me.txt0307)
        Me.Gr1.Controls.Add(Me.txt0306)
        Me.Gr1.Controls.Add(Me.txt0305)
        Me.Gr1.Controls.Add(Me.txt0304)
        Me.Gr1.Controls.Add(Me.txt0303)
        Me.Gr1.Controls.Add(Me.txt0302)
        Me.Gr1.Controls.Add(Me.txt0207)
        Me.Gr1.Controls.Add(Me.txt0206)
        Me.Gr1.Controls.Add(Me.txt0205)
        Me.Gr1.Controls.Add(Me.txt0204)
        Me.Gr1.Controls.Add(Me.txt0203)
        Me.Gr1.Controls.Add(Me.txt0202)
        Me.Gr1.Controls.Add(Me.txt0107)
        Me.Gr1.Controls.Add(Me.txt0106)
        Me.Gr1.Controls.Add(Me.txt0105)
        Me.Gr1.Controls.Add(Me.txt0104)
        Me.Gr1.Controls.Add(Me.txt0103)
        Me.Gr1.Controls.Add(Me.txt0102)
        Me.Gr1.Controls.Add(Me.Nm17)
        Me.Gr1.Controls.Add(Me.Label3)
        Me.Gr1.Controls.Add(Me.Label7)
        Me.Gr1.Controls.Add(Me.Label5)
        Me.Gr1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr1.Location = New System.Drawing.Point(12, 20)
        Me.Gr1.Name = "Gr1"
        Me.Gr1.Size = New System.Drawing.Size(640, 290)
        Me.Gr1.TabIndex = 3
        Me.Gr1.TabStop = False
        Me.Gr1.Text = "Доходи від підприємницької діяльності по КВЕД"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(520, 194)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(115, 22)
        Me.TextBox38.TabIndex = 157
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = "військовий збір"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(415, 194)
        Me.TextBox41.Multiline = True
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(105, 22)
        Me.TextBox41.TabIndex = 156
        Me.TextBox41.Tag = ""
        Me.TextBox41.Text = "ПДФО"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt005
        '
        Me.txt005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt005.Location = New System.Drawing.Point(520, 239)
        Me.txt005.Name = "txt005"
        Me.txt005.Size = New System.Drawing.Size(115, 23)
        Me.txt005.TabIndex = 155
        Me.txt005.Tag = "Нараховано ВЗ раніше протягом року (напр., у ліквідаційній декларації)"
        Me.txt005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt004
        '
        Me.txt004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt004.Location = New System.Drawing.Point(520, 216)
        Me.txt004.Name = "txt004"
        Me.txt004.ReadOnly = True
        Me.txt004.Size = New System.Drawing.Size(115, 23)
        Me.txt004.TabIndex = 154
        Me.txt004.Tag = "Сума Військового збору за рік"
        Me.txt004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0501
        '
        Me.txt0501.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0501.Location = New System.Drawing.Point(5, 146)
        Me.txt0501.Name = "txt0501"
        Me.txt0501.Size = New System.Drawing.Size(40, 23)
        Me.txt0501.TabIndex = 153
        Me.txt0501.Tag = "Категорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt0501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0507
        '
        Me.txt0507.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0507.Location = New System.Drawing.Point(520, 146)
        Me.txt0507.Name = "txt0507"
        Me.txt0507.ReadOnly = True
        Me.txt0507.Size = New System.Drawing.Size(115, 23)
        Me.txt0507.TabIndex = 152
        Me.txt0507.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt0507.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0506
        '
        Me.txt0506.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0506.Location = New System.Drawing.Point(415, 146)
        Me.txt0506.Name = "txt0506"
        Me.txt0506.Size = New System.Drawing.Size(105, 23)
        Me.txt0506.TabIndex = 151
        Me.txt0506.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt0506.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0505
        '
        Me.txt0505.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0505.Location = New System.Drawing.Point(310, 146)
        Me.txt0505.Name = "txt0505"
        Me.txt0505.Size = New System.Drawing.Size(105, 23)
        Me.txt0505.TabIndex = 150
        Me.txt0505.Tag = "Витрати на оплату праці"
        Me.txt0505.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0504
        '
        Me.txt0504.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0504.Location = New System.Drawing.Point(205, 146)
        Me.txt0504.Name = "txt0504"
        Me.txt0504.Size = New System.Drawing.Size(105, 23)
        Me.txt0504.TabIndex = 149
        Me.txt0504.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt0504.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0503
        '
        Me.txt0503.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0503.Location = New System.Drawing.Point(100, 146)
        Me.txt0503.Name = "txt0503"
        Me.txt0503.Size = New System.Drawing.Size(105, 23)
        Me.txt0503.TabIndex = 148
        Me.txt0503.Tag = "Загальна сума доходу"
        Me.txt0503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0502
        '
        Me.txt0502.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0502.Location = New System.Drawing.Point(45, 146)
        Me.txt0502.Name = "txt0502"
        Me.txt0502.Size = New System.Drawing.Size(55, 23)
        Me.txt0502.TabIndex = 147
        Me.txt0502.Tag = "Код виду економічної діяльності"
        Me.txt0502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's001
        '
        Me.s001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s001.Location = New System.Drawing.Point(5, 169)
        Me.s001.Name = "s001"
        Me.s001.ReadOnly = True
        Me.s001.Size = New System.Drawing.Size(40, 23)
        Me.s001.TabIndex = 145
        Me.s001.Tag = ""
        Me.s001.Text = "x"
        Me.s001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Enabled = False
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(5, 18)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(40, 36)
        Me.TextBox24.TabIndex = 146
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "кате-горія"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0401
        '
        Me.txt0401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0401.Location = New System.Drawing.Point(5, 123)
        Me.txt0401.Name = "txt0401"
        Me.txt0401.Size = New System.Drawing.Size(40, 23)
        Me.txt0401.TabIndex = 144
        Me.txt0401.Tag = "Категорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt0401.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0301
        '
        Me.txt0301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0301.Location = New System.Drawing.Point(5, 100)
        Me.txt0301.Name = "txt0301"
        Me.txt0301.Size = New System.Drawing.Size(40, 23)
        Me.txt0301.TabIndex = 143
        Me.txt0301.Tag = "КВЕДКатегорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt0301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0201
        '
        Me.txt0201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0201.Location = New System.Drawing.Point(5, 77)
        Me.txt0201.Name = "txt0201"
        Me.txt0201.Size = New System.Drawing.Size(40, 23)
        Me.txt0201.TabIndex = 142
        Me.txt0201.Tag = "Категорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt0201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0101
        '
        Me.txt0101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0101.Location = New System.Drawing.Point(5, 54)
        Me.txt0101.Name = "txt0101"
        Me.txt0101.Size = New System.Drawing.Size(40, 23)
        Me.txt0101.TabIndex = 141
        Me.txt0101.Tag = "Категорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt0101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt006
        '
        Me.txt006.BackColor = System.Drawing.SystemColors.Control
        Me.txt006.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt006.Location = New System.Drawing.Point(520, 262)
        Me.txt006.Name = "txt006"
        Me.txt006.ReadOnly = True
        Me.txt006.Size = New System.Drawing.Size(115, 23)
        Me.txt006.TabIndex = 45
        Me.txt006.Tag = "Військовий збір до сплати від господарської діяльності (без інших доходів)"
        Me.txt006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt003
        '
        Me.txt003.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt003.Location = New System.Drawing.Point(415, 262)
        Me.txt003.Name = "txt003"
        Me.txt003.ReadOnly = True
        Me.txt003.Size = New System.Drawing.Size(105, 23)
        Me.txt003.TabIndex = 44
        Me.txt003.Tag = "ПДФО до сплати від господарської діяльності (без інших доходів)"
        Me.txt003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt002
        '
        Me.txt002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt002.Location = New System.Drawing.Point(415, 239)
        Me.txt002.Name = "txt002"
        Me.txt002.Size = New System.Drawing.Size(105, 23)
        Me.txt002.TabIndex = 43
        Me.txt002.Tag = "Нараховано ПДФО раніше протягом року (напр., у ліквідаційній декларації)"
        Me.txt002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt001
        '
        Me.txt001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt001.Location = New System.Drawing.Point(415, 216)
        Me.txt001.Name = "txt001"
        Me.txt001.ReadOnly = True
        Me.txt001.Size = New System.Drawing.Size(105, 23)
        Me.txt001.TabIndex = 42
        Me.txt001.Tag = "Сума ПДФО за рік"
        Me.txt001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's002
        '
        Me.s002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s002.Location = New System.Drawing.Point(45, 169)
        Me.s002.Name = "s002"
        Me.s002.ReadOnly = True
        Me.s002.Size = New System.Drawing.Size(55, 23)
        Me.s002.TabIndex = 25
        Me.s002.Tag = ""
        Me.s002.Text = "x"
        Me.s002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm15
        '
        Me.Nm15.Enabled = False
        Me.Nm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm15.Location = New System.Drawing.Point(415, 36)
        Me.Nm15.Multiline = True
        Me.Nm15.Name = "Nm15"
        Me.Nm15.Size = New System.Drawing.Size(105, 18)
        Me.Nm15.TabIndex = 34
        Me.Nm15.Tag = ""
        Me.Nm15.Text = "інші витрати"
        Me.Nm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm16
        '
        Me.Nm16.Enabled = False
        Me.Nm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm16.Location = New System.Drawing.Point(520, 18)
        Me.Nm16.Multiline = True
        Me.Nm16.Name = "Nm16"
        Me.Nm16.ReadOnly = True
        Me.Nm16.Size = New System.Drawing.Size(115, 36)
        Me.Nm16.TabIndex = 35
        Me.Nm16.Tag = ""
        Me.Nm16.Text = "Сума чистого оподат- ковуваного доходу"
        Me.Nm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm14
        '
        Me.Nm14.Enabled = False
        Me.Nm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm14.Location = New System.Drawing.Point(310, 36)
        Me.Nm14.Multiline = True
        Me.Nm14.Name = "Nm14"
        Me.Nm14.Size = New System.Drawing.Size(105, 18)
        Me.Nm14.TabIndex = 33
        Me.Nm14.Tag = ""
        Me.Nm14.Text = "оплата праці"
        Me.Nm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm13
        '
        Me.Nm13.Enabled = False
        Me.Nm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm13.Location = New System.Drawing.Point(205, 36)
        Me.Nm13.Multiline = True
        Me.Nm13.Name = "Nm13"
        Me.Nm13.Size = New System.Drawing.Size(105, 18)
        Me.Nm13.TabIndex = 32
        Me.Nm13.Tag = ""
        Me.Nm13.Text = "придбання товару"
        Me.Nm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm12
        '
        Me.Nm12.Enabled = False
        Me.Nm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm12.Location = New System.Drawing.Point(100, 18)
        Me.Nm12.Multiline = True
        Me.Nm12.Name = "Nm12"
        Me.Nm12.Size = New System.Drawing.Size(105, 36)
        Me.Nm12.TabIndex = 31
        Me.Nm12.Tag = ""
        Me.Nm12.Text = "Загальна сума доходу"
        Me.Nm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm11
        '
        Me.Nm11.Enabled = False
        Me.Nm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm11.Location = New System.Drawing.Point(45, 18)
        Me.Nm11.Multiline = True
        Me.Nm11.Name = "Nm11"
        Me.Nm11.Size = New System.Drawing.Size(55, 36)
        Me.Nm11.TabIndex = 30
        Me.Nm11.Tag = ""
        Me.Nm11.Text = "КВЕД"
        Me.Nm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt0407
        '
        Me.txt0407.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0407.Location = New System.Drawing.Point(520, 123)
        Me.txt0407.Name = "txt0407"
        Me.txt0407.ReadOnly = True
        Me.txt0407.Size = New System.Drawing.Size(115, 23)
        Me.txt0407.TabIndex = 24
        Me.txt0407.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt0407.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0406
        '
        Me.txt0406.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0406.Location = New System.Drawing.Point(415, 123)
        Me.txt0406.Name = "txt0406"
        Me.txt0406.Size = New System.Drawing.Size(105, 23)
        Me.txt0406.TabIndex = 23
        Me.txt0406.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt0406.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0405
        '
        Me.txt0405.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0405.Location = New System.Drawing.Point(310, 123)
        Me.txt0405.Name = "txt0405"
        Me.txt0405.Size = New System.Drawing.Size(105, 23)
        Me.txt0405.TabIndex = 22
        Me.txt0405.Tag = "Витрати на оплату праці"
        Me.txt0405.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0404
        '
        Me.txt0404.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0404.Location = New System.Drawing.Point(205, 123)
        Me.txt0404.Name = "txt0404"
        Me.txt0404.Size = New System.Drawing.Size(105, 23)
        Me.txt0404.TabIndex = 21
        Me.txt0404.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt0404.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0403
        '
        Me.txt0403.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0403.Location = New System.Drawing.Point(100, 123)
        Me.txt0403.Name = "txt0403"
        Me.txt0403.Size = New System.Drawing.Size(105, 23)
        Me.txt0403.TabIndex = 20
        Me.txt0403.Tag = "Загальна сума доходу"
        Me.txt0403.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0402
        '
        Me.txt0402.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0402.Location = New System.Drawing.Point(45, 123)
        Me.txt0402.Name = "txt0402"
        Me.txt0402.Size = New System.Drawing.Size(55, 23)
        Me.txt0402.TabIndex = 19
        Me.txt0402.Tag = "Код виду економічної діяльності"
        Me.txt0402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's007
        '
        Me.s007.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s007.Location = New System.Drawing.Point(520, 169)
        Me.s007.Name = "s007"
        Me.s007.ReadOnly = True
        Me.s007.Size = New System.Drawing.Size(115, 23)
        Me.s007.TabIndex = 30
        Me.s007.Tag = "Сума чистого оподатковуваного доходу"
        Me.s007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's006
        '
        Me.s006.BackColor = System.Drawing.SystemColors.Control
        Me.s006.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s006.Location = New System.Drawing.Point(415, 169)
        Me.s006.Name = "s006"
        Me.s006.ReadOnly = True
        Me.s006.Size = New System.Drawing.Size(105, 23)
        Me.s006.TabIndex = 29
        Me.s006.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.s006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's005
        '
        Me.s005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s005.Location = New System.Drawing.Point(310, 169)
        Me.s005.Name = "s005"
        Me.s005.ReadOnly = True
        Me.s005.Size = New System.Drawing.Size(105, 23)
        Me.s005.TabIndex = 28
        Me.s005.Tag = "Витрати на оплату праці"
        Me.s005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's004
        '
        Me.s004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s004.Location = New System.Drawing.Point(205, 169)
        Me.s004.Name = "s004"
        Me.s004.ReadOnly = True
        Me.s004.Size = New System.Drawing.Size(105, 23)
        Me.s004.TabIndex = 27
        Me.s004.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.s004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's003
        '
        Me.s003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s003.Location = New System.Drawing.Point(100, 169)
        Me.s003.Name = "s003"
        Me.s003.ReadOnly = True
        Me.s003.Size = New System.Drawing.Size(105, 23)
        Me.s003.TabIndex = 26
        Me.s003.Tag = "Загальна сума доходу"
        Me.s003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0307
        '
        Me.txt0307.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0307.Location = New System.Drawing.Point(520, 100)
        Me.txt0307.Name = "txt0307"
        Me.txt0307.ReadOnly = True
        Me.txt0307.Size = New System.Drawing.Size(115, 23)
        Me.txt0307.TabIndex = 18
        Me.txt0307.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt0307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0306
        '
        Me.txt0306.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt0306.Location = New System.Drawing.Point(415, 100)
        Me.txt0306.Name = "txt0306"
        Me.txt0306.Size = New System.Drawing.Size(105, 23)
        Me.txt0306.TabIndex = 17
        Me.txt0306.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt0306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
