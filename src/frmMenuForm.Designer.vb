Partial Class frmMenuForm
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btOK = New System.Windows.Forms.Button()
        Me.cbLookup8 = New System.Windows.Forms.ComboBox()
        Me.cbLookup7 = New System.Windows.Forms.ComboBox()
        Me.tabBarcode = New System.Windows.Forms.TabPage()
        Me.BarcodeConfig = New System.Windows.Forms.TabControl()
        Me.tbCode39 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.tbCode128 = New System.Windows.Forms.TabPage()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.tbCode11 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.tbCode93 = New System.Windows.Forms.TabPage()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.tbMSI = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.tbCodabar = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.tb2of5 = New System.Windows.Forms.TabPage()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.tbEAN13 = New System.Windows.Forms.TabPage()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.tbUPCA = New System.Windows.Forms.TabPage()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.tbEAN8 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.tbUPCE = New System.Windows.Forms.TabPage()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.tbISBN = New System.Windows.Forms.TabPage()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.tbCodeID = New System.Windows.Forms.TabPage()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.CheckBox90 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.CheckBox89 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.CheckBox88 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.CheckBox67 = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.CheckBox68 = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.CheckBox69 = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.CheckBox66 = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.CheckBox70 = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.CheckBox71 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.CheckBox72 = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.CheckBox73 = New System.Windows.Forms.CheckBox()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.tbWAND = New System.Windows.Forms.TabPage()
        Me.CheckBox87 = New System.Windows.Forms.CheckBox()
        Me.CheckBox74 = New System.Windows.Forms.CheckBox()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.CheckBox76 = New System.Windows.Forms.CheckBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.tb2of5IATA = New System.Windows.Forms.TabPage()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.CheckBox78 = New System.Windows.Forms.CheckBox()
        Me.CheckBox79 = New System.Windows.Forms.CheckBox()
        Me.CheckBox80 = New System.Windows.Forms.CheckBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.tbMatrix2of5 = New System.Windows.Forms.TabPage()
        Me.CheckBox81 = New System.Windows.Forms.CheckBox()
        Me.CheckBox82 = New System.Windows.Forms.CheckBox()
        Me.CheckBox83 = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.tbChinaPostage = New System.Windows.Forms.TabPage()
        Me.CheckBox84 = New System.Windows.Forms.CheckBox()
        Me.CheckBox85 = New System.Windows.Forms.CheckBox()
        Me.CheckBox86 = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.tbVerify = New System.Windows.Forms.TabPage()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.cbLookup6 = New System.Windows.Forms.ComboBox()
        Me.cbLookup5 = New System.Windows.Forms.ComboBox()
        Me.cbLookup4 = New System.Windows.Forms.ComboBox()
        Me.cbLookup3 = New System.Windows.Forms.ComboBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.cbLookup2 = New System.Windows.Forms.ComboBox()
        Me.cbMenuName = New System.Windows.Forms.ComboBox()
        Me.cbLookup1 = New System.Windows.Forms.ComboBox()
        Me.label24 = New System.Windows.Forms.Label()
        Me.Property8 = New System.Windows.Forms.Button()
        Me.Property7 = New System.Windows.Forms.Button()
        Me.Property6 = New System.Windows.Forms.Button()
        Me.Property5 = New System.Windows.Forms.Button()
        Me.Property4 = New System.Windows.Forms.Button()
        Me.Property3 = New System.Windows.Forms.Button()
        Me.Property2 = New System.Windows.Forms.Button()
        Me.cbMenuESC = New System.Windows.Forms.ComboBox()
        Me.MaxLength8 = New System.Windows.Forms.TextBox()
        Me.MaxLength7 = New System.Windows.Forms.TextBox()
        Me.MaxLength6 = New System.Windows.Forms.TextBox()
        Me.MaxLength4 = New System.Windows.Forms.TextBox()
        Me.MaxLength5 = New System.Windows.Forms.TextBox()
        Me.tbCaption = New System.Windows.Forms.TextBox()
        Me.bSaveCap = New System.Windows.Forms.CheckBox()
        Me.MaxLength3 = New System.Windows.Forms.TextBox()
        Me.MaxLength2 = New System.Windows.Forms.TextBox()
        Me.label25 = New System.Windows.Forms.Label()
        Me.MaxLength1 = New System.Windows.Forms.TextBox()
        Me.MinLength8 = New System.Windows.Forms.TextBox()
        Me.MinLength7 = New System.Windows.Forms.TextBox()
        Me.MinLength6 = New System.Windows.Forms.TextBox()
        Me.MinLength5 = New System.Windows.Forms.TextBox()
        Me.MinLength3 = New System.Windows.Forms.TextBox()
        Me.MinLength4 = New System.Windows.Forms.TextBox()
        Me.MinLength2 = New System.Windows.Forms.TextBox()
        Me.DataSource8 = New System.Windows.Forms.ComboBox()
        Me.DataSource7 = New System.Windows.Forms.ComboBox()
        Me.bSaveSel = New System.Windows.Forms.CheckBox()
        Me.DataSource6 = New System.Windows.Forms.ComboBox()
        Me.DataSource5 = New System.Windows.Forms.ComboBox()
        Me.DataSource4 = New System.Windows.Forms.ComboBox()
        Me.DataSource3 = New System.Windows.Forms.ComboBox()
        Me.DataSource2 = New System.Windows.Forms.ComboBox()
        Me.Prompt8 = New System.Windows.Forms.TextBox()
        Me.Prompt7 = New System.Windows.Forms.TextBox()
        Me.Prompt6 = New System.Windows.Forms.TextBox()
        Me.bPass = New System.Windows.Forms.CheckBox()
        Me.Prompt5 = New System.Windows.Forms.TextBox()
        Me.Prompt4 = New System.Windows.Forms.TextBox()
        Me.Prompt3 = New System.Windows.Forms.TextBox()
        Me.tbItem4 = New System.Windows.Forms.TextBox()
        Me.Prompt2 = New System.Windows.Forms.TextBox()
        Me.DataType8 = New System.Windows.Forms.ComboBox()
        Me.tbItem3 = New System.Windows.Forms.TextBox()
        Me.tbItem2 = New System.Windows.Forms.TextBox()
        Me.tbItem1 = New System.Windows.Forms.TextBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataType7 = New System.Windows.Forms.ComboBox()
        Me.DataType6 = New System.Windows.Forms.ComboBox()
        Me.DataType5 = New System.Windows.Forms.ComboBox()
        Me.DataType4 = New System.Windows.Forms.ComboBox()
        Me.DataType3 = New System.Windows.Forms.ComboBox()
        Me.DataType2 = New System.Windows.Forms.ComboBox()
        Me.Property1 = New System.Windows.Forms.Button()
        Me.MinLength1 = New System.Windows.Forms.TextBox()
        Me.DataSource1 = New System.Windows.Forms.ComboBox()
        Me.Prompt1 = New System.Windows.Forms.TextBox()
        Me.DataType1 = New System.Windows.Forms.ComboBox()
        Me.label22 = New System.Windows.Forms.Label()
        Me.label21 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.tbcAPTemplate = New System.Windows.Forms.TabControl()
        Me.tabForm = New System.Windows.Forms.TabPage()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.lbDataSource = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.cbRecord = New System.Windows.Forms.ComboBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.cbLookup = New System.Windows.Forms.ComboBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.cbTimeStamp = New System.Windows.Forms.ComboBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.cbDateStamp = New System.Windows.Forms.ComboBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.cbNext = New System.Windows.Forms.ComboBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.cbESC = New System.Windows.Forms.ComboBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.cbName = New System.Windows.Forms.ComboBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.tabMenu = New System.Windows.Forms.TabPage()
        Me.cbNext10 = New System.Windows.Forms.ComboBox()
        Me.cbNext9 = New System.Windows.Forms.ComboBox()
        Me.cbNext8 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.tbItem10 = New System.Windows.Forms.TextBox()
        Me.tbItem9 = New System.Windows.Forms.TextBox()
        Me.tbItem8 = New System.Windows.Forms.TextBox()
        Me.cbNext7 = New System.Windows.Forms.ComboBox()
        Me.cbNext6 = New System.Windows.Forms.ComboBox()
        Me.cbNext5 = New System.Windows.Forms.ComboBox()
        Me.cbNext4 = New System.Windows.Forms.ComboBox()
        Me.cbNext3 = New System.Windows.Forms.ComboBox()
        Me.cbNext2 = New System.Windows.Forms.ComboBox()
        Me.cbNext1 = New System.Windows.Forms.ComboBox()
        Me.label35 = New System.Windows.Forms.Label()
        Me.label34 = New System.Windows.Forms.Label()
        Me.label31 = New System.Windows.Forms.Label()
        Me.label32 = New System.Windows.Forms.Label()
        Me.label33 = New System.Windows.Forms.Label()
        Me.label29 = New System.Windows.Forms.Label()
        Me.label30 = New System.Windows.Forms.Label()
        Me.label28 = New System.Windows.Forms.Label()
        Me.label27 = New System.Windows.Forms.Label()
        Me.label26 = New System.Windows.Forms.Label()
        Me.tbItem7 = New System.Windows.Forms.TextBox()
        Me.tbItem6 = New System.Windows.Forms.TextBox()
        Me.tbItem5 = New System.Windows.Forms.TextBox()
        Me.tabLookup = New System.Windows.Forms.TabPage()
        Me.kf7 = New System.Windows.Forms.RadioButton()
        Me.kf6 = New System.Windows.Forms.RadioButton()
        Me.kf5 = New System.Windows.Forms.RadioButton()
        Me.kf4 = New System.Windows.Forms.RadioButton()
        Me.kf3 = New System.Windows.Forms.RadioButton()
        Me.kf2 = New System.Windows.Forms.RadioButton()
        Me.kf1 = New System.Windows.Forms.RadioButton()
        Me.kf0 = New System.Windows.Forms.RadioButton()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.lth7 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.lth6 = New System.Windows.Forms.TextBox()
        Me.lth5 = New System.Windows.Forms.TextBox()
        Me.lth4 = New System.Windows.Forms.TextBox()
        Me.lth3 = New System.Windows.Forms.TextBox()
        Me.lth2 = New System.Windows.Forms.TextBox()
        Me.lth1 = New System.Windows.Forms.TextBox()
        Me.lth0 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.ofs7 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.ofs6 = New System.Windows.Forms.TextBox()
        Me.ofs5 = New System.Windows.Forms.TextBox()
        Me.ofs4 = New System.Windows.Forms.TextBox()
        Me.ofs3 = New System.Windows.Forms.TextBox()
        Me.ofs2 = New System.Windows.Forms.TextBox()
        Me.ofs1 = New System.Windows.Forms.TextBox()
        Me.ofs0 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.fp1 = New System.Windows.Forms.RadioButton()
        Me.fp0 = New System.Windows.Forms.RadioButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.tabStartup = New System.Windows.Forms.TabPage()
        Me.tbC2 = New System.Windows.Forms.TextBox()
        Me.tbC1 = New System.Windows.Forms.TextBox()
        Me.tbV2 = New System.Windows.Forms.TextBox()
        Me.tbV1 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cbDelimiter = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cbStartFrom = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tabBarcode.SuspendLayout()
        Me.BarcodeConfig.SuspendLayout()
        Me.tbCode39.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.tbCode128.SuspendLayout()
        Me.tbCode11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.tbCode93.SuspendLayout()
        Me.tbMSI.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.tbCodabar.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.tb2of5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tbEAN13.SuspendLayout()
        Me.tbUPCA.SuspendLayout()
        Me.tbEAN8.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.tbUPCE.SuspendLayout()
        Me.tbISBN.SuspendLayout()
        Me.tbCodeID.SuspendLayout()
        Me.tbWAND.SuspendLayout()
        Me.tb2of5IATA.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.tbMatrix2of5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.tbChinaPostage.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.tbVerify.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        Me.tbcAPTemplate.SuspendLayout()
        Me.tabForm.SuspendLayout()
        Me.tabMenu.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.tabStartup.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'btOK
        '
        Me.btOK.BackColor = System.Drawing.Color.DarkGreen
        Me.btOK.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btOK.ForeColor = System.Drawing.Color.Gold
        Me.btOK.Location = New System.Drawing.Point(681, 475)
        Me.btOK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(167, 42)
        Me.btOK.TabIndex = 4
        Me.btOK.Text = "OK"
        Me.btOK.UseVisualStyleBackColor = False
        '
        'cbLookup8
        '
        Me.cbLookup8.Enabled = False
        Me.cbLookup8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLookup8.FormattingEnabled = True
        Me.cbLookup8.Items.AddRange(New Object() {"None", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "-field1", "-field2", "-field3", "-field4", "-field5", "-field6", "-field7", "-field8", "+field1", "+field2", "+field3", "+field4", "+field5", "+field6", "+field7", "+field8"})
        Me.cbLookup8.Location = New System.Drawing.Point(789, 368)
        Me.cbLookup8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup8.Name = "cbLookup8"
        Me.cbLookup8.Size = New System.Drawing.Size(101, 25)
        Me.cbLookup8.TabIndex = 86
        Me.cbLookup8.Text = "None"
        '
        'cbLookup7
        '
        Me.cbLookup7.Enabled = False
        Me.cbLookup7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLookup7.FormattingEnabled = True
        Me.cbLookup7.Items.AddRange(New Object() {"None", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "-field1", "-field2", "-field3", "-field4", "-field5", "-field6", "-field7", "-field8", "+field1", "+field2", "+field3", "+field4", "+field5", "+field6", "+field7", "+field8"})
        Me.cbLookup7.Location = New System.Drawing.Point(789, 330)
        Me.cbLookup7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup7.Name = "cbLookup7"
        Me.cbLookup7.Size = New System.Drawing.Size(101, 25)
        Me.cbLookup7.TabIndex = 85
        Me.cbLookup7.Text = "None"
        '
        'tabBarcode
        '
        Me.tabBarcode.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.tabBarcode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabBarcode.Controls.Add(Me.BarcodeConfig)
        Me.tabBarcode.Location = New System.Drawing.Point(4, 29)
        Me.tabBarcode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabBarcode.Name = "tabBarcode"
        Me.tabBarcode.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabBarcode.Size = New System.Drawing.Size(1016, 427)
        Me.tabBarcode.TabIndex = 3
        Me.tabBarcode.Text = "Barcode"
        '
        'BarcodeConfig
        '
        Me.BarcodeConfig.Controls.Add(Me.tbCode39)
        Me.BarcodeConfig.Controls.Add(Me.tbCode128)
        Me.BarcodeConfig.Controls.Add(Me.tbCode11)
        Me.BarcodeConfig.Controls.Add(Me.tbCode93)
        Me.BarcodeConfig.Controls.Add(Me.tbMSI)
        Me.BarcodeConfig.Controls.Add(Me.tbCodabar)
        Me.BarcodeConfig.Controls.Add(Me.tb2of5)
        Me.BarcodeConfig.Controls.Add(Me.tbEAN13)
        Me.BarcodeConfig.Controls.Add(Me.tbUPCA)
        Me.BarcodeConfig.Controls.Add(Me.tbEAN8)
        Me.BarcodeConfig.Controls.Add(Me.tbUPCE)
        Me.BarcodeConfig.Controls.Add(Me.tbISBN)
        Me.BarcodeConfig.Controls.Add(Me.tbCodeID)
        Me.BarcodeConfig.Controls.Add(Me.tbWAND)
        Me.BarcodeConfig.Controls.Add(Me.tb2of5IATA)
        Me.BarcodeConfig.Controls.Add(Me.tbMatrix2of5)
        Me.BarcodeConfig.Controls.Add(Me.tbChinaPostage)
        Me.BarcodeConfig.Controls.Add(Me.tbVerify)
        Me.BarcodeConfig.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.BarcodeConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarcodeConfig.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeConfig.ItemSize = New System.Drawing.Size(115, 25)
        Me.BarcodeConfig.Location = New System.Drawing.Point(4, 4)
        Me.BarcodeConfig.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BarcodeConfig.Name = "BarcodeConfig"
        Me.BarcodeConfig.SelectedIndex = 0
        Me.BarcodeConfig.Size = New System.Drawing.Size(1004, 415)
        Me.BarcodeConfig.TabIndex = 1
        '
        'tbCode39
        '
        Me.tbCode39.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbCode39.Controls.Add(Me.GroupBox6)
        Me.tbCode39.Controls.Add(Me.GroupBox7)
        Me.tbCode39.Location = New System.Drawing.Point(4, 29)
        Me.tbCode39.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCode39.Name = "tbCode39"
        Me.tbCode39.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCode39.Size = New System.Drawing.Size(996, 382)
        Me.tbCode39.TabIndex = 0
        Me.tbCode39.Text = "Code 39 / Code 32"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.CheckBox15)
        Me.GroupBox6.Controls.Add(Me.CheckBox16)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(513, 45)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(237, 284)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Code 32"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Enabled = False
        Me.CheckBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.Location = New System.Drawing.Point(51, 86)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(135, 26)
        Me.CheckBox15.TabIndex = 1
        Me.CheckBox15.Text = "Verify Stick"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.Location = New System.Drawing.Point(51, 42)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox16.TabIndex = 0
        Me.CheckBox16.Text = "Enable"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox17)
        Me.GroupBox7.Controls.Add(Me.CheckBox18)
        Me.GroupBox7.Controls.Add(Me.CheckBox19)
        Me.GroupBox7.Controls.Add(Me.CheckBox20)
        Me.GroupBox7.Controls.Add(Me.CheckBox21)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(128, 45)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(352, 284)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Code 39"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.Location = New System.Drawing.Point(51, 222)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(187, 26)
        Me.CheckBox17.TabIndex = 4
        Me.CheckBox17.Text = "Verify Checksum"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.Location = New System.Drawing.Point(51, 180)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(269, 26)
        Me.CheckBox18.TabIndex = 3
        Me.CheckBox18.Text = "Transmit Check Character"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.Location = New System.Drawing.Point(51, 138)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(305, 26)
        Me.CheckBox19.TabIndex = 2
        Me.CheckBox19.Text = "Transmit Start / End Character"
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.CheckBox19.Visible = False
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.Location = New System.Drawing.Point(51, 94)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(123, 26)
        Me.CheckBox20.TabIndex = 1
        Me.CheckBox20.Text = "Full ASCII"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.Location = New System.Drawing.Point(51, 51)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox21.TabIndex = 0
        Me.CheckBox21.Text = "Enable"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'tbCode128
        '
        Me.tbCode128.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbCode128.Controls.Add(Me.CheckBox25)
        Me.tbCode128.Controls.Add(Me.CheckBox26)
        Me.tbCode128.Controls.Add(Me.CheckBox27)
        Me.tbCode128.Location = New System.Drawing.Point(4, 29)
        Me.tbCode128.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCode128.Name = "tbCode128"
        Me.tbCode128.Size = New System.Drawing.Size(992, 373)
        Me.tbCode128.TabIndex = 5
        Me.tbCode128.Text = "Code 128"
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(313, 178)
        Me.CheckBox25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(185, 26)
        Me.CheckBox25.TabIndex = 12
        Me.CheckBox25.Text = "UCC / EAN / 128"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Location = New System.Drawing.Point(313, 124)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(316, 26)
        Me.CheckBox26.TabIndex = 11
        Me.CheckBox26.Text = "Checkdigit (not send checkdigit)"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.Location = New System.Drawing.Point(313, 75)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox27.TabIndex = 10
        Me.CheckBox27.Text = "Enable"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'tbCode11
        '
        Me.tbCode11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbCode11.Controls.Add(Me.GroupBox9)
        Me.tbCode11.Controls.Add(Me.CheckBox28)
        Me.tbCode11.Controls.Add(Me.CheckBox29)
        Me.tbCode11.Controls.Add(Me.CheckBox30)
        Me.tbCode11.Location = New System.Drawing.Point(4, 29)
        Me.tbCode11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCode11.Name = "tbCode11"
        Me.tbCode11.Size = New System.Drawing.Size(992, 373)
        Me.tbCode11.TabIndex = 6
        Me.tbCode11.Text = "Code 11"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton10)
        Me.GroupBox9.Controls.Add(Me.RadioButton9)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(243, 102)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(447, 91)
        Me.GroupBox9.TabIndex = 16
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Number of Check Character"
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Location = New System.Drawing.Point(269, 39)
        Me.RadioButton10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(77, 28)
        Me.RadioButton10.TabIndex = 1
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Two"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(72, 39)
        Me.RadioButton9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(79, 28)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.Text = "One"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(244, 284)
        Me.CheckBox28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(131, 26)
        Me.CheckBox28.TabIndex = 15
        Me.CheckBox28.Text = "Checkdigit"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(244, 230)
        Me.CheckBox29.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(269, 26)
        Me.CheckBox29.TabIndex = 14
        Me.CheckBox29.Text = "Transmit Check Character"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.Location = New System.Drawing.Point(243, 42)
        Me.CheckBox30.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox30.TabIndex = 13
        Me.CheckBox30.Text = "Enable"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'tbCode93
        '
        Me.tbCode93.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbCode93.Controls.Add(Me.CheckBox31)
        Me.tbCode93.Controls.Add(Me.CheckBox32)
        Me.tbCode93.Location = New System.Drawing.Point(4, 29)
        Me.tbCode93.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCode93.Name = "tbCode93"
        Me.tbCode93.Size = New System.Drawing.Size(992, 373)
        Me.tbCode93.TabIndex = 7
        Me.tbCode93.Text = "Code 93"
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Checked = True
        Me.CheckBox31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox31.Enabled = False
        Me.CheckBox31.Location = New System.Drawing.Point(372, 154)
        Me.CheckBox31.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(131, 26)
        Me.CheckBox31.TabIndex = 16
        Me.CheckBox31.Text = "Checkdigit"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(372, 90)
        Me.CheckBox32.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox32.TabIndex = 15
        Me.CheckBox32.Text = "Enable"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'tbMSI
        '
        Me.tbMSI.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbMSI.Controls.Add(Me.GroupBox10)
        Me.tbMSI.Controls.Add(Me.GroupBox11)
        Me.tbMSI.Controls.Add(Me.CheckBox33)
        Me.tbMSI.Controls.Add(Me.CheckBox34)
        Me.tbMSI.Location = New System.Drawing.Point(4, 29)
        Me.tbMSI.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbMSI.Name = "tbMSI"
        Me.tbMSI.Size = New System.Drawing.Size(992, 373)
        Me.tbMSI.TabIndex = 8
        Me.tbMSI.Text = "MSI-PLESSEY"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButton14)
        Me.GroupBox10.Controls.Add(Me.RadioButton15)
        Me.GroupBox10.Controls.Add(Me.RadioButton16)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(169, 199)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(560, 145)
        Me.GroupBox10.TabIndex = 18
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Transmit/Truncate Checkdigit"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(48, 90)
        Me.RadioButton14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(304, 28)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.Text = "Truncate 1st & 2nd checkdigit"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Location = New System.Drawing.Point(325, 39)
        Me.RadioButton15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(223, 28)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Transmit checkdigit"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(48, 39)
        Me.RadioButton16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(259, 28)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.Text = "Truncate 1st checkdigit"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton13)
        Me.GroupBox11.Controls.Add(Me.RadioButton11)
        Me.GroupBox11.Controls.Add(Me.RadioButton12)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(169, 80)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox11.Size = New System.Drawing.Size(560, 91)
        Me.GroupBox11.TabIndex = 17
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Enable MOD"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(408, 39)
        Me.RadioButton13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(140, 28)
        Me.RadioButton13.TabIndex = 2
        Me.RadioButton13.Text = "MOD 11-10"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Location = New System.Drawing.Point(241, 39)
        Me.RadioButton11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(113, 28)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "MOD 10"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(48, 39)
        Me.RadioButton12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(141, 28)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.Text = "MOD 10-10"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(511, 25)
        Me.CheckBox33.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(183, 26)
        Me.CheckBox33.TabIndex = 16
        Me.CheckBox33.Text = "Verify Checkdigit"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Checked = True
        Me.CheckBox34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox34.Location = New System.Drawing.Point(235, 25)
        Me.CheckBox34.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox34.TabIndex = 15
        Me.CheckBox34.Text = "Enable"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'tbCodabar
        '
        Me.tbCodabar.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbCodabar.Controls.Add(Me.GroupBox12)
        Me.tbCodabar.Controls.Add(Me.CheckBox35)
        Me.tbCodabar.Controls.Add(Me.CheckBox36)
        Me.tbCodabar.Location = New System.Drawing.Point(4, 29)
        Me.tbCodabar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCodabar.Name = "tbCodabar"
        Me.tbCodabar.Size = New System.Drawing.Size(992, 373)
        Me.tbCodabar.TabIndex = 9
        Me.tbCodabar.Text = "CODABAR / NW7"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton20)
        Me.GroupBox12.Controls.Add(Me.RadioButton17)
        Me.GroupBox12.Controls.Add(Me.RadioButton18)
        Me.GroupBox12.Controls.Add(Me.RadioButton19)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(168, 146)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.InitializeEanUpcPages()
        Me.InitializeCodeIdWandTwoOfFivePages()
        Me.InitializeVerifyPageAndFieldRows()
        Me.InitializeFormAndMenuTabs()
        Me.InitializeLookupStartupTabsAndForm()
    End Sub
End Class
