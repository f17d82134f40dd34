Partial Class TEplusT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusT))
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
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 4361
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Purple
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4360
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4359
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
        Me.raad0.TabIndex = 4358
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer3000
        '
        Me.Timer3000.Interval = 3000
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(10, 575)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(980, 50)
        Me.raad4.TabIndex = 4372
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4373
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4377
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        '
        'aan
        '
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4376
        Me.aan.TabStop = False
        '
        'btUit
        '
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.TabIndex = 4375
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        '
        'btAan
        '
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.TabIndex = 4374
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'ProcessRapport
        '
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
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
        Me.punten.Controls.Add(Me.lbTel8)
        Me.punten.Controls.Add(Me.lbTel)
        Me.punten.Controls.Add(Me.lbTel5)
        Me.punten.Controls.Add(Me.lbTel6)
        Me.punten.Controls.Add(Me.lbTel7)
        Me.punten.Controls.Add(Me.lbTel4)
        Me.punten.Controls.Add(Me.Label54)
        Me.punten.Controls.Add(Me.lbOp)
        Me.punten.Controls.Add(Me.lbTel1)
        Me.punten.Controls.Add(Me.Label52)
        Me.punten.Controls.Add(Me.lbTel2)
        Me.punten.Controls.Add(Me.lbTel3)
        Me.punten.Controls.Add(Me.Label55)
        Me.punten.Controls.Add(Me.lbTot)
        Me.punten.Controls.Add(Me.lbGoed)
        Me.punten.Controls.Add(Me.Label53)
        Me.punten.Controls.Add(Me.lbFout)
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(848, 41)
        Me.punten.TabIndex = 4384
        '
        'lbTel8
        '
        Me.lbTel8.AutoSize = True
        Me.lbTel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel8.Location = New System.Drawing.Point(448, 9)
        Me.lbTel8.Name = "lbTel8"
        Me.lbTel8.Size = New System.Drawing.Size(15, 16)
        Me.lbTel8.TabIndex = 3702
        Me.lbTel8.Text = "0"
        Me.lbTel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel8.Visible = False
        '
        'lbTel
        '
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel.Location = New System.Drawing.Point(710, 9)
        Me.lbTel.Name = "lbTel"
        Me.lbTel.Size = New System.Drawing.Size(15, 16)
        Me.lbTel.TabIndex = 4361
        Me.lbTel.Text = "0"
        Me.lbTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel.Visible = False
        '
        'lbTel5
        '
        Me.lbTel5.AutoSize = True
        Me.lbTel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel5.Location = New System.Drawing.Point(246, 9)
        Me.lbTel5.Name = "lbTel5"
        Me.lbTel5.Size = New System.Drawing.Size(15, 16)
        Me.lbTel5.TabIndex = 3701
        Me.lbTel5.Text = "0"
        Me.lbTel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel5.Visible = False
        '
        'lbTel6
        '
        Me.lbTel6.AutoSize = True
        Me.lbTel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel6.Location = New System.Drawing.Point(348, 9)
        Me.lbTel6.Name = "lbTel6"
        Me.lbTel6.Size = New System.Drawing.Size(15, 16)
        Me.lbTel6.TabIndex = 3700
        Me.lbTel6.Text = "0"
        Me.lbTel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel6.Visible = False
        '
        'lbTel7
        '
        Me.lbTel7.AutoSize = True
        Me.lbTel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel7.Location = New System.Drawing.Point(398, 9)
        Me.lbTel7.Name = "lbTel7"
        Me.lbTel7.Size = New System.Drawing.Size(15, 16)
        Me.lbTel7.TabIndex = 3699
        Me.lbTel7.Text = "0"
        Me.lbTel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel7.Visible = False
        '
        'lbTel4
        '
        Me.lbTel4.AutoSize = True
        Me.lbTel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel4.Location = New System.Drawing.Point(196, 9)
        Me.lbTel4.Name = "lbTel4"
        Me.lbTel4.Size = New System.Drawing.Size(15, 16)
        Me.lbTel4.TabIndex = 3698
        Me.lbTel4.Text = "0"
        Me.lbTel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel4.Visible = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(252, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbOp
        '
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Location = New System.Drawing.Point(772, 2)
        Me.lbOp.Name = "lbOp"
        Me.lbOp.Size = New System.Drawing.Size(69, 34)
        Me.lbOp.TabIndex = 3694
        Me.lbOp.Text = "100"
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel1
        '
        Me.lbTel1.AutoSize = True
        Me.lbTel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel1.Location = New System.Drawing.Point(0, 9)
        Me.lbTel1.Name = "lbTel1"
        Me.lbTel1.Size = New System.Drawing.Size(15, 16)
        Me.lbTel1.TabIndex = 3697
        Me.lbTel1.Text = "0"
        Me.lbTel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel1.Visible = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(724, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel2
        '
        Me.lbTel2.AutoSize = True
        Me.lbTel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel2.Location = New System.Drawing.Point(50, 9)
        Me.lbTel2.Name = "lbTel2"
        Me.lbTel2.Size = New System.Drawing.Size(15, 16)
        Me.lbTel2.TabIndex = 3696
        Me.lbTel2.Text = "0"
        Me.lbTel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel2.Visible = False
        '
        'lbTel3
        '
        Me.lbTel3.AutoSize = True
        Me.lbTel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel3.Location = New System.Drawing.Point(146, 9)
        Me.lbTel3.Name = "lbTel3"
        Me.lbTel3.Size = New System.Drawing.Size(15, 16)
        Me.lbTel3.TabIndex = 3695
        Me.lbTel3.Text = "0"
        Me.lbTel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel3.Visible = False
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
        'lbTot
        '
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Location = New System.Drawing.Point(655, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbGoed
        '
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbGoed.Location = New System.Drawing.Point(126, 2)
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
        Me.Label53.Location = New System.Drawing.Point(506, 2)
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
        Me.lbFout.Location = New System.Drawing.Point(365, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.Panel03)
        Me.Panel3.Location = New System.Drawing.Point(13, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(870, 590)
        Me.Panel3.TabIndex = 5153
        '
        'Panel03
        '
        Me.Panel03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel03.Controls.Add(Me.Panel3c4)
        Me.Panel03.Controls.Add(Me.Panel3c3)
        Me.Panel03.Controls.Add(Me.Panel3c2)
        Me.Panel03.Controls.Add(Me.Panel3c1)
        Me.Panel03.Controls.Add(Me.Oef40)
        Me.Panel03.Controls.Add(Me.Oef39)
        Me.Panel03.Controls.Add(Me.Oef38)
        Me.Panel03.Controls.Add(Me.Oef37)
        Me.Panel03.Controls.Add(Me.Oef30)
        Me.Panel03.Controls.Add(Me.Oef29)
        Me.Panel03.Controls.Add(Me.Oef28)
        Me.Panel03.Controls.Add(Me.Oef27)
        Me.Panel03.Controls.Add(Me.Oef20)
        Me.Panel03.Controls.Add(Me.Oef19)
        Me.Panel03.Controls.Add(Me.Oef18)
        Me.Panel03.Controls.Add(Me.Oef17)
        Me.Panel03.Controls.Add(Me.Oef10)
        Me.Panel03.Controls.Add(Me.Oef9)
        Me.Panel03.Controls.Add(Me.Oef8)
        Me.Panel03.Controls.Add(Me.Oef7)
        Me.Panel03.Controls.Add(Me.Oef36)
        Me.Panel03.Controls.Add(Me.Oef35)
        Me.Panel03.Controls.Add(Me.Oef34)
        Me.Panel03.Controls.Add(Me.Oef33)
        Me.Panel03.Controls.Add(Me.Oef32)
        Me.Panel03.Controls.Add(Me.Oef26)
        Me.Panel03.Controls.Add(Me.Oef25)
        Me.Panel03.Controls.Add(Me.Oef24)
        Me.Panel03.Controls.Add(Me.Oef23)
        Me.Panel03.Controls.Add(Me.Oef22)
        Me.Panel03.Controls.Add(Me.Oef16)
        Me.Panel03.Controls.Add(Me.Oef15)
        Me.Panel03.Controls.Add(Me.Oef14)
        Me.Panel03.Controls.Add(Me.Oef13)
        Me.Panel03.Controls.Add(Me.Oef12)
        Me.Panel03.Controls.Add(Me.Oef6)
        Me.Panel03.Controls.Add(Me.Oef5)
        Me.Panel03.Controls.Add(Me.Oef4)
        Me.Panel03.Controls.Add(Me.Oef3)
        Me.Panel03.Controls.Add(Me.Oef2)
        Me.Panel03.Controls.Add(Me.Oef31)
        Me.Panel03.Controls.Add(Me.Oef21)
        Me.Panel03.Controls.Add(Me.Oef11)
        Me.Panel03.Controls.Add(Me.Oef1)
        Me.Panel03.Controls.Add(Me.fout1c)
        Me.Panel03.Controls.Add(Me.Panel10)
        Me.Panel03.Controls.Add(Me.goed1c)
        Me.Panel03.Controls.Add(Me.goed2c)
        Me.Panel03.Controls.Add(Me.goed3c)
        Me.Panel03.Controls.Add(Me.Panel3a)
        Me.Panel03.Controls.Add(Me.raad3a)
        Me.Panel03.Controls.Add(Me.raad2a)
        Me.Panel03.Controls.Add(Me.raad1a)
        Me.Panel03.Controls.Add(Me.info1)
        Me.Panel03.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel03.Location = New System.Drawing.Point(3, 3)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(864, 584)
        Me.Panel03.TabIndex = 4370
        '
        'Panel3c4
        '
        Me.Panel3c4.Controls.Add(Me.Is40)
        Me.Panel3c4.Controls.Add(Me.Is39)
        Me.Panel3c4.Controls.Add(Me.Is38)
        Me.Panel3c4.Controls.Add(Me.Is37)
        Me.Panel3c4.Controls.Add(Me.Is36)
        Me.Panel3c4.Controls.Add(Me.Is35)
        Me.Panel3c4.Controls.Add(Me.Is34)
        Me.Panel3c4.Controls.Add(Me.Is33)
        Me.Panel3c4.Controls.Add(Me.Is32)
        Me.Panel3c4.Controls.Add(Me.Is31)
        Me.Panel3c4.Location = New System.Drawing.Point(638, 82)
        Me.Panel3c4.Name = "Panel3c4"
        Me.Panel3c4.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c4.TabIndex = 4592
        '
        'Is40
        '
        Me.Is40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is40.ForeColor = System.Drawing.Color.Blue
        Me.Is40.Location = New System.Drawing.Point(0, 337)
        Me.Is40.Name = "Is40"
        Me.Is40.Size = New System.Drawing.Size(40, 30)
        Me.Is40.TabIndex = 4550
        Me.Is40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is39
        '
        Me.Is39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is39.ForeColor = System.Drawing.Color.Blue
        Me.Is39.Location = New System.Drawing.Point(0, 302)
        Me.Is39.Name = "Is39"
        Me.Is39.Size = New System.Drawing.Size(40, 30)
        Me.Is39.TabIndex = 4549
        Me.Is39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is38
        '
        Me.Is38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is38.ForeColor = System.Drawing.Color.Blue
        Me.Is38.Location = New System.Drawing.Point(0, 267)
        Me.Is38.Name = "Is38"
        Me.Is38.Size = New System.Drawing.Size(40, 30)
        Me.Is38.TabIndex = 4548
        Me.Is38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is37
        '
        Me.Is37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is37.ForeColor = System.Drawing.Color.Blue
        Me.Is37.Location = New System.Drawing.Point(0, 232)
        Me.Is37.Name = "Is37"
        Me.Is37.Size = New System.Drawing.Size(40, 30)
        Me.Is37.TabIndex = 4547
        Me.Is37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is36
        '
        Me.Is36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is36.ForeColor = System.Drawing.Color.Blue
        Me.Is36.Location = New System.Drawing.Point(0, 197)
        Me.Is36.Name = "Is36"
        Me.Is36.Size = New System.Drawing.Size(40, 30)
        Me.Is36.TabIndex = 4546
        Me.Is36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is35
        '
        Me.Is35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is35.ForeColor = System.Drawing.Color.Blue
        Me.Is35.Location = New System.Drawing.Point(0, 142)
        Me.Is35.Name = "Is35"
        Me.Is35.Size = New System.Drawing.Size(40, 30)
        Me.Is35.TabIndex = 4545
        Me.Is35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is34
        '
        Me.Is34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is34.ForeColor = System.Drawing.Color.Blue
        Me.Is34.Location = New System.Drawing.Point(0, 107)
        Me.Is34.Name = "Is34"
        Me.Is34.Size = New System.Drawing.Size(40, 30)
        Me.Is34.TabIndex = 4544
        Me.Is34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is33
        '
        Me.Is33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is33.ForeColor = System.Drawing.Color.Blue
        Me.Is33.Location = New System.Drawing.Point(0, 72)
        Me.Is33.Name = "Is33"
        Me.Is33.Size = New System.Drawing.Size(40, 30)
        Me.Is33.TabIndex = 4543
        Me.Is33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is32
        '
        Me.Is32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is32.ForeColor = System.Drawing.Color.Blue
        Me.Is32.Location = New System.Drawing.Point(0, 37)
        Me.Is32.Name = "Is32"
        Me.Is32.Size = New System.Drawing.Size(40, 30)
        Me.Is32.TabIndex = 4542
        Me.Is32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is31
        '
        Me.Is31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is31.ForeColor = System.Drawing.Color.Blue
        Me.Is31.Location = New System.Drawing.Point(0, 2)
        Me.Is31.Name = "Is31"
        Me.Is31.Size = New System.Drawing.Size(40, 30)
        Me.Is31.TabIndex = 4541
        Me.Is31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3c3
        '
        Me.Panel3c3.Controls.Add(Me.Is30)
        Me.Panel3c3.Controls.Add(Me.Is29)
        Me.Panel3c3.Controls.Add(Me.Is28)
        Me.Panel3c3.Controls.Add(Me.Is27)
        Me.Panel3c3.Controls.Add(Me.Is26)
        Me.Panel3c3.Controls.Add(Me.Is25)
        Me.Panel3c3.Controls.Add(Me.Is24)
        Me.Panel3c3.Controls.Add(Me.Is23)
        Me.Panel3c3.Controls.Add(Me.Is22)
        Me.Panel3c3.Controls.Add(Me.Is21)
        Me.Panel3c3.Location = New System.Drawing.Point(466, 81)
        Me.Panel3c3.Name = "Panel3c3"
        Me.Panel3c3.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c3.TabIndex = 4591
        '
        'Is30
        '
        Me.Is30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is30.ForeColor = System.Drawing.Color.Blue
        Me.Is30.Location = New System.Drawing.Point(0, 338)
        Me.Is30.Name = "Is30"
        Me.Is30.Size = New System.Drawing.Size(40, 30)
        Me.Is30.TabIndex = 4545
        Me.Is30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is29
        '
        Me.Is29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is29.ForeColor = System.Drawing.Color.Blue
        Me.Is29.Location = New System.Drawing.Point(0, 303)
        Me.Is29.Name = "Is29"
        Me.Is29.Size = New System.Drawing.Size(40, 30)
        Me.Is29.TabIndex = 4544
        Me.Is29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is28
        '
        Me.Is28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is28.ForeColor = System.Drawing.Color.Blue
        Me.Is28.Location = New System.Drawing.Point(0, 268)
        Me.Is28.Name = "Is28"
        Me.Is28.Size = New System.Drawing.Size(40, 30)
        Me.Is28.TabIndex = 4543
        Me.Is28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is27
        '
        Me.Is27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is27.ForeColor = System.Drawing.Color.Blue
        Me.Is27.Location = New System.Drawing.Point(0, 233)
        Me.Is27.Name = "Is27"
        Me.Is27.Size = New System.Drawing.Size(40, 30)
        Me.Is27.TabIndex = 4542
        Me.Is27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is26
        '
        Me.Is26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is26.ForeColor = System.Drawing.Color.Blue
        Me.Is26.Location = New System.Drawing.Point(0, 198)
        Me.Is26.Name = "Is26"
        Me.Is26.Size = New System.Drawing.Size(40, 30)
        Me.Is26.TabIndex = 4541
        Me.Is26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is25
        '
        Me.Is25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is25.ForeColor = System.Drawing.Color.Blue
        Me.Is25.Location = New System.Drawing.Point(0, 143)
        Me.Is25.Name = "Is25"
        Me.Is25.Size = New System.Drawing.Size(40, 30)
        Me.Is25.TabIndex = 4540
        Me.Is25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is24
        '
        Me.Is24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is24.ForeColor = System.Drawing.Color.Blue
        Me.Is24.Location = New System.Drawing.Point(0, 108)
        Me.Is24.Name = "Is24"
        Me.Is24.Size = New System.Drawing.Size(40, 30)
        Me.Is24.TabIndex = 4539
        Me.Is24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is23
        '
        Me.Is23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is23.ForeColor = System.Drawing.Color.Blue
        Me.Is23.Location = New System.Drawing.Point(0, 73)
        Me.Is23.Name = "Is23"
        Me.Is23.Size = New System.Drawing.Size(40, 30)
        Me.Is23.TabIndex = 4538
        Me.Is23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is22
        '
        Me.Is22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is22.ForeColor = System.Drawing.Color.Blue
        Me.Is22.Location = New System.Drawing.Point(0, 38)
        Me.Is22.Name = "Is22"
        Me.Is22.Size = New System.Drawing.Size(40, 30)
        Me.Is22.TabIndex = 4537
        Me.Is22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is21
        '
        Me.Is21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is21.ForeColor = System.Drawing.Color.Blue
        Me.Is21.Location = New System.Drawing.Point(0, 2)
        Me.Is21.Name = "Is21"
        Me.Is21.Size = New System.Drawing.Size(40, 30)
        Me.Is21.TabIndex = 4536
        Me.Is21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3c2
        '
        Me.Panel3c2.Controls.Add(Me.Is20)
        Me.Panel3c2.Controls.Add(Me.Is19)
        Me.Panel3c2.Controls.Add(Me.Is18)
        Me.Panel3c2.Controls.Add(Me.Is17)
        Me.Panel3c2.Controls.Add(Me.Is16)
        Me.Panel3c2.Controls.Add(Me.Is15)
        Me.Panel3c2.Controls.Add(Me.Is14)
        Me.Panel3c2.Controls.Add(Me.Is13)
        Me.Panel3c2.Controls.Add(Me.Is12)
        Me.Panel3c2.Controls.Add(Me.Is11)
        Me.Panel3c2.Location = New System.Drawing.Point(299, 82)
        Me.Panel3c2.Name = "Panel3c2"
        Me.Panel3c2.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c2.TabIndex = 4590
        '
        'Is20
        '
        Me.Is20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is20.ForeColor = System.Drawing.Color.Blue
        Me.Is20.Location = New System.Drawing.Point(0, 337)
        Me.Is20.Name = "Is20"
        Me.Is20.Size = New System.Drawing.Size(40, 30)
        Me.Is20.TabIndex = 4540
        Me.Is20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is19
        '
        Me.Is19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is19.ForeColor = System.Drawing.Color.Blue
        Me.Is19.Location = New System.Drawing.Point(0, 302)
        Me.Is19.Name = "Is19"
        Me.Is19.Size = New System.Drawing.Size(40, 30)
        Me.Is19.TabIndex = 4539
        Me.Is19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is18
        '
        Me.Is18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is18.ForeColor = System.Drawing.Color.Blue
        Me.Is18.Location = New System.Drawing.Point(0, 267)
        Me.Is18.Name = "Is18"
        Me.Is18.Size = New System.Drawing.Size(40, 30)
        Me.Is18.TabIndex = 4538
        Me.Is18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is17
        '
        Me.Is17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is17.ForeColor = System.Drawing.Color.Blue
        Me.Is17.Location = New System.Drawing.Point(0, 232)
        Me.Is17.Name = "Is17"
        Me.Is17.Size = New System.Drawing.Size(40, 30)
        Me.Is17.TabIndex = 4537
        Me.Is17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is16
        '
        Me.Is16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is16.ForeColor = System.Drawing.Color.Blue
        Me.Is16.Location = New System.Drawing.Point(0, 197)
        Me.Is16.Name = "Is16"
        Me.Is16.Size = New System.Drawing.Size(40, 30)
        Me.Is16.TabIndex = 4536
        Me.Is16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is15
        '
        Me.Is15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is15.ForeColor = System.Drawing.Color.Blue
        Me.Is15.Location = New System.Drawing.Point(0, 142)
        Me.Is15.Name = "Is15"
        Me.Is15.Size = New System.Drawing.Size(40, 30)
        Me.Is15.TabIndex = 4535
        Me.Is15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is14
        '
        Me.Is14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is14.ForeColor = System.Drawing.Color.Blue
        Me.Is14.Location = New System.Drawing.Point(0, 107)
        Me.Is14.Name = "Is14"
        Me.Is14.Size = New System.Drawing.Size(40, 30)
        Me.Is14.TabIndex = 4534
        Me.Is14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is13
        '
        Me.Is13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is13.ForeColor = System.Drawing.Color.Blue
        Me.Is13.Location = New System.Drawing.Point(0, 72)
        Me.Is13.Name = "Is13"
        Me.Is13.Size = New System.Drawing.Size(40, 30)
        Me.Is13.TabIndex = 4533
        Me.Is13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is12
        '
        Me.Is12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is12.ForeColor = System.Drawing.Color.Blue
        Me.Is12.Location = New System.Drawing.Point(0, 37)
        Me.Is12.Name = "Is12"
        Me.Is12.Size = New System.Drawing.Size(40, 30)
        Me.Is12.TabIndex = 4532
        Me.Is12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is11
        '
        Me.Is11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is11.ForeColor = System.Drawing.Color.Blue
        Me.Is11.Location = New System.Drawing.Point(0, 2)
        Me.Is11.Name = "Is11"
        Me.Is11.Size = New System.Drawing.Size(40, 30)
        Me.Is11.TabIndex = 4531
        Me.Is11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3c1
        '
        Me.Panel3c1.Controls.Add(Me.Is10)
        Me.Panel3c1.Controls.Add(Me.Is9)
        Me.Panel3c1.Controls.Add(Me.Is8)
        Me.Panel3c1.Controls.Add(Me.Is7)
        Me.Panel3c1.Controls.Add(Me.Is6)
        Me.Panel3c1.Controls.Add(Me.Is5)
        Me.Panel3c1.Controls.Add(Me.Is4)
        Me.Panel3c1.Controls.Add(Me.Is3)
        Me.Panel3c1.Controls.Add(Me.Is2)
        Me.Panel3c1.Controls.Add(Me.Is01)
        Me.Panel3c1.Location = New System.Drawing.Point(129, 82)
        Me.Panel3c1.Name = "Panel3c1"
        Me.Panel3c1.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c1.TabIndex = 4589
        '
        'Is10
        '
        Me.Is10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is10.ForeColor = System.Drawing.Color.Blue
        Me.Is10.Location = New System.Drawing.Point(0, 338)
        Me.Is10.Name = "Is10"
        Me.Is10.Size = New System.Drawing.Size(40, 30)
        Me.Is10.TabIndex = 4535
        Me.Is10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is9
        '
        Me.Is9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is9.ForeColor = System.Drawing.Color.Blue
        Me.Is9.Location = New System.Drawing.Point(0, 302)
        Me.Is9.Name = "Is9"
        Me.Is9.Size = New System.Drawing.Size(40, 30)
        Me.Is9.TabIndex = 4534
        Me.Is9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is8
        '
        Me.Is8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is8.ForeColor = System.Drawing.Color.Blue
        Me.Is8.Location = New System.Drawing.Point(0, 267)
        Me.Is8.Name = "Is8"
        Me.Is8.Size = New System.Drawing.Size(40, 30)
        Me.Is8.TabIndex = 4533

    End Sub
End Class
