Partial Class TEplusT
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
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents vb1 As System.Windows.Forms.Label
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents is1 As System.Windows.Forms.Label
    Friend WithEvents ook As System.Windows.Forms.Label
    Friend WithEvents dus As System.Windows.Forms.Label
    Friend WithEvents oef As System.Windows.Forms.Label
    Friend WithEvents weet As System.Windows.Forms.Label
    Friend WithEvents Panel2a6 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a3 As System.Windows.Forms.Panel
    Friend WithEvents plus3 As System.Windows.Forms.Label
    Friend WithEvents Panel2a2 As System.Windows.Forms.Panel
    Friend WithEvents T1 As System.Windows.Forms.Label
    Friend WithEvents plus2 As System.Windows.Forms.Label
    Friend WithEvents T2 As System.Windows.Forms.Label
    Friend WithEvents Panel2a1 As System.Windows.Forms.Panel
    Friend WithEvents E1 As System.Windows.Forms.Label
    Friend WithEvents plus1 As System.Windows.Forms.Label
    Friend WithEvents Panel2c As System.Windows.Forms.Panel
    Friend WithEvents want2 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents E7d As System.Windows.Forms.Label
    Friend WithEvents E8d As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents E5d As System.Windows.Forms.Label
    Friend WithEvents T5d As System.Windows.Forms.Label
    Friend WithEvents E6d As System.Windows.Forms.Label
    Friend WithEvents T6d As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents T3d As System.Windows.Forms.Label
    Friend WithEvents T4d As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents E1d As System.Windows.Forms.Label
    Friend WithEvents T1d As System.Windows.Forms.Label
    Friend WithEvents E2d As System.Windows.Forms.Label
    Friend WithEvents T2d As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents oef2d As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents want1 As System.Windows.Forms.Label
    Friend WithEvents oef1d As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel2b As System.Windows.Forms.Panel
    Friend WithEvents stok2a As System.Windows.Forms.Label
    Friend WithEvents stok1a As System.Windows.Forms.Label
    Friend WithEvents gelijk1 As System.Windows.Forms.Label
    Friend WithEvents en2 As System.Windows.Forms.Label
    Friend WithEvents Panel1b1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a1 As System.Windows.Forms.Panel
    Friend WithEvents en1 As System.Windows.Forms.Label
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
    Friend WithEvents tien10b As System.Windows.Forms.Label
    Friend WithEvents Panel1c As System.Windows.Forms.Panel
    Friend WithEvents tien1a As System.Windows.Forms.Label
    Friend WithEvents een2a As System.Windows.Forms.Label
    Friend WithEvents een10a As System.Windows.Forms.Label
    Friend WithEvents een8a As System.Windows.Forms.Label
    Friend WithEvents een9a As System.Windows.Forms.Label
    Friend WithEvents een7a As System.Windows.Forms.Label
    Friend WithEvents een5a As System.Windows.Forms.Label
    Friend WithEvents een6a As System.Windows.Forms.Label
    Friend WithEvents een3a As System.Windows.Forms.Label
    Friend WithEvents een4a As System.Windows.Forms.Label
    Friend WithEvents tien2a As System.Windows.Forms.Label
    Friend WithEvents een1a As System.Windows.Forms.Label
    Friend WithEvents tien3a As System.Windows.Forms.Label
    Friend WithEvents tien9a As System.Windows.Forms.Label
    Friend WithEvents tien8a As System.Windows.Forms.Label
    Friend WithEvents tien6a As System.Windows.Forms.Label
    Friend WithEvents tien7a As System.Windows.Forms.Label
    Friend WithEvents tien5a As System.Windows.Forms.Label
    Friend WithEvents tien4a As System.Windows.Forms.Label
    Friend WithEvents tien10a As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents raad4 As System.Windows.Forms.Label
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lbOp As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel03 As System.Windows.Forms.Panel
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
    Friend WithEvents Panel3a As System.Windows.Forms.Panel
    Friend WithEvents hon As System.Windows.Forms.Label
    Friend WithEvents som1b As System.Windows.Forms.Label
    Friend WithEvents som1a As System.Windows.Forms.Label
    Friend WithEvents raad3a As System.Windows.Forms.Label
    Friend WithEvents raad2a As System.Windows.Forms.Label
    Friend WithEvents raad1a As System.Windows.Forms.Label
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents titel1 As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label

    'Windows Form Designer requires the following procedure
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusT))
        Me.Panel2c.Controls.Add(Me.goed2d)
        Me.Panel2c.Controls.Add(Me.goed3d)
        Me.Panel2c.Controls.Add(Me.Panel6)
        Me.Panel2c.Location = New System.Drawing.Point(3, 3)
        Me.Panel2c.Name = "Panel2c"
        Me.Panel2c.Size = New System.Drawing.Size(863, 523)
        Me.Panel2c.TabIndex = 4370
        '
        'want2
        '
        Me.want2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.want2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.want2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.want2.ForeColor = System.Drawing.Color.Blue
        Me.want2.Location = New System.Drawing.Point(157, 449)
        Me.want2.Name = "want2"
        Me.want2.Size = New System.Drawing.Size(87, 36)
        Me.want2.TabIndex = 4411
        Me.want2.Text = "want :"
        Me.want2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Controls.Add(Me.E7d)
        Me.Panel11.Controls.Add(Me.T7d)
        Me.Panel11.Controls.Add(Me.E8d)
        Me.Panel11.Controls.Add(Me.T8d)
        Me.Panel11.Controls.Add(Me.Label29)
        Me.Panel11.Location = New System.Drawing.Point(280, 449)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(166, 40)
        Me.Panel11.TabIndex = 4410
        '
        'E7d
        '
        Me.E7d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E7d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E7d.ForeColor = System.Drawing.Color.Blue
        Me.E7d.Location = New System.Drawing.Point(32, 2)
        Me.E7d.Name = "E7d"
        Me.E7d.Size = New System.Drawing.Size(32, 36)
        Me.E7d.TabIndex = 2447
        Me.E7d.Text = "T"
        Me.E7d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T7d
        '
        Me.T7d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T7d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T7d.ForeColor = System.Drawing.Color.Red
        Me.T7d.Location = New System.Drawing.Point(2, 2)
        Me.T7d.Name = "T7d"
        Me.T7d.Size = New System.Drawing.Size(40, 36)
        Me.T7d.TabIndex = 2446
        Me.T7d.Text = "8"
        Me.T7d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E8d
        '
        Me.E8d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E8d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E8d.ForeColor = System.Drawing.Color.Blue
        Me.E8d.Location = New System.Drawing.Point(134, 2)
        Me.E8d.Name = "E8d"
        Me.E8d.Size = New System.Drawing.Size(30, 36)
        Me.E8d.TabIndex = 2445
        Me.E8d.Text = "T"
        Me.E8d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T8d
        '
        Me.T8d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T8d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T8d.ForeColor = System.Drawing.Color.Red
        Me.T8d.Location = New System.Drawing.Point(104, 2)
        Me.T8d.Name = "T8d"
        Me.T8d.Size = New System.Drawing.Size(40, 36)
        Me.T8d.TabIndex = 2444
        Me.T8d.Text = "8"
        Me.T8d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Magenta
        Me.Label29.Location = New System.Drawing.Point(64, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 36)
        Me.Label29.TabIndex = 2443
        Me.Label29.Text = "+"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Magenta
        Me.Label30.Location = New System.Drawing.Point(570, 443)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 48)
        Me.Label30.TabIndex = 4409
        Me.Label30.Text = "="
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Controls.Add(Me.somE4d)
        Me.Panel12.Controls.Add(Me.somT4d)
        Me.Panel12.Location = New System.Drawing.Point(730, 449)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(55, 40)
        Me.Panel12.TabIndex = 4408
        '
        'somE4d
        '
        Me.somE4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE4d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE4d.ForeColor = System.Drawing.Color.Blue
        Me.somE4d.Location = New System.Drawing.Point(27, 2)
        Me.somE4d.Name = "somE4d"
        Me.somE4d.Size = New System.Drawing.Size(26, 36)
        Me.somE4d.TabIndex = 2435
        Me.somE4d.Text = "8"
        Me.somE4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT4d
        '
        Me.somT4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT4d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT4d.ForeColor = System.Drawing.Color.Red
        Me.somT4d.Location = New System.Drawing.Point(2, 2)
        Me.somT4d.Name = "somT4d"
        Me.somT4d.Size = New System.Drawing.Size(36, 36)
        Me.somT4d.TabIndex = 2434
        Me.somT4d.Text = "8"
        Me.somT4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.E5d)
        Me.Panel8.Controls.Add(Me.T5d)
        Me.Panel8.Controls.Add(Me.E6d)
        Me.Panel8.Controls.Add(Me.T6d)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Location = New System.Drawing.Point(280, 398)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(166, 40)
        Me.Panel8.TabIndex = 4407
        '
        'E5d
        '
        Me.E5d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E5d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E5d.ForeColor = System.Drawing.Color.Blue
        Me.E5d.Location = New System.Drawing.Point(32, 2)
        Me.E5d.Name = "E5d"
        Me.E5d.Size = New System.Drawing.Size(32, 36)
        Me.E5d.TabIndex = 2447
        Me.E5d.Text = "8"
        Me.E5d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T5d
        '
        Me.T5d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T5d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T5d.ForeColor = System.Drawing.Color.Red
        Me.T5d.Location = New System.Drawing.Point(2, 2)
        Me.T5d.Name = "T5d"
        Me.T5d.Size = New System.Drawing.Size(50, 36)
        Me.T5d.TabIndex = 2446
        Me.T5d.Text = "8"
        Me.T5d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E6d
        '
        Me.E6d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E6d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E6d.ForeColor = System.Drawing.Color.Blue
        Me.E6d.Location = New System.Drawing.Point(134, 2)
        Me.E6d.Name = "E6d"
        Me.E6d.Size = New System.Drawing.Size(30, 36)
        Me.E6d.TabIndex = 2445
        Me.E6d.Text = "8"
        Me.E6d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T6d
        '
        Me.T6d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T6d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T6d.ForeColor = System.Drawing.Color.Red
        Me.T6d.Location = New System.Drawing.Point(104, 2)
        Me.T6d.Name = "T6d"
        Me.T6d.Size = New System.Drawing.Size(50, 36)
        Me.T6d.TabIndex = 2444
        Me.T6d.Text = "8"
        Me.T6d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Magenta
        Me.Label18.Location = New System.Drawing.Point(64, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 36)
        Me.Label18.TabIndex = 2443
        Me.Label18.Text = "+"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Magenta
        Me.Label20.Location = New System.Drawing.Point(570, 392)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 48)
        Me.Label20.TabIndex = 4406
        Me.Label20.Text = "="
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Controls.Add(Me.somE3d)
        Me.Panel9.Controls.Add(Me.somT3d)
        Me.Panel9.Location = New System.Drawing.Point(730, 398)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(55, 40)
        Me.Panel9.TabIndex = 4405
        '
        'somE3d
        '
        Me.somE3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE3d.ForeColor = System.Drawing.Color.Blue
        Me.somE3d.Location = New System.Drawing.Point(27, 2)
        Me.somE3d.Name = "somE3d"
        Me.somE3d.Size = New System.Drawing.Size(26, 36)
        Me.somE3d.TabIndex = 2435
        Me.somE3d.Text = "8"
        Me.somE3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT3d
        '
        Me.somT3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT3d.ForeColor = System.Drawing.Color.Red
        Me.somT3d.Location = New System.Drawing.Point(2, 2)
        Me.somT3d.Name = "somT3d"
        Me.somT3d.Size = New System.Drawing.Size(36, 36)
        Me.somT3d.TabIndex = 2434
        Me.somT3d.Text = "8"
        Me.somT3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.E3d)
        Me.Panel5.Controls.Add(Me.T3d)
        Me.Panel5.Controls.Add(Me.E4d)
        Me.Panel5.Controls.Add(Me.T4d)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Location = New System.Drawing.Point(280, 240)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(166, 40)
        Me.Panel5.TabIndex = 4404
        '
        'E3d
        '
        Me.E3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3d.ForeColor = System.Drawing.Color.Blue
        Me.E3d.Location = New System.Drawing.Point(32, 2)
        Me.E3d.Name = "E3d"
        Me.E3d.Size = New System.Drawing.Size(32, 36)
        Me.E3d.TabIndex = 2447
        Me.E3d.Text = "E"
        Me.E3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T3d
        '
        Me.T3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3d.ForeColor = System.Drawing.Color.Red
        Me.T3d.Location = New System.Drawing.Point(2, 2)
        Me.T3d.Name = "T3d"
        Me.T3d.Size = New System.Drawing.Size(40, 36)
        Me.T3d.TabIndex = 2446
        Me.T3d.Text = "8"
        Me.T3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E4d
        '
        Me.E4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E4d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4d.ForeColor = System.Drawing.Color.Blue
        Me.E4d.Location = New System.Drawing.Point(134, 2)
        Me.E4d.Name = "E4d"
        Me.E4d.Size = New System.Drawing.Size(30, 36)
        Me.E4d.TabIndex = 2445
        Me.E4d.Text = "E"
        Me.E4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T4d
        '
        Me.T4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T4d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4d.ForeColor = System.Drawing.Color.Red
        Me.T4d.Location = New System.Drawing.Point(104, 2)
        Me.T4d.Name = "T4d"
        Me.T4d.Size = New System.Drawing.Size(40, 36)
        Me.T4d.TabIndex = 2444
        Me.T4d.Text = "8"
        Me.T4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Magenta
        Me.Label8.Location = New System.Drawing.Point(64, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 36)
        Me.Label8.TabIndex = 2443
        Me.Label8.Text = "+"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Magenta
        Me.Label10.Location = New System.Drawing.Point(570, 234)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 48)
        Me.Label10.TabIndex = 4403
        Me.Label10.Text = "="
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.somE2d)
        Me.Panel7.Controls.Add(Me.somT2d)
        Me.Panel7.Location = New System.Drawing.Point(730, 240)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(55, 40)
        Me.Panel7.TabIndex = 4402
        '
        'somE2d
        '
        Me.somE2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE2d.ForeColor = System.Drawing.Color.Blue
        Me.somE2d.Location = New System.Drawing.Point(27, 2)
        Me.somE2d.Name = "somE2d"
        Me.somE2d.Size = New System.Drawing.Size(26, 36)
        Me.somE2d.TabIndex = 2435
        Me.somE2d.Text = "8"
        Me.somE2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT2d
        '
        Me.somT2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT2d.ForeColor = System.Drawing.Color.Red
        Me.somT2d.Location = New System.Drawing.Point(2, 2)
        Me.somT2d.Name = "somT2d"
        Me.somT2d.Size = New System.Drawing.Size(36, 36)
        Me.somT2d.TabIndex = 2434
        Me.somT2d.Text = "8"
        Me.somT2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Controls.Add(Me.E1d)
        Me.Panel13.Controls.Add(Me.T1d)
        Me.Panel13.Controls.Add(Me.E2d)
        Me.Panel13.Controls.Add(Me.T2d)
        Me.Panel13.Controls.Add(Me.Label35)
        Me.Panel13.Location = New System.Drawing.Point(280, 190)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(166, 40)
        Me.Panel13.TabIndex = 4401
        '
        'E1d
        '
        Me.E1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E1d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1d.ForeColor = System.Drawing.Color.Blue
        Me.E1d.Location = New System.Drawing.Point(32, 2)
        Me.E1d.Name = "E1d"
        Me.E1d.Size = New System.Drawing.Size(32, 36)
        Me.E1d.TabIndex = 2447
        Me.E1d.Text = "8"
        Me.E1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T1d
        '
        Me.T1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T1d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1d.ForeColor = System.Drawing.Color.Red
        Me.T1d.Location = New System.Drawing.Point(2, 2)
        Me.T1d.Name = "T1d"
        Me.T1d.Size = New System.Drawing.Size(50, 36)
        Me.T1d.TabIndex = 2446
        Me.T1d.Text = "8"
        Me.T1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E2d
        '
        Me.E2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2d.ForeColor = System.Drawing.Color.Blue
        Me.E2d.Location = New System.Drawing.Point(134, 2)
        Me.E2d.Name = "E2d"
        Me.E2d.Size = New System.Drawing.Size(30, 36)
        Me.E2d.TabIndex = 2445
        Me.E2d.Text = "8"
        Me.E2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T2d
        '
        Me.T2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2d.ForeColor = System.Drawing.Color.Red
        Me.T2d.Location = New System.Drawing.Point(104, 2)
        Me.T2d.Name = "T2d"
        Me.T2d.Size = New System.Drawing.Size(50, 36)
        Me.T2d.TabIndex = 2444
        Me.T2d.Text = "8"
        Me.T2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Magenta
        Me.Label35.Location = New System.Drawing.Point(64, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 36)
        Me.Label35.TabIndex = 2443
        Me.Label35.Text = "+"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef2d
        '
        Me.oef2d.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef2d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef2d.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef2d.ForeColor = System.Drawing.Color.White
        Me.oef2d.Location = New System.Drawing.Point(285, 337)
        Me.oef2d.Name = "oef2d"
        Me.oef2d.Size = New System.Drawing.Size(150, 50)
        Me.oef2d.TabIndex = 4400
        Me.oef2d.Text = "50 + 30"
        Me.oef2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Magenta
        Me.Label25.Location = New System.Drawing.Point(570, 184)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 48)
        Me.Label25.TabIndex = 4397
        Me.Label25.Text = "="
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'want1
        '
        Me.want1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.want1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.want1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.want1.ForeColor = System.Drawing.Color.Blue
        Me.want1.Location = New System.Drawing.Point(154, 240)
        Me.want1.Name = "want1"
        Me.want1.Size = New System.Drawing.Size(87, 36)
        Me.want1.TabIndex = 4395
        Me.want1.Text = "want :"
        Me.want1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef1d
        '
        Me.oef1d.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef1d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef1d.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef1d.ForeColor = System.Drawing.Color.White
        Me.oef1d.Location = New System.Drawing.Point(285, 119)
        Me.oef1d.Name = "oef1d"
        Me.oef1d.Size = New System.Drawing.Size(150, 50)
        Me.oef1d.TabIndex = 4394
        Me.oef1d.Text = "50 + 30"
        Me.oef1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1d
        '
        Me.fout1d.BackColor = System.Drawing.Color.LightGreen
        Me.fout1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1d.Image = CType(resources.GetObject("fout1d.Image"), System.Drawing.Image)
        Me.fout1d.Location = New System.Drawing.Point(40, 321)
        Me.fout1d.Name = "fout1d"
        Me.fout1d.Size = New System.Drawing.Size(42, 42)
        Me.fout1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1d.TabIndex = 4392
        Me.fout1d.TabStop = False
        Me.fout1d.Visible = False
        '
        'goed1d
        '
        Me.goed1d.Image = CType(resources.GetObject("goed1d.Image"), System.Drawing.Image)
        Me.goed1d.Location = New System.Drawing.Point(29, 310)
        Me.goed1d.Name = "goed1d"
        Me.goed1d.Size = New System.Drawing.Size(64, 64)
        Me.goed1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1d.TabIndex = 4377
        Me.goed1d.TabStop = False
        Me.goed1d.Visible = False
        '
        'goed2d
        '
        Me.goed2d.Image = CType(resources.GetObject("goed2d.Image"), System.Drawing.Image)
        Me.goed2d.Location = New System.Drawing.Point(29, 404)
        Me.goed2d.Name = "goed2d"
        Me.goed2d.Size = New System.Drawing.Size(64, 64)
        Me.goed2d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2d.TabIndex = 4376
        Me.goed2d.TabStop = False
        Me.goed2d.Visible = False
        '
        'goed3d
        '
        Me.goed3d.Image = CType(resources.GetObject("goed3d.Image"), System.Drawing.Image)
        Me.goed3d.Location = New System.Drawing.Point(21, 156)
        Me.goed3d.Name = "goed3d"
        Me.goed3d.Size = New System.Drawing.Size(87, 124)
        Me.goed3d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3d.TabIndex = 4375
        Me.goed3d.TabStop = False
        Me.goed3d.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.somE1d)
        Me.Panel6.Controls.Add(Me.somT1d)
        Me.Panel6.Location = New System.Drawing.Point(730, 190)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(55, 40)
        Me.Panel6.TabIndex = 1925
        '
        'somE1d
        '
        Me.somE1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE1d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE1d.ForeColor = System.Drawing.Color.Blue
        Me.somE1d.Location = New System.Drawing.Point(27, 2)
        Me.somE1d.Name = "somE1d"
        Me.somE1d.Size = New System.Drawing.Size(26, 36)
        Me.somE1d.TabIndex = 2435
        Me.somE1d.Text = "8"
        Me.somE1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT1d
        '
        Me.somT1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT1d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT1d.ForeColor = System.Drawing.Color.Red
        Me.somT1d.Location = New System.Drawing.Point(2, 2)
        Me.somT1d.Name = "somT1d"
        Me.somT1d.Size = New System.Drawing.Size(36, 36)
        Me.somT1d.TabIndex = 2434
        Me.somT1d.Text = "8"
        Me.somT1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2b.Controls.Add(Me.stok2a)
        Me.Panel2b.Controls.Add(Me.stok1a)
        Me.Panel2b.Controls.Add(Me.gelijk1)
        Me.Panel2b.Controls.Add(Me.en2)
        Me.Panel2b.Controls.Add(Me.Panel1b1)
        Me.Panel2b.Controls.Add(Me.Panel1a2)
        Me.Panel2b.Controls.Add(Me.Panel1a1)
        Me.Panel2b.Controls.Add(Me.goed3a)
        Me.Panel2b.Controls.Add(Me.goed1a)
        Me.Panel2b.Controls.Add(Me.goed2a)
        Me.Panel2b.Controls.Add(Me.fout1a)
        Me.Panel2b.Controls.Add(Me.en1)
        Me.Panel2b.Controls.Add(Me.Panel1b)
        Me.Panel2b.Controls.Add(Me.Panel1c)
        Me.Panel2b.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2b.Location = New System.Drawing.Point(3, 3)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(864, 523)
        Me.Panel2b.TabIndex = 4369
        Me.Panel2b.Visible = False
        '
        'stok2a
        '
        Me.stok2a.BackColor = System.Drawing.Color.Black
        Me.stok2a.Location = New System.Drawing.Point(406, 290)
        Me.stok2a.Name = "stok2a"
        Me.stok2a.Size = New System.Drawing.Size(3, 75)
        Me.stok2a.TabIndex = 1522
        Me.stok2a.Visible = False
        '
        'stok1a
        '
        Me.stok1a.BackColor = System.Drawing.Color.Black
        Me.stok1a.Location = New System.Drawing.Point(155, 291)
        Me.stok1a.Name = "stok1a"
        Me.stok1a.Size = New System.Drawing.Size(3, 75)
        Me.stok1a.TabIndex = 1521
        '
        'gelijk1
        '
        Me.gelijk1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk1.ForeColor = System.Drawing.Color.Blue
        Me.gelijk1.Location = New System.Drawing.Point(566, 364)
        Me.gelijk1.Name = "gelijk1"
        Me.gelijk1.Size = New System.Drawing.Size(48, 48)
        Me.gelijk1.TabIndex = 1520
        Me.gelijk1.Text = "="
        Me.gelijk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gelijk1.Visible = False
        '
        'en2
        '
        Me.en2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en2.ForeColor = System.Drawing.Color.Blue
        Me.en2.Location = New System.Drawing.Point(264, 363)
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
        Me.Panel1b1.Location = New System.Drawing.Point(734, 366)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(48, 48)
        Me.Panel1b1.TabIndex = 1518
        Me.Panel1b1.Visible = False
        '
        'someen1
        '
        Me.someen1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.someen1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.someen1.ForeColor = System.Drawing.Color.Blue
        Me.someen1.Location = New System.Drawing.Point(22, 2)
        Me.someen1.Name = "someen1"
        Me.someen1.Size = New System.Drawing.Size(24, 44)
        Me.someen1.TabIndex = 1432
        Me.someen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somtien1
        '
        Me.somtien1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somtien1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somtien1.ForeColor = System.Drawing.Color.Red
        Me.somtien1.Location = New System.Drawing.Point(2, 2)
        Me.somtien1.Name = "somtien1"
        Me.somtien1.Size = New System.Drawing.Size(30, 44)
        Me.somtien1.TabIndex = 1431
        Me.somtien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.een2)
        Me.Panel1a2.Controls.Add(Me.tien2)
        Me.Panel1a2.Location = New System.Drawing.Point(382, 366)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(48, 48)
        Me.Panel1a2.TabIndex = 1517
        Me.Panel1a2.Visible = False
        '
        'een2
        '
        Me.een2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een2.ForeColor = System.Drawing.Color.Blue
        Me.een2.Location = New System.Drawing.Point(22, 2)
        Me.een2.Name = "een2"
        Me.een2.Size = New System.Drawing.Size(24, 44)
        Me.een2.TabIndex = 1427
        Me.een2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien2
        '
        Me.tien2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien2.ForeColor = System.Drawing.Color.Red
        Me.tien2.Location = New System.Drawing.Point(2, 2)
        Me.tien2.Name = "tien2"
        Me.tien2.Size = New System.Drawing.Size(30, 44)
        Me.tien2.TabIndex = 1426
        Me.tien2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.een1)
        Me.Panel1a1.Controls.Add(Me.tien1)
        Me.Panel1a1.Location = New System.Drawing.Point(129, 366)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(48, 48)
        Me.Panel1a1.TabIndex = 1516
        '
        'een1
        '
        Me.een1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een1.Cursor = System.Windows.Forms.Cursors.No
        Me.een1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een1.ForeColor = System.Drawing.Color.Blue
        Me.een1.Location = New System.Drawing.Point(22, 2)
        Me.een1.Name = "een1"
        Me.een1.Size = New System.Drawing.Size(24, 44)
        Me.een1.TabIndex = 1384
        Me.een1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien1
        '
        Me.tien1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien1.Cursor = System.Windows.Forms.Cursors.No
        Me.tien1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien1.ForeColor = System.Drawing.Color.Red
        Me.tien1.Location = New System.Drawing.Point(2, 2)
        Me.tien1.Name = "tien1"
        Me.tien1.Size = New System.Drawing.Size(30, 44)
        Me.tien1.TabIndex = 1382
        Me.tien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed3a
        '
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(728, 104)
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
        Me.goed1a.Location = New System.Drawing.Point(746, 120)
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
        Me.goed2a.Location = New System.Drawing.Point(746, 120)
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
        Me.fout1a.Location = New System.Drawing.Point(755, 136)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 1512
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'en1
        '
        Me.en1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en1.ForeColor = System.Drawing.Color.Blue
        Me.en1.Location = New System.Drawing.Point(268, 161)
        Me.en1.Name = "en1"
        Me.en1.Size = New System.Drawing.Size(32, 48)
        Me.en1.TabIndex = 1387
        Me.en1.Text = "+"
        Me.en1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en1.Visible = False
        '
        'Panel1b
        '
        Me.Panel1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1b.Controls.Add(Me.tien1b)
        Me.Panel1b.Controls.Add(Me.een10b)
        Me.Panel1b.Controls.Add(Me.een2b)
        Me.Panel1b.Controls.Add(Me.een8b)
        Me.Panel1b.Controls.Add(Me.een4b)
        Me.Panel1b.Controls.Add(Me.een6b)
        Me.Panel1b.Controls.Add(Me.een5b)
        Me.Panel1b.Controls.Add(Me.een7b)
        Me.Panel1b.Controls.Add(Me.een3b)
        Me.Panel1b.Controls.Add(Me.een9b)
        Me.Panel1b.Controls.Add(Me.tien4b)
        Me.Panel1b.Controls.Add(Me.tien3b)
        Me.Panel1b.Controls.Add(Me.tien2b)
        Me.Panel1b.Controls.Add(Me.tien5b)
        Me.Panel1b.Controls.Add(Me.een1b)
        Me.Panel1b.Controls.Add(Me.tien9b)
        Me.Panel1b.Controls.Add(Me.tien8b)
        Me.Panel1b.Controls.Add(Me.tien6b)
        Me.Panel1b.Controls.Add(Me.tien7b)
        Me.Panel1b.Controls.Add(Me.tien10b)
        Me.Panel1b.Location = New System.Drawing.Point(336, 90)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(160, 200)
        Me.Panel1b.TabIndex = 1386
        Me.Panel1b.Visible = False
        '
        'tien1b
        '
        Me.tien1b.BackColor = System.Drawing.Color.Blue
        Me.tien1b.ForeColor = System.Drawing.Color.Black
        Me.tien1b.Location = New System.Drawing.Point(15, 151)
        Me.tien1b.Name = "tien1b"
        Me.tien1b.Size = New System.Drawing.Size(130, 3)
        Me.tien1b.TabIndex = 1483
        Me.tien1b.Visible = False
        '
        'een10b
        '
        Me.een10b.BackColor = System.Drawing.Color.Blue
        Me.een10b.ForeColor = System.Drawing.Color.Black
        Me.een10b.Location = New System.Drawing.Point(142, 167)
        Me.een10b.Name = "een10b"
        Me.een10b.Size = New System.Drawing.Size(3, 15)
        Me.een10b.TabIndex = 1482
        Me.een10b.Visible = False
        '
        'een2b
        '
        Me.een2b.BackColor = System.Drawing.Color.Blue
        Me.een2b.ForeColor = System.Drawing.Color.Black
        Me.een2b.Location = New System.Drawing.Point(28, 167)
        Me.een2b.Name = "een2b"
        Me.een2b.Size = New System.Drawing.Size(3, 15)
        Me.een2b.TabIndex = 1481
        '
        'een8b
        '
        Me.een8b.BackColor = System.Drawing.Color.Blue
        Me.een8b.ForeColor = System.Drawing.Color.Black
        Me.een8b.Location = New System.Drawing.Point(116, 167)
        Me.een8b.Name = "een8b"
        Me.een8b.Size = New System.Drawing.Size(3, 15)
        Me.een8b.TabIndex = 1480
        Me.een8b.Visible = False
        '
        'een4b
        '
        Me.een4b.BackColor = System.Drawing.Color.Blue
        Me.een4b.ForeColor = System.Drawing.Color.Black
        Me.een4b.Location = New System.Drawing.Point(54, 167)
        Me.een4b.Name = "een4b"
        Me.een4b.Size = New System.Drawing.Size(3, 15)
        Me.een4b.TabIndex = 1479
        '
        'een6b
        '
        Me.een6b.BackColor = System.Drawing.Color.Blue
        Me.een6b.ForeColor = System.Drawing.Color.Black
        Me.een6b.Location = New System.Drawing.Point(90, 167)
        Me.een6b.Name = "een6b"
        Me.een6b.Size = New System.Drawing.Size(3, 15)
        Me.een6b.TabIndex = 1478
        Me.een6b.Visible = False
        '
        'een5b
        '
        Me.een5b.BackColor = System.Drawing.Color.Blue
        Me.een5b.ForeColor = System.Drawing.Color.Black
        Me.een5b.Location = New System.Drawing.Point(67, 167)
        Me.een5b.Name = "een5b"
        Me.een5b.Size = New System.Drawing.Size(3, 15)
        Me.een5b.TabIndex = 1477
        '
        'een7b
        '
        Me.een7b.BackColor = System.Drawing.Color.Blue
        Me.een7b.ForeColor = System.Drawing.Color.Black
        Me.een7b.Location = New System.Drawing.Point(103, 167)
        Me.een7b.Name = "een7b"
        Me.een7b.Size = New System.Drawing.Size(3, 15)
        Me.een7b.TabIndex = 1476
        Me.een7b.Visible = False
        '
        'een3b
        '
        Me.een3b.BackColor = System.Drawing.Color.Blue
        Me.een3b.ForeColor = System.Drawing.Color.Black
        Me.een3b.Location = New System.Drawing.Point(41, 167)
        Me.een3b.Name = "een3b"
        Me.een3b.Size = New System.Drawing.Size(3, 15)
        Me.een3b.TabIndex = 1475
        '
        'een9b
        '
        Me.een9b.BackColor = System.Drawing.Color.Blue
        Me.een9b.ForeColor = System.Drawing.Color.Black
        Me.een9b.Location = New System.Drawing.Point(129, 167)
        Me.een9b.Name = "een9b"
        Me.een9b.Size = New System.Drawing.Size(3, 15)
        Me.een9b.TabIndex = 1474
        Me.een9b.Visible = False
        '
        'tien4b
        '
        Me.tien4b.BackColor = System.Drawing.Color.Blue
        Me.tien4b.ForeColor = System.Drawing.Color.Black
        Me.tien4b.Location = New System.Drawing.Point(15, 105)
        Me.tien4b.Name = "tien4b"
        Me.tien4b.Size = New System.Drawing.Size(130, 3)
        Me.tien4b.TabIndex = 1473
        Me.tien4b.Visible = False
        '
        'tien3b
        '
        Me.tien3b.BackColor = System.Drawing.Color.Blue
        Me.tien3b.ForeColor = System.Drawing.Color.Black
        Me.tien3b.Location = New System.Drawing.Point(15, 120)
        Me.tien3b.Name = "tien3b"
        Me.tien3b.Size = New System.Drawing.Size(130, 3)
        Me.tien3b.TabIndex = 1472
        Me.tien3b.Visible = False
        '
        'tien2b
        '
        Me.tien2b.BackColor = System.Drawing.Color.Blue
        Me.tien2b.ForeColor = System.Drawing.Color.Black
        Me.tien2b.Location = New System.Drawing.Point(15, 135)
        Me.tien2b.Name = "tien2b"
        Me.tien2b.Size = New System.Drawing.Size(130, 3)
        Me.tien2b.TabIndex = 1471
        Me.tien2b.Visible = False
        '
        'tien5b
        '
        Me.tien5b.BackColor = System.Drawing.Color.Blue
        Me.tien5b.ForeColor = System.Drawing.Color.Black
        Me.tien5b.Location = New System.Drawing.Point(15, 90)
        Me.tien5b.Name = "tien5b"
        Me.tien5b.Size = New System.Drawing.Size(130, 3)
        Me.tien5b.TabIndex = 1470
        Me.tien5b.Visible = False
        '
        'een1b
        '
        Me.een1b.BackColor = System.Drawing.Color.Blue
        Me.een1b.ForeColor = System.Drawing.Color.Black
        Me.een1b.Location = New System.Drawing.Point(15, 167)
        Me.een1b.Name = "een1b"
        Me.een1b.Size = New System.Drawing.Size(3, 15)
        Me.een1b.TabIndex = 1469
        '
        'tien9b
        '
        Me.tien9b.BackColor = System.Drawing.Color.Blue
        Me.tien9b.ForeColor = System.Drawing.Color.Black
        Me.tien9b.Location = New System.Drawing.Point(15, 25)
        Me.tien9b.Name = "tien9b"
        Me.tien9b.Size = New System.Drawing.Size(130, 3)
        Me.tien9b.TabIndex = 1468
        Me.tien9b.Visible = False
        '
        'tien8b
        '
        Me.tien8b.BackColor = System.Drawing.Color.Blue
        Me.tien8b.ForeColor = System.Drawing.Color.Black
        Me.tien8b.Location = New System.Drawing.Point(15, 40)
        Me.tien8b.Name = "tien8b"
        Me.tien8b.Size = New System.Drawing.Size(130, 3)
        Me.tien8b.TabIndex = 1467
        Me.tien8b.Visible = False
        '
        'tien6b
        '
        Me.tien6b.BackColor = System.Drawing.Color.Blue
        Me.tien6b.ForeColor = System.Drawing.Color.Black
        Me.tien6b.Location = New System.Drawing.Point(15, 70)
        Me.tien6b.Name = "tien6b"
        Me.tien6b.Size = New System.Drawing.Size(130, 3)
        Me.tien6b.TabIndex = 1466
        Me.tien6b.Visible = False
        '
        'tien7b
        '
        Me.tien7b.BackColor = System.Drawing.Color.Blue
        Me.tien7b.ForeColor = System.Drawing.Color.Black
        Me.tien7b.Location = New System.Drawing.Point(15, 55)
        Me.tien7b.Name = "tien7b"
        Me.tien7b.Size = New System.Drawing.Size(130, 3)
        Me.tien7b.TabIndex = 1465
        Me.tien7b.Visible = False
        '
        'tien10b
        '
        Me.tien10b.BackColor = System.Drawing.Color.Blue
        Me.tien10b.ForeColor = System.Drawing.Color.Black
        Me.tien10b.Location = New System.Drawing.Point(15, 10)
        Me.tien10b.Name = "tien10b"
        Me.tien10b.Size = New System.Drawing.Size(130, 3)
        Me.tien10b.TabIndex = 1464
        Me.tien10b.Visible = False
        '
        'Panel1c
        '
        Me.Panel1c.AutoScroll = True
        Me.Panel1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1c.Controls.Add(Me.tien1a)
        Me.Panel1c.Controls.Add(Me.een2a)
        Me.Panel1c.Controls.Add(Me.een10a)
        Me.Panel1c.Controls.Add(Me.een8a)
        Me.Panel1c.Controls.Add(Me.een9a)
        Me.Panel1c.Controls.Add(Me.een7a)
        Me.Panel1c.Controls.Add(Me.een5a)
        Me.Panel1c.Controls.Add(Me.een6a)
        Me.Panel1c.Controls.Add(Me.een3a)
        Me.Panel1c.Controls.Add(Me.een4a)
        Me.Panel1c.Controls.Add(Me.tien2a)
        Me.Panel1c.Controls.Add(Me.een1a)
        Me.Panel1c.Controls.Add(Me.tien3a)
        Me.Panel1c.Controls.Add(Me.tien9a)
        Me.Panel1c.Controls.Add(Me.tien8a)
        Me.Panel1c.Controls.Add(Me.tien6a)
        Me.Panel1c.Controls.Add(Me.tien7a)
        Me.Panel1c.Controls.Add(Me.tien5a)
        Me.Panel1c.Controls.Add(Me.tien4a)
        Me.Panel1c.Controls.Add(Me.tien10a)
        Me.Panel1c.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1c.Location = New System.Drawing.Point(78, 90)
        Me.Panel1c.Name = "Panel1c"
        Me.Panel1c.Size = New System.Drawing.Size(160, 200)
        Me.Panel1c.TabIndex = 1385
        '
        'tien1a
        '
        Me.tien1a.BackColor = System.Drawing.Color.Red
        Me.tien1a.ForeColor = System.Drawing.Color.Black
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
    End Sub

End Class
