<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PuzzleForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PuzzleForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuItem0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtraMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.AnswerBottomLabel15 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel12 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel9 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel6 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel3 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel3 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel6 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel9 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel15 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel12 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel14 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel13 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel11 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel10 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel8 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel7 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel5 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel4 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel2 = New System.Windows.Forms.Label()
        Me.AnswerBottomLabel1 = New System.Windows.Forms.Label()
        Me.achtergrond = New System.Windows.Forms.Label()
        Me.ClueLabel16 = New System.Windows.Forms.Label()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.ClueLabel7 = New System.Windows.Forms.Label()
        Me.ClueLabel14 = New System.Windows.Forms.Label()
        Me.ClueLabel6 = New System.Windows.Forms.Label()
        Me.ClueLabel8 = New System.Windows.Forms.Label()
        Me.ClueLabel9 = New System.Windows.Forms.Label()
        Me.ClueLabel15 = New System.Windows.Forms.Label()
        Me.ClueLabel2 = New System.Windows.Forms.Label()
        Me.ClueLabel10 = New System.Windows.Forms.Label()
        Me.ClueLabel11 = New System.Windows.Forms.Label()
        Me.ClueLabel3 = New System.Windows.Forms.Label()
        Me.ClueLabel4 = New System.Windows.Forms.Label()
        Me.ClueLabel5 = New System.Windows.Forms.Label()
        Me.ClueLabel12 = New System.Windows.Forms.Label()
        Me.ClueLabel13 = New System.Windows.Forms.Label()
        Me.ClueLabel1 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel2 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel4 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel5 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel7 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel8 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel10 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel14 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel11 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel13 = New System.Windows.Forms.Label()
        Me.AnswerTopLabel1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.ExerciseButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.klikX = New System.Windows.Forms.Label()
        Me.PuzzleHintLabel = New System.Windows.Forms.Label()
        Me.klikY = New System.Windows.Forms.Label()
        Me.PuzzleLabel5 = New System.Windows.Forms.Label()
        Me.PuzzleLabel5A = New System.Windows.Forms.Label()
        Me.PuzzleLabel5B = New System.Windows.Forms.Label()
        Me.PuzzleWordLabel = New System.Windows.Forms.Label()
        Me.PuzzleLabel3A = New System.Windows.Forms.Label()
        Me.PuzzleLabel4A = New System.Windows.Forms.Label()
        Me.Puzzle1bLabel = New System.Windows.Forms.Label()
        Me.Puzzle2bLabel = New System.Windows.Forms.Label()
        Me.Puzzle4bLabel = New System.Windows.Forms.Label()
        Me.Puzzle3bLabel = New System.Windows.Forms.Label()
        Me.Puzzle2Label = New System.Windows.Forms.Label()
        Me.Puzzle3Label = New System.Windows.Forms.Label()
        Me.Puzzle4Label = New System.Windows.Forms.Label()
        Me.Puzzle1aLabel = New System.Windows.Forms.Label()
        Me.Puzzle2aLabel = New System.Windows.Forms.Label()
        Me.Puzzle1Label = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.CorrectImage = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Timer4000 = New System.Windows.Forms.Timer(Me.components)
        Me.OffLabel = New System.Windows.Forms.Label()
        Me.OnPicture = New System.Windows.Forms.PictureBox()
        Me.OffButton = New System.Windows.Forms.Button()
        Me.OnButton = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.punten = New System.Windows.Forms.Panel()
        Me.SeriesCounter10 = New System.Windows.Forms.Label()
        Me.SeriesCounter9 = New System.Windows.Forms.Label()
        Me.SeriesCounter8 = New System.Windows.Forms.Label()
        Me.SeriesCounter5 = New System.Windows.Forms.Label()
        Me.SeriesCounter6 = New System.Windows.Forms.Label()
        Me.SeriesCounter7 = New System.Windows.Forms.Label()
        Me.SeriesCounter4 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.OperationCountLabel = New System.Windows.Forms.Label()
        Me.SeriesCounter1 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.SeriesCounter2 = New System.Windows.Forms.Label()
        Me.SeriesCounter3 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TotalCountLabel = New System.Windows.Forms.Label()
        Me.lbGoed = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lbFout = New System.Windows.Forms.Label()
        Me.auteurspanel = New System.Windows.Forms.Panel()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.naampanel = New System.Windows.Forms.Panel()
        Me.Panelx = New System.Windows.Forms.Panel()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btSluit = New System.Windows.Forms.Button()
        Me.Raad = New System.Windows.Forms.Label()
        Me.NameLabel1 = New System.Windows.Forms.Label()
        Me.NameLabel4 = New System.Windows.Forms.Label()
        Me.NameLabel0 = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NameLabel3 = New System.Windows.Forms.Label()
        Me.tbFam = New System.Windows.Forms.TextBox()
        Me.NameLabel5 = New System.Windows.Forms.Label()
        Me.NameLabel2 = New System.Windows.Forms.Label()
        Me.Panely = New System.Windows.Forms.Panel()
        Me.Picture = New System.Windows.Forms.PictureBox()
        Me.voldoende = New System.Windows.Forms.Label()
        Me.webpanel = New System.Windows.Forms.Panel()
        Me.btCyronoStop = New System.Windows.Forms.Button()
        Me.tbCyrono = New System.Windows.Forms.TextBox()
        Me.Cyrono = New System.Windows.Forms.WebBrowser()
        Me.evaluatiepanel = New System.Windows.Forms.Panel()
        Me.picBlij = New System.Windows.Forms.PictureBox()
        Me.picFier = New System.Windows.Forms.PictureBox()
        Me.picSip = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EvaluationLabel1 = New System.Windows.Forms.Label()
        Me.EvaluationLabel2 = New System.Windows.Forms.Label()
        Me.EvaluationLabel3 = New System.Windows.Forms.Label()
        Me.audio1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorrectImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OnPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.auteurspanel.SuspendLayout()
        Me.infopanel.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem0, Me.mnInfo, Me.mnAudio})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuItem0
        '
        Me.MenuItem0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7, Me.MenuItem8, Me.MenuItem9, Me.mnStop})
        Me.MenuItem0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem0.Name = "mn0"
        Me.MenuItem0.Size = New System.Drawing.Size(59, 23)
        Me.MenuItem0.Text = "Menu"
        '
        'MenuItem1
        '
        Me.MenuItem1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem1.Name = "mn1"
        Me.MenuItem1.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem1.Text = "1. Bij woordparen zoals   k n i p  --   p i n k    de letters in de juiste volgor" & _
            "de aanklikken."
        '
        'MenuItem2
        '
        Me.MenuItem2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem2.Name = "mn2"
        Me.MenuItem2.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem2.Text = "2. Bij woordparen zoals   b r a k  --   k r a b    de letters in de juiste volgor" & _
            "de aanklikken."
        '
        'MenuItem3
        '
        Me.MenuItem3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem3.Name = "mn3"
        Me.MenuItem3.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem3.Text = "3. Bij een woord zoals   k n i p   op  het bijpassende woord    p i n k   klikke" & _
            "n."
        '
        'MenuItem4
        '
        Me.MenuItem4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem4.Name = "mn4"
        Me.MenuItem4.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem4.Text = "4. Bij woordparen zoals   s l ee p  --   s p ee l    de letters in de juiste volg" & _
            "orde aanklikken."
        '
        'MenuItem5
        '
        Me.MenuItem5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem5.Name = "mn5"
        Me.MenuItem5.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem5.Text = "5. Bij woordparen zoals   k aa r t  --   r aa k t    de letters in de juiste volg" & _
            "orde aanklikken."
        '
        'MenuItem6
        '
        Me.MenuItem6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem6.Name = "mn6"
        Me.MenuItem6.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem6.Text = "6. Bij een woord zoals   s l ee p   op  het bijpassende woord    s p ee l   klik" & _
            "ken."
        '
        'MenuItem7
        '
        Me.MenuItem7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem7.Name = "mn7"
        Me.MenuItem7.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem7.Text = "7. Bij woordparen zoals   s t oe p  --   p oe t s    de letters in de juiste volg" & _
            "orde aanklikken."
        '
        'MenuItem8
        '
        Me.MenuItem8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem8.Name = "mn8"
        Me.MenuItem8.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem8.Text = "8. Bij woordparen zoals   s p aa r  --   p aa r s    de letters in de juiste volgo" & _
            "rde aanklikken."
        '
        'MenuItem9
        '
        Me.MenuItem9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItem9.Name = "mn9"
        Me.MenuItem9.Size = New System.Drawing.Size(599, 22)
        Me.MenuItem9.Text = "9. Bij een woord zoals   s t oe p   op  het bijpassende woord    p oe t s   klikke" & _
            "n."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(599, 22)
        Me.mnStop.Text = "    Stoppen"
        '
        'mnInfo
        '
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.mnRapport, Me.mnWebstek})
        Me.mnInfo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnInfo.Name = "mnInfo"
        Me.mnInfo.Size = New System.Drawing.Size(50, 23)
        Me.mnInfo.Text = "Info"
        '
        'mnAuteur
        '
        Me.mnAuteur.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAuteur.Name = "mnAuteur"
        Me.mnAuteur.Size = New System.Drawing.Size(188, 22)
        Me.mnAuteur.Text = "Auteur"
        '
        'mnRapport
        '
        Me.mnRapport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnRapport.Name = "mnRapport"
        Me.mnRapport.Size = New System.Drawing.Size(188, 22)
        Me.mnRapport.Text = "Rapport"
        '
        'mnWebstek
        '
        Me.mnWebstek.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnWebstek.Name = "mnWebstek"
        Me.mnWebstek.Size = New System.Drawing.Size(188, 22)
        Me.mnWebstek.Text = "Webstek  CYRONO"
        '
        'mnAudio
        '
        Me.mnAudio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExtraMenuItem})
        Me.mnAudio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAudio.Name = "mnAudio"
        Me.mnAudio.Size = New System.Drawing.Size(63, 23)
        Me.mnAudio.Text = "Audio"
        '
        'ExtraMenuItem
        '
        Me.ExtraMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraMenuItem.Name = "mn1a"
        Me.ExtraMenuItem.Size = New System.Drawing.Size(412, 22)
        Me.ExtraMenuItem.Text = "Staan de luidsprekers aan  of  ligt de hoofdtelefoon klaar ?"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.goed2a)
        Me.Panel2.Controls.Add(Me.goed1a)
        Me.Panel2.Controls.Add(Me.fout1a)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel15)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel12)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel9)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel6)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel3)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel3)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel6)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel9)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel15)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel12)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel14)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel13)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel11)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel10)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel8)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel7)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel5)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel4)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel2)
        Me.Panel2.Controls.Add(Me.AnswerBottomLabel1)
        Me.Panel2.Controls.Add(Me.achtergrond)
        Me.Panel2.Controls.Add(Me.ClueLabel16)
        Me.Panel2.Controls.Add(Me.InfoLabel)
        Me.Panel2.Controls.Add(Me.ClueLabel7)
        Me.Panel2.Controls.Add(Me.ClueLabel14)
        Me.Panel2.Controls.Add(Me.ClueLabel6)
        Me.Panel2.Controls.Add(Me.ClueLabel8)
        Me.Panel2.Controls.Add(Me.ClueLabel9)
        Me.Panel2.Controls.Add(Me.ClueLabel15)
        Me.Panel2.Controls.Add(Me.ClueLabel2)
        Me.Panel2.Controls.Add(Me.ClueLabel10)
        Me.Panel2.Controls.Add(Me.ClueLabel11)
        Me.Panel2.Controls.Add(Me.ClueLabel3)
        Me.Panel2.Controls.Add(Me.ClueLabel4)
        Me.Panel2.Controls.Add(Me.ClueLabel5)
        Me.Panel2.Controls.Add(Me.ClueLabel12)
        Me.Panel2.Controls.Add(Me.ClueLabel13)
        Me.Panel2.Controls.Add(Me.ClueLabel1)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel2)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel4)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel5)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel7)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel8)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel10)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel14)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel11)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel13)
        Me.Panel2.Controls.Add(Me.AnswerTopLabel1)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(9, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(978, 535)
        Me.Panel2.TabIndex = 4284
        Me.Panel2.Visible = False
        '
        'goed2a
        '
        Me.goed2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(576, 303)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 4284
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'goed1a
        '
        Me.goed1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(576, 51)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 4283
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(583, 189)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(50, 50)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 4282
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'AnswerBottomLabel15
        '
        Me.AnswerBottomLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel15.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel15.Location = New System.Drawing.Point(345, 480)
        Me.AnswerBottomLabel15.Name = "lb15a2"
        Me.AnswerBottomLabel15.Size = New System.Drawing.Size(170, 52)
        Me.AnswerBottomLabel15.TabIndex = 4280
        Me.AnswerBottomLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel12
        '
        Me.AnswerBottomLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel12.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel12.Location = New System.Drawing.Point(345, 375)
        Me.AnswerBottomLabel12.Name = "lb12a2"
        Me.AnswerBottomLabel12.Size = New System.Drawing.Size(170, 52)
        Me.AnswerBottomLabel12.TabIndex = 4279
        Me.AnswerBottomLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel9
        '
        Me.AnswerBottomLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel9.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel9.Location = New System.Drawing.Point(345, 269)
        Me.AnswerBottomLabel9.Name = "lb9a2"
        Me.AnswerBottomLabel9.Size = New System.Drawing.Size(170, 53)
        Me.AnswerBottomLabel9.TabIndex = 4278
        Me.AnswerBottomLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel6
        '
        Me.AnswerBottomLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel6.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel6.Location = New System.Drawing.Point(345, 163)
        Me.AnswerBottomLabel6.Name = "lb6a2"
        Me.AnswerBottomLabel6.Size = New System.Drawing.Size(170, 53)
        Me.AnswerBottomLabel6.TabIndex = 4277
        Me.AnswerBottomLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel3
        '
        Me.AnswerBottomLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel3.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel3.Location = New System.Drawing.Point(345, 56)
        Me.AnswerBottomLabel3.Name = "lb3a2"
        Me.AnswerBottomLabel3.Size = New System.Drawing.Size(170, 53)
        Me.AnswerBottomLabel3.TabIndex = 4276
        Me.AnswerBottomLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel3
        '
        Me.AnswerTopLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel3.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel3.Location = New System.Drawing.Point(345, 3)
        Me.AnswerTopLabel3.Name = "lb3a1"
        Me.AnswerTopLabel3.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel3.TabIndex = 4275
        Me.AnswerTopLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel6
        '
        Me.AnswerTopLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel6.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel6.Location = New System.Drawing.Point(345, 110)
        Me.AnswerTopLabel6.Name = "lb6a1"
        Me.AnswerTopLabel6.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel6.TabIndex = 4274
        Me.AnswerTopLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel9
        '
        Me.AnswerTopLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel9.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel9.Location = New System.Drawing.Point(345, 217)
        Me.AnswerTopLabel9.Name = "lb9a1"
        Me.AnswerTopLabel9.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel9.TabIndex = 4273
        Me.AnswerTopLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel15
        '
        Me.AnswerTopLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel15.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel15.Location = New System.Drawing.Point(345, 428)
        Me.AnswerTopLabel15.Name = "lb15a1"
        Me.AnswerTopLabel15.Size = New System.Drawing.Size(170, 52)
        Me.AnswerTopLabel15.TabIndex = 4272
        Me.AnswerTopLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel12
        '
        Me.AnswerTopLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel12.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel12.Location = New System.Drawing.Point(345, 323)
        Me.AnswerTopLabel12.Name = "lb12a1"
        Me.AnswerTopLabel12.Size = New System.Drawing.Size(170, 52)
        Me.AnswerTopLabel12.TabIndex = 4271
        Me.AnswerTopLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel14
        '
        Me.AnswerBottomLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel14.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel14.Location = New System.Drawing.Point(174, 480)
        Me.AnswerBottomLabel14.Name = "lb14a2"
        Me.AnswerBottomLabel14.Size = New System.Drawing.Size(170, 52)
        Me.AnswerBottomLabel14.TabIndex = 4270
        Me.AnswerBottomLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel13
        '
        Me.AnswerBottomLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel13.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel13.Location = New System.Drawing.Point(3, 480)
        Me.AnswerBottomLabel13.Name = "lb13a2"
        Me.AnswerBottomLabel13.Size = New System.Drawing.Size(170, 52)
        Me.AnswerBottomLabel13.TabIndex = 4269
        Me.AnswerBottomLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel11
        '
        Me.AnswerBottomLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel11.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel11.Location = New System.Drawing.Point(174, 375)
        Me.AnswerBottomLabel11.Name = "lb11a2"
        Me.AnswerBottomLabel11.Size = New System.Drawing.Size(170, 52)
        Me.AnswerBottomLabel11.TabIndex = 4268
        Me.AnswerBottomLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel10
        '
        Me.AnswerBottomLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel10.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel10.Location = New System.Drawing.Point(3, 375)
        Me.AnswerBottomLabel10.Name = "lb10a2"
        Me.AnswerBottomLabel10.Size = New System.Drawing.Size(170, 52)
        Me.AnswerBottomLabel10.TabIndex = 4267
        Me.AnswerBottomLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel8
        '
        Me.AnswerBottomLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel8.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel8.Location = New System.Drawing.Point(174, 269)
        Me.AnswerBottomLabel8.Name = "lb8a2"
        Me.AnswerBottomLabel8.Size = New System.Drawing.Size(170, 53)
        Me.AnswerBottomLabel8.TabIndex = 4266
        Me.AnswerBottomLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel7
        '
        Me.AnswerBottomLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel7.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel7.Location = New System.Drawing.Point(3, 270)
        Me.AnswerBottomLabel7.Name = "lb7a2"
        Me.AnswerBottomLabel7.Size = New System.Drawing.Size(170, 52)
        Me.AnswerBottomLabel7.TabIndex = 4265
        Me.AnswerBottomLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel5
        '
        Me.AnswerBottomLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel5.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel5.Location = New System.Drawing.Point(174, 163)
        Me.AnswerBottomLabel5.Name = "lb5a2"
        Me.AnswerBottomLabel5.Size = New System.Drawing.Size(170, 53)
        Me.AnswerBottomLabel5.TabIndex = 4264
        Me.AnswerBottomLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel4
        '
        Me.AnswerBottomLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel4.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel4.Location = New System.Drawing.Point(3, 163)
        Me.AnswerBottomLabel4.Name = "lb4a2"
        Me.AnswerBottomLabel4.Size = New System.Drawing.Size(170, 53)
        Me.AnswerBottomLabel4.TabIndex = 4263
        Me.AnswerBottomLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel2
        '
        Me.AnswerBottomLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel2.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel2.Location = New System.Drawing.Point(174, 56)
        Me.AnswerBottomLabel2.Name = "lb2a2"
        Me.AnswerBottomLabel2.Size = New System.Drawing.Size(170, 53)
        Me.AnswerBottomLabel2.TabIndex = 4262
        Me.AnswerBottomLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerBottomLabel1
        '
        Me.AnswerBottomLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerBottomLabel1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBottomLabel1.ForeColor = System.Drawing.Color.Red
        Me.AnswerBottomLabel1.Location = New System.Drawing.Point(3, 56)
        Me.AnswerBottomLabel1.Name = "lb1a2"
        Me.AnswerBottomLabel1.Size = New System.Drawing.Size(170, 53)
        Me.AnswerBottomLabel1.TabIndex = 4261
        Me.AnswerBottomLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'achtergrond
        '
        Me.achtergrond.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.achtergrond.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.achtergrond.ForeColor = System.Drawing.Color.Blue
        Me.achtergrond.Location = New System.Drawing.Point(517, 3)
        Me.achtergrond.Name = "achtergrond"
        Me.achtergrond.Size = New System.Drawing.Size(175, 529)
        Me.achtergrond.TabIndex = 4260
        Me.achtergrond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel16
        '
        Me.ClueLabel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel16.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel16.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel16.Location = New System.Drawing.Point(835, 478)
        Me.ClueLabel16.Name = "lb16"
        Me.ClueLabel16.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel16.TabIndex = 4259
        Me.ClueLabel16.Text = "16"
        Me.ClueLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InfoLabel
        '
        Me.InfoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InfoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel.Location = New System.Drawing.Point(693, 2)
        Me.InfoLabel.Name = "info"
        Me.InfoLabel.Size = New System.Drawing.Size(283, 90)
        Me.InfoLabel.TabIndex = 4258
        Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel7
        '
        Me.ClueLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel7.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel7.Location = New System.Drawing.Point(694, 423)
        Me.ClueLabel7.Name = "lb7"
        Me.ClueLabel7.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel7.TabIndex = 4257
        Me.ClueLabel7.Text = "7"
        Me.ClueLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel14
        '
        Me.ClueLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel14.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel14.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel14.Location = New System.Drawing.Point(835, 368)
        Me.ClueLabel14.Name = "lb14"
        Me.ClueLabel14.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel14.TabIndex = 4256
        Me.ClueLabel14.Text = "14"
        Me.ClueLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel6
        '
        Me.ClueLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel6.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel6.Location = New System.Drawing.Point(694, 368)
        Me.ClueLabel6.Name = "lb6"
        Me.ClueLabel6.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel6.TabIndex = 4255
        Me.ClueLabel6.Text = "6"
        Me.ClueLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel8
        '
        Me.ClueLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel8.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel8.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel8.Location = New System.Drawing.Point(694, 478)
        Me.ClueLabel8.Name = "lb8"
        Me.ClueLabel8.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel8.TabIndex = 4254
        Me.ClueLabel8.Text = "8"
        Me.ClueLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel9
        '
        Me.ClueLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel9.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel9.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel9.Location = New System.Drawing.Point(835, 93)
        Me.ClueLabel9.Name = "lb9"
        Me.ClueLabel9.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel9.TabIndex = 4253
        Me.ClueLabel9.Text = "9"
        Me.ClueLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel15
        '
        Me.ClueLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel15.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel15.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel15.Location = New System.Drawing.Point(835, 423)
        Me.ClueLabel15.Name = "lb15"
        Me.ClueLabel15.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel15.TabIndex = 4252
        Me.ClueLabel15.Text = "15"
        Me.ClueLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel2
        '
        Me.ClueLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel2.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel2.Location = New System.Drawing.Point(694, 148)
        Me.ClueLabel2.Name = "lb2"
        Me.ClueLabel2.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel2.TabIndex = 4251
        Me.ClueLabel2.Text = "2"
        Me.ClueLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel10
        '
        Me.ClueLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel10.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel10.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel10.Location = New System.Drawing.Point(835, 148)
        Me.ClueLabel10.Name = "lb10"
        Me.ClueLabel10.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel10.TabIndex = 4250
        Me.ClueLabel10.Text = "10"
        Me.ClueLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel11
        '
        Me.ClueLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel11.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel11.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel11.Location = New System.Drawing.Point(835, 203)
        Me.ClueLabel11.Name = "lb11"
        Me.ClueLabel11.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel11.TabIndex = 4249
        Me.ClueLabel11.Text = "11"
        Me.ClueLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel3
        '
        Me.ClueLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel3.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel3.Location = New System.Drawing.Point(694, 203)
        Me.ClueLabel3.Name = "lb3"
        Me.ClueLabel3.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel3.TabIndex = 4248
        Me.ClueLabel3.Text = "3"
        Me.ClueLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel4
        '
        Me.ClueLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel4.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel4.Location = New System.Drawing.Point(694, 258)
        Me.ClueLabel4.Name = "lb4"
        Me.ClueLabel4.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel4.TabIndex = 4247
        Me.ClueLabel4.Text = "4"
        Me.ClueLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel5
        '
        Me.ClueLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel5.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel5.Location = New System.Drawing.Point(694, 313)
        Me.ClueLabel5.Name = "lb5"
        Me.ClueLabel5.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel5.TabIndex = 4246
        Me.ClueLabel5.Text = "5"
        Me.ClueLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel12
        '
        Me.ClueLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel12.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel12.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel12.Location = New System.Drawing.Point(835, 258)
        Me.ClueLabel12.Name = "lb12"
        Me.ClueLabel12.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel12.TabIndex = 4245
        Me.ClueLabel12.Text = "12"
        Me.ClueLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel13
        '
        Me.ClueLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel13.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel13.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel13.Location = New System.Drawing.Point(835, 313)
        Me.ClueLabel13.Name = "lb13"
        Me.ClueLabel13.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel13.TabIndex = 4244
        Me.ClueLabel13.Text = "13"
        Me.ClueLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueLabel1
        '
        Me.ClueLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClueLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClueLabel1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueLabel1.ForeColor = System.Drawing.Color.Red
        Me.ClueLabel1.Location = New System.Drawing.Point(694, 93)
        Me.ClueLabel1.Name = "lb1"
        Me.ClueLabel1.Size = New System.Drawing.Size(140, 54)
        Me.ClueLabel1.TabIndex = 4243
        Me.ClueLabel1.Text = "1"
        Me.ClueLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel2
        '
        Me.AnswerTopLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel2.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel2.Location = New System.Drawing.Point(174, 3)
        Me.AnswerTopLabel2.Name = "lb2a1"
        Me.AnswerTopLabel2.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel2.TabIndex = 4242
        Me.AnswerTopLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel4
        '
        Me.AnswerTopLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel4.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel4.Location = New System.Drawing.Point(3, 110)
        Me.AnswerTopLabel4.Name = "lb4a1"
        Me.AnswerTopLabel4.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel4.TabIndex = 4241
        Me.AnswerTopLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel5
        '
        Me.AnswerTopLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel5.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel5.Location = New System.Drawing.Point(174, 110)
        Me.AnswerTopLabel5.Name = "lb5a1"
        Me.AnswerTopLabel5.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel5.TabIndex = 4240
        Me.AnswerTopLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel7
        '
        Me.AnswerTopLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel7.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel7.Location = New System.Drawing.Point(3, 217)
        Me.AnswerTopLabel7.Name = "lb7a1"
        Me.AnswerTopLabel7.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel7.TabIndex = 4239
        Me.AnswerTopLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel8
        '
        Me.AnswerTopLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel8.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel8.Location = New System.Drawing.Point(174, 217)
        Me.AnswerTopLabel8.Name = "lb8a1"
        Me.AnswerTopLabel8.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel8.TabIndex = 4238
        Me.AnswerTopLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel10
        '
        Me.AnswerTopLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel10.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel10.Location = New System.Drawing.Point(3, 323)
        Me.AnswerTopLabel10.Name = "lb10a1"
        Me.AnswerTopLabel10.Size = New System.Drawing.Size(170, 52)
        Me.AnswerTopLabel10.TabIndex = 4237
        Me.AnswerTopLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel14
        '
        Me.AnswerTopLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel14.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel14.Location = New System.Drawing.Point(174, 428)
        Me.AnswerTopLabel14.Name = "lb14a1"
        Me.AnswerTopLabel14.Size = New System.Drawing.Size(170, 52)
        Me.AnswerTopLabel14.TabIndex = 4236
        Me.AnswerTopLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel11
        '
        Me.AnswerTopLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel11.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel11.Location = New System.Drawing.Point(174, 323)
        Me.AnswerTopLabel11.Name = "lb11a1"
        Me.AnswerTopLabel11.Size = New System.Drawing.Size(170, 52)
        Me.AnswerTopLabel11.TabIndex = 4235
        Me.AnswerTopLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel13
        '
        Me.AnswerTopLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel13.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel13.Location = New System.Drawing.Point(3, 428)
        Me.AnswerTopLabel13.Name = "lb13a1"
        Me.AnswerTopLabel13.Size = New System.Drawing.Size(170, 52)
        Me.AnswerTopLabel13.TabIndex = 4234
        Me.AnswerTopLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnswerTopLabel1
        '
        Me.AnswerTopLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnswerTopLabel1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerTopLabel1.ForeColor = System.Drawing.Color.Blue
        Me.AnswerTopLabel1.Location = New System.Drawing.Point(3, 3)
        Me.AnswerTopLabel1.Name = "lb1a1"
        Me.AnswerTopLabel1.Size = New System.Drawing.Size(170, 53)
        Me.AnswerTopLabel1.TabIndex = 4233
        Me.AnswerTopLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.fout1)
        Me.Panel1.Controls.Add(Me.ExerciseButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.audio)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.klikX)
        Me.Panel1.Controls.Add(Me.PuzzleHintLabel)
        Me.Panel1.Controls.Add(Me.klikY)
        Me.Panel1.Controls.Add(Me.PuzzleLabel5)
        Me.Panel1.Controls.Add(Me.PuzzleLabel5A)
        Me.Panel1.Controls.Add(Me.PuzzleLabel5B)
        Me.Panel1.Controls.Add(Me.PuzzleWordLabel)
        Me.Panel1.Controls.Add(Me.PuzzleLabel3A)
        Me.Panel1.Controls.Add(Me.PuzzleLabel4A)
        Me.Panel1.Controls.Add(Me.Puzzle1bLabel)
        Me.Panel1.Controls.Add(Me.Puzzle2bLabel)
        Me.Panel1.Controls.Add(Me.Puzzle4bLabel)
        Me.Panel1.Controls.Add(Me.Puzzle3bLabel)
        Me.Panel1.Controls.Add(Me.Puzzle2Label)
        Me.Panel1.Controls.Add(Me.Puzzle3Label)
        Me.Panel1.Controls.Add(Me.Puzzle4Label)
        Me.Panel1.Controls.Add(Me.Puzzle1aLabel)
        Me.Panel1.Controls.Add(Me.Puzzle2aLabel)
        Me.Panel1.Controls.Add(Me.Puzzle1Label)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 535)
        Me.Panel1.TabIndex = 4285
        Me.Panel1.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(459, 282)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(50, 50)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 2400
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'ExerciseButton
        '
        Me.ExerciseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExerciseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExerciseButton.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExerciseButton.ForeColor = System.Drawing.Color.Blue
        Me.ExerciseButton.Location = New System.Drawing.Point(391, 283)
        Me.ExerciseButton.Name = "btOef"
        Me.ExerciseButton.Size = New System.Drawing.Size(200, 50)
        Me.ExerciseButton.TabIndex = 2399
        Me.ExerciseButton.Text = "Volgend woord"
        Me.ExerciseButton.UseVisualStyleBackColor = False
        Me.ExerciseButton.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(215, 251)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(548, 103)
        Me.Label1.TabIndex = 2398
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Controls.Add(Me.goed1)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(209, 529)
        Me.Panel3.TabIndex = 2397
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(48, 165)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(120, 120)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 2391
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(10, 8)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(12, 23)
        Me.audio.TabIndex = 2396
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.Controls.Add(Me.goed2)
        Me.Panel4.Location = New System.Drawing.Point(766, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(209, 529)
        Me.Panel4.TabIndex = 2394
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(49, 165)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(120, 120)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 2390
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'klikX
        '
        Me.klikX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.klikX.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikX.ForeColor = System.Drawing.Color.Blue
        Me.klikX.Location = New System.Drawing.Point(215, 149)
        Me.klikX.Name = "klikX"
        Me.klikX.Size = New System.Drawing.Size(549, 100)
        Me.klikX.TabIndex = 2387
        Me.klikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.klikX.Visible = False
        '
        'PuzzleHintLabel
        '
        Me.PuzzleHintLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PuzzleHintLabel.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PuzzleHintLabel.ForeColor = System.Drawing.Color.Magenta
        Me.PuzzleHintLabel.Location = New System.Drawing.Point(214, 3)
        Me.PuzzleHintLabel.Name = "puz2x"
        Me.PuzzleHintLabel.Size = New System.Drawing.Size(550, 144)
        Me.PuzzleHintLabel.TabIndex = 2385
        Me.PuzzleHintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PuzzleHintLabel.Visible = False
        '
        'klikY
        '
        Me.klikY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.klikY.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikY.ForeColor = System.Drawing.Color.Blue
        Me.klikY.Location = New System.Drawing.Point(214, 148)
        Me.klikY.Name = "klikY"
        Me.klikY.Size = New System.Drawing.Size(549, 100)
        Me.klikY.TabIndex = 2384
        Me.klikY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.klikY.Visible = False
        '
        'PuzzleLabel5
        '
        Me.PuzzleLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PuzzleLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PuzzleLabel5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PuzzleLabel5.ForeColor = System.Drawing.Color.Blue
        Me.PuzzleLabel5.Location = New System.Drawing.Point(654, 149)
        Me.PuzzleLabel5.Name = "puz5"
        Me.PuzzleLabel5.Size = New System.Drawing.Size(110, 100)
        Me.PuzzleLabel5.TabIndex = 2383
        Me.PuzzleLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PuzzleLabel5A
        '
        Me.PuzzleLabel5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PuzzleLabel5A.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PuzzleLabel5A.ForeColor = System.Drawing.Color.Red
        Me.PuzzleLabel5A.Location = New System.Drawing.Point(654, 356)
        Me.PuzzleLabel5A.Name = "puz5a"
        Me.PuzzleLabel5A.Size = New System.Drawing.Size(110, 88)
        Me.PuzzleLabel5A.TabIndex = 2382
        Me.PuzzleLabel5A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PuzzleLabel5B
        '
        Me.PuzzleLabel5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PuzzleLabel5B.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PuzzleLabel5B.ForeColor = System.Drawing.Color.Red
        Me.PuzzleLabel5B.Location = New System.Drawing.Point(654, 445)
        Me.PuzzleLabel5B.Name = "puz5b"
        Me.PuzzleLabel5B.Size = New System.Drawing.Size(110, 87)
        Me.PuzzleLabel5B.TabIndex = 2381
        Me.PuzzleLabel5B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PuzzleWordLabel
        '
        Me.PuzzleWordLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PuzzleWordLabel.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PuzzleWordLabel.ForeColor = System.Drawing.Color.Magenta
        Me.PuzzleWordLabel.Location = New System.Drawing.Point(214, 3)
        Me.PuzzleWordLabel.Name = "puz1x"
        Me.PuzzleWordLabel.Size = New System.Drawing.Size(550, 144)
        Me.PuzzleWordLabel.TabIndex = 2380
        Me.PuzzleWordLabel.Text = "knip"
        Me.PuzzleWordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PuzzleLabel3A
        '
        Me.PuzzleLabel3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PuzzleLabel3A.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PuzzleLabel3A.ForeColor = System.Drawing.Color.Red
        Me.PuzzleLabel3A.Location = New System.Drawing.Point(434, 356)
        Me.PuzzleLabel3A.Name = "puz3a"
        Me.PuzzleLabel3A.Size = New System.Drawing.Size(109, 88)
        Me.PuzzleLabel3A.TabIndex = 2379
        Me.PuzzleLabel3A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PuzzleLabel4A
        '
        Me.PuzzleLabel4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PuzzleLabel4A.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PuzzleLabel4A.ForeColor = System.Drawing.Color.Red
        Me.PuzzleLabel4A.Location = New System.Drawing.Point(544, 356)
        Me.PuzzleLabel4A.Name = "puz4a"
        Me.PuzzleLabel4A.Size = New System.Drawing.Size(109, 88)
        Me.PuzzleLabel4A.TabIndex = 2378
        Me.PuzzleLabel4A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle1bLabel
        '
        Me.Puzzle1bLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Puzzle1bLabel.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle1bLabel.ForeColor = System.Drawing.Color.Red
        Me.Puzzle1bLabel.Location = New System.Drawing.Point(214, 445)
        Me.Puzzle1bLabel.Name = "puz1b"
        Me.Puzzle1bLabel.Size = New System.Drawing.Size(109, 87)
        Me.Puzzle1bLabel.TabIndex = 2377
        Me.Puzzle1bLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle2bLabel
        '
        Me.Puzzle2bLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Puzzle2bLabel.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle2bLabel.ForeColor = System.Drawing.Color.Red
        Me.Puzzle2bLabel.Location = New System.Drawing.Point(324, 445)
        Me.Puzzle2bLabel.Name = "puz2b"
        Me.Puzzle2bLabel.Size = New System.Drawing.Size(109, 87)
        Me.Puzzle2bLabel.TabIndex = 2376
        Me.Puzzle2bLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle4bLabel
        '
        Me.Puzzle4bLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Puzzle4bLabel.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle4bLabel.ForeColor = System.Drawing.Color.Red
        Me.Puzzle4bLabel.Location = New System.Drawing.Point(544, 445)
        Me.Puzzle4bLabel.Name = "puz4b"
        Me.Puzzle4bLabel.Size = New System.Drawing.Size(109, 87)
        Me.Puzzle4bLabel.TabIndex = 2375
        Me.Puzzle4bLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle3bLabel
        '
        Me.Puzzle3bLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Puzzle3bLabel.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle3bLabel.ForeColor = System.Drawing.Color.Red
        Me.Puzzle3bLabel.Location = New System.Drawing.Point(434, 445)
        Me.Puzzle3bLabel.Name = "puz3b"
        Me.Puzzle3bLabel.Size = New System.Drawing.Size(109, 87)
        Me.Puzzle3bLabel.TabIndex = 2374
        Me.Puzzle3bLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle2Label
        '
        Me.Puzzle2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Puzzle2Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Puzzle2Label.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle2Label.ForeColor = System.Drawing.Color.Blue
        Me.Puzzle2Label.Location = New System.Drawing.Point(324, 149)
        Me.Puzzle2Label.Name = "puz2"
        Me.Puzzle2Label.Size = New System.Drawing.Size(109, 100)
        Me.Puzzle2Label.TabIndex = 2373
        Me.Puzzle2Label.Text = "r"
        Me.Puzzle2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle3Label
        '
        Me.Puzzle3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Puzzle3Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Puzzle3Label.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle3Label.ForeColor = System.Drawing.Color.Blue
        Me.Puzzle3Label.Location = New System.Drawing.Point(434, 149)
        Me.Puzzle3Label.Name = "puz3"
        Me.Puzzle3Label.Size = New System.Drawing.Size(109, 100)
        Me.Puzzle3Label.TabIndex = 2372
        Me.Puzzle3Label.Text = "m"
        Me.Puzzle3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle4Label
        '
        Me.Puzzle4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Puzzle4Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Puzzle4Label.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle4Label.ForeColor = System.Drawing.Color.Blue
        Me.Puzzle4Label.Location = New System.Drawing.Point(544, 149)
        Me.Puzzle4Label.Name = "puz4"
        Me.Puzzle4Label.Size = New System.Drawing.Size(109, 100)
        Me.Puzzle4Label.TabIndex = 2371
        Me.Puzzle4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle1aLabel
        '
        Me.Puzzle1aLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Puzzle1aLabel.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle1aLabel.ForeColor = System.Drawing.Color.Red
        Me.Puzzle1aLabel.Location = New System.Drawing.Point(214, 356)
        Me.Puzzle1aLabel.Name = "puz1a"
        Me.Puzzle1aLabel.Size = New System.Drawing.Size(109, 88)
        Me.Puzzle1aLabel.TabIndex = 2370
        Me.Puzzle1aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle2aLabel
        '
        Me.Puzzle2aLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Puzzle2aLabel.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle2aLabel.ForeColor = System.Drawing.Color.Red
        Me.Puzzle2aLabel.Location = New System.Drawing.Point(324, 356)
        Me.Puzzle2aLabel.Name = "puz2a"
        Me.Puzzle2aLabel.Size = New System.Drawing.Size(109, 88)
        Me.Puzzle2aLabel.TabIndex = 2369
        Me.Puzzle2aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puzzle1Label
        '
        Me.Puzzle1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Puzzle1Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Puzzle1Label.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Puzzle1Label.ForeColor = System.Drawing.Color.Blue
        Me.Puzzle1Label.Location = New System.Drawing.Point(214, 149)
        Me.Puzzle1Label.Name = "puz1"
        Me.Puzzle1Label.Size = New System.Drawing.Size(109, 100)
        Me.Puzzle1Label.TabIndex = 2368
        Me.Puzzle1Label.Text = "a"
        Me.Puzzle1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 4304
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4303
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4302
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TabIndex = 4301
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(870, 632)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(120, 42)
        Me.btStop.TabIndex = 4313
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'CorrectImage
        '
        Me.CorrectImage.BackColor = System.Drawing.SystemColors.Control
        Me.CorrectImage.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.CorrectImage.Location = New System.Drawing.Point(886, 648)
        Me.CorrectImage.Name = "goedx"
        Me.CorrectImage.Size = New System.Drawing.Size(10, 10)
        Me.CorrectImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CorrectImage.TabIndex = 4312
        Me.CorrectImage.TabStop = False
        Me.CorrectImage.Visible = False
        '
        'foutx
        '
        Me.foutx.BackColor = System.Drawing.SystemColors.Control
        Me.foutx.Image = CType(resources.GetObject("foutx.Image"), System.Drawing.Image)
        Me.foutx.Location = New System.Drawing.Point(916, 648)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.TabIndex = 4311
        Me.foutx.TabStop = False
        Me.foutx.Visible = False
        '
        'Timer100
        '
        Me.Timer100.Enabled = True
        '
        'Timer2000
        '
        Me.Timer2000.Interval = 2000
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
        Me.auteur1.TabIndex = 4319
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
        Me.webstek.TabIndex = 4318
        Me.webstek.Text = "Piet Janssen"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer4000
        '
        Me.Timer4000.Interval = 4000
        '
        'OffLabel
        '
        Me.OffLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OffLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OffLabel.Cursor = System.Windows.Forms.Cursors.No
        Me.OffLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffLabel.ForeColor = System.Drawing.Color.Red
        Me.OffLabel.Location = New System.Drawing.Point(540, 3)
        Me.OffLabel.Name = "uit"
        Me.OffLabel.Size = New System.Drawing.Size(24, 24)
        Me.OffLabel.TabIndex = 4354
        Me.OffLabel.Text = "X"
        Me.OffLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OffLabel.Visible = False
        '
        'OnPicture
        '
        Me.OnPicture.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OnPicture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OnPicture.Cursor = System.Windows.Forms.Cursors.No
        Me.OnPicture.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.OnPicture.Location = New System.Drawing.Point(540, 3)
        Me.OnPicture.Name = "aan"
        Me.OnPicture.Size = New System.Drawing.Size(24, 24)
        Me.OnPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OnPicture.TabIndex = 4353
        Me.OnPicture.TabStop = False
        '
        'OffButton
        '
        Me.OffButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OffButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OffButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffButton.ForeColor = System.Drawing.Color.White
        Me.OffButton.Location = New System.Drawing.Point(368, 0)
        Me.OffButton.Name = "btUit"
        Me.OffButton.Size = New System.Drawing.Size(170, 29)
        Me.OffButton.TabIndex = 4352
        Me.OffButton.Text = "Verbetergeluid  uit"
        Me.OffButton.UseVisualStyleBackColor = False
        Me.OffButton.Visible = False
        '
        'OnButton
        '
        Me.OnButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OnButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OnButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnButton.ForeColor = System.Drawing.Color.White
        Me.OnButton.Location = New System.Drawing.Point(368, 0)
        Me.OnButton.Name = "btAan"
        Me.OnButton.Size = New System.Drawing.Size(170, 29)
        Me.OnButton.TabIndex = 4351
        Me.OnButton.Text = "Verbetergeluid aan"
        Me.OnButton.UseVisualStyleBackColor = False
        '
        'ProcessRapport
        '
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-t.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = False
        Me.ProcessRapport.StartInfo.Password = Nothing
        Me.ProcessRapport.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapport.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapport.StartInfo.UserName = ""
        Me.ProcessRapport.SynchronizingObject = Me
        '
        'punten
        '
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.SeriesCounter10)
        Me.punten.Controls.Add(Me.SeriesCounter9)
        Me.punten.Controls.Add(Me.SeriesCounter8)
        Me.punten.Controls.Add(Me.SeriesCounter5)
        Me.punten.Controls.Add(Me.SeriesCounter6)
        Me.punten.Controls.Add(Me.SeriesCounter7)
        Me.punten.Controls.Add(Me.SeriesCounter4)
        Me.punten.Controls.Add(Me.Label54)
        Me.punten.Controls.Add(Me.OperationCountLabel)
        Me.punten.Controls.Add(Me.SeriesCounter1)
        Me.punten.Controls.Add(Me.Label52)
        Me.punten.Controls.Add(Me.SeriesCounter2)
        Me.punten.Controls.Add(Me.SeriesCounter3)
        Me.punten.Controls.Add(Me.Label55)
        Me.punten.Controls.Add(Me.TotalCountLabel)
        Me.punten.Controls.Add(Me.lbGoed)
        Me.punten.Controls.Add(Me.Label53)
        Me.punten.Controls.Add(Me.lbFout)
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 4357
        '
        'SeriesCounter10
        '
        Me.SeriesCounter10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter10.Location = New System.Drawing.Point(554, 10)
        Me.SeriesCounter10.Name = "lbTel10"
        Me.SeriesCounter10.Size = New System.Drawing.Size(16, 16)
        Me.SeriesCounter10.TabIndex = 4358
        Me.SeriesCounter10.Text = "0"
        Me.SeriesCounter10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter10.Visible = False
        '
        'SeriesCounter9
        '
        Me.SeriesCounter9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter9.Location = New System.Drawing.Point(504, 10)
        Me.SeriesCounter9.Name = "lbTel9"
        Me.SeriesCounter9.Size = New System.Drawing.Size(16, 16)
        Me.SeriesCounter9.TabIndex = 4357
        Me.SeriesCounter9.Text = "0"
        Me.SeriesCounter9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter9.Visible = False
        '
        'SeriesCounter8
        '
        Me.SeriesCounter8.AutoSize = True
        Me.SeriesCounter8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter8.Location = New System.Drawing.Point(448, 9)
        Me.SeriesCounter8.Name = "lbTel8"
        Me.SeriesCounter8.Size = New System.Drawing.Size(15, 16)
        Me.SeriesCounter8.TabIndex = 3702
        Me.SeriesCounter8.Text = "0"
        Me.SeriesCounter8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter8.Visible = False
        '
        'SeriesCounter5
        '
        Me.SeriesCounter5.AutoSize = True
        Me.SeriesCounter5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter5.Location = New System.Drawing.Point(246, 9)
        Me.SeriesCounter5.Name = "lbTel5"
        Me.SeriesCounter5.Size = New System.Drawing.Size(15, 16)
        Me.SeriesCounter5.TabIndex = 3701
        Me.SeriesCounter5.Text = "0"
        Me.SeriesCounter5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter5.Visible = False
        '
        'SeriesCounter6
        '
        Me.SeriesCounter6.AutoSize = True
        Me.SeriesCounter6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter6.Location = New System.Drawing.Point(348, 9)
        Me.SeriesCounter6.Name = "lbTel6"
        Me.SeriesCounter6.Size = New System.Drawing.Size(15, 16)
        Me.SeriesCounter6.TabIndex = 3700
        Me.SeriesCounter6.Text = "0"
        Me.SeriesCounter6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter6.Visible = False
        '
        'SeriesCounter7
        '
        Me.SeriesCounter7.AutoSize = True
        Me.SeriesCounter7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter7.Location = New System.Drawing.Point(398, 9)
        Me.SeriesCounter7.Name = "lbTel7"
        Me.SeriesCounter7.Size = New System.Drawing.Size(15, 16)
        Me.SeriesCounter7.TabIndex = 3699
        Me.SeriesCounter7.Text = "0"
        Me.SeriesCounter7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter7.Visible = False
        '
        'SeriesCounter4
        '
        Me.SeriesCounter4.AutoSize = True
        Me.SeriesCounter4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter4.Location = New System.Drawing.Point(196, 9)
        Me.SeriesCounter4.Name = "lbTel4"
        Me.SeriesCounter4.Size = New System.Drawing.Size(15, 16)
        Me.SeriesCounter4.TabIndex = 3698
        Me.SeriesCounter4.Text = "0"
        Me.SeriesCounter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter4.Visible = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(257, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OperationCountLabel
        '
        Me.OperationCountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OperationCountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OperationCountLabel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationCountLabel.ForeColor = System.Drawing.Color.Blue
        Me.OperationCountLabel.Location = New System.Drawing.Point(776, 2)
        Me.OperationCountLabel.Name = "lbOp"
        Me.OperationCountLabel.Size = New System.Drawing.Size(69, 34)
        Me.OperationCountLabel.TabIndex = 3694
        Me.OperationCountLabel.Text = "100"
        Me.OperationCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SeriesCounter1
        '
        Me.SeriesCounter1.AutoSize = True
        Me.SeriesCounter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter1.Location = New System.Drawing.Point(0, 9)
        Me.SeriesCounter1.Name = "lbTel1"
        Me.SeriesCounter1.Size = New System.Drawing.Size(15, 16)
        Me.SeriesCounter1.TabIndex = 3697
        Me.SeriesCounter1.Text = "0"
        Me.SeriesCounter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter1.Visible = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(729, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SeriesCounter2
        '
        Me.SeriesCounter2.AutoSize = True
        Me.SeriesCounter2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter2.Location = New System.Drawing.Point(50, 9)
        Me.SeriesCounter2.Name = "lbTel2"
        Me.SeriesCounter2.Size = New System.Drawing.Size(15, 16)
        Me.SeriesCounter2.TabIndex = 3696
        Me.SeriesCounter2.Text = "0"
        Me.SeriesCounter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter2.Visible = False
        '
        'SeriesCounter3
        '
        Me.SeriesCounter3.AutoSize = True
        Me.SeriesCounter3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SeriesCounter3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesCounter3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCounter3.Location = New System.Drawing.Point(146, 9)
        Me.SeriesCounter3.Name = "lbTel3"
        Me.SeriesCounter3.Size = New System.Drawing.Size(15, 16)
        Me.SeriesCounter3.TabIndex = 3695
        Me.SeriesCounter3.Text = "0"
        Me.SeriesCounter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesCounter3.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(123, 34)
        Me.Label55.TabIndex = 3687
        Me.Label55.Text = "G o e d :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalCountLabel
        '
        Me.TotalCountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalCountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalCountLabel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCountLabel.ForeColor = System.Drawing.Color.Blue
        Me.TotalCountLabel.Location = New System.Drawing.Point(662, 2)
        Me.TotalCountLabel.Name = "lbTot"
        Me.TotalCountLabel.Size = New System.Drawing.Size(67, 34)
        Me.TotalCountLabel.TabIndex = 3692
        Me.TotalCountLabel.Text = "100"
        Me.TotalCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbGoed
        '
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbGoed.Location = New System.Drawing.Point(125, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(514, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 34)
        Me.Label53.TabIndex = 3691
        Me.Label53.Text = "T o t a a l :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbFout
        '
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Location = New System.Drawing.Point(369, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1016, 674)
        Me.auteurspanel.TabIndex = 5128
        Me.auteurspanel.Visible = False
        '
        'infopanel
        '
        Me.infopanel.BackColor = System.Drawing.Color.Blue
        Me.infopanel.Controls.Add(Me.btSluiten)
        Me.infopanel.Controls.Add(Me.lbInfo1)
        Me.infopanel.Controls.Add(Me.lbInfo3)
        Me.infopanel.Controls.Add(Me.lbInfo2)
        Me.infopanel.Controls.Add(Me.lbInfo4)
        Me.infopanel.Location = New System.Drawing.Point(197, 100)
        Me.infopanel.Name = "infopanel"
        Me.infopanel.Size = New System.Drawing.Size(603, 503)
        Me.infopanel.TabIndex = 4336
        Me.infopanel.Visible = False
        '
        'btSluiten
        '
        Me.btSluiten.AutoSize = True
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluiten.Location = New System.Drawing.Point(261, 446)
        Me.btSluiten.Name = "btSluiten"
        Me.btSluiten.Size = New System.Drawing.Size(89, 34)
        Me.btSluiten.TabIndex = 3691
        Me.btSluiten.Text = "Sluiten"
        Me.btSluiten.UseVisualStyleBackColor = False
        Me.btSluiten.Visible = False
        '
        'lbInfo1
        '
        Me.lbInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo1.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo1.Location = New System.Drawing.Point(3, 3)
        Me.lbInfo1.Name = "lbInfo1"
        Me.lbInfo1.Size = New System.Drawing.Size(597, 149)
        Me.lbInfo1.TabIndex = 3693
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Piet  Janssen ontworpen  met  V i s u a l   B a s i " & _
            "c  2005  en  geconverteerd naar  V i s u a l   B a s i c  2010 van Microsoft."
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo3
        '
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Location = New System.Drawing.Point(3, 264)
        Me.lbInfo3.Name = "lbInfo3"
        Me.lbInfo3.Size = New System.Drawing.Size(597, 141)
        Me.lbInfo3.TabIndex = 3695
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.janssen@taalsoftware.example"
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo2
        '
        Me.lbInfo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo2.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo2.Location = New System.Drawing.Point(3, 152)
        Me.lbInfo2.Name = "lbInfo2"
        Me.lbInfo2.Size = New System.Drawing.Size(597, 113)
        Me.lbInfo2.TabIndex = 3692
        Me.lbInfo2.Text = "Dit  taalsofwareprogramma  mag  vrij  gebruikt worden."
        Me.lbInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo4
        '
        Me.lbInfo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo4.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo4.Location = New System.Drawing.Point(3, 404)
        Me.lbInfo4.Name = "lbInfo4"
        Me.lbInfo4.Size = New System.Drawing.Size(597, 96)
        Me.lbInfo4.TabIndex = 3694
        Me.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'naampanel
        '
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1016, 712)
        Me.naampanel.TabIndex = 5127
        '
        'Panelx
        '
        Me.Panelx.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panelx.Controls.Add(Me.btOK)
        Me.Panelx.Controls.Add(Me.btSluit)
        Me.Panelx.Controls.Add(Me.Raad)
        Me.Panelx.Controls.Add(Me.NameLabel1)
        Me.Panelx.Controls.Add(Me.NameLabel4)
        Me.Panelx.Controls.Add(Me.NameLabel0)
        Me.Panelx.Controls.Add(Me.NameTextBox)
        Me.Panelx.Controls.Add(Me.Label4)
        Me.Panelx.Controls.Add(Me.NameLabel3)
        Me.Panelx.Controls.Add(Me.tbFam)
        Me.Panelx.Controls.Add(Me.NameLabel5)
        Me.Panelx.Controls.Add(Me.NameLabel2)
        Me.Panelx.Location = New System.Drawing.Point(616, 48)
        Me.Panelx.Name = "Panelx"
        Me.Panelx.Size = New System.Drawing.Size(364, 610)
        Me.Panelx.TabIndex = 5125
        '
        'btOK
        '
        Me.btOK.AutoSize = True
        Me.btOK.BackColor = System.Drawing.Color.SandyBrown
        Me.btOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOK.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOK.Location = New System.Drawing.Point(146, 457)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(75, 39)
        Me.btOK.TabIndex = 3725
        Me.btOK.Text = "O K"
        Me.btOK.UseVisualStyleBackColor = False
        Me.btOK.Visible = False
        '
        'btSluit
        '
        Me.btSluit.AutoSize = True
        Me.btSluit.BackColor = System.Drawing.Color.SandyBrown
        Me.btSluit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluit.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluit.Location = New System.Drawing.Point(146, 457)
        Me.btSluit.Name = "btSluit"
        Me.btSluit.Size = New System.Drawing.Size(75, 39)
        Me.btSluit.TabIndex = 3724
        Me.btSluit.Text = "O K"
        Me.btSluit.UseVisualStyleBackColor = False
        '
        'Raad
        '
        Me.Raad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Raad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Raad.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raad.ForeColor = System.Drawing.Color.Red
        Me.Raad.Location = New System.Drawing.Point(2, 1)
        Me.Raad.Name = "Raad"
        Me.Raad.Size = New System.Drawing.Size(360, 606)
        Me.Raad.TabIndex = 3723
        Me.Raad.Text = "Eerst  je  roepnaam en  familienaam invullen !"
        Me.Raad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Raad.Visible = False
        '
        'NameLabel1
        '
        Me.NameLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NameLabel1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel1.ForeColor = System.Drawing.Color.Red
        Me.NameLabel1.Location = New System.Drawing.Point(2, 2)
        Me.NameLabel1.Name = "Naam1"
        Me.NameLabel1.Size = New System.Drawing.Size(360, 110)
        Me.NameLabel1.TabIndex = 3715
        Me.NameLabel1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin " & _
            " je roepnaam."
        Me.NameLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NameLabel4
        '
        Me.NameLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NameLabel4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel4.ForeColor = System.Drawing.Color.Blue
        Me.NameLabel4.Location = New System.Drawing.Point(2, 365)
        Me.NameLabel4.Name = "Naam4"
        Me.NameLabel4.Size = New System.Drawing.Size(360, 88)
        Me.NameLabel4.TabIndex = 3709
        Me.NameLabel4.Text = "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK."
        Me.NameLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NameLabel0
        '
        Me.NameLabel0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NameLabel0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NameLabel0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel0.ForeColor = System.Drawing.Color.Black
        Me.NameLabel0.Location = New System.Drawing.Point(2, 532)
        Me.NameLabel0.Name = "Naam0"
        Me.NameLabel0.Size = New System.Drawing.Size(180, 40)
        Me.NameLabel0.TabIndex = 3710
        Me.NameLabel0.Text = "roepnaam :"
        Me.NameLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NameTextBox
        '
        Me.NameTextBox.BackColor = System.Drawing.Color.Silver
        Me.NameTextBox.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.ForeColor = System.Drawing.Color.Blue
        Me.NameTextBox.Location = New System.Drawing.Point(2, 573)
        Me.NameTextBox.Name = "tbNaam"
        Me.NameTextBox.Size = New System.Drawing.Size(180, 35)
        Me.NameTextBox.TabIndex = 3711
        Me.NameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(183, 532)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 40)
        Me.Label4.TabIndex = 3718
        Me.Label4.Text = "familienaam :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NameLabel3
        '
        Me.NameLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NameLabel3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel3.ForeColor = System.Drawing.Color.Red
        Me.NameLabel3.Location = New System.Drawing.Point(2, 213)
        Me.NameLabel3.Name = "Naam3"
        Me.NameLabel3.Size = New System.Drawing.Size(360, 160)
        Me.NameLabel3.TabIndex = 3712
        Me.NameLabel3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knipp" & _
            "ert  je  familienaam."
        Me.NameLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbFam
        '
        Me.tbFam.BackColor = System.Drawing.Color.Silver
        Me.tbFam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFam.ForeColor = System.Drawing.Color.Blue
        Me.tbFam.Location = New System.Drawing.Point(183, 573)
        Me.tbFam.Name = "tbFam"
        Me.tbFam.Size = New System.Drawing.Size(180, 35)
        Me.tbFam.TabIndex = 3717
        '
        'NameLabel5
        '
        Me.NameLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NameLabel5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel5.ForeColor = System.Drawing.Color.Blue
        Me.NameLabel5.Location = New System.Drawing.Point(2, 452)
        Me.NameLabel5.Name = "Naam5"
        Me.NameLabel5.Size = New System.Drawing.Size(360, 79)
        Me.NameLabel5.TabIndex = 3713
        Me.NameLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NameLabel2
        '
        Me.NameLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NameLabel2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel2.ForeColor = System.Drawing.Color.Blue
        Me.NameLabel2.Location = New System.Drawing.Point(2, 111)
        Me.NameLabel2.Name = "Naam2"
        Me.NameLabel2.Size = New System.Drawing.Size(360, 102)
        Me.NameLabel2.TabIndex = 3714
        Me.NameLabel2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -"
        Me.NameLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panely
        '
        Me.Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panely.Controls.Add(Me.Picture)
        Me.Panely.Location = New System.Drawing.Point(24, 48)
        Me.Panely.Name = "Panely"
        Me.Panely.Size = New System.Drawing.Size(595, 610)
        Me.Panely.TabIndex = 0
        '
        'Picture
        '
        Me.Picture.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.Picture.Location = New System.Drawing.Point(2, 2)
        Me.Picture.Name = "pic"
        Me.Picture.Size = New System.Drawing.Size(590, 606)
        Me.Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture.TabIndex = 3667
        Me.Picture.TabStop = False
        '
        'voldoende
        '
        Me.voldoende.AutoSize = True
        Me.voldoende.Location = New System.Drawing.Point(47, 489)
        Me.voldoende.Name = "voldoende"
        Me.voldoende.Size = New System.Drawing.Size(13, 13)
        Me.voldoende.TabIndex = 3735
        Me.voldoende.Text = "+"
        Me.voldoende.Visible = False
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5126
        Me.webpanel.Visible = False
        '
        'btCyronoStop
        '
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = True
        '
        'tbCyrono
        '
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://taalsoftware.example/"
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 25)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
        '
        'evaluatiepanel
        '
        Me.evaluatiepanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.evaluatiepanel.Controls.Add(Me.picBlij)
        Me.evaluatiepanel.Controls.Add(Me.picFier)
        Me.evaluatiepanel.Controls.Add(Me.picSip)
        Me.evaluatiepanel.Controls.Add(Me.PictureBox1)
        Me.evaluatiepanel.Controls.Add(Me.EvaluationLabel1)
        Me.evaluatiepanel.Controls.Add(Me.EvaluationLabel2)
        Me.evaluatiepanel.Controls.Add(Me.EvaluationLabel3)
        Me.evaluatiepanel.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.evaluatiepanel.Location = New System.Drawing.Point(-950, 450)
        Me.evaluatiepanel.Name = "evaluatiepanel"
        Me.evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        Me.evaluatiepanel.TabIndex = 5125
        '
        'picBlij
        '
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picBlij.Image = CType(resources.GetObject("picBlij.Image"), System.Drawing.Image)
        Me.picBlij.Location = New System.Drawing.Point(2, 2)
        Me.picBlij.Name = "picBlij"
        Me.picBlij.Size = New System.Drawing.Size(596, 596)
        Me.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlij.TabIndex = 3658
        Me.picBlij.TabStop = False
        Me.picBlij.Visible = False
        '
        'picFier
        '
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picFier.Image = CType(resources.GetObject("picFier.Image"), System.Drawing.Image)
        Me.picFier.Location = New System.Drawing.Point(2, 2)
        Me.picFier.Name = "picFier"
        Me.picFier.Size = New System.Drawing.Size(596, 596)
        Me.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFier.TabIndex = 3657
        Me.picFier.TabStop = False
        Me.picFier.Visible = False
        '
        'picSip
        '
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picSip.Image = CType(resources.GetObject("picSip.Image"), System.Drawing.Image)
        Me.picSip.Location = New System.Drawing.Point(2, 2)
        Me.picSip.Name = "picSip"
        Me.picSip.Size = New System.Drawing.Size(596, 596)
        Me.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSip.TabIndex = 3656
        Me.picSip.TabStop = False
        Me.picSip.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3655
        Me.PictureBox1.TabStop = False
        '
        'EvaluationLabel1
        '
        Me.EvaluationLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EvaluationLabel1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaluationLabel1.ForeColor = System.Drawing.Color.Red
        Me.EvaluationLabel1.Location = New System.Drawing.Point(585, 2)
        Me.EvaluationLabel1.Name = "lbEv1"
        Me.EvaluationLabel1.Size = New System.Drawing.Size(383, 300)
        Me.EvaluationLabel1.TabIndex = 3646
        Me.EvaluationLabel1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EvaluationLabel2
        '
        Me.EvaluationLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EvaluationLabel2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaluationLabel2.ForeColor = System.Drawing.Color.Red
        Me.EvaluationLabel2.Location = New System.Drawing.Point(599, 302)
        Me.EvaluationLabel2.Name = "lbEv2"
        Me.EvaluationLabel2.Size = New System.Drawing.Size(383, 127)
        Me.EvaluationLabel2.TabIndex = 3645
        Me.EvaluationLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EvaluationLabel3
        '
        Me.EvaluationLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EvaluationLabel3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaluationLabel3.ForeColor = System.Drawing.Color.Blue
        Me.EvaluationLabel3.Location = New System.Drawing.Point(599, 423)
        Me.EvaluationLabel3.Name = "lbEv3"
        Me.EvaluationLabel3.Size = New System.Drawing.Size(383, 175)
        Me.EvaluationLabel3.TabIndex = 3644
        Me.EvaluationLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'audio1
        '
        Me.audio1.Enabled = True
        Me.audio1.Location = New System.Drawing.Point(3, 28)
        Me.audio1.Name = "audio1"
        Me.audio1.OcxState = CType(resources.GetObject("audio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio1.Size = New System.Drawing.Size(1, 1)
        Me.audio1.TabIndex = 4325
        '
        'PuzzleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.OffLabel)
        Me.Controls.Add(Me.OnPicture)
        Me.Controls.Add(Me.OffButton)
        Me.Controls.Add(Me.OnButton)
        Me.Controls.Add(Me.audio1)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.CorrectImage)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "knip"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Woordparen zoals     k n i p  --  p i n k  ||  s t oe p  --  p oe t s"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrectImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OnPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.auteurspanel.ResumeLayout(False)
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
