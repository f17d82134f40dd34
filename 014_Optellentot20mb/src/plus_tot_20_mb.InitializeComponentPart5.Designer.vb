Partial Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_20_mb))
        '
        'lbTot10
        '
        Me.lbTot10.Location = New System.Drawing.Point(192, 93)
        Me.lbTot10.Name = "lbTot10"
        Me.lbTot10.Size = New System.Drawing.Size(30, 48)
        Me.lbTot10.TabIndex = 4395
        Me.lbTot10.Text = "8"
        Me.lbTot10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTot10.Visible = False
        '
        'lbTerm2
        '
        Me.lbTerm2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTerm2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTerm2.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTerm2.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbTerm2.Location = New System.Drawing.Point(437, 19)
        Me.lbTerm2.Name = "lbTerm2"
        Me.lbTerm2.Size = New System.Drawing.Size(51, 48)
        Me.lbTerm2.TabIndex = 4394
        Me.lbTerm2.Text = "8"
        Me.lbTerm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTerm2.Visible = False
        '
        'lbTerm1
        '
        Me.lbTerm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTerm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTerm1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTerm1.ForeColor = System.Drawing.Color.Red
        Me.lbTerm1.Location = New System.Drawing.Point(192, 19)
        Me.lbTerm1.Name = "lbTerm1"
        Me.lbTerm1.Size = New System.Drawing.Size(30, 48)
        Me.lbTerm1.TabIndex = 4393
        Me.lbTerm1.Text = "?"
        Me.lbTerm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1c2
        '
        Me.Panel1c2.BackColor = System.Drawing.Color.Blue
        Me.Panel1c2.Controls.Add(Me.lbSomE)
        Me.Panel1c2.Controls.Add(Me.lbSomT)
        Me.Panel1c2.Location = New System.Drawing.Point(687, 18)
        Me.Panel1c2.Name = "Panel1c2"
        Me.Panel1c2.Size = New System.Drawing.Size(55, 52)
        Me.Panel1c2.TabIndex = 2076
        Me.Panel1c2.Visible = False
        '
        'lbSomE
        '
        Me.lbSomE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSomE.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSomE.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbSomE.Location = New System.Drawing.Point(25, 2)
        Me.lbSomE.Name = "lbSomE"
        Me.lbSomE.Size = New System.Drawing.Size(28, 48)
        Me.lbSomE.TabIndex = 572
        Me.lbSomE.Text = "8"
        Me.lbSomE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbSomT
        '
        Me.lbSomT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSomT.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSomT.ForeColor = System.Drawing.Color.Red
        Me.lbSomT.Location = New System.Drawing.Point(2, 2)
        Me.lbSomT.Name = "lbSomT"
        Me.lbSomT.Size = New System.Drawing.Size(28, 48)
        Me.lbSomT.TabIndex = 571
        Me.lbSomT.Text = "8"
        Me.lbSomT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel02
        '
        Me.Panel02.BackColor = System.Drawing.Color.LightGreen
        Me.Panel02.Controls.Add(Me.fout1b)
        Me.Panel02.Controls.Add(Me.lIs3)
        Me.Panel02.Controls.Add(Me.lIs2)
        Me.Panel02.Controls.Add(Me.lIs1)
        Me.Panel02.Controls.Add(Me.lbOef)
        Me.Panel02.Controls.Add(Me.lbDus)
        Me.Panel02.Controls.Add(Me.Stap2)
        Me.Panel02.Controls.Add(Me.Stap1)
        Me.Panel02.Controls.Add(Me.goed1b)
        Me.Panel02.Controls.Add(Me.goed2b)
        Me.Panel02.Controls.Add(Me.goed3b)
        Me.Panel02.Controls.Add(Me.Panel2a6)
        Me.Panel02.Controls.Add(Me.Panel2a5)
        Me.Panel02.Controls.Add(Me.Panel2a4)
        Me.Panel02.Controls.Add(Me.Panel2a3)
        Me.Panel02.Controls.Add(Me.Panel2a2)
        Me.Panel02.Controls.Add(Me.Panel2a1)
        Me.Panel02.Location = New System.Drawing.Point(3, 3)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(880, 479)
        Me.Panel02.TabIndex = 2
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(59, 281)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(42, 42)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4392
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'lIs3
        '
        Me.lIs3.BackColor = System.Drawing.Color.Transparent
        Me.lIs3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lIs3.ForeColor = System.Drawing.Color.Magenta
        Me.lIs3.Location = New System.Drawing.Point(643, 420)
        Me.lIs3.Name = "lIs3"
        Me.lIs3.Size = New System.Drawing.Size(48, 48)
        Me.lIs3.TabIndex = 4391
        Me.lIs3.Text = "="
        Me.lIs3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lIs2
        '
        Me.lIs2.BackColor = System.Drawing.Color.Transparent
        Me.lIs2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lIs2.ForeColor = System.Drawing.Color.Magenta
        Me.lIs2.Location = New System.Drawing.Point(643, 291)
        Me.lIs2.Name = "lIs2"
        Me.lIs2.Size = New System.Drawing.Size(48, 48)
        Me.lIs2.TabIndex = 4390
        Me.lIs2.Text = "="
        Me.lIs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lIs1
        '
        Me.lIs1.BackColor = System.Drawing.Color.Transparent
        Me.lIs1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lIs1.ForeColor = System.Drawing.Color.Magenta
        Me.lIs1.Location = New System.Drawing.Point(643, 178)
        Me.lIs1.Name = "lIs1"
        Me.lIs1.Size = New System.Drawing.Size(48, 48)
        Me.lIs1.TabIndex = 4389
        Me.lIs1.Text = "="
        Me.lIs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbOef
        '
        Me.lbOef.BackColor = System.Drawing.SystemColors.HotTrack
        Me.lbOef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOef.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOef.ForeColor = System.Drawing.Color.White
        Me.lbOef.Location = New System.Drawing.Point(368, 101)
        Me.lbOef.Name = "lbOef"
        Me.lbOef.Size = New System.Drawing.Size(136, 56)
        Me.lbOef.TabIndex = 4388
        Me.lbOef.Text = "7 + 5"
        Me.lbOef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbDus
        '
        Me.lbDus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbDus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbDus.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDus.ForeColor = System.Drawing.Color.Blue
        Me.lbDus.Location = New System.Drawing.Point(158, 419)
        Me.lbDus.Name = "lbDus"
        Me.lbDus.Size = New System.Drawing.Size(192, 50)
        Me.lbDus.TabIndex = 4387
        Me.lbDus.Text = "D     u     s  :"
        Me.lbDus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Stap2
        '
        Me.Stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stap2.ForeColor = System.Drawing.Color.Blue
        Me.Stap2.Location = New System.Drawing.Point(158, 292)
        Me.Stap2.Name = "Stap2"
        Me.Stap2.Size = New System.Drawing.Size(192, 50)
        Me.Stap2.TabIndex = 4386
        Me.Stap2.Text = "Tweede stap :"
        Me.Stap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Stap1
        '
        Me.Stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stap1.ForeColor = System.Drawing.Color.Blue
        Me.Stap1.Location = New System.Drawing.Point(158, 175)
        Me.Stap1.Name = "Stap1"
        Me.Stap1.Size = New System.Drawing.Size(192, 50)
        Me.Stap1.TabIndex = 4385
        Me.Stap1.Text = "Eerste   stap :"
        Me.Stap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed1b
        '
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(45, 255)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 4377
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'goed2b
        '
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(45, 249)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 4376
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'goed3b
        '
        Me.goed3b.Image = CType(resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(36, 36)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(87, 124)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 4375
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        '
        'Panel2a6
        '
        Me.Panel2a6.BackColor = System.Drawing.Color.Black
        Me.Panel2a6.Controls.Add(Me.lSomE2)
        Me.Panel2a6.Controls.Add(Me.lSomT2)
        Me.Panel2a6.Location = New System.Drawing.Point(789, 419)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a6.TabIndex = 1928
        '
        'lSomE2
        '
        Me.lSomE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lSomE2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSomE2.ForeColor = System.Drawing.Color.Blue
        Me.lSomE2.Location = New System.Drawing.Point(27, 2)
        Me.lSomE2.Name = "lSomE2"
        Me.lSomE2.Size = New System.Drawing.Size(26, 48)
        Me.lSomE2.TabIndex = 997
        Me.lSomE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSomT2
        '
        Me.lSomT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lSomT2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSomT2.ForeColor = System.Drawing.Color.Red
        Me.lSomT2.Location = New System.Drawing.Point(2, 2)
        Me.lSomT2.Name = "lSomT2"
        Me.lSomT2.Size = New System.Drawing.Size(26, 48)
        Me.lSomT2.TabIndex = 996
        Me.lSomT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a5
        '
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.lSomE1)
        Me.Panel2a5.Controls.Add(Me.lSomT1)
        Me.Panel2a5.Location = New System.Drawing.Point(789, 292)
        Me.Panel2a5.Name = "Panel2a5"
        Me.Panel2a5.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a5.TabIndex = 1925
        '
        'lSomE1
        '
        Me.lSomE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lSomE1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSomE1.ForeColor = System.Drawing.Color.Blue
        Me.lSomE1.Location = New System.Drawing.Point(27, 2)
        Me.lSomE1.Name = "lSomE1"
        Me.lSomE1.Size = New System.Drawing.Size(26, 48)
        Me.lSomE1.TabIndex = 983
        Me.lSomE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lSomT1
        '
        Me.lSomT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lSomT1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSomT1.ForeColor = System.Drawing.Color.Red
        Me.lSomT1.Location = New System.Drawing.Point(2, 2)
        Me.lSomT1.Name = "lSomT1"
        Me.lSomT1.Size = New System.Drawing.Size(26, 48)
        Me.lSomT1.TabIndex = 982
        Me.lSomT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a4
        '
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Controls.Add(Me.lEenh0)
        Me.Panel2a4.Controls.Add(Me.lTiental)
        Me.Panel2a4.Location = New System.Drawing.Point(789, 176)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a4.TabIndex = 1924
        '
        'lEenh0
        '
        Me.lEenh0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lEenh0.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEenh0.ForeColor = System.Drawing.Color.Blue
        Me.lEenh0.Location = New System.Drawing.Point(27, 2)
        Me.lEenh0.Name = "lEenh0"
        Me.lEenh0.Size = New System.Drawing.Size(26, 48)
        Me.lEenh0.TabIndex = 968
        Me.lEenh0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTiental
        '
        Me.lTiental.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lTiental.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTiental.ForeColor = System.Drawing.Color.Red
        Me.lTiental.Location = New System.Drawing.Point(2, 2)
        Me.lTiental.Name = "lTiental"
        Me.lTiental.Size = New System.Drawing.Size(26, 48)
        Me.lTiental.TabIndex = 967
        Me.lTiental.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a3
        '
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.lPlus3)
        Me.Panel2a3.Controls.Add(Me.lTermA)
        Me.Panel2a3.Controls.Add(Me.lTermB)
        Me.Panel2a3.Location = New System.Drawing.Point(389, 419)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(146, 52)
        Me.Panel2a3.TabIndex = 1922
        '
        'lPlus3
        '
        Me.lPlus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lPlus3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPlus3.ForeColor = System.Drawing.Color.Magenta
        Me.lPlus3.Location = New System.Drawing.Point(52, 2)
        Me.lPlus3.Name = "lPlus3"
        Me.lPlus3.Size = New System.Drawing.Size(48, 48)
        Me.lPlus3.TabIndex = 991
        Me.lPlus3.Text = "+"
        Me.lPlus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTermA
        '
        Me.lTermA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lTermA.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTermA.ForeColor = System.Drawing.Color.Black
        Me.lTermA.Location = New System.Drawing.Point(2, 2)
        Me.lTermA.Name = "lTermA"
        Me.lTermA.Size = New System.Drawing.Size(50, 48)
        Me.lTermA.TabIndex = 989
        Me.lTermA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTermB
        '
        Me.lTermB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lTermB.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTermB.ForeColor = System.Drawing.Color.Black
        Me.lTermB.Location = New System.Drawing.Point(100, 2)
        Me.lTermB.Name = "lTermB"
        Me.lTermB.Size = New System.Drawing.Size(44, 48)
        Me.lTermB.TabIndex = 990
        Me.lTermB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a2
        '
        Me.Panel2a2.BackColor = System.Drawing.Color.Black
        Me.Panel2a2.Controls.Add(Me.lEenh2)
        Me.Panel2a2.Controls.Add(Me.lTiental2)
        Me.Panel2a2.Controls.Add(Me.lPlus2)
        Me.Panel2a2.Controls.Add(Me.lBij10)
        Me.Panel2a2.Location = New System.Drawing.Point(389, 292)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(146, 52)
        Me.Panel2a2.TabIndex = 5
        '
        'lEenh2
        '
        Me.lEenh2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lEenh2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEenh2.ForeColor = System.Drawing.Color.Blue
        Me.lEenh2.Location = New System.Drawing.Point(28, 2)
        Me.lEenh2.Name = "lEenh2"
        Me.lEenh2.Size = New System.Drawing.Size(26, 48)
        Me.lEenh2.TabIndex = 979
        Me.lEenh2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTiental2
        '
        Me.lTiental2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lTiental2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTiental2.ForeColor = System.Drawing.Color.Red
        Me.lTiental2.Location = New System.Drawing.Point(2, 2)
        Me.lTiental2.Name = "lTiental2"
        Me.lTiental2.Size = New System.Drawing.Size(26, 48)
        Me.lTiental2.TabIndex = 978
        Me.lTiental2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPlus2
        '
        Me.lPlus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lPlus2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPlus2.ForeColor = System.Drawing.Color.Magenta
        Me.lPlus2.Location = New System.Drawing.Point(52, 2)
        Me.lPlus2.Name = "lPlus2"
        Me.lPlus2.Size = New System.Drawing.Size(48, 48)
        Me.lPlus2.TabIndex = 977
        Me.lPlus2.Text = "+"
        Me.lPlus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lBij10
        '
        Me.lBij10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lBij10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lBij10.ForeColor = System.Drawing.Color.Blue
        Me.lBij10.Location = New System.Drawing.Point(100, 2)
        Me.lBij10.Name = "lBij10"
        Me.lBij10.Size = New System.Drawing.Size(44, 48)
        Me.lBij10.TabIndex = 976
        Me.lBij10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a1
        '
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.lPlus1)
        Me.Panel2a1.Controls.Add(Me.lTot10)
        Me.Panel2a1.Controls.Add(Me.lTerm1)
        Me.Panel2a1.Location = New System.Drawing.Point(389, 176)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(146, 52)
        Me.Panel2a1.TabIndex = 4
        '
        'lPlus1
        '
        Me.lPlus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lPlus1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPlus1.ForeColor = System.Drawing.Color.Magenta
        Me.lPlus1.Location = New System.Drawing.Point(52, 2)
        Me.lPlus1.Name = "lPlus1"
        Me.lPlus1.Size = New System.Drawing.Size(48, 48)
        Me.lPlus1.TabIndex = 961
        Me.lPlus1.Text = "+"
        Me.lPlus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTot10
        '
        Me.lTot10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lTot10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTot10.ForeColor = System.Drawing.Color.Blue
        Me.lTot10.Location = New System.Drawing.Point(100, 2)
        Me.lTot10.Name = "lTot10"
        Me.lTot10.Size = New System.Drawing.Size(44, 48)
        Me.lTot10.TabIndex = 960
        Me.lTot10.Text = "?"
        Me.lTot10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTerm1
        '
        Me.lTerm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lTerm1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTerm1.ForeColor = System.Drawing.Color.Black
        Me.lTerm1.Location = New System.Drawing.Point(2, 2)
        Me.lTerm1.Name = "lTerm1"
        Me.lTerm1.Size = New System.Drawing.Size(50, 48)
        Me.lTerm1.TabIndex = 959
        Me.lTerm1.Text = "7"
        Me.lTerm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad0b
        '
        Me.raad0b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0b.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0b.ForeColor = System.Drawing.Color.Blue
        Me.raad0b.Location = New System.Drawing.Point(10, 575)
        Me.raad0b.Name = "raad0b"
        Me.raad0b.Size = New System.Drawing.Size(885, 50)
        Me.raad0b.TabIndex = 4354
        Me.raad0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTijd2
        '
        Me.lbTijd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd2.Cursor = System.Windows.Forms.Cursors.No
        Me.lbTijd2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbTijd2.Location = New System.Drawing.Point(872, 632)
        Me.lbTijd2.Name = "lbTijd2"
        Me.lbTijd2.Size = New System.Drawing.Size(66, 42)
        Me.lbTijd2.TabIndex = 4365
        Me.lbTijd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTijd2.Visible = False
        '
        'lbTijd1
        '
        Me.lbTijd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd1.Cursor = System.Windows.Forms.Cursors.No
        Me.lbTijd1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd1.ForeColor = System.Drawing.Color.Magenta
        Me.lbTijd1.Location = New System.Drawing.Point(872, 630)
        Me.lbTijd1.Name = "lbTijd1"
        Me.lbTijd1.Size = New System.Drawing.Size(66, 42)
        Me.lbTijd1.TabIndex = 4364
        Me.lbTijd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTijd1.Visible = False
        '
        'lbSec
        '
        Me.lbSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSec.Cursor = System.Windows.Forms.Cursors.No
        Me.lbSec.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSec.ForeColor = System.Drawing.Color.Magenta
        Me.lbSec.Location = New System.Drawing.Point(923, 630)
        Me.lbSec.Name = "lbSec"
        Me.lbSec.Size = New System.Drawing.Size(66, 42)
        Me.lbSec.TabIndex = 4363
        Me.lbSec.Text = "sec."
        Me.lbSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSec.Visible = False
        '
        'tChrono
        '
        Me.tChrono.Interval = 1000
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(10, 525)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(885, 50)
        Me.raad4.TabIndex = 4377
        Me.raad4.Text = "Proficiat ! ...    4 + 8   =   8 + 4    =    12"
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Blue
        Me.raad3.Location = New System.Drawing.Point(10, 525)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(885, 50)
        Me.raad3.TabIndex = 4376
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
        Me.raad2.Location = New System.Drawing.Point(10, 525)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(885, 50)
        Me.raad2.TabIndex = 4375
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 525)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(885, 50)
        Me.raad1.TabIndex = 4374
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
        Me.raad0.Location = New System.Drawing.Point(10, 525)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(885, 50)
        Me.raad0.TabIndex = 4372
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btHulp
        '
        Me.btHulp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHulp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHulp.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHulp.ForeColor = System.Drawing.Color.Red
        Me.btHulp.Location = New System.Drawing.Point(883, 632)
        Me.btHulp.Name = "btHulp"
        Me.btHulp.Size = New System.Drawing.Size(105, 42)
        Me.btHulp.TabIndex = 4386
        Me.btHulp.Text = "Hulp"
        Me.btHulp.UseVisualStyleBackColor = False
        Me.btHulp.Visible = False
        '
        'btNee
        '
        Me.btNee.AutoSize = True
        Me.btNee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btNee.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btNee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNee.Location = New System.Drawing.Point(641, 581)
        Me.btNee.Name = "btNee"
        Me.btNee.Size = New System.Drawing.Size(99, 42)
        Me.btNee.TabIndex = 4388
        Me.btNee.Text = "NEEN"
        Me.btNee.UseVisualStyleBackColor = False
        Me.btNee.Visible = False
        '
        'btJa
        '
        Me.btJa.AutoSize = True
        Me.btJa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btJa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btJa.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btJa.Location = New System.Drawing.Point(152, 582)
        Me.btJa.Name = "btJa"
        Me.btJa.Size = New System.Drawing.Size(70, 42)
        Me.btJa.TabIndex = 4387
        Me.btJa.Text = "JA"
        Me.btJa.UseVisualStyleBackColor = False
        Me.btJa.Visible = False
        '
        'RaamSom4
        '
        Me.RaamSom4.BackColor = System.Drawing.Color.Blue
        Me.RaamSom4.Location = New System.Drawing.Point(657, 562)
        Me.RaamSom4.Name = "RaamSom4"
        Me.RaamSom4.Size = New System.Drawing.Size(36, 2)
        Me.RaamSom4.TabIndex = 4400
        Me.RaamSom4.Visible = False
        '
        'RaamSom1
        '
        Me.RaamSom1.BackColor = System.Drawing.Color.Blue
        Me.RaamSom1.Location = New System.Drawing.Point(657, 535)
        Me.RaamSom1.Name = "RaamSom1"
        Me.RaamSom1.Size = New System.Drawing.Size(36, 2)
        Me.RaamSom1.TabIndex = 4399
        Me.RaamSom1.Visible = False
        '
        'RaamSom3
        '
        Me.RaamSom3.BackColor = System.Drawing.Color.Blue
        Me.RaamSom3.Location = New System.Drawing.Point(656, 535)
        Me.RaamSom3.Name = "RaamSom3"
        Me.RaamSom3.Size = New System.Drawing.Size(2, 28)
        Me.RaamSom3.TabIndex = 4398
        Me.RaamSom3.Visible = False
        '
        'RaamSom2
        '
        Me.RaamSom2.BackColor = System.Drawing.Color.Blue
        Me.RaamSom2.Location = New System.Drawing.Point(691, 535)
        Me.RaamSom2.Name = "RaamSom2"
        Me.RaamSom2.Size = New System.Drawing.Size(2, 28)
        Me.RaamSom2.TabIndex = 4397
        Me.RaamSom2.Visible = False
        '
        'RaamPlus4
        '
        Me.RaamPlus4.BackColor = System.Drawing.Color.Black
        Me.RaamPlus4.Location = New System.Drawing.Point(382, 562)
        Me.RaamPlus4.Name = "RaamPlus4"
        Me.RaamPlus4.Size = New System.Drawing.Size(76, 2)
        Me.RaamPlus4.TabIndex = 4396
        Me.RaamPlus4.Visible = False
        '
        'RaamPlus1
        '
        Me.RaamPlus1.BackColor = System.Drawing.Color.Black
        Me.RaamPlus1.Location = New System.Drawing.Point(382, 535)
        Me.RaamPlus1.Name = "RaamPlus1"
        Me.RaamPlus1.Size = New System.Drawing.Size(76, 2)
        Me.RaamPlus1.TabIndex = 4395
        Me.RaamPlus1.Visible = False
        '
        'RaamPlus3
        '
        Me.RaamPlus3.BackColor = System.Drawing.Color.Black
        Me.RaamPlus3.Location = New System.Drawing.Point(456, 536)
        Me.RaamPlus3.Name = "RaamPlus3"
        Me.RaamPlus3.Size = New System.Drawing.Size(2, 28)
        Me.RaamPlus3.TabIndex = 4394
        Me.RaamPlus3.Visible = False
        '
        'RaamPlus2
        '
        Me.RaamPlus2.BackColor = System.Drawing.Color.Black
        Me.RaamPlus2.Location = New System.Drawing.Point(382, 535)
        Me.RaamPlus2.Name = "RaamPlus2"
        Me.RaamPlus2.Size = New System.Drawing.Size(2, 28)
        Me.RaamPlus2.TabIndex = 4393
        Me.RaamPlus2.Visible = False
        '
        'RaamPlus8
        '
        Me.RaamPlus8.BackColor = System.Drawing.Color.Black
        Me.RaamPlus8.Location = New System.Drawing.Point(507, 562)
        Me.RaamPlus8.Name = "RaamPlus8"
        Me.RaamPlus8.Size = New System.Drawing.Size(76, 2)
        Me.RaamPlus8.TabIndex = 4392
        Me.RaamPlus8.Visible = False
        '
        'RaamPlus5
        '
        Me.RaamPlus5.BackColor = System.Drawing.Color.Black
        Me.RaamPlus5.Location = New System.Drawing.Point(506, 535)
        Me.RaamPlus5.Name = "RaamPlus5"
        Me.RaamPlus5.Size = New System.Drawing.Size(76, 2)
        Me.RaamPlus5.TabIndex = 4391
        Me.RaamPlus5.Visible = False
        '
        'RaamPlus7
        '
        Me.RaamPlus7.BackColor = System.Drawing.Color.Black
        Me.RaamPlus7.Location = New System.Drawing.Point(581, 535)
        Me.RaamPlus7.Name = "RaamPlus7"
        Me.RaamPlus7.Size = New System.Drawing.Size(2, 28)
        Me.RaamPlus7.TabIndex = 4390
        Me.RaamPlus7.Visible = False
        '
        'RaamPlus6
        '
        Me.RaamPlus6.BackColor = System.Drawing.Color.Black
        Me.RaamPlus6.Location = New System.Drawing.Point(506, 535)
        Me.RaamPlus6.Name = "RaamPlus6"
        Me.RaamPlus6.Size = New System.Drawing.Size(2, 28)
        Me.RaamPlus6.TabIndex = 4389
        Me.RaamPlus6.Visible = False
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(504, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4415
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
        Me.aan.Location = New System.Drawing.Point(504, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4414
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
        Me.btUit.TabIndex = 4413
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
        Me.btAan.TabIndex = 4412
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
        Me.punten.Controls.Add(Me.lbRaad5)
        Me.punten.Controls.Add(Me.lbTel8)
        Me.punten.Controls.Add(Me.lbTel5)
        Me.punten.Controls.Add(Me.lbTel)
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
        Me.punten.Cursor = System.Windows.Forms.Cursors.No
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 5128
        '
        'lbRaad5
        '
        Me.lbRaad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbRaad5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRaad5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRaad5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbRaad5.Location = New System.Drawing.Point(2, -40)
        Me.lbRaad5.Name = "lbRaad5"
        Me.lbRaad5.Size = New System.Drawing.Size(868, 43)
        Me.lbRaad5.TabIndex = 5129
        Me.lbRaad5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbRaad5.Visible = False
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
        'lbTel
        '
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel.Location = New System.Drawing.Point(543, 10)
        Me.lbTel.Name = "lbTel"
        Me.lbTel.Size = New System.Drawing.Size(16, 15)
        Me.lbTel.TabIndex = 3700
        Me.lbTel.Text = "0"
        Me.lbTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel.Visible = False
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
        Me.Label54.Location = New System.Drawing.Point(257, 2)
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
        Me.lbOp.Location = New System.Drawing.Point(775, 2)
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
        Me.Label52.Location = New System.Drawing.Point(729, 2)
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
        Me.lbTot.Location = New System.Drawing.Point(662, 2)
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

    End Sub


End Class
