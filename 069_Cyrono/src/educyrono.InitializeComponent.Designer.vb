Partial Class educyrono
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(educyrono))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebstekCYRONO = New System.Windows.Forms.ToolStripMenuItem
        Me.auteur1 = New System.Windows.Forms.Label
        Me.webstek = New System.Windows.Forms.Label
        Me.menupanel = New System.Windows.Forms.Panel
        Me.btlkr = New System.Windows.Forms.Button
        Me.btsluiten = New System.Windows.Forms.Button
        Me.bt3w = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.bt5w = New System.Windows.Forms.Button
        Me.bt4w = New System.Windows.Forms.Button
        Me.bt2w = New System.Windows.Forms.Button
        Me.bt1w = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.bt4t = New System.Windows.Forms.Button
        Me.bt3t = New System.Windows.Forms.Button
        Me.bt2t = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.bt1t = New System.Windows.Forms.Button
        Me.lkrpanel = New System.Windows.Forms.Panel
        Me.btRapportWiskunde = New System.Windows.Forms.Button
        Me.btRapportTaal = New System.Windows.Forms.Button
        Me.btMenu = New System.Windows.Forms.Button
        Me.bt3wd = New System.Windows.Forms.Button
        Me.bt5wd = New System.Windows.Forms.Button
        Me.bt4wd = New System.Windows.Forms.Button
        Me.bt2wd = New System.Windows.Forms.Button
        Me.bt1wd = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.bt4td = New System.Windows.Forms.Button
        Me.bt3td = New System.Windows.Forms.Button
        Me.bt2td = New System.Windows.Forms.Button
        Me.bt1td = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.taalpanel1 = New System.Windows.Forms.Panel
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btMenu1t = New System.Windows.Forms.Button
        Me.pic7t = New System.Windows.Forms.PictureBox
        Me.pic6t = New System.Windows.Forms.PictureBox
        Me.pic5t = New System.Windows.Forms.PictureBox
        Me.pic4t = New System.Windows.Forms.PictureBox
        Me.pic3t = New System.Windows.Forms.PictureBox
        Me.pic2t = New System.Windows.Forms.PictureBox
        Me.pic1t = New System.Windows.Forms.PictureBox
        Me.taalpanel2 = New System.Windows.Forms.Panel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btMenu2t = New System.Windows.Forms.Button
        Me.pic12t = New System.Windows.Forms.PictureBox
        Me.pic11t = New System.Windows.Forms.PictureBox
        Me.pic10t = New System.Windows.Forms.PictureBox
        Me.pic9t = New System.Windows.Forms.PictureBox
        Me.pic8t = New System.Windows.Forms.PictureBox
        Me.taalpanel3a = New System.Windows.Forms.Panel
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btMenu3ta = New System.Windows.Forms.Button
        Me.pic22t = New System.Windows.Forms.PictureBox
        Me.pic21t = New System.Windows.Forms.PictureBox
        Me.pic20t = New System.Windows.Forms.PictureBox
        Me.pic19t = New System.Windows.Forms.PictureBox
        Me.pic18t = New System.Windows.Forms.PictureBox
        Me.pic17t = New System.Windows.Forms.PictureBox
        Me.pic16t = New System.Windows.Forms.PictureBox
        Me.pic15t = New System.Windows.Forms.PictureBox
        Me.pic14t = New System.Windows.Forms.PictureBox
        Me.pic13t = New System.Windows.Forms.PictureBox
        Me.taalpanel4 = New System.Windows.Forms.Panel
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.btMenu4t = New System.Windows.Forms.Button
        Me.pic37t = New System.Windows.Forms.PictureBox
        Me.pic36t = New System.Windows.Forms.PictureBox
        Me.pic35t = New System.Windows.Forms.PictureBox
        Me.pic34t = New System.Windows.Forms.PictureBox
        Me.pic33t = New System.Windows.Forms.PictureBox
        Me.pic32t = New System.Windows.Forms.PictureBox
        Me.pic31t = New System.Windows.Forms.PictureBox
        Me.pic30t = New System.Windows.Forms.PictureBox
        Me.pic29t = New System.Windows.Forms.PictureBox
        Me.pic28t = New System.Windows.Forms.PictureBox
        Me.wispanel1a = New System.Windows.Forms.Panel
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.btMenu1wa = New System.Windows.Forms.Button
        Me.pic10w = New System.Windows.Forms.PictureBox
        Me.pic9w = New System.Windows.Forms.PictureBox
        Me.pic8w = New System.Windows.Forms.PictureBox
        Me.pic7w = New System.Windows.Forms.PictureBox
        Me.pic6w = New System.Windows.Forms.PictureBox
        Me.pic5w = New System.Windows.Forms.PictureBox
        Me.pic4w = New System.Windows.Forms.PictureBox
        Me.pic3w = New System.Windows.Forms.PictureBox
        Me.pic2w = New System.Windows.Forms.PictureBox
        Me.pic1w = New System.Windows.Forms.PictureBox
        Me.wispanel2a = New System.Windows.Forms.Panel
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.btMenu2wa = New System.Windows.Forms.Button
        Me.pic25w = New System.Windows.Forms.PictureBox
        Me.pic24w = New System.Windows.Forms.PictureBox
        Me.pic23w = New System.Windows.Forms.PictureBox
        Me.pic22w = New System.Windows.Forms.PictureBox
        Me.pic21w = New System.Windows.Forms.PictureBox
        Me.pic20w = New System.Windows.Forms.PictureBox
        Me.pic19w = New System.Windows.Forms.PictureBox
        Me.pic18w = New System.Windows.Forms.PictureBox
        Me.pic17w = New System.Windows.Forms.PictureBox
        Me.pic16w = New System.Windows.Forms.PictureBox
        Me.wispanel3 = New System.Windows.Forms.Panel
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.btMenu3w = New System.Windows.Forms.Button
        Me.pic50w = New System.Windows.Forms.PictureBox
        Me.pic49w = New System.Windows.Forms.PictureBox
        Me.pic48w = New System.Windows.Forms.PictureBox
        Me.pic47w = New System.Windows.Forms.PictureBox
        Me.pic46w = New System.Windows.Forms.PictureBox
        Me.pic45w = New System.Windows.Forms.PictureBox
        Me.pic44w = New System.Windows.Forms.PictureBox
        Me.wispanel4 = New System.Windows.Forms.Panel
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.btMenu4w = New System.Windows.Forms.Button
        Me.pic59w = New System.Windows.Forms.PictureBox
        Me.pic58w = New System.Windows.Forms.PictureBox
        Me.pic57w = New System.Windows.Forms.PictureBox
        Me.pic56w = New System.Windows.Forms.PictureBox
        Me.pic55w = New System.Windows.Forms.PictureBox
        Me.pic54w = New System.Windows.Forms.PictureBox
        Me.pic53w = New System.Windows.Forms.PictureBox
        Me.pic52w = New System.Windows.Forms.PictureBox
        Me.pic51w = New System.Windows.Forms.PictureBox
        Me.wispanel5 = New System.Windows.Forms.Panel
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.btMenu5w = New System.Windows.Forms.Button
        Me.pic61w = New System.Windows.Forms.PictureBox
        Me.pic60w = New System.Windows.Forms.PictureBox
        Me.taalpanel3b = New System.Windows.Forms.Panel
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.btMenu3tb = New System.Windows.Forms.Button
        Me.pic27t = New System.Windows.Forms.PictureBox
        Me.pic26t = New System.Windows.Forms.PictureBox
        Me.pic25t = New System.Windows.Forms.PictureBox
        Me.pic24t = New System.Windows.Forms.PictureBox
        Me.pic23t = New System.Windows.Forms.PictureBox
        Me.wispanel1b = New System.Windows.Forms.Panel
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.btMenu1b = New System.Windows.Forms.Button
        Me.pic15w = New System.Windows.Forms.PictureBox
        Me.pic14w = New System.Windows.Forms.PictureBox
        Me.pic13w = New System.Windows.Forms.PictureBox
        Me.pic12w = New System.Windows.Forms.PictureBox
        Me.pic11w = New System.Windows.Forms.PictureBox
        Me.Process1t = New System.Diagnostics.Process
        Me.Process2t = New System.Diagnostics.Process
        Me.Process3t = New System.Diagnostics.Process
        Me.Process4t = New System.Diagnostics.Process
        Me.Process5t = New System.Diagnostics.Process
        Me.Process6t = New System.Diagnostics.Process
        Me.Process7t = New System.Diagnostics.Process
        Me.Process8t = New System.Diagnostics.Process
        Me.Process9t = New System.Diagnostics.Process
        Me.Process10t = New System.Diagnostics.Process
        Me.Process11t = New System.Diagnostics.Process
        Me.Process12t = New System.Diagnostics.Process
        Me.Process13t = New System.Diagnostics.Process
        Me.Process14t = New System.Diagnostics.Process
        Me.Process15t = New System.Diagnostics.Process
        Me.Process16t = New System.Diagnostics.Process
        Me.Process17t = New System.Diagnostics.Process
        Me.Process18t = New System.Diagnostics.Process
        Me.Process19t = New System.Diagnostics.Process
        Me.Process20t = New System.Diagnostics.Process
        Me.Process21t = New System.Diagnostics.Process
        Me.Process22t = New System.Diagnostics.Process
        Me.Process23t = New System.Diagnostics.Process
        Me.Process24t = New System.Diagnostics.Process
        Me.Process25t = New System.Diagnostics.Process
        Me.Process26t = New System.Diagnostics.Process
        Me.Process27t = New System.Diagnostics.Process
        Me.Process28t = New System.Diagnostics.Process
        Me.Process29t = New System.Diagnostics.Process
        Me.Process30t = New System.Diagnostics.Process
        Me.Process31t = New System.Diagnostics.Process
        Me.Process32t = New System.Diagnostics.Process
        Me.Process33t = New System.Diagnostics.Process
        Me.Process34t = New System.Diagnostics.Process
        Me.Process35t = New System.Diagnostics.Process
        Me.Process36t = New System.Diagnostics.Process
        Me.Process37t = New System.Diagnostics.Process
        Me.Process1w = New System.Diagnostics.Process
        Me.Process2w = New System.Diagnostics.Process
        Me.Process3w = New System.Diagnostics.Process
        Me.Process4w = New System.Diagnostics.Process
        Me.Process5w = New System.Diagnostics.Process
        Me.Process6w = New System.Diagnostics.Process
        Me.Process7w = New System.Diagnostics.Process
        Me.Process8w = New System.Diagnostics.Process
        Me.Process9w = New System.Diagnostics.Process
        Me.Process10w = New System.Diagnostics.Process
        Me.Process11w = New System.Diagnostics.Process
        Me.Process12w = New System.Diagnostics.Process
        Me.Process13w = New System.Diagnostics.Process
        Me.Process14w = New System.Diagnostics.Process
        Me.Process15w = New System.Diagnostics.Process
        Me.Process16w = New System.Diagnostics.Process
        Me.Process17w = New System.Diagnostics.Process
        Me.Process18w = New System.Diagnostics.Process
        Me.Process32w = New System.Diagnostics.Process
        Me.Process33w = New System.Diagnostics.Process
        Me.Process34w = New System.Diagnostics.Process
        Me.Process35w = New System.Diagnostics.Process
        Me.Process36w = New System.Diagnostics.Process
        Me.Process37w = New System.Diagnostics.Process
        Me.Process38w = New System.Diagnostics.Process
        Me.Process39w = New System.Diagnostics.Process
        Me.Process40w = New System.Diagnostics.Process
        Me.Process41w = New System.Diagnostics.Process
        Me.Process42w = New System.Diagnostics.Process
        Me.Process43w = New System.Diagnostics.Process
        Me.Process44w = New System.Diagnostics.Process
        Me.Process45w = New System.Diagnostics.Process
        Me.Process46w = New System.Diagnostics.Process
        Me.Process47w = New System.Diagnostics.Process
        Me.Process48w = New System.Diagnostics.Process
        Me.Process49w = New System.Diagnostics.Process
        Me.Process50w = New System.Diagnostics.Process
        Me.Process51w = New System.Diagnostics.Process
        Me.Process52w = New System.Diagnostics.Process
        Me.Process53w = New System.Diagnostics.Process
        Me.Process54w = New System.Diagnostics.Process
        Me.Process55w = New System.Diagnostics.Process
        Me.Process56w = New System.Diagnostics.Process
        Me.Process57w = New System.Diagnostics.Process
        Me.Process58w = New System.Diagnostics.Process
        Me.Process59w = New System.Diagnostics.Process
        Me.Process60w = New System.Diagnostics.Process
        Me.Process61w = New System.Diagnostics.Process
        Me.Process1td = New System.Diagnostics.Process
        Me.Process2td = New System.Diagnostics.Process
        Me.Process3td = New System.Diagnostics.Process
        Me.Process4td = New System.Diagnostics.Process
        Me.Process1wd = New System.Diagnostics.Process
        Me.Process2awd = New System.Diagnostics.Process
        Me.Process3wd = New System.Diagnostics.Process
        Me.Process4wd = New System.Diagnostics.Process
        Me.Process5wd = New System.Diagnostics.Process
        Me.pic26w = New System.Windows.Forms.PictureBox
        Me.pic27w = New System.Windows.Forms.PictureBox
        Me.pic28w = New System.Windows.Forms.PictureBox
        Me.pic29w = New System.Windows.Forms.PictureBox
        Me.pic30w = New System.Windows.Forms.PictureBox
        Me.btwis2b = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.pic31w = New System.Windows.Forms.PictureBox
        Me.pic32w = New System.Windows.Forms.PictureBox
        Me.pic33w = New System.Windows.Forms.PictureBox
        Me.pic34w = New System.Windows.Forms.PictureBox
        Me.wispanel2b = New System.Windows.Forms.Panel
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.pic35w = New System.Windows.Forms.PictureBox
        Me.wispanel2c = New System.Windows.Forms.Panel
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.pic43w = New System.Windows.Forms.PictureBox
        Me.pic42w = New System.Windows.Forms.PictureBox
        Me.pic41w = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.btwis2c = New System.Windows.Forms.Button
        Me.pic40w = New System.Windows.Forms.PictureBox
        Me.pic39w = New System.Windows.Forms.PictureBox
        Me.pic38w = New System.Windows.Forms.PictureBox
        Me.pic37w = New System.Windows.Forms.PictureBox
        Me.pic36w = New System.Windows.Forms.PictureBox
        Me.Process2bwd = New System.Diagnostics.Process
        Me.Process19w = New System.Diagnostics.Process
        Me.Process21w = New System.Diagnostics.Process
        Me.Process20w = New System.Diagnostics.Process
        Me.Process23w = New System.Diagnostics.Process
        Me.Process22w = New System.Diagnostics.Process
        Me.Process27w = New System.Diagnostics.Process
        Me.Process26w = New System.Diagnostics.Process
        Me.Process25w = New System.Diagnostics.Process
        Me.Process24w = New System.Diagnostics.Process
        Me.Process28w = New System.Diagnostics.Process
        Me.Process29w = New System.Diagnostics.Process
        Me.Process30w = New System.Diagnostics.Process
        Me.Process31w = New System.Diagnostics.Process
        Me.ProcessRapportTaal = New System.Diagnostics.Process
        Me.ProcessRapportWiskunde = New System.Diagnostics.Process
        Me.ProcessTaalNet = New System.Diagnostics.Process
        Me.Process2 = New System.Diagnostics.Process
        Me.webpanel = New System.Windows.Forms.Panel
        Me.tbGarant = New System.Windows.Forms.TextBox
        Me.btCyronoStop = New System.Windows.Forms.Button
        Me.tbCyrono = New System.Windows.Forms.TextBox
        Me.Cyrono = New System.Windows.Forms.WebBrowser
        Me.mnAfsluiten = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.menupanel.SuspendLayout()
        Me.lkrpanel.SuspendLayout()
        Me.taalpanel1.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic7t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1t, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.taalpanel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic10t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic9t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic8t, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.taalpanel3a.SuspendLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic22t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic21t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic20t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic19t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic18t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic17t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic16t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic15t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic14t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic13t, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.taalpanel4.SuspendLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic37t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic36t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic35t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic34t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic33t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic32t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic31t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic30t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic29t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic28t, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wispanel1a.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic10w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic9w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic8w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic7w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wispanel2a.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic25w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic24w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic23w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic22w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic21w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic20w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic19w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic18w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic17w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic16w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wispanel3.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic50w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic49w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic48w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic47w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic46w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic45w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic44w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wispanel4.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic59w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic58w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic57w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic56w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic55w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic54w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic53w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic52w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic51w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wispanel5.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic61w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic60w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.taalpanel3b.SuspendLayout()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic27t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic26t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic25t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic24t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic23t, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wispanel1b.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic15w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic14w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic13w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic26w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic27w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic28w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic29w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic30w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic31w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic32w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic33w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic34w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wispanel2b.SuspendLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic35w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wispanel2c.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic43w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic42w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic41w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic40w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic39w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic38w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic37w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic36w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem, Me.mnAfsluiten})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebstekCYRONO})
        Me.InfoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(50, 23)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'WebstekCYRONO
        '
        Me.WebstekCYRONO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebstekCYRONO.Name = "WebstekCYRONO"
        Me.WebstekCYRONO.Size = New System.Drawing.Size(184, 22)
        Me.WebstekCYRONO.Text = "Webstek CYRONO"
        '
        'auteur1
        '
        Me.auteur1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.auteur1.Cursor = System.Windows.Forms.Cursors.No
        Me.auteur1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteur1.ForeColor = System.Drawing.Color.White
        Me.auteur1.Location = New System.Drawing.Point(860, 2)
        Me.auteur1.Name = "auteur1"
        Me.auteur1.Size = New System.Drawing.Size(24, 24)
        Me.auteur1.TabIndex = 4321
        Me.auteur1.Text = "©"
        Me.auteur1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webstek
        '
        Me.webstek.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.webstek.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webstek.Font = New System.Drawing.Font("Monotype Corsiva", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webstek.ForeColor = System.Drawing.Color.White
        Me.webstek.Location = New System.Drawing.Point(885, 2)
        Me.webstek.Name = "webstek"
        Me.webstek.Size = New System.Drawing.Size(100, 24)
        Me.webstek.TabIndex = 4320
        Me.webstek.Text = "Karel Peeters"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'menupanel
        '
        Me.menupanel.BackColor = System.Drawing.Color.OldLace
        Me.menupanel.BackgroundImage = CType(resources.GetObject("menupanel.BackgroundImage"), System.Drawing.Image)
        Me.menupanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.menupanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.menupanel.Controls.Add(Me.btlkr)
        Me.menupanel.Controls.Add(Me.btsluiten)
        Me.menupanel.Controls.Add(Me.bt3w)
        Me.menupanel.Controls.Add(Me.Label7)
        Me.menupanel.Controls.Add(Me.bt5w)
        Me.menupanel.Controls.Add(Me.bt4w)
        Me.menupanel.Controls.Add(Me.bt2w)
        Me.menupanel.Controls.Add(Me.bt1w)
        Me.menupanel.Controls.Add(Me.Label4)
        Me.menupanel.Controls.Add(Me.bt4t)
        Me.menupanel.Controls.Add(Me.bt3t)
        Me.menupanel.Controls.Add(Me.bt2t)
        Me.menupanel.Controls.Add(Me.Label3)
        Me.menupanel.Controls.Add(Me.Label2)
        Me.menupanel.Controls.Add(Me.Label1)
        Me.menupanel.Controls.Add(Me.bt1t)
        Me.menupanel.Cursor = System.Windows.Forms.Cursors.No
        Me.menupanel.Location = New System.Drawing.Point(13, 32)
        Me.menupanel.Name = "menupanel"
        Me.menupanel.Size = New System.Drawing.Size(975, 630)
        Me.menupanel.TabIndex = 4322
        '
        'btlkr
        '
        Me.btlkr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btlkr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btlkr.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btlkr.Location = New System.Drawing.Point(394, 130)
        Me.btlkr.Name = "btlkr"
        Me.btlkr.Size = New System.Drawing.Size(180, 50)
        Me.btlkr.TabIndex = 37
        Me.btlkr.Text = "leerkracht"
        Me.btlkr.UseVisualStyleBackColor = False
        '
        'btsluiten
        '
        Me.btsluiten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btsluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btsluiten.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btsluiten.Location = New System.Drawing.Point(394, 230)
        Me.btsluiten.Name = "btsluiten"
        Me.btsluiten.Size = New System.Drawing.Size(180, 50)
        Me.btsluiten.TabIndex = 31
        Me.btsluiten.Text = "afsluiten"
        Me.btsluiten.UseVisualStyleBackColor = False
        '
        'bt3w
        '
        Me.bt3w.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt3w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt3w.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3w.Location = New System.Drawing.Point(708, 390)
        Me.bt3w.Name = "bt3w"
        Me.bt3w.Size = New System.Drawing.Size(180, 50)
        Me.bt3w.TabIndex = 25
        Me.bt3w.Text = "derde klas"
        Me.bt3w.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.No
        Me.Label7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(698, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(205, 50)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "oefeningen"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt5w
        '
        Me.bt5w.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt5w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt5w.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5w.Location = New System.Drawing.Point(708, 550)
        Me.bt5w.Name = "bt5w"
        Me.bt5w.Size = New System.Drawing.Size(180, 50)
        Me.bt5w.TabIndex = 17
        Me.bt5w.Text = "1ste - 6de klas"
        Me.bt5w.UseVisualStyleBackColor = False
        '
        'bt4w
        '
        Me.bt4w.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt4w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt4w.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4w.Location = New System.Drawing.Point(708, 470)
        Me.bt4w.Name = "bt4w"
        Me.bt4w.Size = New System.Drawing.Size(180, 50)
        Me.bt4w.TabIndex = 16
        Me.bt4w.Text = "4de - 6de klas"
        Me.bt4w.UseVisualStyleBackColor = False
        '
        'bt2w
        '
        Me.bt2w.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt2w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt2w.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2w.Location = New System.Drawing.Point(708, 310)
        Me.bt2w.Name = "bt2w"
        Me.bt2w.Size = New System.Drawing.Size(180, 50)
        Me.bt2w.TabIndex = 15
        Me.bt2w.Text = "tweede klas"
        Me.bt2w.UseVisualStyleBackColor = False
        '
        'bt1w
        '
        Me.bt1w.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt1w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt1w.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1w.Location = New System.Drawing.Point(708, 230)
        Me.bt1w.Name = "bt1w"
        Me.bt1w.Size = New System.Drawing.Size(180, 50)
        Me.bt1w.TabIndex = 14
        Me.bt1w.Text = "eerste klas"
        Me.bt1w.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.No
        Me.Label4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(58, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(205, 50)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "oefeningen"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt4t
        '
        Me.bt4t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt4t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt4t.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4t.Location = New System.Drawing.Point(68, 470)
        Me.bt4t.Name = "bt4t"
        Me.bt4t.Size = New System.Drawing.Size(180, 50)
        Me.bt4t.TabIndex = 6
        Me.bt4t.Text = "zesde klas"
        Me.bt4t.UseVisualStyleBackColor = False
        '
        'bt3t
        '
        Me.bt3t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt3t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt3t.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3t.Location = New System.Drawing.Point(68, 390)
        Me.bt3t.Name = "bt3t"
        Me.bt3t.Size = New System.Drawing.Size(180, 50)
        Me.bt3t.TabIndex = 5
        Me.bt3t.Text = "3de - 6de klas"
        Me.bt3t.UseVisualStyleBackColor = False
        '
        'bt2t
        '
        Me.bt2t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt2t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt2t.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2t.Location = New System.Drawing.Point(68, 310)
        Me.bt2t.Name = "bt2t"
        Me.bt2t.Size = New System.Drawing.Size(180, 50)
        Me.bt2t.TabIndex = 4
        Me.bt2t.Text = "tweede klas"
        Me.bt2t.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.No
        Me.Label3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(698, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 60)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "WISKUNDE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.No
        Me.Label2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(58, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(205, 60)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "MOEDERTAAL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.No
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(394, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 60)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "M E N U"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt1t
        '
        Me.bt1t.AutoSize = True
        Me.bt1t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt1t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt1t.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1t.Location = New System.Drawing.Point(68, 230)
        Me.bt1t.Name = "bt1t"
        Me.bt1t.Size = New System.Drawing.Size(180, 50)
        Me.bt1t.TabIndex = 0
        Me.bt1t.Text = "eerste klas"
        Me.bt1t.UseVisualStyleBackColor = False
        '
        'lkrpanel
        '
        Me.lkrpanel.BackgroundImage = CType(resources.GetObject("lkrpanel.BackgroundImage"), System.Drawing.Image)
        Me.lkrpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.lkrpanel.Controls.Add(Me.btRapportWiskunde)
        Me.lkrpanel.Controls.Add(Me.btRapportTaal)
        Me.lkrpanel.Controls.Add(Me.btMenu)
        Me.lkrpanel.Controls.Add(Me.bt3wd)
        Me.lkrpanel.Controls.Add(Me.bt5wd)
        Me.lkrpanel.Controls.Add(Me.bt4wd)
        Me.lkrpanel.Controls.Add(Me.bt2wd)
        Me.lkrpanel.Controls.Add(Me.bt1wd)
        Me.lkrpanel.Controls.Add(Me.Label9)
        Me.lkrpanel.Controls.Add(Me.Label10)
        Me.lkrpanel.Controls.Add(Me.bt4td)
        Me.lkrpanel.Controls.Add(Me.bt3td)
        Me.lkrpanel.Controls.Add(Me.bt2td)
        Me.lkrpanel.Controls.Add(Me.bt1td)
        Me.lkrpanel.Controls.Add(Me.Label11)
        Me.lkrpanel.Controls.Add(Me.Label12)
        Me.lkrpanel.Cursor = System.Windows.Forms.Cursors.No
        Me.lkrpanel.Location = New System.Drawing.Point(-680, 32)
        Me.lkrpanel.Name = "lkrpanel"
        Me.lkrpanel.Size = New System.Drawing.Size(975, 630)
        Me.lkrpanel.TabIndex = 4323
        Me.lkrpanel.Visible = False
        '
        'btRapportWiskunde
        '
        Me.btRapportWiskunde.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btRapportWiskunde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btRapportWiskunde.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRapportWiskunde.Location = New System.Drawing.Point(368, 310)
        Me.btRapportWiskunde.Name = "btRapportWiskunde"
        Me.btRapportWiskunde.Size = New System.Drawing.Size(246, 50)
        Me.btRapportWiskunde.TabIndex = 54
        Me.btRapportWiskunde.Text = "Wiskunderapport"
        Me.btRapportWiskunde.UseVisualStyleBackColor = False
        '
        'btRapportTaal
        '
        Me.btRapportTaal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btRapportTaal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btRapportTaal.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRapportTaal.Location = New System.Drawing.Point(368, 230)
        Me.btRapportTaal.Name = "btRapportTaal"
        Me.btRapportTaal.Size = New System.Drawing.Size(246, 50)
        Me.btRapportTaal.TabIndex = 52
        Me.btRapportTaal.Text = "T a a l r a p p o r t "
        Me.btRapportTaal.UseVisualStyleBackColor = False
        '
        'btMenu
        '
        Me.btMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btMenu.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMenu.Location = New System.Drawing.Point(428, 50)
        Me.btMenu.Name = "btMenu"
        Me.btMenu.Size = New System.Drawing.Size(120, 50)
        Me.btMenu.TabIndex = 45
        Me.btMenu.Text = "Menu"
        Me.btMenu.UseVisualStyleBackColor = False
        '
        'bt3wd
        '
        Me.bt3wd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt3wd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt3wd.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3wd.Location = New System.Drawing.Point(708, 390)
        Me.bt3wd.Name = "bt3wd"
        Me.bt3wd.Size = New System.Drawing.Size(180, 50)
        Me.bt3wd.TabIndex = 44
        Me.bt3wd.Text = "derde klas"
        Me.bt3wd.UseVisualStyleBackColor = False
        '
        'bt5wd
        '
        Me.bt5wd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt5wd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt5wd.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5wd.Location = New System.Drawing.Point(708, 550)
        Me.bt5wd.Name = "bt5wd"
        Me.bt5wd.Size = New System.Drawing.Size(180, 50)
        Me.bt5wd.TabIndex = 43
        Me.bt5wd.Text = "1ste - 6de klas"
        Me.bt5wd.UseVisualStyleBackColor = False
        '
        'bt4wd
        '
        Me.bt4wd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt4wd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt4wd.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4wd.Location = New System.Drawing.Point(708, 470)
        Me.bt4wd.Name = "bt4wd"
        Me.bt4wd.Size = New System.Drawing.Size(180, 50)
        Me.bt4wd.TabIndex = 42
        Me.bt4wd.Text = "4de - 6de klas"
        Me.bt4wd.UseVisualStyleBackColor = False
        '
        'bt2wd
        '
        Me.bt2wd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt2wd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt2wd.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2wd.Location = New System.Drawing.Point(708, 310)
        Me.bt2wd.Name = "bt2wd"
        Me.bt2wd.Size = New System.Drawing.Size(180, 50)
        Me.bt2wd.TabIndex = 41
        Me.bt2wd.Text = "tweede klas"
        Me.bt2wd.UseVisualStyleBackColor = False
        '
        'bt1wd
        '
        Me.bt1wd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt1wd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt1wd.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1wd.Location = New System.Drawing.Point(708, 230)
        Me.bt1wd.Name = "bt1wd"
        Me.bt1wd.Size = New System.Drawing.Size(180, 50)
        Me.bt1wd.TabIndex = 40
        Me.bt1wd.Text = "eerste klas"
        Me.bt1wd.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.No
        Me.Label9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(698, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(205, 50)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "doelstellingen"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.No
        Me.Label10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(58, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(205, 50)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "doelstellingen"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt4td
        '
        Me.bt4td.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt4td.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt4td.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4td.Location = New System.Drawing.Point(68, 470)
        Me.bt4td.Name = "bt4td"
        Me.bt4td.Size = New System.Drawing.Size(180, 50)
        Me.bt4td.TabIndex = 37
        Me.bt4td.Text = "zesde klas"
        Me.bt4td.UseVisualStyleBackColor = False
        '
        'bt3td
        '
        Me.bt3td.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt3td.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt3td.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3td.Location = New System.Drawing.Point(68, 390)
        Me.bt3td.Name = "bt3td"
        Me.bt3td.Size = New System.Drawing.Size(180, 50)
        Me.bt3td.TabIndex = 36
        Me.bt3td.Text = "3de - 6de klas"
        Me.bt3td.UseVisualStyleBackColor = False
        '
        'bt2td
        '
        Me.bt2td.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt2td.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt2td.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2td.Location = New System.Drawing.Point(68, 310)
        Me.bt2td.Name = "bt2td"
        Me.bt2td.Size = New System.Drawing.Size(180, 50)
        Me.bt2td.TabIndex = 35
        Me.bt2td.Text = "tweede klas"
        Me.bt2td.UseVisualStyleBackColor = False
        '
        'bt1td
        '
        Me.bt1td.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bt1td.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bt1td.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1td.Location = New System.Drawing.Point(68, 230)
        Me.bt1td.Name = "bt1td"
        Me.bt1td.Size = New System.Drawing.Size(180, 50)
        Me.bt1td.TabIndex = 34
        Me.bt1td.Text = "eerste klas"
        Me.bt1td.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.No
        Me.Label11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(698, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(205, 60)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "WISKUNDE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.No
        Me.Label12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(58, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(205, 60)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "MOEDERTAAL"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer100
        '
        Me.Timer100.Enabled = True
        '
        'taalpanel1
        '
        Me.taalpanel1.BackgroundImage = CType(resources.GetObject("taalpanel1.BackgroundImage"), System.Drawing.Image)
        Me.taalpanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.taalpanel1.Controls.Add(Me.PictureBox37)
        Me.taalpanel1.Controls.Add(Me.PictureBox7)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
