Partial Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(honderdveld_deeltallen))
        lb22.Cursor = System.Windows.Forms.Cursors.Hand
        lb22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb22.ForeColor = System.Drawing.Color.Red
        lb22.Location = New System.Drawing.Point(54, 104)
        lb22.Name = "lb22"
        lb22.Size = New System.Drawing.Size(44, 44)
        lb22.TabIndex = 565
        lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb21
        '
        lb21.BackColor = System.Drawing.Color.LemonChiffon
        lb21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb21.Cursor = System.Windows.Forms.Cursors.Hand
        lb21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb21.ForeColor = System.Drawing.Color.Red
        lb21.Location = New System.Drawing.Point(6, 104)
        lb21.Name = "lb21"
        lb21.Size = New System.Drawing.Size(44, 44)
        lb21.TabIndex = 564
        lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20
        '
        lb20.BackColor = System.Drawing.Color.LemonChiffon
        lb20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb20.Cursor = System.Windows.Forms.Cursors.Hand
        lb20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb20.ForeColor = System.Drawing.Color.Red
        lb20.Location = New System.Drawing.Point(445, 57)
        lb20.Name = "lb20"
        lb20.Size = New System.Drawing.Size(44, 44)
        lb20.TabIndex = 563
        lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb19
        '
        lb19.BackColor = System.Drawing.Color.LemonChiffon
        lb19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb19.Cursor = System.Windows.Forms.Cursors.Hand
        lb19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb19.ForeColor = System.Drawing.Color.Red
        lb19.Location = New System.Drawing.Point(397, 57)
        lb19.Name = "lb19"
        lb19.Size = New System.Drawing.Size(44, 44)
        lb19.TabIndex = 562
        lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb18
        '
        lb18.BackColor = System.Drawing.Color.LemonChiffon
        lb18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb18.Cursor = System.Windows.Forms.Cursors.Hand
        lb18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb18.ForeColor = System.Drawing.Color.Red
        lb18.Location = New System.Drawing.Point(349, 57)
        lb18.Name = "lb18"
        lb18.Size = New System.Drawing.Size(44, 44)
        lb18.TabIndex = 561
        lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb17
        '
        lb17.BackColor = System.Drawing.Color.LemonChiffon
        lb17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb17.Cursor = System.Windows.Forms.Cursors.Hand
        lb17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb17.ForeColor = System.Drawing.Color.Red
        lb17.Location = New System.Drawing.Point(301, 57)
        lb17.Name = "lb17"
        lb17.Size = New System.Drawing.Size(44, 44)
        lb17.TabIndex = 560
        lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16
        '
        lb16.BackColor = System.Drawing.Color.LemonChiffon
        lb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb16.Cursor = System.Windows.Forms.Cursors.Hand
        lb16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb16.ForeColor = System.Drawing.Color.Red
        lb16.Location = New System.Drawing.Point(254, 57)
        lb16.Name = "lb16"
        lb16.Size = New System.Drawing.Size(44, 44)
        lb16.TabIndex = 559
        lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        lb15.BackColor = System.Drawing.Color.LemonChiffon
        lb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb15.Cursor = System.Windows.Forms.Cursors.Hand
        lb15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb15.ForeColor = System.Drawing.Color.Red
        lb15.Location = New System.Drawing.Point(198, 57)
        lb15.Name = "lb15"
        lb15.Size = New System.Drawing.Size(44, 44)
        lb15.TabIndex = 558
        lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        lb14.BackColor = System.Drawing.Color.LemonChiffon
        lb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb14.Cursor = System.Windows.Forms.Cursors.Hand
        lb14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb14.ForeColor = System.Drawing.Color.Red
        lb14.Location = New System.Drawing.Point(150, 57)
        lb14.Name = "lb14"
        lb14.Size = New System.Drawing.Size(44, 44)
        lb14.TabIndex = 557
        lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        lb13.BackColor = System.Drawing.Color.LemonChiffon
        lb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb13.Cursor = System.Windows.Forms.Cursors.Hand
        lb13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb13.ForeColor = System.Drawing.Color.Red
        lb13.Location = New System.Drawing.Point(102, 57)
        lb13.Name = "lb13"
        lb13.Size = New System.Drawing.Size(44, 44)
        lb13.TabIndex = 556
        lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        lb12.BackColor = System.Drawing.Color.LemonChiffon
        lb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb12.Cursor = System.Windows.Forms.Cursors.Hand
        lb12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb12.ForeColor = System.Drawing.Color.Red
        lb12.Location = New System.Drawing.Point(54, 57)
        lb12.Name = "lb12"
        lb12.Size = New System.Drawing.Size(44, 44)
        lb12.TabIndex = 555
        lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        lb11.BackColor = System.Drawing.Color.LemonChiffon
        lb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb11.Cursor = System.Windows.Forms.Cursors.Hand
        lb11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb11.ForeColor = System.Drawing.Color.Red
        lb11.Location = New System.Drawing.Point(6, 57)
        lb11.Name = "lb11"
        lb11.Size = New System.Drawing.Size(44, 44)
        lb11.TabIndex = 554
        lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        lb10.BackColor = System.Drawing.Color.LemonChiffon
        lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb10.Cursor = System.Windows.Forms.Cursors.Hand
        lb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb10.ForeColor = System.Drawing.Color.Red
        lb10.Location = New System.Drawing.Point(445, 10)
        lb10.Name = "lb10"
        lb10.Size = New System.Drawing.Size(44, 44)
        lb10.TabIndex = 553
        lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        lb9.BackColor = System.Drawing.Color.LemonChiffon
        lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb9.Cursor = System.Windows.Forms.Cursors.Hand
        lb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb9.ForeColor = System.Drawing.Color.Red
        lb9.Location = New System.Drawing.Point(397, 10)
        lb9.Name = "lb9"
        lb9.Size = New System.Drawing.Size(44, 44)
        lb9.TabIndex = 552
        lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        lb8.BackColor = System.Drawing.Color.LemonChiffon
        lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb8.Cursor = System.Windows.Forms.Cursors.Hand
        lb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb8.ForeColor = System.Drawing.Color.Red
        lb8.Location = New System.Drawing.Point(349, 10)
        lb8.Name = "lb8"
        lb8.Size = New System.Drawing.Size(44, 44)
        lb8.TabIndex = 551
        lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        lb7.BackColor = System.Drawing.Color.LemonChiffon
        lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb7.Cursor = System.Windows.Forms.Cursors.Hand
        lb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb7.ForeColor = System.Drawing.Color.Red
        lb7.Location = New System.Drawing.Point(301, 10)
        lb7.Name = "lb7"
        lb7.Size = New System.Drawing.Size(44, 44)
        lb7.TabIndex = 550
        lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        lb6.BackColor = System.Drawing.Color.LemonChiffon
        lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb6.Cursor = System.Windows.Forms.Cursors.Hand
        lb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb6.ForeColor = System.Drawing.Color.Red
        lb6.Location = New System.Drawing.Point(254, 10)
        lb6.Name = "lb6"
        lb6.Size = New System.Drawing.Size(44, 44)
        lb6.TabIndex = 549
        lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        lb5.BackColor = System.Drawing.Color.LemonChiffon
        lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb5.Cursor = System.Windows.Forms.Cursors.Hand
        lb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb5.ForeColor = System.Drawing.Color.Red
        lb5.Location = New System.Drawing.Point(198, 10)
        lb5.Name = "lb5"
        lb5.Size = New System.Drawing.Size(44, 44)
        lb5.TabIndex = 548
        lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        lb4.BackColor = System.Drawing.Color.LemonChiffon
        lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb4.Cursor = System.Windows.Forms.Cursors.Hand
        lb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb4.ForeColor = System.Drawing.Color.Red
        lb4.Location = New System.Drawing.Point(150, 10)
        lb4.Name = "lb4"
        lb4.Size = New System.Drawing.Size(44, 44)
        lb4.TabIndex = 547
        lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        lb3.BackColor = System.Drawing.Color.LemonChiffon
        lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb3.Cursor = System.Windows.Forms.Cursors.Hand
        lb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb3.ForeColor = System.Drawing.Color.Red
        lb3.Location = New System.Drawing.Point(102, 10)
        lb3.Name = "lb3"
        lb3.Size = New System.Drawing.Size(44, 44)
        lb3.TabIndex = 546
        lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        lb2.BackColor = System.Drawing.Color.LemonChiffon
        lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb2.Cursor = System.Windows.Forms.Cursors.Hand
        lb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb2.ForeColor = System.Drawing.Color.Red
        lb2.Location = New System.Drawing.Point(54, 10)
        lb2.Name = "lb2"
        lb2.Size = New System.Drawing.Size(44, 44)
        lb2.TabIndex = 545
        lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        lb1.BackColor = System.Drawing.Color.LemonChiffon
        lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb1.Cursor = System.Windows.Forms.Cursors.Hand
        lb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb1.ForeColor = System.Drawing.Color.Red
        lb1.Location = New System.Drawing.Point(6, 10)
        lb1.Name = "lb1"
        lb1.Size = New System.Drawing.Size(44, 44)
        lb1.TabIndex = 544
        lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a
        '
        Panel1a.BackColor = System.Drawing.Color.Moccasin
        Panel1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1a.Controls.Add(Me.vraagteken)
        Panel1a.Controls.Add(Me.lb200)
        Panel1a.Controls.Add(Me.lb199)
        Panel1a.Controls.Add(Me.lb198)
        Panel1a.Controls.Add(Me.lb197)
        Panel1a.Controls.Add(Me.lb196)
        Panel1a.Controls.Add(Me.lb195)
        Panel1a.Controls.Add(Me.lb194)
        Panel1a.Controls.Add(Me.lb193)
        Panel1a.Controls.Add(Me.lb192)
        Panel1a.Controls.Add(Me.lb191)
        Panel1a.Controls.Add(Me.lb190)
        Panel1a.Controls.Add(Me.lb189)
        Panel1a.Controls.Add(Me.lb188)
        Panel1a.Controls.Add(Me.lb187)
        Panel1a.Controls.Add(Me.lb186)
        Panel1a.Controls.Add(Me.lb185)
        Panel1a.Controls.Add(Me.lb184)
        Panel1a.Controls.Add(Me.lb183)
        Panel1a.Controls.Add(Me.lb182)
        Panel1a.Controls.Add(Me.lb181)
        Panel1a.Controls.Add(Me.lb180)
        Panel1a.Controls.Add(Me.lb179)
        Panel1a.Controls.Add(Me.lb178)
        Panel1a.Controls.Add(Me.lb177)
        Panel1a.Controls.Add(Me.lb176)
        Panel1a.Controls.Add(Me.lb175)
        Panel1a.Controls.Add(Me.lb174)
        Panel1a.Controls.Add(Me.lb173)
        Panel1a.Controls.Add(Me.lb172)
        Panel1a.Controls.Add(Me.lb171)
        Panel1a.Controls.Add(Me.lb170)
        Panel1a.Controls.Add(Me.lb169)
        Panel1a.Controls.Add(Me.lb168)
        Panel1a.Controls.Add(Me.lb167)
        Panel1a.Controls.Add(Me.lb166)
        Panel1a.Controls.Add(Me.lb165)
        Panel1a.Controls.Add(Me.lb164)
        Panel1a.Controls.Add(Me.lb163)
        Panel1a.Controls.Add(Me.lb162)
        Panel1a.Controls.Add(Me.lb161)
        Panel1a.Controls.Add(Me.lb160)
        Panel1a.Controls.Add(Me.lb159)
        Panel1a.Controls.Add(Me.lb158)
        Panel1a.Controls.Add(Me.lb157)
        Panel1a.Controls.Add(Me.lb156)
        Panel1a.Controls.Add(Me.lb155)
        Panel1a.Controls.Add(Me.lb154)
        Panel1a.Controls.Add(Me.lb153)
        Panel1a.Controls.Add(Me.lb152)
        Panel1a.Controls.Add(Me.lb151)
        Panel1a.Controls.Add(Me.lb111)
        Panel1a.Controls.Add(Me.lb150)
        Panel1a.Controls.Add(Me.lb149)
        Panel1a.Controls.Add(Me.lb148)
        Panel1a.Controls.Add(Me.lb147)
        Panel1a.Controls.Add(Me.lb146)
        Panel1a.Controls.Add(Me.lb145)
        Panel1a.Controls.Add(Me.lb144)
        Panel1a.Controls.Add(Me.lb143)
        Panel1a.Controls.Add(Me.lb142)
        Panel1a.Controls.Add(Me.lb141)
        Panel1a.Controls.Add(Me.lb140)
        Panel1a.Controls.Add(Me.lb139)
        Panel1a.Controls.Add(Me.lb138)
        Panel1a.Controls.Add(Me.lb137)
        Panel1a.Controls.Add(Me.lb136)
        Panel1a.Controls.Add(Me.lb135)
        Panel1a.Controls.Add(Me.lb134)
        Panel1a.Controls.Add(Me.lb133)
        Panel1a.Controls.Add(Me.lb132)
        Panel1a.Controls.Add(Me.lb131)
        Panel1a.Controls.Add(Me.lb130)
        Panel1a.Controls.Add(Me.lb129)
        Panel1a.Controls.Add(Me.lb128)
        Panel1a.Controls.Add(Me.lb127)
        Panel1a.Controls.Add(Me.lb126)
        Panel1a.Controls.Add(Me.lb125)
        Panel1a.Controls.Add(Me.lb124)
        Panel1a.Controls.Add(Me.lb123)
        Panel1a.Controls.Add(Me.lb122)
        Panel1a.Controls.Add(Me.lb121)
        Panel1a.Controls.Add(Me.lb120)
        Panel1a.Controls.Add(Me.lb119)
        Panel1a.Controls.Add(Me.lb118)
        Panel1a.Controls.Add(Me.lb117)
        Panel1a.Controls.Add(Me.lb116)
        Panel1a.Controls.Add(Me.lb115)
        Panel1a.Controls.Add(Me.lb114)
        Panel1a.Controls.Add(Me.lb113)
        Panel1a.Controls.Add(Me.lb112)
        Panel1a.Controls.Add(Me.lb110)
        Panel1a.Controls.Add(Me.lb109)
        Panel1a.Controls.Add(Me.lb108)
        Panel1a.Controls.Add(Me.lb107)
        Panel1a.Controls.Add(Me.lb106)
        Panel1a.Controls.Add(Me.lb105)
        Panel1a.Controls.Add(Me.lb104)
        Panel1a.Controls.Add(Me.lb103)
        Panel1a.Controls.Add(Me.lb102)
        Panel1a.Controls.Add(Me.lb101)
        Panel1a.Location = New System.Drawing.Point(10, 70)
        Panel1a.Name = "Panel1a"
        Panel1a.Size = New System.Drawing.Size(500, 500)
        Panel1a.TabIndex = 2
        '
        'vraagteken
        '
        Me.vraagteken.Image = CType(resources.GetObject("vraagteken.Image"), System.Drawing.Image)
        Me.vraagteken.Location = New System.Drawing.Point(7, 105)
        Me.vraagteken.Name = "vraagteken"
        Me.vraagteken.Size = New System.Drawing.Size(42, 42)
        Me.vraagteken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.vraagteken.TabIndex = 1453
        Me.vraagteken.TabStop = False
        Me.vraagteken.Visible = False
        '
        'lb200
        '
        lb200.BackColor = System.Drawing.Color.LemonChiffon
        lb200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb200.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb200.ForeColor = System.Drawing.Color.Red
        lb200.Location = New System.Drawing.Point(445, 446)
        lb200.Name = "lb200"
        lb200.Size = New System.Drawing.Size(44, 44)
        lb200.TabIndex = 1452
        lb200.Text = "100"
        lb200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb199
        '
        lb199.BackColor = System.Drawing.Color.LemonChiffon
        lb199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb199.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb199.ForeColor = System.Drawing.Color.Red
        lb199.Location = New System.Drawing.Point(397, 446)
        lb199.Name = "lb199"
        lb199.Size = New System.Drawing.Size(44, 44)
        lb199.TabIndex = 1451
        lb199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb198
        '
        lb198.BackColor = System.Drawing.Color.LemonChiffon
        lb198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb198.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb198.ForeColor = System.Drawing.Color.Red
        lb198.Location = New System.Drawing.Point(349, 446)
        lb198.Name = "lb198"
        lb198.Size = New System.Drawing.Size(44, 44)
        lb198.TabIndex = 1450
        lb198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb197
        '
        lb197.BackColor = System.Drawing.Color.LemonChiffon
        lb197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb197.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb197.ForeColor = System.Drawing.Color.Red
        lb197.Location = New System.Drawing.Point(301, 446)
        lb197.Name = "lb197"
        lb197.Size = New System.Drawing.Size(44, 44)
        lb197.TabIndex = 1449
        lb197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb196
        '
        lb196.BackColor = System.Drawing.Color.LemonChiffon
        lb196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb196.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb196.ForeColor = System.Drawing.Color.Red
        lb196.Location = New System.Drawing.Point(253, 446)
        lb196.Name = "lb196"
        lb196.Size = New System.Drawing.Size(44, 44)
        lb196.TabIndex = 1448
        lb196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb195
        '
        lb195.BackColor = System.Drawing.Color.LemonChiffon
        lb195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb195.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb195.ForeColor = System.Drawing.Color.Red
        lb195.Location = New System.Drawing.Point(198, 446)
        lb195.Name = "lb195"
        lb195.Size = New System.Drawing.Size(44, 44)
        lb195.TabIndex = 1447
        lb195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb194
        '
        lb194.BackColor = System.Drawing.Color.LemonChiffon
        lb194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb194.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb194.ForeColor = System.Drawing.Color.Red
        lb194.Location = New System.Drawing.Point(150, 446)
        lb194.Name = "lb194"
        lb194.Size = New System.Drawing.Size(44, 44)
        lb194.TabIndex = 1446
        lb194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb193
        '
        lb193.BackColor = System.Drawing.Color.LemonChiffon
        lb193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb193.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb193.ForeColor = System.Drawing.Color.Red
        lb193.Location = New System.Drawing.Point(102, 446)
        lb193.Name = "lb193"
        lb193.Size = New System.Drawing.Size(44, 44)
        lb193.TabIndex = 1445
        lb193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb192
        '
        lb192.BackColor = System.Drawing.Color.LemonChiffon
        lb192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb192.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb192.ForeColor = System.Drawing.Color.Red
        lb192.Location = New System.Drawing.Point(54, 446)
        lb192.Name = "lb192"
        lb192.Size = New System.Drawing.Size(44, 44)
        lb192.TabIndex = 1444
        lb192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb191
        '
        lb191.BackColor = System.Drawing.Color.LemonChiffon
        lb191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb191.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb191.ForeColor = System.Drawing.Color.Red
        lb191.Location = New System.Drawing.Point(6, 446)
        lb191.Name = "lb191"
        lb191.Size = New System.Drawing.Size(44, 44)
        lb191.TabIndex = 1443
        lb191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb190
        '
        lb190.BackColor = System.Drawing.Color.LemonChiffon
        lb190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb190.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb190.ForeColor = System.Drawing.Color.Red
        lb190.Location = New System.Drawing.Point(446, 398)
        lb190.Name = "lb190"
        lb190.Size = New System.Drawing.Size(44, 44)
        lb190.TabIndex = 1442
        lb190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb189
        '
        lb189.BackColor = System.Drawing.Color.LemonChiffon
        lb189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb189.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb189.ForeColor = System.Drawing.Color.Red
        lb189.Location = New System.Drawing.Point(397, 398)
        lb189.Name = "lb189"
        lb189.Size = New System.Drawing.Size(44, 44)
        lb189.TabIndex = 1441
        lb189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb188
        '
        lb188.BackColor = System.Drawing.Color.LemonChiffon
        lb188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb188.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb188.ForeColor = System.Drawing.Color.Red
        lb188.Location = New System.Drawing.Point(349, 398)
        lb188.Name = "lb188"
        lb188.Size = New System.Drawing.Size(44, 44)
        lb188.TabIndex = 1440
        lb188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb187
        '
        lb187.BackColor = System.Drawing.Color.LemonChiffon
        lb187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb187.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb187.ForeColor = System.Drawing.Color.Red
        lb187.Location = New System.Drawing.Point(301, 398)
        lb187.Name = "lb187"
        lb187.Size = New System.Drawing.Size(44, 44)
        lb187.TabIndex = 1439
        lb187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb186
        '
        lb186.BackColor = System.Drawing.Color.LemonChiffon
        lb186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb186.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb186.ForeColor = System.Drawing.Color.Red
        lb186.Location = New System.Drawing.Point(253, 398)
        lb186.Name = "lb186"
        lb186.Size = New System.Drawing.Size(44, 44)
        lb186.TabIndex = 1438
        lb186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb185
        '
        lb185.BackColor = System.Drawing.Color.LemonChiffon
        lb185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb185.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb185.ForeColor = System.Drawing.Color.Red
        lb185.Location = New System.Drawing.Point(198, 398)
        lb185.Name = "lb185"
        lb185.Size = New System.Drawing.Size(44, 44)
        lb185.TabIndex = 1437
        lb185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb184
        '
        lb184.BackColor = System.Drawing.Color.LemonChiffon
        lb184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb184.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb184.ForeColor = System.Drawing.Color.Red
        lb184.Location = New System.Drawing.Point(150, 398)
        lb184.Name = "lb184"
        lb184.Size = New System.Drawing.Size(44, 44)
        lb184.TabIndex = 1436
        lb184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb183
        '
        lb183.BackColor = System.Drawing.Color.LemonChiffon
        lb183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb183.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb183.ForeColor = System.Drawing.Color.Red
        lb183.Location = New System.Drawing.Point(102, 398)
        lb183.Name = "lb183"
        lb183.Size = New System.Drawing.Size(44, 44)
        lb183.TabIndex = 1435
        lb183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb182
        '
        lb182.BackColor = System.Drawing.Color.LemonChiffon
        lb182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb182.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb182.ForeColor = System.Drawing.Color.Red
        lb182.Location = New System.Drawing.Point(54, 398)
        lb182.Name = "lb182"
        lb182.Size = New System.Drawing.Size(44, 44)
        lb182.TabIndex = 1434
        lb182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb181
        '
        lb181.BackColor = System.Drawing.Color.LemonChiffon
        lb181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb181.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb181.ForeColor = System.Drawing.Color.Red
        lb181.Location = New System.Drawing.Point(6, 398)
        lb181.Name = "lb181"
        lb181.Size = New System.Drawing.Size(44, 44)
        lb181.TabIndex = 1433
        lb181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb180
        '
        lb180.BackColor = System.Drawing.Color.LemonChiffon
        lb180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb180.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb180.ForeColor = System.Drawing.Color.Red
        lb180.Location = New System.Drawing.Point(446, 350)
        lb180.Name = "lb180"
        lb180.Size = New System.Drawing.Size(44, 44)
        lb180.TabIndex = 1432
        lb180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb179
        '
        lb179.BackColor = System.Drawing.Color.LemonChiffon
        lb179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb179.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb179.ForeColor = System.Drawing.Color.Red
        lb179.Location = New System.Drawing.Point(397, 350)
        lb179.Name = "lb179"
        lb179.Size = New System.Drawing.Size(44, 44)
        lb179.TabIndex = 1431
        lb179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb178
        '
        lb178.BackColor = System.Drawing.Color.LemonChiffon
        lb178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb178.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb178.ForeColor = System.Drawing.Color.Red
        lb178.Location = New System.Drawing.Point(349, 350)
        lb178.Name = "lb178"
        lb178.Size = New System.Drawing.Size(44, 44)
        lb178.TabIndex = 1430
        lb178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb177
        '
        lb177.BackColor = System.Drawing.Color.LemonChiffon
        lb177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb177.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb177.ForeColor = System.Drawing.Color.Red
        lb177.Location = New System.Drawing.Point(301, 350)
        lb177.Name = "lb177"
        lb177.Size = New System.Drawing.Size(44, 44)
        lb177.TabIndex = 1429
        lb177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb176
        '
        lb176.BackColor = System.Drawing.Color.LemonChiffon
        lb176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb176.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb176.ForeColor = System.Drawing.Color.Red
        lb176.Location = New System.Drawing.Point(253, 350)
        lb176.Name = "lb176"
        lb176.Size = New System.Drawing.Size(44, 44)
        lb176.TabIndex = 1428
        lb176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb175
        '
        lb175.BackColor = System.Drawing.Color.LemonChiffon
        lb175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb175.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb175.ForeColor = System.Drawing.Color.Red
        lb175.Location = New System.Drawing.Point(198, 350)
        lb175.Name = "lb175"
        lb175.Size = New System.Drawing.Size(44, 44)
        lb175.TabIndex = 1427
        lb175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb174
        '
        lb174.BackColor = System.Drawing.Color.LemonChiffon
        lb174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb174.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb174.ForeColor = System.Drawing.Color.Red
        lb174.Location = New System.Drawing.Point(150, 350)
        lb174.Name = "lb174"
        lb174.Size = New System.Drawing.Size(44, 44)
        lb174.TabIndex = 1426
        lb174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb173
        '
        lb173.BackColor = System.Drawing.Color.LemonChiffon
        lb173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb173.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb173.ForeColor = System.Drawing.Color.Red
        lb173.Location = New System.Drawing.Point(102, 350)
        lb173.Name = "lb173"
        lb173.Size = New System.Drawing.Size(44, 44)
        lb173.TabIndex = 1425
        lb173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb172
        '
        lb172.BackColor = System.Drawing.Color.LemonChiffon
        lb172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb172.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb172.ForeColor = System.Drawing.Color.Red
        lb172.Location = New System.Drawing.Point(54, 350)
        lb172.Name = "lb172"
        lb172.Size = New System.Drawing.Size(44, 44)
        lb172.TabIndex = 1424
        lb172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb171
        '
        lb171.BackColor = System.Drawing.Color.LemonChiffon
        lb171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb171.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb171.ForeColor = System.Drawing.Color.Red
        lb171.Location = New System.Drawing.Point(6, 350)
        lb171.Name = "lb171"
        lb171.Size = New System.Drawing.Size(44, 44)
        lb171.TabIndex = 1423
        lb171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb170
        '
        lb170.BackColor = System.Drawing.Color.LemonChiffon
        lb170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb170.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb170.ForeColor = System.Drawing.Color.Red
        lb170.Location = New System.Drawing.Point(446, 303)
        lb170.Name = "lb170"
        lb170.Size = New System.Drawing.Size(44, 44)
        lb170.TabIndex = 1422
        lb170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb169
        '
        lb169.BackColor = System.Drawing.Color.LemonChiffon
        lb169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb169.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb169.ForeColor = System.Drawing.Color.Red
        lb169.Location = New System.Drawing.Point(397, 303)
        lb169.Name = "lb169"
        lb169.Size = New System.Drawing.Size(44, 44)
        lb169.TabIndex = 1421
        lb169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb168
        '
        lb168.BackColor = System.Drawing.Color.LemonChiffon
        lb168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb168.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb168.ForeColor = System.Drawing.Color.Red
        lb168.Location = New System.Drawing.Point(349, 303)
        lb168.Name = "lb168"
        lb168.Size = New System.Drawing.Size(44, 44)
        lb168.TabIndex = 1420
        lb168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb167
        '
        lb167.BackColor = System.Drawing.Color.LemonChiffon
        lb167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb167.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb167.ForeColor = System.Drawing.Color.Red
        lb167.Location = New System.Drawing.Point(301, 303)
        lb167.Name = "lb167"
        lb167.Size = New System.Drawing.Size(44, 44)
        lb167.TabIndex = 1419
        lb167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb166
        '
        lb166.BackColor = System.Drawing.Color.LemonChiffon
        lb166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb166.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb166.ForeColor = System.Drawing.Color.Red
        lb166.Location = New System.Drawing.Point(253, 303)
        lb166.Name = "lb166"
        lb166.Size = New System.Drawing.Size(44, 44)
        lb166.TabIndex = 1418
        lb166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb165
        '
        lb165.BackColor = System.Drawing.Color.LemonChiffon
        lb165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb165.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb165.ForeColor = System.Drawing.Color.Red
        lb165.Location = New System.Drawing.Point(198, 303)
        lb165.Name = "lb165"
        lb165.Size = New System.Drawing.Size(44, 44)
        lb165.TabIndex = 1417
        lb165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb164
        '
        lb164.BackColor = System.Drawing.Color.LemonChiffon
        lb164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb164.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb164.ForeColor = System.Drawing.Color.Red
        lb164.Location = New System.Drawing.Point(150, 303)
        lb164.Name = "lb164"
        lb164.Size = New System.Drawing.Size(44, 44)
        lb164.TabIndex = 1416
        lb164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb163
        '
        lb163.BackColor = System.Drawing.Color.LemonChiffon
        lb163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb163.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb163.ForeColor = System.Drawing.Color.Red
        lb163.Location = New System.Drawing.Point(102, 303)
        lb163.Name = "lb163"
        lb163.Size = New System.Drawing.Size(44, 44)
        lb163.TabIndex = 1415
        lb163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb162
        '
        lb162.BackColor = System.Drawing.Color.LemonChiffon
        lb162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb162.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb162.ForeColor = System.Drawing.Color.Red
        lb162.Location = New System.Drawing.Point(54, 303)
        lb162.Name = "lb162"
        lb162.Size = New System.Drawing.Size(44, 44)
        lb162.TabIndex = 1414
        lb162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb161
        '
        lb161.BackColor = System.Drawing.Color.LemonChiffon
        lb161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb161.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb161.ForeColor = System.Drawing.Color.Red
        lb161.Location = New System.Drawing.Point(6, 303)
        lb161.Name = "lb161"
        lb161.Size = New System.Drawing.Size(44, 44)
        lb161.TabIndex = 1413
        lb161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb160
        '
        lb160.BackColor = System.Drawing.Color.LemonChiffon
        lb160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb160.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb160.ForeColor = System.Drawing.Color.Red
        lb160.Location = New System.Drawing.Point(446, 256)
        lb160.Name = "lb160"
        lb160.Size = New System.Drawing.Size(44, 44)
        lb160.TabIndex = 1412
        lb160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb159
        '
        lb159.BackColor = System.Drawing.Color.LemonChiffon
        lb159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb159.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb159.ForeColor = System.Drawing.Color.Red
        lb159.Location = New System.Drawing.Point(397, 255)
        lb159.Name = "lb159"
        lb159.Size = New System.Drawing.Size(44, 44)
        lb159.TabIndex = 1411
        lb159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb158
        '
        lb158.BackColor = System.Drawing.Color.LemonChiffon
        lb158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb158.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb158.ForeColor = System.Drawing.Color.Red
        lb158.Location = New System.Drawing.Point(349, 255)
        lb158.Name = "lb158"
        lb158.Size = New System.Drawing.Size(44, 44)
        lb158.TabIndex = 1410
        lb158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb157
        '
        lb157.BackColor = System.Drawing.Color.LemonChiffon
        lb157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb157.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb157.ForeColor = System.Drawing.Color.Red
        lb157.Location = New System.Drawing.Point(301, 255)
        lb157.Name = "lb157"
        lb157.Size = New System.Drawing.Size(44, 44)
        lb157.TabIndex = 1409
        lb157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb156
        '
        lb156.BackColor = System.Drawing.Color.LemonChiffon
        lb156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb156.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb156.ForeColor = System.Drawing.Color.Red
        lb156.Location = New System.Drawing.Point(253, 255)
        lb156.Name = "lb156"
        lb156.Size = New System.Drawing.Size(44, 44)
        lb156.TabIndex = 1408
        lb156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb155
        '
        lb155.BackColor = System.Drawing.Color.LemonChiffon
        lb155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb155.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb155.ForeColor = System.Drawing.Color.Red
        lb155.Location = New System.Drawing.Point(198, 255)
        lb155.Name = "lb155"
        lb155.Size = New System.Drawing.Size(44, 44)
        lb155.TabIndex = 1407
        lb155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb154
        '
        lb154.BackColor = System.Drawing.Color.LemonChiffon
        lb154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb154.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb154.ForeColor = System.Drawing.Color.Red
        lb154.Location = New System.Drawing.Point(150, 255)
        lb154.Name = "lb154"
        lb154.Size = New System.Drawing.Size(44, 44)
        lb154.TabIndex = 1406
        lb154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb153
        '
        lb153.BackColor = System.Drawing.Color.LemonChiffon
        lb153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb153.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb153.ForeColor = System.Drawing.Color.Red
        lb153.Location = New System.Drawing.Point(102, 255)
        lb153.Name = "lb153"
        lb153.Size = New System.Drawing.Size(44, 44)
        lb153.TabIndex = 1405
        lb153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb152
        '
        lb152.BackColor = System.Drawing.Color.LemonChiffon
        lb152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb152.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb152.ForeColor = System.Drawing.Color.Red
        lb152.Location = New System.Drawing.Point(54, 255)
        lb152.Name = "lb152"
        lb152.Size = New System.Drawing.Size(44, 44)
        lb152.TabIndex = 1404
        lb152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb151
        '
        lb151.BackColor = System.Drawing.Color.LemonChiffon
        lb151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb151.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb151.ForeColor = System.Drawing.Color.Red
        lb151.Location = New System.Drawing.Point(6, 255)
        lb151.Name = "lb151"
        lb151.Size = New System.Drawing.Size(44, 44)
        lb151.TabIndex = 1403
        lb151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb111
        '
        lb111.BackColor = System.Drawing.Color.LemonChiffon
        lb111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb111.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb111.ForeColor = System.Drawing.Color.Red
        lb111.Location = New System.Drawing.Point(6, 57)
        lb111.Name = "lb111"
        lb111.Size = New System.Drawing.Size(44, 44)
        lb111.TabIndex = 1402
        lb111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb150
        '
        lb150.BackColor = System.Drawing.Color.LemonChiffon
        lb150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
