Partial Class TEplusTEzb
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

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents Klik As System.Windows.Forms.Panel
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents Klik9 As System.Windows.Forms.Label
    Friend WithEvents Klik8 As System.Windows.Forms.Label
    Friend WithEvents Klik7 As System.Windows.Forms.Label
    Friend WithEvents Klik6 As System.Windows.Forms.Label
    Friend WithEvents Klik5 As System.Windows.Forms.Label
    Friend WithEvents Klik4 As System.Windows.Forms.Label
    Friend WithEvents Klik3 As System.Windows.Forms.Label
    Friend WithEvents Klik2 As System.Windows.Forms.Label
    Friend WithEvents Klik1 As System.Windows.Forms.Label
    Friend WithEvents Klik0 As System.Windows.Forms.Label
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents vb1 As System.Windows.Forms.Label
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb10a3 As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a3 As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a3 As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a3 As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a3 As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a3 As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a3 As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a3 As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a3 As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a3 As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents Timer4000 As System.Windows.Forms.Timer
    Friend WithEvents raad4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel01a As System.Windows.Forms.Panel
    Friend WithEvents stok2a As System.Windows.Forms.Label
    Friend WithEvents stok1a As System.Windows.Forms.Label
    Friend WithEvents Panel1b As System.Windows.Forms.Panel
    Friend WithEvents tien1b As System.Windows.Forms.Label
    Friend WithEvents een10b As System.Windows.Forms.Label
    Friend WithEvents een2b As System.Windows.Forms.Label
    Friend WithEvents een8b As System.Windows.Forms.Label
    Friend WithEvents een4b As System.Windows.Forms.Label
    Friend WithEvents een6b As System.Windows.Forms.Label
    Friend WithEvents een5b As System.Windows.Forms.Label
    Friend WithEvents een7b As System.Windows.Forms.Label
    Friend WithEvents een3b As System.Windows.Forms.Label
    Friend WithEvents een9b As System.Windows.Forms.Label
    Friend WithEvents tien4b As System.Windows.Forms.Label
    Friend WithEvents tien3b As System.Windows.Forms.Label
    Friend WithEvents tien2b As System.Windows.Forms.Label
    Friend WithEvents tien5b As System.Windows.Forms.Label
    Friend WithEvents een1b As System.Windows.Forms.Label
    Friend WithEvents tien9b As System.Windows.Forms.Label
    Friend WithEvents tien8b As System.Windows.Forms.Label
    Friend WithEvents tien6b As System.Windows.Forms.Label
    Friend WithEvents tien7b As System.Windows.Forms.Label
    Friend WithEvents Panel01b As System.Windows.Forms.Panel
    Friend WithEvents vb2 As System.Windows.Forms.Panel
    Friend WithEvents raad3x As System.Windows.Forms.Label
    Friend WithEvents raad4x As System.Windows.Forms.Label
    Friend WithEvents raad1x As System.Windows.Forms.Label
    Friend WithEvents raad2x As System.Windows.Forms.Label
    Friend WithEvents is1d As System.Windows.Forms.Label
    Friend WithEvents is1b As System.Windows.Forms.Label
    Friend WithEvents is1a As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents e1c As System.Windows.Forms.Label
    Friend WithEvents t1c As System.Windows.Forms.Label
    Friend WithEvents plus1d As System.Windows.Forms.Label
    Friend WithEvents e2c As System.Windows.Forms.Label
    Friend WithEvents t2c As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents stap2 As System.Windows.Forms.Label
    Friend WithEvents oef As System.Windows.Forms.Label
    Friend WithEvents stap1 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents plus1b As System.Windows.Forms.Label
    Friend WithEvents min1d As System.Windows.Forms.Label
    Friend WithEvents t2b As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents plus1a As System.Windows.Forms.Label
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lbOp As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label
    Friend WithEvents Panel03b As System.Windows.Forms.Panel
    Friend WithEvents Panel3c4 As System.Windows.Forms.Panel
    Friend WithEvents Is40 As System.Windows.Forms.Label
    Friend WithEvents Is39 As System.Windows.Forms.Label
    Friend WithEvents Is38 As System.Windows.Forms.Label
    Friend WithEvents Is37 As System.Windows.Forms.Label
    Friend WithEvents Is36 As System.Windows.Forms.Label
    Friend WithEvents Is35 As System.Windows.Forms.Label
    Friend WithEvents Is34 As System.Windows.Forms.Label
    Friend WithEvents Is33 As System.Windows.Forms.Label
    Friend WithEvents Is32 As System.Windows.Forms.Label
    Friend WithEvents Is31 As System.Windows.Forms.Label
    Friend WithEvents Panel3c3 As System.Windows.Forms.Panel
    Friend WithEvents Is30 As System.Windows.Forms.Label
    Friend WithEvents Is29 As System.Windows.Forms.Label
    Friend WithEvents Is28 As System.Windows.Forms.Label
    Friend WithEvents Is27 As System.Windows.Forms.Label
    Friend WithEvents Is26 As System.Windows.Forms.Label
    Friend WithEvents Is25 As System.Windows.Forms.Label
    Friend WithEvents Is24 As System.Windows.Forms.Label
    Friend WithEvents Is23 As System.Windows.Forms.Label
    Friend WithEvents Is22 As System.Windows.Forms.Label
    Friend WithEvents Is21 As System.Windows.Forms.Label
    Friend WithEvents Panel3c2 As System.Windows.Forms.Panel
    Friend WithEvents Is20 As System.Windows.Forms.Label
    Friend WithEvents Is19 As System.Windows.Forms.Label
    Friend WithEvents Is18 As System.Windows.Forms.Label
    Friend WithEvents Is17 As System.Windows.Forms.Label
    Friend WithEvents Is16 As System.Windows.Forms.Label
    Friend WithEvents Is15 As System.Windows.Forms.Label
    Friend WithEvents Is14 As System.Windows.Forms.Label
    Friend WithEvents Is13 As System.Windows.Forms.Label
    Friend WithEvents Is12 As System.Windows.Forms.Label
    Friend WithEvents Is11 As System.Windows.Forms.Label
    Friend WithEvents Panel3c1 As System.Windows.Forms.Panel
    Friend WithEvents Is10 As System.Windows.Forms.Label
    Friend WithEvents Is9 As System.Windows.Forms.Label
    Friend WithEvents Is8 As System.Windows.Forms.Label
    Friend WithEvents Is7 As System.Windows.Forms.Label
    Friend WithEvents Is6 As System.Windows.Forms.Label
    Friend WithEvents Is5 As System.Windows.Forms.Label
    Friend WithEvents Is4 As System.Windows.Forms.Label
    Friend WithEvents Is3 As System.Windows.Forms.Label
    Friend WithEvents Is2 As System.Windows.Forms.Label
    Friend WithEvents Is01 As System.Windows.Forms.Label
    Friend WithEvents Oef40 As System.Windows.Forms.Label
    Friend WithEvents Oef39 As System.Windows.Forms.Label
    Friend WithEvents Oef38 As System.Windows.Forms.Label
    Friend WithEvents Oef37 As System.Windows.Forms.Label
    Friend WithEvents Oef30 As System.Windows.Forms.Label
    Friend WithEvents Oef29 As System.Windows.Forms.Label
    Friend WithEvents Oef28 As System.Windows.Forms.Label
    Friend WithEvents Oef27 As System.Windows.Forms.Label
    Friend WithEvents Oef20 As System.Windows.Forms.Label
    Friend WithEvents Oef19 As System.Windows.Forms.Label
    Friend WithEvents Oef18 As System.Windows.Forms.Label
    Friend WithEvents Oef17 As System.Windows.Forms.Label
    Friend WithEvents Oef10 As System.Windows.Forms.Label
    Friend WithEvents Oef9 As System.Windows.Forms.Label
    Friend WithEvents Oef8 As System.Windows.Forms.Label
    Friend WithEvents Oef7 As System.Windows.Forms.Label
    Friend WithEvents Oef36 As System.Windows.Forms.Label
    Friend WithEvents Oef35 As System.Windows.Forms.Label
    Friend WithEvents Oef34 As System.Windows.Forms.Label
    Friend WithEvents Oef33 As System.Windows.Forms.Label
    Friend WithEvents Oef32 As System.Windows.Forms.Label
    Friend WithEvents Oef26 As System.Windows.Forms.Label
    Friend WithEvents Oef25 As System.Windows.Forms.Label
    Friend WithEvents Oef24 As System.Windows.Forms.Label
    Friend WithEvents Oef23 As System.Windows.Forms.Label
    Friend WithEvents Oef22 As System.Windows.Forms.Label
    Friend WithEvents Oef16 As System.Windows.Forms.Label
    Friend WithEvents Oef15 As System.Windows.Forms.Label
    Friend WithEvents Oef14 As System.Windows.Forms.Label
    Friend WithEvents Oef13 As System.Windows.Forms.Label
    Friend WithEvents Oef12 As System.Windows.Forms.Label
    Friend WithEvents Oef6 As System.Windows.Forms.Label
    Friend WithEvents Oef5 As System.Windows.Forms.Label
    Friend WithEvents Oef4 As System.Windows.Forms.Label
    Friend WithEvents Oef3 As System.Windows.Forms.Label
    Friend WithEvents Oef2 As System.Windows.Forms.Label
    Friend WithEvents Oef31 As System.Windows.Forms.Label
    Friend WithEvents Oef21 As System.Windows.Forms.Label
    Friend WithEvents Oef11 As System.Windows.Forms.Label
    Friend WithEvents Oef1 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents hulp4 As System.Windows.Forms.Label
    Friend WithEvents hulp3 As System.Windows.Forms.Label
    Friend WithEvents hulp2 As System.Windows.Forms.Label
    Friend WithEvents hulp1 As System.Windows.Forms.Label
    Friend WithEvents goed3c As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3a As System.Windows.Forms.Panel
    Friend WithEvents hon As System.Windows.Forms.Label
    Friend WithEvents som1b As System.Windows.Forms.Label
    Friend WithEvents som1a As System.Windows.Forms.Label
    Friend WithEvents raad3a As System.Windows.Forms.Label
    Friend WithEvents raad2a As System.Windows.Forms.Label
    Friend WithEvents raad1a As System.Windows.Forms.Label
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents oef18x As System.Windows.Forms.Label
    Friend WithEvents oef17x As System.Windows.Forms.Label
    Friend WithEvents oef16x As System.Windows.Forms.Label
    Friend WithEvents oef15x As System.Windows.Forms.Label
    Friend WithEvents oef14x As System.Windows.Forms.Label
    Friend WithEvents oef19x As System.Windows.Forms.Label
    Friend WithEvents oef20x As System.Windows.Forms.Label
    Friend WithEvents t20d As System.Windows.Forms.Label
    Friend WithEvents t17d As System.Windows.Forms.Label
    Friend WithEvents oef13x As System.Windows.Forms.Label
    Friend WithEvents t19d As System.Windows.Forms.Label
    Friend WithEvents oef12x As System.Windows.Forms.Label
    Friend WithEvents oef11x As System.Windows.Forms.Label
    Friend WithEvents t16d As System.Windows.Forms.Label
    Friend WithEvents t14d As System.Windows.Forms.Label
    Friend WithEvents t13d As System.Windows.Forms.Label
    Friend WithEvents t10e As System.Windows.Forms.Label
    Friend WithEvents t7e As System.Windows.Forms.Label
    Friend WithEvents t9e As System.Windows.Forms.Label
    Friend WithEvents t5e As System.Windows.Forms.Label
    Friend WithEvents t3e As System.Windows.Forms.Label
    Friend WithEvents t2e As System.Windows.Forms.Label
    Friend WithEvents oef8x As System.Windows.Forms.Label
    Friend WithEvents oef7x As System.Windows.Forms.Label
    Friend WithEvents oef6x As System.Windows.Forms.Label
    Friend WithEvents oef5x As System.Windows.Forms.Label
    Friend WithEvents oef4x As System.Windows.Forms.Label
    Friend WithEvents oef9x As System.Windows.Forms.Label
    Friend WithEvents oef10x As System.Windows.Forms.Label
    Friend WithEvents t10d As System.Windows.Forms.Label
    Friend WithEvents t7d As System.Windows.Forms.Label
    Friend WithEvents oef3x As System.Windows.Forms.Label
    Friend WithEvents t9d As System.Windows.Forms.Label
    Friend WithEvents oef2x As System.Windows.Forms.Label
    Friend WithEvents oef1x As System.Windows.Forms.Label
    Friend WithEvents t5d As System.Windows.Forms.Label
    Friend WithEvents t3d As System.Windows.Forms.Label
    Friend WithEvents t2d As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusTEzb))
        Me.tien1a.Location = New System.Drawing.Point(15, 150)
        Me.tien1a.Name = "tien1a"
        Me.tien1a.Size = New System.Drawing.Size(130, 3)
        Me.tien1a.TabIndex = 1482
        Me.tien1a.Visible = False
        '
        'een2a
        '
        Me.een2a.BackColor = System.Drawing.Color.Red
        Me.een2a.ForeColor = System.Drawing.Color.Black
        Me.een2a.Location = New System.Drawing.Point(28, 167)
        Me.een2a.Name = "een2a"
        Me.een2a.Size = New System.Drawing.Size(3, 15)
        Me.een2a.TabIndex = 1481
        '
        'een10a
        '
        Me.een10a.BackColor = System.Drawing.Color.Red
        Me.een10a.ForeColor = System.Drawing.Color.Black
        Me.een10a.Location = New System.Drawing.Point(142, 167)
        Me.een10a.Name = "een10a"
        Me.een10a.Size = New System.Drawing.Size(3, 15)
        Me.een10a.TabIndex = 1480
        Me.een10a.Visible = False
        '
        'een8a
        '
        Me.een8a.BackColor = System.Drawing.Color.Red
        Me.een8a.ForeColor = System.Drawing.Color.Black
        Me.een8a.Location = New System.Drawing.Point(116, 167)
        Me.een8a.Name = "een8a"
        Me.een8a.Size = New System.Drawing.Size(3, 15)
        Me.een8a.TabIndex = 1479
        Me.een8a.Visible = False
        '
        'een9a
        '
        Me.een9a.BackColor = System.Drawing.Color.Red
        Me.een9a.ForeColor = System.Drawing.Color.Black
        Me.een9a.Location = New System.Drawing.Point(129, 167)
        Me.een9a.Name = "een9a"
        Me.een9a.Size = New System.Drawing.Size(3, 15)
        Me.een9a.TabIndex = 1478
        Me.een9a.Visible = False
        '
        'een7a
        '
        Me.een7a.BackColor = System.Drawing.Color.Red
        Me.een7a.ForeColor = System.Drawing.Color.Black
        Me.een7a.Location = New System.Drawing.Point(103, 167)
        Me.een7a.Name = "een7a"
        Me.een7a.Size = New System.Drawing.Size(3, 15)
        Me.een7a.TabIndex = 1477
        Me.een7a.Visible = False
        '
        'een5a
        '
        Me.een5a.BackColor = System.Drawing.Color.Red
        Me.een5a.ForeColor = System.Drawing.Color.Black
        Me.een5a.Location = New System.Drawing.Point(67, 167)
        Me.een5a.Name = "een5a"
        Me.een5a.Size = New System.Drawing.Size(3, 15)
        Me.een5a.TabIndex = 1476
        '
        'een6a
        '
        Me.een6a.BackColor = System.Drawing.Color.Red
        Me.een6a.ForeColor = System.Drawing.Color.Black
        Me.een6a.Location = New System.Drawing.Point(90, 167)
        Me.een6a.Name = "een6a"
        Me.een6a.Size = New System.Drawing.Size(3, 15)
        Me.een6a.TabIndex = 1475
        Me.een6a.Visible = False
        '
        'een3a
        '
        Me.een3a.BackColor = System.Drawing.Color.Red
        Me.een3a.ForeColor = System.Drawing.Color.Black
        Me.een3a.Location = New System.Drawing.Point(41, 167)
        Me.een3a.Name = "een3a"
        Me.een3a.Size = New System.Drawing.Size(3, 15)
        Me.een3a.TabIndex = 1474
        '
        'een4a
        '
        Me.een4a.BackColor = System.Drawing.Color.Red
        Me.een4a.ForeColor = System.Drawing.Color.Black
        Me.een4a.Location = New System.Drawing.Point(54, 167)
        Me.een4a.Name = "een4a"
        Me.een4a.Size = New System.Drawing.Size(3, 15)
        Me.een4a.TabIndex = 1473
        '
        'tien2a
        '
        Me.tien2a.BackColor = System.Drawing.Color.Red
        Me.tien2a.ForeColor = System.Drawing.Color.Black
        Me.tien2a.Location = New System.Drawing.Point(15, 135)
        Me.tien2a.Name = "tien2a"
        Me.tien2a.Size = New System.Drawing.Size(130, 3)
        Me.tien2a.TabIndex = 1472
        '
        'een1a
        '
        Me.een1a.BackColor = System.Drawing.Color.Red
        Me.een1a.ForeColor = System.Drawing.Color.Black
        Me.een1a.Location = New System.Drawing.Point(15, 167)
        Me.een1a.Name = "een1a"
        Me.een1a.Size = New System.Drawing.Size(3, 15)
        Me.een1a.TabIndex = 1471
        '
        'tien3a
        '
        Me.tien3a.BackColor = System.Drawing.Color.Red
        Me.tien3a.ForeColor = System.Drawing.Color.Black
        Me.tien3a.Location = New System.Drawing.Point(15, 120)
        Me.tien3a.Name = "tien3a"
        Me.tien3a.Size = New System.Drawing.Size(130, 3)
        Me.tien3a.TabIndex = 1470
        '
        'tien9a
        '
        Me.tien9a.BackColor = System.Drawing.Color.Red
        Me.tien9a.ForeColor = System.Drawing.Color.Black
        Me.tien9a.Location = New System.Drawing.Point(15, 25)
        Me.tien9a.Name = "tien9a"
        Me.tien9a.Size = New System.Drawing.Size(130, 3)
        Me.tien9a.TabIndex = 1469
        '
        'tien8a
        '
        Me.tien8a.BackColor = System.Drawing.Color.Red
        Me.tien8a.ForeColor = System.Drawing.Color.Black
        Me.tien8a.Location = New System.Drawing.Point(15, 40)
        Me.tien8a.Name = "tien8a"
        Me.tien8a.Size = New System.Drawing.Size(130, 3)
        Me.tien8a.TabIndex = 1468
        '
        'tien6a
        '
        Me.tien6a.BackColor = System.Drawing.Color.Red
        Me.tien6a.ForeColor = System.Drawing.Color.Black
        Me.tien6a.Location = New System.Drawing.Point(15, 70)
        Me.tien6a.Name = "tien6a"
        Me.tien6a.Size = New System.Drawing.Size(130, 3)
        Me.tien6a.TabIndex = 1467
        Me.tien6a.Visible = False
        '
        'tien7a
        '
        Me.tien7a.BackColor = System.Drawing.Color.Red
        Me.tien7a.ForeColor = System.Drawing.Color.Black
        Me.tien7a.Location = New System.Drawing.Point(15, 55)
        Me.tien7a.Name = "tien7a"
        Me.tien7a.Size = New System.Drawing.Size(130, 3)
        Me.tien7a.TabIndex = 1466
        '
        'tien5a
        '
        Me.tien5a.BackColor = System.Drawing.Color.Red
        Me.tien5a.ForeColor = System.Drawing.Color.Black
        Me.tien5a.Location = New System.Drawing.Point(15, 90)
        Me.tien5a.Name = "tien5a"
        Me.tien5a.Size = New System.Drawing.Size(130, 3)
        Me.tien5a.TabIndex = 1465
        '
        'tien4a
        '
        Me.tien4a.BackColor = System.Drawing.Color.Red
        Me.tien4a.ForeColor = System.Drawing.Color.Black
        Me.tien4a.Location = New System.Drawing.Point(15, 105)
        Me.tien4a.Name = "tien4a"
        Me.tien4a.Size = New System.Drawing.Size(130, 3)
        Me.tien4a.TabIndex = 1464
        '
        'tien10a
        '
        Me.tien10a.BackColor = System.Drawing.Color.Red
        Me.tien10a.ForeColor = System.Drawing.Color.Black
        Me.tien10a.Location = New System.Drawing.Point(15, 10)
        Me.tien10a.Name = "tien10a"
        Me.tien10a.Size = New System.Drawing.Size(130, 3)
        Me.tien10a.TabIndex = 1463
        Me.tien10a.Visible = False
        '
        'raam2
        '
        Me.raam2.BackColor = System.Drawing.Color.Red
        Me.raam2.ForeColor = System.Drawing.Color.Black
        Me.raam2.Location = New System.Drawing.Point(92, 226)
        Me.raam2.Name = "raam2"
        Me.raam2.Size = New System.Drawing.Size(700, 4)
        Me.raam2.TabIndex = 4378
        Me.raam2.Visible = False
        '
        'raam3
        '
        Me.raam3.BackColor = System.Drawing.Color.Red
        Me.raam3.Location = New System.Drawing.Point(788, 226)
        Me.raam3.Name = "raam3"
        Me.raam3.Size = New System.Drawing.Size(4, 64)
        Me.raam3.TabIndex = 4377
        Me.raam3.Visible = False
        '
        'raam1
        '
        Me.raam1.BackColor = System.Drawing.Color.Red
        Me.raam1.Location = New System.Drawing.Point(92, 226)
        Me.raam1.Name = "raam1"
        Me.raam1.Size = New System.Drawing.Size(4, 62)
        Me.raam1.TabIndex = 4376
        Me.raam1.Visible = False
        '
        'raam4
        '
        Me.raam4.BackColor = System.Drawing.Color.Red
        Me.raam4.ForeColor = System.Drawing.Color.Black
        Me.raam4.Location = New System.Drawing.Point(92, 286)
        Me.raam4.Name = "raam4"
        Me.raam4.Size = New System.Drawing.Size(700, 4)
        Me.raam4.TabIndex = 4375
        Me.raam4.Visible = False
        '
        'vb
        '
        Me.vb.Controls.Add(Me.Label4)
        Me.vb.Controls.Add(Me.Label5)
        Me.vb.Controls.Add(Me.Label6)
        Me.vb.Controls.Add(Me.Label7)
        Me.vb.Location = New System.Drawing.Point(647, 305)
        Me.vb.Name = "vb"
        Me.vb.Size = New System.Drawing.Size(200, 210)
        Me.vb.TabIndex = 4374
        Me.vb.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(196, 40)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "65 +   3    =    68"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Navy
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(196, 40)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "45 + 23    =    68"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Navy
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(3, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(196, 81)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "VOORBEELD : 45 + 23    =    68"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Navy
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(3, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 40)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "45 + 20    =    65"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'streep2
        '
        Me.streep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep2.Location = New System.Drawing.Point(91, 444)
        Me.streep2.Name = "streep2"
        Me.streep2.Size = New System.Drawing.Size(66, 3)
        Me.streep2.TabIndex = 1537
        Me.streep2.Visible = False
        '
        'streep1
        '
        Me.streep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep1.Location = New System.Drawing.Point(59, 342)
        Me.streep1.Name = "streep1"
        Me.streep1.Size = New System.Drawing.Size(99, 3)
        Me.streep1.TabIndex = 1536
        Me.streep1.Visible = False
        '
        'en4
        '
        Me.en4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en4.ForeColor = System.Drawing.Color.Blue
        Me.en4.Location = New System.Drawing.Point(92, 398)
        Me.en4.Name = "en4"
        Me.en4.Size = New System.Drawing.Size(28, 46)
        Me.en4.TabIndex = 1535
        Me.en4.Text = "+"
        Me.en4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.en4.Visible = False
        '
        'stok4
        '
        Me.stok4.BackColor = System.Drawing.Color.Black
        Me.stok4.Location = New System.Drawing.Point(158, 422)
        Me.stok4.Name = "stok4"
        Me.stok4.Size = New System.Drawing.Size(199, 3)
        Me.stok4.TabIndex = 1534
        Me.stok4.Visible = False
        '
        'stok3
        '
        Me.stok3.BackColor = System.Drawing.Color.Black
        Me.stok3.Location = New System.Drawing.Point(356, 282)
        Me.stok3.Name = "stok3"
        Me.stok3.Size = New System.Drawing.Size(3, 142)
        Me.stok3.TabIndex = 1533
        Me.stok3.Visible = False
        '
        'stok2
        '
        Me.stok2.BackColor = System.Drawing.Color.Black
        Me.stok2.Location = New System.Drawing.Point(158, 318)
        Me.stok2.Name = "stok2"
        Me.stok2.Size = New System.Drawing.Size(153, 3)
        Me.stok2.TabIndex = 1532
        Me.stok2.Visible = False
        '
        'stok1
        '
        Me.stok1.BackColor = System.Drawing.Color.Black
        Me.stok1.Location = New System.Drawing.Point(309, 282)
        Me.stok1.Name = "stok1"
        Me.stok1.Size = New System.Drawing.Size(3, 38)
        Me.stok1.TabIndex = 1531
        Me.stok1.Visible = False
        '
        'Panel1a6
        '
        Me.Panel1a6.BackColor = System.Drawing.Color.Black
        Me.Panel1a6.Controls.Add(Me.een6)
        Me.Panel1a6.Controls.Add(Me.tien6)
        Me.Panel1a6.Location = New System.Drawing.Point(108, 449)
        Me.Panel1a6.Name = "Panel1a6"
        Me.Panel1a6.Size = New System.Drawing.Size(50, 46)
        Me.Panel1a6.TabIndex = 1530
        Me.Panel1a6.Visible = False
        '
        'een6
        '
        Me.een6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een6.Cursor = System.Windows.Forms.Cursors.No
        Me.een6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een6.ForeColor = System.Drawing.Color.Blue
        Me.een6.Location = New System.Drawing.Point(23, 1)
        Me.een6.Name = "een6"
        Me.een6.Size = New System.Drawing.Size(26, 44)
        Me.een6.TabIndex = 1384
        Me.een6.Text = "8"
        Me.een6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien6
        '
        Me.tien6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien6.Cursor = System.Windows.Forms.Cursors.No
        Me.tien6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien6.ForeColor = System.Drawing.Color.Red
        Me.tien6.Location = New System.Drawing.Point(1, 1)
        Me.tien6.Name = "tien6"
        Me.tien6.Size = New System.Drawing.Size(32, 44)
        Me.tien6.TabIndex = 1382
        Me.tien6.Text = "8"
        Me.tien6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a4
        '
        Me.Panel1a4.BackColor = System.Drawing.Color.Black
        Me.Panel1a4.Controls.Add(Me.een4)
        Me.Panel1a4.Controls.Add(Me.tien4)
        Me.Panel1a4.Location = New System.Drawing.Point(108, 348)
        Me.Panel1a4.Name = "Panel1a4"
        Me.Panel1a4.Size = New System.Drawing.Size(50, 46)
        Me.Panel1a4.TabIndex = 1529
        Me.Panel1a4.Visible = False
        '
        'een4
        '
        Me.een4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een4.Cursor = System.Windows.Forms.Cursors.No
        Me.een4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een4.ForeColor = System.Drawing.Color.Blue
        Me.een4.Location = New System.Drawing.Point(23, 1)
        Me.een4.Name = "een4"
        Me.een4.Size = New System.Drawing.Size(26, 44)
        Me.een4.TabIndex = 1384
        Me.een4.Text = "8"
        Me.een4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien4
        '
        Me.tien4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien4.Cursor = System.Windows.Forms.Cursors.No
        Me.tien4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien4.ForeColor = System.Drawing.Color.Red
        Me.tien4.Location = New System.Drawing.Point(1, 1)
        Me.tien4.Name = "tien4"
        Me.tien4.Size = New System.Drawing.Size(32, 44)
        Me.tien4.TabIndex = 1382
        Me.tien4.Text = "8"
        Me.tien4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a3
        '
        Me.Panel1a3.BackColor = System.Drawing.Color.Black
        Me.Panel1a3.Controls.Add(Me.een3)
        Me.Panel1a3.Controls.Add(Me.tien3)
        Me.Panel1a3.Location = New System.Drawing.Point(108, 293)
        Me.Panel1a3.Name = "Panel1a3"
        Me.Panel1a3.Size = New System.Drawing.Size(50, 46)
        Me.Panel1a3.TabIndex = 1528
        Me.Panel1a3.Visible = False
        '
        'een3
        '
        Me.een3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een3.Cursor = System.Windows.Forms.Cursors.No
        Me.een3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een3.ForeColor = System.Drawing.Color.Blue
        Me.een3.Location = New System.Drawing.Point(23, 1)
        Me.een3.Name = "een3"
        Me.een3.Size = New System.Drawing.Size(26, 44)
        Me.een3.TabIndex = 1384
        Me.een3.Text = "8"
        Me.een3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien3
        '
        Me.tien3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien3.Cursor = System.Windows.Forms.Cursors.No
        Me.tien3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien3.ForeColor = System.Drawing.Color.Red
        Me.tien3.Location = New System.Drawing.Point(1, 1)
        Me.tien3.Name = "tien3"
        Me.tien3.Size = New System.Drawing.Size(32, 44)
        Me.tien3.TabIndex = 1382
        Me.tien3.Text = "8"
        Me.tien3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en3
        '
        Me.en3.Cursor = System.Windows.Forms.Cursors.No
        Me.en3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en3.ForeColor = System.Drawing.Color.Blue
        Me.en3.Location = New System.Drawing.Point(66, 294)
        Me.en3.Name = "en3"
        Me.en3.Size = New System.Drawing.Size(39, 48)
        Me.en3.TabIndex = 1526
        Me.en3.Text = "+"
        Me.en3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en3.Visible = False
        '
        'een5
        '
        Me.een5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.een5.Cursor = System.Windows.Forms.Cursors.No
        Me.een5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een5.ForeColor = System.Drawing.Color.Blue
        Me.een5.Location = New System.Drawing.Point(126, 402)
        Me.een5.Name = "een5"
        Me.een5.Size = New System.Drawing.Size(32, 40)
        Me.een5.TabIndex = 1524
        Me.een5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.een5.Visible = False
        '
        'gelijk1
        '
        Me.gelijk1.Cursor = System.Windows.Forms.Cursors.No
        Me.gelijk1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk1.ForeColor = System.Drawing.Color.Blue
        Me.gelijk1.Location = New System.Drawing.Point(523, 234)
        Me.gelijk1.Name = "gelijk1"
        Me.gelijk1.Size = New System.Drawing.Size(48, 48)
        Me.gelijk1.TabIndex = 1520
        Me.gelijk1.Text = "="
        Me.gelijk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gelijk1.Visible = False
        '
        'en2
        '
        Me.en2.Cursor = System.Windows.Forms.Cursors.No
        Me.en2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en2.ForeColor = System.Drawing.Color.Blue
        Me.en2.Location = New System.Drawing.Point(220, 230)
        Me.en2.Name = "en2"
        Me.en2.Size = New System.Drawing.Size(48, 48)
        Me.en2.TabIndex = 1519
        Me.en2.Text = "+"
        Me.en2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en2.Visible = False
        '
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.Blue
        Me.Panel1b1.Controls.Add(Me.someen1)
        Me.Panel1b1.Controls.Add(Me.somtien1)
        Me.Panel1b1.Location = New System.Drawing.Point(730, 235)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(52, 48)
        Me.Panel1b1.TabIndex = 1518
        Me.Panel1b1.Visible = False
        '
        'someen1
        '
        Me.someen1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.someen1.Cursor = System.Windows.Forms.Cursors.No
        Me.someen1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.someen1.ForeColor = System.Drawing.Color.Blue
        Me.someen1.Location = New System.Drawing.Point(24, 2)
        Me.someen1.Name = "someen1"
        Me.someen1.Size = New System.Drawing.Size(26, 44)
        Me.someen1.TabIndex = 1432
        Me.someen1.Text = "8"
        Me.someen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somtien1
        '
        Me.somtien1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somtien1.Cursor = System.Windows.Forms.Cursors.No
        Me.somtien1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somtien1.ForeColor = System.Drawing.Color.Red
        Me.somtien1.Location = New System.Drawing.Point(2, 2)
        Me.somtien1.Name = "somtien1"
        Me.somtien1.Size = New System.Drawing.Size(32, 44)
        Me.somtien1.TabIndex = 1431
        Me.somtien1.Text = "8"
        Me.somtien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.een2)
        Me.Panel1a2.Controls.Add(Me.tien2)
        Me.Panel1a2.Location = New System.Drawing.Point(309, 236)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(50, 46)
        Me.Panel1a2.TabIndex = 1517
        Me.Panel1a2.Visible = False
        '
        'een2
        '
        Me.een2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een2.Cursor = System.Windows.Forms.Cursors.No
        Me.een2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een2.ForeColor = System.Drawing.Color.Blue
        Me.een2.Location = New System.Drawing.Point(23, 1)
        Me.een2.Name = "een2"
        Me.een2.Size = New System.Drawing.Size(26, 44)
        Me.een2.TabIndex = 1427
        Me.een2.Text = "8"
        Me.een2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien2
        '
        Me.tien2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien2.Cursor = System.Windows.Forms.Cursors.No
        Me.tien2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien2.ForeColor = System.Drawing.Color.Red
        Me.tien2.Location = New System.Drawing.Point(1, 1)
        Me.tien2.Name = "tien2"
        Me.tien2.Size = New System.Drawing.Size(32, 44)
        Me.tien2.TabIndex = 1426
        Me.tien2.Text = "8"
        Me.tien2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.een1)
        Me.Panel1a1.Controls.Add(Me.tien1)
        Me.Panel1a1.Location = New System.Drawing.Point(109, 236)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(50, 46)
        Me.Panel1a1.TabIndex = 1516
        '
        'een1
        '
        Me.een1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een1.Cursor = System.Windows.Forms.Cursors.No
        Me.een1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een1.ForeColor = System.Drawing.Color.Blue
        Me.een1.Location = New System.Drawing.Point(23, 1)
        Me.een1.Name = "een1"
        Me.een1.Size = New System.Drawing.Size(26, 44)
        Me.een1.TabIndex = 1384
        Me.een1.Text = "8"
        Me.een1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien1
        '
        Me.tien1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien1.Cursor = System.Windows.Forms.Cursors.No
        Me.tien1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien1.ForeColor = System.Drawing.Color.Red
        Me.tien1.Location = New System.Drawing.Point(1, 1)
        Me.tien1.Name = "tien1"
        Me.tien1.Size = New System.Drawing.Size(32, 44)
        Me.tien1.TabIndex = 1382
        Me.tien1.Text = "8"
        Me.tien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed3a
        '
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(712, 30)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(96, 92)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 1515
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'goed1a
        '
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(728, 30)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 1514
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(728, 30)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 1513
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(732, 51)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 1512
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'en1
        '
        Me.en1.Cursor = System.Windows.Forms.Cursors.No
        Me.en1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en1.ForeColor = System.Drawing.Color.Blue
        Me.en1.Location = New System.Drawing.Point(228, 80)
        Me.en1.Name = "en1"
        Me.en1.Size = New System.Drawing.Size(32, 48)
        Me.en1.TabIndex = 1387
        Me.en1.Text = "+"
        Me.en1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en1.Visible = False
        '
        'Panel01b
        '
        Me.Panel01b.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01b.Controls.Add(Me.vb2)
        Me.Panel01b.Controls.Add(Me.is1d)
        Me.Panel01b.Controls.Add(Me.is1b)
        Me.Panel01b.Controls.Add(Me.is1a)
        Me.Panel01b.Controls.Add(Me.Panel5)
        Me.Panel01b.Controls.Add(Me.Panel6)
        Me.Panel01b.Controls.Add(Me.Panel7)
        Me.Panel01b.Controls.Add(Me.Panel8)
        Me.Panel01b.Controls.Add(Me.Label3)
        Me.Panel01b.Controls.Add(Me.stap2)
        Me.Panel01b.Controls.Add(Me.oef)
        Me.Panel01b.Controls.Add(Me.stap1)
        Me.Panel01b.Controls.Add(Me.Panel9)
        Me.Panel01b.Controls.Add(Me.Panel11)
        Me.Panel01b.Controls.Add(Me.fout1b)
        Me.Panel01b.Controls.Add(Me.goed1b)
        Me.Panel01b.Controls.Add(Me.goed2b)
        Me.Panel01b.Controls.Add(Me.goed3b)
        Me.Panel01b.Location = New System.Drawing.Point(3, 3)
        Me.Panel01b.Name = "Panel01b"
        Me.Panel01b.Size = New System.Drawing.Size(864, 523)
        Me.Panel01b.TabIndex = 5
        '
        'vb2
        '
        Me.vb2.Controls.Add(Me.raad3x)
        Me.vb2.Controls.Add(Me.raad4x)
        Me.vb2.Controls.Add(Me.raad1x)
        Me.vb2.Controls.Add(Me.raad2x)
        Me.vb2.Location = New System.Drawing.Point(473, 255)
        Me.vb2.Name = "vb2"
        Me.vb2.Size = New System.Drawing.Size(200, 210)
        Me.vb2.TabIndex = 4406
        Me.vb2.Visible = False
        '
        'raad3x
        '
        Me.raad3x.BackColor = System.Drawing.Color.Navy
        Me.raad3x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3x.ForeColor = System.Drawing.Color.White
        Me.raad3x.Location = New System.Drawing.Point(3, 127)
        Me.raad3x.Name = "raad3x"
        Me.raad3x.Size = New System.Drawing.Size(196, 40)
        Me.raad3x.TabIndex = 3
        Me.raad3x.Text = "65 +   3    =    68"
        Me.raad3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad4x
        '
        Me.raad4x.BackColor = System.Drawing.Color.Navy
        Me.raad4x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4x.ForeColor = System.Drawing.Color.White
        Me.raad4x.Location = New System.Drawing.Point(3, 167)
        Me.raad4x.Name = "raad4x"
        Me.raad4x.Size = New System.Drawing.Size(196, 40)
        Me.raad4x.TabIndex = 2
        Me.raad4x.Text = "45 + 23    =    68"
        Me.raad4x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad1x
        '
        Me.raad1x.BackColor = System.Drawing.Color.Navy
        Me.raad1x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1x.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1x.Location = New System.Drawing.Point(3, 3)
        Me.raad1x.Name = "raad1x"
        Me.raad1x.Size = New System.Drawing.Size(196, 83)
        Me.raad1x.TabIndex = 1
        Me.raad1x.Text = "VOORBEELD : 45 + 23    =    68"
        Me.raad1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad2x
        '
        Me.raad2x.BackColor = System.Drawing.Color.Navy
        Me.raad2x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2x.ForeColor = System.Drawing.Color.White
        Me.raad2x.Location = New System.Drawing.Point(3, 87)
        Me.raad2x.Name = "raad2x"
        Me.raad2x.Size = New System.Drawing.Size(196, 40)
        Me.raad2x.TabIndex = 0
        Me.raad2x.Text = "45 + 20    =    65"
        Me.raad2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1d
        '
        Me.is1d.BackColor = System.Drawing.Color.Transparent
        Me.is1d.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1d.ForeColor = System.Drawing.Color.Magenta
        Me.is1d.Location = New System.Drawing.Point(546, 419)
        Me.is1d.Name = "is1d"
        Me.is1d.Size = New System.Drawing.Size(48, 48)
        Me.is1d.TabIndex = 4405
        Me.is1d.Text = "="
        Me.is1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1b
        '
        Me.is1b.BackColor = System.Drawing.Color.Transparent
        Me.is1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1b.ForeColor = System.Drawing.Color.Magenta
        Me.is1b.Location = New System.Drawing.Point(546, 297)
        Me.is1b.Name = "is1b"
        Me.is1b.Size = New System.Drawing.Size(48, 48)
        Me.is1b.TabIndex = 4403
        Me.is1b.Text = "="
        Me.is1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1a
        '
        Me.is1a.BackColor = System.Drawing.Color.Transparent
        Me.is1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1a.ForeColor = System.Drawing.Color.Magenta
        Me.is1a.Location = New System.Drawing.Point(546, 177)
        Me.is1a.Name = "is1a"
        Me.is1a.Size = New System.Drawing.Size(48, 48)
        Me.is1a.TabIndex = 4402
        Me.is1a.Text = "="
        Me.is1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.e3c)
        Me.Panel5.Controls.Add(Me.t3c)
        Me.Panel5.Location = New System.Drawing.Point(717, 420)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(55, 44)
        Me.Panel5.TabIndex = 4398
        '
        'e3c
        '
        Me.e3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3c.ForeColor = System.Drawing.Color.Blue
        Me.e3c.Location = New System.Drawing.Point(27, 2)
        Me.e3c.Name = "e3c"
        Me.e3c.Size = New System.Drawing.Size(26, 40)
        Me.e3c.TabIndex = 1555
        Me.e3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3c
        '
        Me.t3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3c.ForeColor = System.Drawing.Color.Red
        Me.t3c.Location = New System.Drawing.Point(2, 2)
        Me.t3c.Name = "t3c"
        Me.t3c.Size = New System.Drawing.Size(36, 40)
        Me.t3c.TabIndex = 1554
        Me.t3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.e1c)
        Me.Panel6.Controls.Add(Me.t1c)
        Me.Panel6.Controls.Add(Me.plus1d)
        Me.Panel6.Controls.Add(Me.e2c)
        Me.Panel6.Controls.Add(Me.t2c)
        Me.Panel6.Location = New System.Drawing.Point(268, 420)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(146, 44)
        Me.Panel6.TabIndex = 4397
        '
        'e1c
        '
        Me.e1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1c.ForeColor = System.Drawing.Color.Blue
        Me.e1c.Location = New System.Drawing.Point(27, 2)
        Me.e1c.Name = "e1c"
        Me.e1c.Size = New System.Drawing.Size(28, 40)
        Me.e1c.TabIndex = 1570
        Me.e1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1c
        '
        Me.t1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1c.ForeColor = System.Drawing.Color.Red
        Me.t1c.Location = New System.Drawing.Point(2, 2)
        Me.t1c.Name = "t1c"
        Me.t1c.Size = New System.Drawing.Size(36, 40)
        Me.t1c.TabIndex = 1568
        Me.t1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus1d
        '
        Me.plus1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1d.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1d.ForeColor = System.Drawing.Color.Magenta
        Me.plus1d.Location = New System.Drawing.Point(55, 2)
        Me.plus1d.Name = "plus1d"
        Me.plus1d.Size = New System.Drawing.Size(36, 40)
        Me.plus1d.TabIndex = 1569
        Me.plus1d.Text = "+"
        Me.plus1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e2c
        '
        Me.e2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2c.ForeColor = System.Drawing.Color.Blue
        Me.e2c.Location = New System.Drawing.Point(116, 2)
        Me.e2c.Name = "e2c"
        Me.e2c.Size = New System.Drawing.Size(28, 40)
        Me.e2c.TabIndex = 1567
        Me.e2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2c
        '
        Me.t2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2c.ForeColor = System.Drawing.Color.Red
        Me.t2c.Location = New System.Drawing.Point(91, 2)
        Me.t2c.Name = "t2c"
        Me.t2c.Size = New System.Drawing.Size(36, 40)
        Me.t2c.TabIndex = 1566
        Me.t2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.e3b)
        Me.Panel7.Controls.Add(Me.t3b)
        Me.Panel7.Location = New System.Drawing.Point(717, 300)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(55, 44)
        Me.Panel7.TabIndex = 4396
        '
        'e3b
        '
        Me.e3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3b.ForeColor = System.Drawing.Color.Blue
        Me.e3b.Location = New System.Drawing.Point(27, 2)
        Me.e3b.Name = "e3b"
        Me.e3b.Size = New System.Drawing.Size(26, 40)
        Me.e3b.TabIndex = 1523
        Me.e3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3b
        '
        Me.t3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3b.ForeColor = System.Drawing.Color.Red
        Me.t3b.Location = New System.Drawing.Point(2, 2)
        Me.t3b.Name = "t3b"
        Me.t3b.Size = New System.Drawing.Size(36, 40)
        Me.t3b.TabIndex = 1522
        Me.t3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.e3a)
        Me.Panel8.Controls.Add(Me.t3a)
        Me.Panel8.Location = New System.Drawing.Point(717, 180)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(55, 44)
        Me.Panel8.TabIndex = 4395
        '
        'e3a
        '
        Me.e3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3a.ForeColor = System.Drawing.Color.Blue
        Me.e3a.Location = New System.Drawing.Point(27, 2)
        Me.e3a.Name = "e3a"
        Me.e3a.Size = New System.Drawing.Size(26, 40)
        Me.e3a.TabIndex = 1507
        Me.e3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3a
        '
        Me.t3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3a.ForeColor = System.Drawing.Color.Red
        Me.t3a.Location = New System.Drawing.Point(2, 2)
        Me.t3a.Name = "t3a"
        Me.t3a.Size = New System.Drawing.Size(36, 40)
        Me.t3a.TabIndex = 1506
        Me.t3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(21, 420)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 50)
        Me.Label3.TabIndex = 4401
        Me.Label3.Text = "D      u      s   :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap2
        '
        Me.stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(21, 300)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(200, 50)
        Me.stap2.TabIndex = 4400
        Me.stap2.Text = "Tweede stap :"
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Location = New System.Drawing.Point(354, 98)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(146, 48)
        Me.oef.TabIndex = 4404
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1
        '
        Me.stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(21, 180)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(200, 50)
        Me.stap1.TabIndex = 4399
        Me.stap1.Text = "Eerste  stap :"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Controls.Add(Me.plus1b)
        Me.Panel9.Controls.Add(Me.min1d)
        Me.Panel9.Controls.Add(Me.e1b)
        Me.Panel9.Controls.Add(Me.t1b)
        Me.Panel9.Controls.Add(Me.e2b)
        Me.Panel9.Controls.Add(Me.t2b)
        Me.Panel9.Location = New System.Drawing.Point(268, 300)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(146, 44)
        Me.Panel9.TabIndex = 4394
        '
        'plus1b
        '
        Me.plus1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1b.ForeColor = System.Drawing.Color.Magenta
        Me.plus1b.Location = New System.Drawing.Point(55, 2)
        Me.plus1b.Name = "plus1b"
        Me.plus1b.Size = New System.Drawing.Size(36, 40)
        Me.plus1b.TabIndex = 1577
        Me.plus1b.Text = "+"
        Me.plus1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min1d
        '
        Me.min1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1d.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1d.ForeColor = System.Drawing.Color.Magenta
        Me.min1d.Location = New System.Drawing.Point(55, 2)
        Me.min1d.Name = "min1d"
        Me.min1d.Size = New System.Drawing.Size(36, 40)
        Me.min1d.TabIndex = 1576
        Me.min1d.Text = "-"
        Me.min1d.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.min1d.Visible = False
        '
        'e1b
        '
        Me.e1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1b.ForeColor = System.Drawing.Color.Blue
        Me.e1b.Location = New System.Drawing.Point(27, 2)
        Me.e1b.Name = "e1b"
        Me.e1b.Size = New System.Drawing.Size(28, 40)
        Me.e1b.TabIndex = 1575
        Me.e1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1b
        '
        Me.t1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1b.ForeColor = System.Drawing.Color.Red
        Me.t1b.Location = New System.Drawing.Point(2, 2)
        Me.t1b.Name = "t1b"
        Me.t1b.Size = New System.Drawing.Size(36, 40)
        Me.t1b.TabIndex = 1574
        Me.t1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e2b
        '
        Me.e2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2b.ForeColor = System.Drawing.Color.Blue
        Me.e2b.Location = New System.Drawing.Point(116, 2)
        Me.e2b.Name = "e2b"
        Me.e2b.Size = New System.Drawing.Size(28, 40)
        Me.e2b.TabIndex = 1573
        Me.e2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2b
        '
        Me.t2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2b.ForeColor = System.Drawing.Color.Red
        Me.t2b.Location = New System.Drawing.Point(91, 2)
        Me.t2b.Name = "t2b"
        Me.t2b.Size = New System.Drawing.Size(36, 40)
        Me.t2b.TabIndex = 1572
        Me.t2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Controls.Add(Me.e1a)
        Me.Panel11.Controls.Add(Me.e2a)
        Me.Panel11.Controls.Add(Me.t1a)
        Me.Panel11.Controls.Add(Me.plus1a)
        Me.Panel11.Controls.Add(Me.t2a)
        Me.Panel11.Location = New System.Drawing.Point(268, 180)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(146, 44)
        Me.Panel11.TabIndex = 4393
        '
        'e1a
        '
        Me.e1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1a.ForeColor = System.Drawing.Color.Blue
    End Sub

End Class
