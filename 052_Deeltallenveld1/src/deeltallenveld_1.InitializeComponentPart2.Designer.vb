Partial Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deeltallenveld_1))
        Me.deler1.Location = New System.Drawing.Point(46, 2)
        Me.deler1.Name = "deler1"
        Me.deler1.Size = New System.Drawing.Size(53, 32)
        Me.deler1.TabIndex = 789
        Me.deler1.Text = ": 6"
        Me.deler1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'deeltalE1
        '
        Me.deeltalE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltalE1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltalE1.ForeColor = System.Drawing.Color.Red
        Me.deeltalE1.Location = New System.Drawing.Point(23, 2)
        Me.deeltalE1.Name = "deeltalE1"
        Me.deeltalE1.Size = New System.Drawing.Size(24, 32)
        Me.deeltalE1.TabIndex = 788
        Me.deeltalE1.Text = "8"
        Me.deeltalE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltalT1
        '
        Me.deeltalT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltalT1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltalT1.ForeColor = System.Drawing.Color.Red
        Me.deeltalT1.Location = New System.Drawing.Point(2, 2)
        Me.deeltalT1.Name = "deeltalT1"
        Me.deeltalT1.Size = New System.Drawing.Size(32, 32)
        Me.deeltalT1.TabIndex = 787
        Me.deeltalT1.Text = "8"
        Me.deeltalT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.Navy
        Me.Panel1b1.Controls.Add(Me.prod1)
        Me.Panel1b1.Controls.Add(Me.keer1)
        Me.Panel1b1.Controls.Add(Me.is2)
        Me.Panel1b1.Controls.Add(Me.fac2)
        Me.Panel1b1.Controls.Add(Me.fac1)
        Me.Panel1b1.Location = New System.Drawing.Point(595, 405)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(183, 36)
        Me.Panel1b1.TabIndex = 5135
        Me.Panel1b1.Visible = False
        '
        'prod1
        '
        Me.prod1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1.ForeColor = System.Drawing.Color.Blue
        Me.prod1.Location = New System.Drawing.Point(2, 2)
        Me.prod1.Name = "prod1"
        Me.prod1.Size = New System.Drawing.Size(50, 32)
        Me.prod1.TabIndex = 784
        Me.prod1.Text = "88"
        Me.prod1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'keer1
        '
        Me.keer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.keer1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer1.ForeColor = System.Drawing.Color.Blue
        Me.keer1.Location = New System.Drawing.Point(133, 2)
        Me.keer1.Name = "keer1"
        Me.keer1.Size = New System.Drawing.Size(24, 32)
        Me.keer1.TabIndex = 783
        Me.keer1.Text = "x"
        Me.keer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2
        '
        Me.is2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.is2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Blue
        Me.is2.Location = New System.Drawing.Point(52, 2)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(58, 32)
        Me.is2.TabIndex = 782
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac2
        '
        Me.fac2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2.ForeColor = System.Drawing.Color.Red
        Me.fac2.Location = New System.Drawing.Point(157, 2)
        Me.fac2.Name = "fac2"
        Me.fac2.Size = New System.Drawing.Size(24, 32)
        Me.fac2.TabIndex = 781
        Me.fac2.Text = "8"
        Me.fac2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1
        '
        Me.fac1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1.ForeColor = System.Drawing.Color.Red
        Me.fac1.Location = New System.Drawing.Point(109, 2)
        Me.fac1.Name = "fac1"
        Me.fac1.Size = New System.Drawing.Size(24, 32)
        Me.fac1.TabIndex = 780
        Me.fac1.Text = "8"
        Me.fac1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Navy
        Me.Panel1a1.Controls.Add(Me.Som2)
        Me.Panel1a1.Controls.Add(Me.Som1)
        Me.Panel1a1.Location = New System.Drawing.Point(664, 500)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(54, 54)
        Me.Panel1a1.TabIndex = 5134
        '
        'Som2
        '
        Me.Som2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Som2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Som2.ForeColor = System.Drawing.Color.Blue
        Me.Som2.Location = New System.Drawing.Point(26, 2)
        Me.Som2.Name = "Som2"
        Me.Som2.Size = New System.Drawing.Size(26, 50)
        Me.Som2.TabIndex = 623
        Me.Som2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Som1
        '
        Me.Som1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Som1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Som1.ForeColor = System.Drawing.Color.Red
        Me.Som1.Location = New System.Drawing.Point(2, 2)
        Me.Som1.Name = "Som1"
        Me.Som1.Size = New System.Drawing.Size(36, 50)
        Me.Som1.TabIndex = 622
        Me.Som1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Navy
        Me.Panel1a2.Controls.Add(Me.Hon3)
        Me.Panel1a2.Controls.Add(Me.Hon2)
        Me.Panel1a2.Controls.Add(Me.Hon1)
        Me.Panel1a2.Location = New System.Drawing.Point(653, 500)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(76, 54)
        Me.Panel1a2.TabIndex = 5133
        Me.Panel1a2.Visible = False
        '
        'Hon3
        '
        Me.Hon3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Hon3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hon3.ForeColor = System.Drawing.Color.Blue
        Me.Hon3.Location = New System.Drawing.Point(48, 2)
        Me.Hon3.Name = "Hon3"
        Me.Hon3.Size = New System.Drawing.Size(26, 50)
        Me.Hon3.TabIndex = 629
        Me.Hon3.Text = "8"
        Me.Hon3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hon2
        '
        Me.Hon2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Hon2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hon2.ForeColor = System.Drawing.Color.Red
        Me.Hon2.Location = New System.Drawing.Point(27, 2)
        Me.Hon2.Name = "Hon2"
        Me.Hon2.Size = New System.Drawing.Size(26, 50)
        Me.Hon2.TabIndex = 628
        Me.Hon2.Text = "8"
        Me.Hon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hon1
        '
        Me.Hon1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Hon1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hon1.ForeColor = System.Drawing.Color.Red
        Me.Hon1.Location = New System.Drawing.Point(2, 2)
        Me.Hon1.Name = "Hon1"
        Me.Hon1.Size = New System.Drawing.Size(36, 50)
        Me.Hon1.TabIndex = 626
        Me.Hon1.Text = "8"
        Me.Hon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1a.Controls.Add(Me.vraagteken)
        Me.Panel1a.Controls.Add(Me.Op10)
        Me.Panel1a.Controls.Add(Me.Op9)
        Me.Panel1a.Controls.Add(Me.Op8)
        Me.Panel1a.Controls.Add(Me.Op7)
        Me.Panel1a.Controls.Add(Me.Op6)
        Me.Panel1a.Controls.Add(Me.Op5)
        Me.Panel1a.Controls.Add(Me.Op4)
        Me.Panel1a.Controls.Add(Me.Op3)
        Me.Panel1a.Controls.Add(Me.Op2)
        Me.Panel1a.Controls.Add(Me.Op1)
        Me.Panel1a.Controls.Add(Me.Zij10)
        Me.Panel1a.Controls.Add(Me.Zij9)
        Me.Panel1a.Controls.Add(Me.Zij8)
        Me.Panel1a.Controls.Add(Me.Zij7)
        Me.Panel1a.Controls.Add(Me.Zij6)
        Me.Panel1a.Controls.Add(Me.Zij5)
        Me.Panel1a.Controls.Add(Me.Zij4)
        Me.Panel1a.Controls.Add(Me.Zij3)
        Me.Panel1a.Controls.Add(Me.Zij2)
        Me.Panel1a.Controls.Add(Me.Zij1)
        Me.Panel1a.Controls.Add(Me.Label150)
        Me.Panel1a.Controls.Add(Me.lb40)
        Me.Panel1a.Controls.Add(Me.lb100)
        Me.Panel1a.Controls.Add(Me.lb99)
        Me.Panel1a.Controls.Add(Me.lb98)
        Me.Panel1a.Controls.Add(Me.lb97)
        Me.Panel1a.Controls.Add(Me.lb96)
        Me.Panel1a.Controls.Add(Me.lb95)
        Me.Panel1a.Controls.Add(Me.lb94)
        Me.Panel1a.Controls.Add(Me.lb93)
        Me.Panel1a.Controls.Add(Me.lb92)
        Me.Panel1a.Controls.Add(Me.lb91)
        Me.Panel1a.Controls.Add(Me.lb90)
        Me.Panel1a.Controls.Add(Me.lb89)
        Me.Panel1a.Controls.Add(Me.lb88)
        Me.Panel1a.Controls.Add(Me.lb87)
        Me.Panel1a.Controls.Add(Me.lb86)
        Me.Panel1a.Controls.Add(Me.lb85)
        Me.Panel1a.Controls.Add(Me.lb84)
        Me.Panel1a.Controls.Add(Me.lb83)
        Me.Panel1a.Controls.Add(Me.lb82)
        Me.Panel1a.Controls.Add(Me.lb81)
        Me.Panel1a.Controls.Add(Me.lb80)
        Me.Panel1a.Controls.Add(Me.lb79)
        Me.Panel1a.Controls.Add(Me.lb78)
        Me.Panel1a.Controls.Add(Me.lb77)
        Me.Panel1a.Controls.Add(Me.lb76)
        Me.Panel1a.Controls.Add(Me.lb75)
        Me.Panel1a.Controls.Add(Me.lb74)
        Me.Panel1a.Controls.Add(Me.lb73)
        Me.Panel1a.Controls.Add(Me.lb72)
        Me.Panel1a.Controls.Add(Me.lb71)
        Me.Panel1a.Controls.Add(Me.lb70)
        Me.Panel1a.Controls.Add(Me.lb69)
        Me.Panel1a.Controls.Add(Me.lb68)
        Me.Panel1a.Controls.Add(Me.lb67)
        Me.Panel1a.Controls.Add(Me.lb66)
        Me.Panel1a.Controls.Add(Me.lb65)
        Me.Panel1a.Controls.Add(Me.lb64)
        Me.Panel1a.Controls.Add(Me.lb63)
        Me.Panel1a.Controls.Add(Me.lb62)
        Me.Panel1a.Controls.Add(Me.lb61)
        Me.Panel1a.Controls.Add(Me.lb60)
        Me.Panel1a.Controls.Add(Me.lb59)
        Me.Panel1a.Controls.Add(Me.lb58)
        Me.Panel1a.Controls.Add(Me.lb57)
        Me.Panel1a.Controls.Add(Me.lb56)
        Me.Panel1a.Controls.Add(Me.lb55)
        Me.Panel1a.Controls.Add(Me.lb54)
        Me.Panel1a.Controls.Add(Me.lb53)
        Me.Panel1a.Controls.Add(Me.lb52)
        Me.Panel1a.Controls.Add(Me.lb51)
        Me.Panel1a.Controls.Add(Me.lb50)
        Me.Panel1a.Controls.Add(Me.lb49)
        Me.Panel1a.Controls.Add(Me.lb48)
        Me.Panel1a.Controls.Add(Me.lb47)
        Me.Panel1a.Controls.Add(Me.lb46)
        Me.Panel1a.Controls.Add(Me.lb45)
        Me.Panel1a.Controls.Add(Me.lb44)
        Me.Panel1a.Controls.Add(Me.lb43)
        Me.Panel1a.Controls.Add(Me.lb42)
        Me.Panel1a.Controls.Add(Me.lb41)
        Me.Panel1a.Controls.Add(Me.lb39)
        Me.Panel1a.Controls.Add(Me.lb38)
        Me.Panel1a.Controls.Add(Me.lb37)
        Me.Panel1a.Controls.Add(Me.lb36)
        Me.Panel1a.Controls.Add(Me.lb35)
        Me.Panel1a.Controls.Add(Me.lb34)
        Me.Panel1a.Controls.Add(Me.lb33)
        Me.Panel1a.Controls.Add(Me.lb32)
        Me.Panel1a.Controls.Add(Me.lb31)
        Me.Panel1a.Controls.Add(Me.lb30)
        Me.Panel1a.Controls.Add(Me.lb29)
        Me.Panel1a.Controls.Add(Me.lb28)
        Me.Panel1a.Controls.Add(Me.lb27)
        Me.Panel1a.Controls.Add(Me.lb26)
        Me.Panel1a.Controls.Add(Me.lb25)
        Me.Panel1a.Controls.Add(Me.lb24)
        Me.Panel1a.Controls.Add(Me.lb23)
        Me.Panel1a.Controls.Add(Me.lb22)
        Me.Panel1a.Controls.Add(Me.lb21)
        Me.Panel1a.Controls.Add(Me.lb20)
        Me.Panel1a.Controls.Add(Me.lb19)
        Me.Panel1a.Controls.Add(Me.lb18)
        Me.Panel1a.Controls.Add(Me.lb17)
        Me.Panel1a.Controls.Add(Me.lb16)
        Me.Panel1a.Controls.Add(Me.lb15)
        Me.Panel1a.Controls.Add(Me.lb14)
        Me.Panel1a.Controls.Add(Me.lb13)
        Me.Panel1a.Controls.Add(Me.lb12)
        Me.Panel1a.Controls.Add(Me.lb11)
        Me.Panel1a.Controls.Add(Me.lb10)
        Me.Panel1a.Controls.Add(Me.lb9)
        Me.Panel1a.Controls.Add(Me.lb8)
        Me.Panel1a.Controls.Add(Me.lb7)
        Me.Panel1a.Controls.Add(Me.lb6)
        Me.Panel1a.Controls.Add(Me.lb5)
        Me.Panel1a.Controls.Add(Me.lb4)
        Me.Panel1a.Controls.Add(Me.lb3)
        Me.Panel1a.Controls.Add(Me.lb2)
        Me.Panel1a.Controls.Add(Me.lb1)
        Me.Panel1a.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Panel1a.Location = New System.Drawing.Point(10, 73)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(500, 486)
        Me.Panel1a.TabIndex = 5132
        Me.Panel1a.UseWaitCursor = True
        '
        'vraagteken
        '
        Me.vraagteken.Image = CType(resources.GetObject("vraagteken.Image"), System.Drawing.Image)
        Me.vraagteken.Location = New System.Drawing.Point(10, 439)
        Me.vraagteken.Name = "vraagteken"
        Me.vraagteken.Size = New System.Drawing.Size(38, 38)
        Me.vraagteken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.vraagteken.TabIndex = 5132
        Me.vraagteken.TabStop = False
        Me.vraagteken.UseWaitCursor = True
        Me.vraagteken.Visible = False
        '
        'Op10
        '
        Me.Op10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op10.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op10.ForeColor = System.Drawing.Color.Blue
        Me.Op10.Location = New System.Drawing.Point(397, 4)
        Me.Op10.Name = "Op10"
        Me.Op10.Size = New System.Drawing.Size(40, 40)
        Me.Op10.TabIndex = 1375
        Me.Op10.Text = ":10"
        Me.Op10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op10.UseWaitCursor = True
        '
        'Op9
        '
        Me.Op9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op9.ForeColor = System.Drawing.Color.Blue
        Me.Op9.Location = New System.Drawing.Point(354, 4)
        Me.Op9.Name = "Op9"
        Me.Op9.Size = New System.Drawing.Size(40, 40)
        Me.Op9.TabIndex = 1374
        Me.Op9.Text = ":9"
        Me.Op9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op9.UseWaitCursor = True
        '
        'Op8
        '
        Me.Op8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op8.ForeColor = System.Drawing.Color.Blue
        Me.Op8.Location = New System.Drawing.Point(311, 4)
        Me.Op8.Name = "Op8"
        Me.Op8.Size = New System.Drawing.Size(40, 40)
        Me.Op8.TabIndex = 1373
        Me.Op8.Text = ":8"
        Me.Op8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op8.UseWaitCursor = True
        '
        'Op7
        '
        Me.Op7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op7.ForeColor = System.Drawing.Color.Blue
        Me.Op7.Location = New System.Drawing.Point(268, 4)
        Me.Op7.Name = "Op7"
        Me.Op7.Size = New System.Drawing.Size(40, 40)
        Me.Op7.TabIndex = 1372
        Me.Op7.Text = ":7"
        Me.Op7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op7.UseWaitCursor = True
        '
        'Op6
        '
        Me.Op6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op6.ForeColor = System.Drawing.Color.Blue
        Me.Op6.Location = New System.Drawing.Point(225, 4)
        Me.Op6.Name = "Op6"
        Me.Op6.Size = New System.Drawing.Size(40, 40)
        Me.Op6.TabIndex = 1371
        Me.Op6.Text = ":6"
        Me.Op6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op6.UseWaitCursor = True
        '
        'Op5
        '
        Me.Op5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op5.ForeColor = System.Drawing.Color.Blue
        Me.Op5.Location = New System.Drawing.Point(177, 4)
        Me.Op5.Name = "Op5"
        Me.Op5.Size = New System.Drawing.Size(40, 40)
        Me.Op5.TabIndex = 1370
        Me.Op5.Text = ":5"
        Me.Op5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op5.UseWaitCursor = True
        '
        'Op4
        '
        Me.Op4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op4.ForeColor = System.Drawing.Color.Blue
        Me.Op4.Location = New System.Drawing.Point(134, 4)
        Me.Op4.Name = "Op4"
        Me.Op4.Size = New System.Drawing.Size(40, 40)
        Me.Op4.TabIndex = 1369
        Me.Op4.Text = ":4"
        Me.Op4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op4.UseWaitCursor = True
        '
        'Op3
        '
        Me.Op3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op3.ForeColor = System.Drawing.Color.Blue
        Me.Op3.Location = New System.Drawing.Point(91, 4)
        Me.Op3.Name = "Op3"
        Me.Op3.Size = New System.Drawing.Size(40, 40)
        Me.Op3.TabIndex = 1368
        Me.Op3.Text = ":3"
        Me.Op3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op3.UseWaitCursor = True
        '
        'Op2
        '
        Me.Op2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op2.ForeColor = System.Drawing.Color.Blue
        Me.Op2.Location = New System.Drawing.Point(48, 4)
        Me.Op2.Name = "Op2"
        Me.Op2.Size = New System.Drawing.Size(40, 40)
        Me.Op2.TabIndex = 1367
        Me.Op2.Text = ":2"
        Me.Op2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op2.UseWaitCursor = True
        '
        'Op1
        '
        Me.Op1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Op1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op1.ForeColor = System.Drawing.Color.Blue
        Me.Op1.Location = New System.Drawing.Point(5, 4)
        Me.Op1.Name = "Op1"
        Me.Op1.Size = New System.Drawing.Size(40, 40)
        Me.Op1.TabIndex = 1366
        Me.Op1.Text = ":1"
        Me.Op1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op1.UseWaitCursor = True
        '
        'Zij10
        '
        Me.Zij10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij10.ForeColor = System.Drawing.Color.Blue
        Me.Zij10.Location = New System.Drawing.Point(440, 439)
        Me.Zij10.Name = "Zij10"
        Me.Zij10.Size = New System.Drawing.Size(50, 40)
        Me.Zij10.TabIndex = 1365
        Me.Zij10.Text = "=10"
        Me.Zij10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij10.UseWaitCursor = True
        '
        'Zij9
        '
        Me.Zij9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij9.ForeColor = System.Drawing.Color.Blue
        Me.Zij9.Location = New System.Drawing.Point(440, 396)
        Me.Zij9.Name = "Zij9"
        Me.Zij9.Size = New System.Drawing.Size(50, 40)
        Me.Zij9.TabIndex = 1364
        Me.Zij9.Text = "= 9"
        Me.Zij9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij9.UseWaitCursor = True
        '
        'Zij8
        '
        Me.Zij8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij8.ForeColor = System.Drawing.Color.Blue
        Me.Zij8.Location = New System.Drawing.Point(440, 353)
        Me.Zij8.Name = "Zij8"
        Me.Zij8.Size = New System.Drawing.Size(50, 40)
        Me.Zij8.TabIndex = 1363
        Me.Zij8.Text = "= 8"
        Me.Zij8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij8.UseWaitCursor = True
        '
        'Zij7
        '
        Me.Zij7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij7.ForeColor = System.Drawing.Color.Blue
        Me.Zij7.Location = New System.Drawing.Point(440, 310)
        Me.Zij7.Name = "Zij7"
        Me.Zij7.Size = New System.Drawing.Size(50, 40)
        Me.Zij7.TabIndex = 1362
        Me.Zij7.Text = "= 7"
        Me.Zij7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij7.UseWaitCursor = True
        '
        'Zij6
        '
        Me.Zij6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij6.ForeColor = System.Drawing.Color.Blue
        Me.Zij6.Location = New System.Drawing.Point(440, 267)
        Me.Zij6.Name = "Zij6"
        Me.Zij6.Size = New System.Drawing.Size(50, 40)
        Me.Zij6.TabIndex = 1361
        Me.Zij6.Text = "= 6"
        Me.Zij6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij6.UseWaitCursor = True
        '
        'Zij5
        '
        Me.Zij5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij5.ForeColor = System.Drawing.Color.Blue
        Me.Zij5.Location = New System.Drawing.Point(440, 219)
        Me.Zij5.Name = "Zij5"
        Me.Zij5.Size = New System.Drawing.Size(50, 40)
        Me.Zij5.TabIndex = 1360
        Me.Zij5.Text = "= 5"
        Me.Zij5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij5.UseWaitCursor = True
        '
        'Zij4
        '
        Me.Zij4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij4.ForeColor = System.Drawing.Color.Blue
        Me.Zij4.Location = New System.Drawing.Point(440, 176)
        Me.Zij4.Name = "Zij4"
        Me.Zij4.Size = New System.Drawing.Size(50, 40)
        Me.Zij4.TabIndex = 1359
        Me.Zij4.Text = "= 4"
        Me.Zij4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij4.UseWaitCursor = True
        '
        'Zij3
        '
        Me.Zij3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij3.ForeColor = System.Drawing.Color.Blue
        Me.Zij3.Location = New System.Drawing.Point(440, 133)
        Me.Zij3.Name = "Zij3"
        Me.Zij3.Size = New System.Drawing.Size(50, 40)
        Me.Zij3.TabIndex = 1358
        Me.Zij3.Text = "= 3"
        Me.Zij3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij3.UseWaitCursor = True
        '
        'Zij2
        '
        Me.Zij2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij2.ForeColor = System.Drawing.Color.Blue
        Me.Zij2.Location = New System.Drawing.Point(440, 90)
        Me.Zij2.Name = "Zij2"
        Me.Zij2.Size = New System.Drawing.Size(50, 40)
        Me.Zij2.TabIndex = 1357
        Me.Zij2.Text = "= 2"
        Me.Zij2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij2.UseWaitCursor = True
        '
        'Zij1
        '
        Me.Zij1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zij1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij1.ForeColor = System.Drawing.Color.Blue
        Me.Zij1.Location = New System.Drawing.Point(440, 47)
        Me.Zij1.Name = "Zij1"
        Me.Zij1.Size = New System.Drawing.Size(50, 40)
        Me.Zij1.TabIndex = 1356
        Me.Zij1.Text = "= 1"
        Me.Zij1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij1.UseWaitCursor = True
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label150.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Magenta
        Me.Label150.Location = New System.Drawing.Point(440, 4)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(50, 40)
        Me.Label150.TabIndex = 1355
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label150.UseWaitCursor = True
        '
        'lb40
        '
        Me.lb40.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb40.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb40.ForeColor = System.Drawing.Color.Red
        Me.lb40.Location = New System.Drawing.Point(397, 176)
        Me.lb40.Name = "lb40"
        Me.lb40.Size = New System.Drawing.Size(40, 40)
        Me.lb40.TabIndex = 643
        Me.lb40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb40.UseWaitCursor = True
        '
        'lb100
        '
        Me.lb100.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb100.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb100.Font = New System.Drawing.Font("Arial Narrow", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb100.ForeColor = System.Drawing.Color.Red
        Me.lb100.Location = New System.Drawing.Point(397, 438)
        Me.lb100.Name = "lb100"
        Me.lb100.Size = New System.Drawing.Size(40, 40)
        Me.lb100.TabIndex = 642
        Me.lb100.Text = "100"
        Me.lb100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb100.UseWaitCursor = True
        '
        'lb99
        '
        Me.lb99.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb99.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb99.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb99.ForeColor = System.Drawing.Color.Red
        Me.lb99.Location = New System.Drawing.Point(354, 438)
        Me.lb99.Name = "lb99"
        Me.lb99.Size = New System.Drawing.Size(40, 40)
        Me.lb99.TabIndex = 641
        Me.lb99.Text = "90"
        Me.lb99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb99.UseWaitCursor = True
        '
        'lb98
        '
        Me.lb98.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb98.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb98.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb98.ForeColor = System.Drawing.Color.Red
        Me.lb98.Location = New System.Drawing.Point(311, 438)
        Me.lb98.Name = "lb98"
        Me.lb98.Size = New System.Drawing.Size(40, 40)
        Me.lb98.TabIndex = 640
        Me.lb98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb98.UseWaitCursor = True
        '
        'lb97
        '
        Me.lb97.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb97.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb97.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb97.ForeColor = System.Drawing.Color.Red
        Me.lb97.Location = New System.Drawing.Point(268, 438)
        Me.lb97.Name = "lb97"
        Me.lb97.Size = New System.Drawing.Size(40, 40)
        Me.lb97.TabIndex = 639
        Me.lb97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb97.UseWaitCursor = True
        '
        'lb96
        '
        Me.lb96.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb96.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb96.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb96.ForeColor = System.Drawing.Color.Red
        Me.lb96.Location = New System.Drawing.Point(225, 438)
        Me.lb96.Name = "lb96"
        Me.lb96.Size = New System.Drawing.Size(40, 40)
        Me.lb96.TabIndex = 638
        Me.lb96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb96.UseWaitCursor = True
        '
        'lb95
        '
        Me.lb95.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb95.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb95.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb95.ForeColor = System.Drawing.Color.Red
        Me.lb95.Location = New System.Drawing.Point(177, 438)
        Me.lb95.Name = "lb95"
        Me.lb95.Size = New System.Drawing.Size(40, 40)
        Me.lb95.TabIndex = 637
        Me.lb95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb95.UseWaitCursor = True
        '
        'lb94
        '
        Me.lb94.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb94.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb94.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb94.ForeColor = System.Drawing.Color.Red
        Me.lb94.Location = New System.Drawing.Point(134, 438)
        Me.lb94.Name = "lb94"
        Me.lb94.Size = New System.Drawing.Size(40, 40)
        Me.lb94.TabIndex = 636
        Me.lb94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb94.UseWaitCursor = True
        '
        'lb93
        '
        Me.lb93.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb93.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb93.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb93.ForeColor = System.Drawing.Color.Red
        Me.lb93.Location = New System.Drawing.Point(91, 438)
        Me.lb93.Name = "lb93"
        Me.lb93.Size = New System.Drawing.Size(40, 40)
        Me.lb93.TabIndex = 635
        Me.lb93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb93.UseWaitCursor = True
        '
        'lb92
        '
        Me.lb92.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb92.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb92.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb92.ForeColor = System.Drawing.Color.Red
        Me.lb92.Location = New System.Drawing.Point(48, 438)
        Me.lb92.Name = "lb92"
        Me.lb92.Size = New System.Drawing.Size(40, 40)
        Me.lb92.TabIndex = 634
        Me.lb92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb92.UseWaitCursor = True
        '
        'lb91
        '
        Me.lb91.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb91.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb91.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb91.ForeColor = System.Drawing.Color.Red
        Me.lb91.Location = New System.Drawing.Point(5, 439)
        Me.lb91.Name = "lb91"
        Me.lb91.Size = New System.Drawing.Size(40, 40)
        Me.lb91.TabIndex = 633
        Me.lb91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb91.UseWaitCursor = True
        '
        'lb90
        '
        Me.lb90.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb90.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb90.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb90.ForeColor = System.Drawing.Color.Red
        Me.lb90.Location = New System.Drawing.Point(397, 396)
        Me.lb90.Name = "lb90"
        Me.lb90.Size = New System.Drawing.Size(40, 40)
        Me.lb90.TabIndex = 632
        Me.lb90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb90.UseWaitCursor = True
        '
        'lb89
        '
        Me.lb89.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb89.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb89.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb89.ForeColor = System.Drawing.Color.Red
        Me.lb89.Location = New System.Drawing.Point(354, 396)
        Me.lb89.Name = "lb89"
        Me.lb89.Size = New System.Drawing.Size(40, 40)
        Me.lb89.TabIndex = 631
        Me.lb89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb89.UseWaitCursor = True
        '
        'lb88
        '
        Me.lb88.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb88.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb88.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb88.ForeColor = System.Drawing.Color.Red
        Me.lb88.Location = New System.Drawing.Point(311, 396)
        Me.lb88.Name = "lb88"
        Me.lb88.Size = New System.Drawing.Size(40, 40)
        Me.lb88.TabIndex = 630
        Me.lb88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb88.UseWaitCursor = True
        '
        'lb87
        '
        Me.lb87.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb87.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb87.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb87.ForeColor = System.Drawing.Color.Red
        Me.lb87.Location = New System.Drawing.Point(268, 396)
        Me.lb87.Name = "lb87"
        Me.lb87.Size = New System.Drawing.Size(40, 40)
        Me.lb87.TabIndex = 629
        Me.lb87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb87.UseWaitCursor = True
        '
        'lb86
        '
        Me.lb86.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb86.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb86.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb86.ForeColor = System.Drawing.Color.Red
        Me.lb86.Location = New System.Drawing.Point(225, 396)
        Me.lb86.Name = "lb86"
        Me.lb86.Size = New System.Drawing.Size(40, 40)
        Me.lb86.TabIndex = 628
        Me.lb86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb86.UseWaitCursor = True
        '
        'lb85
        '
        Me.lb85.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb85.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb85.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb85.ForeColor = System.Drawing.Color.Red
        Me.lb85.Location = New System.Drawing.Point(177, 396)
        Me.lb85.Name = "lb85"
        Me.lb85.Size = New System.Drawing.Size(40, 40)
        Me.lb85.TabIndex = 627
        Me.lb85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb85.UseWaitCursor = True
        '
        'lb84
        '
        Me.lb84.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb84.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb84.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb84.ForeColor = System.Drawing.Color.Red
        Me.lb84.Location = New System.Drawing.Point(134, 396)
        Me.lb84.Name = "lb84"
        Me.lb84.Size = New System.Drawing.Size(40, 40)
        Me.lb84.TabIndex = 626
        Me.lb84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb84.UseWaitCursor = True
        '
        'lb83
        '
        Me.lb83.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb83.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb83.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb83.ForeColor = System.Drawing.Color.Red
        Me.lb83.Location = New System.Drawing.Point(91, 396)
        Me.lb83.Name = "lb83"
        Me.lb83.Size = New System.Drawing.Size(40, 40)
        Me.lb83.TabIndex = 625
        Me.lb83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb83.UseWaitCursor = True
        '
        'lb82
        '
        Me.lb82.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb82.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb82.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb82.ForeColor = System.Drawing.Color.Red
        Me.lb82.Location = New System.Drawing.Point(48, 396)
        Me.lb82.Name = "lb82"
        Me.lb82.Size = New System.Drawing.Size(40, 40)
        Me.lb82.TabIndex = 624
        Me.lb82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb82.UseWaitCursor = True
        '
        'lb81
        '
        Me.lb81.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb81.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb81.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb81.ForeColor = System.Drawing.Color.Red
        Me.lb81.Location = New System.Drawing.Point(5, 396)
        Me.lb81.Name = "lb81"
        Me.lb81.Size = New System.Drawing.Size(40, 40)
        Me.lb81.TabIndex = 623
        Me.lb81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb81.UseWaitCursor = True
        '
        'lb80
        '
        Me.lb80.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb80.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb80.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb80.ForeColor = System.Drawing.Color.Red
        Me.lb80.Location = New System.Drawing.Point(397, 353)
        Me.lb80.Name = "lb80"
        Me.lb80.Size = New System.Drawing.Size(40, 40)
        Me.lb80.TabIndex = 622
        Me.lb80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb80.UseWaitCursor = True
        '
        'lb79
        '
        Me.lb79.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb79.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb79.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb79.ForeColor = System.Drawing.Color.Red
        Me.lb79.Location = New System.Drawing.Point(354, 353)
        Me.lb79.Name = "lb79"
        Me.lb79.Size = New System.Drawing.Size(40, 40)
        Me.lb79.TabIndex = 621
        Me.lb79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb79.UseWaitCursor = True
        '
        'lb78
        '
        Me.lb78.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb78.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb78.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb78.ForeColor = System.Drawing.Color.Red
        Me.lb78.Location = New System.Drawing.Point(311, 353)
        Me.lb78.Name = "lb78"
        Me.lb78.Size = New System.Drawing.Size(40, 40)
        Me.lb78.TabIndex = 620
        Me.lb78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb78.UseWaitCursor = True
        '
        'lb77
        '
        Me.lb77.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb77.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb77.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb77.ForeColor = System.Drawing.Color.Red
        Me.lb77.Location = New System.Drawing.Point(268, 353)
        Me.lb77.Name = "lb77"
        Me.lb77.Size = New System.Drawing.Size(40, 40)
        Me.lb77.TabIndex = 619
        Me.lb77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb77.UseWaitCursor = True
        '
        'lb76
        '
        Me.lb76.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb76.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb76.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb76.ForeColor = System.Drawing.Color.Red
        Me.lb76.Location = New System.Drawing.Point(225, 353)
        Me.lb76.Name = "lb76"
        Me.lb76.Size = New System.Drawing.Size(40, 40)
        Me.lb76.TabIndex = 618
        Me.lb76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb76.UseWaitCursor = True
        '
        'lb75
        '
        Me.lb75.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb75.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb75.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb75.ForeColor = System.Drawing.Color.Red
        Me.lb75.Location = New System.Drawing.Point(177, 353)
        Me.lb75.Name = "lb75"
        Me.lb75.Size = New System.Drawing.Size(40, 40)
        Me.lb75.TabIndex = 617
        Me.lb75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb75.UseWaitCursor = True
        '
        'lb74
        '
        Me.lb74.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb74.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb74.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb74.ForeColor = System.Drawing.Color.Red
        Me.lb74.Location = New System.Drawing.Point(134, 353)
        Me.lb74.Name = "lb74"
        Me.lb74.Size = New System.Drawing.Size(40, 40)
        Me.lb74.TabIndex = 616
        Me.lb74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb74.UseWaitCursor = True
        '
        'lb73
        '
        Me.lb73.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb73.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb73.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb73.ForeColor = System.Drawing.Color.Red
        Me.lb73.Location = New System.Drawing.Point(91, 353)
        Me.lb73.Name = "lb73"
        Me.lb73.Size = New System.Drawing.Size(40, 40)
        Me.lb73.TabIndex = 615
        Me.lb73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb73.UseWaitCursor = True
        '
        'lb72
        '
        Me.lb72.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb72.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb72.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb72.ForeColor = System.Drawing.Color.Red
        Me.lb72.Location = New System.Drawing.Point(48, 353)
        Me.lb72.Name = "lb72"
        Me.lb72.Size = New System.Drawing.Size(40, 40)
    End Sub

End Class
