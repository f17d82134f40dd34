Partial Public Class delen_tot_20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(delen_tot_20))
        Me.deler1e.ForeColor = System.Drawing.Color.Magenta
        Me.deler1e.Location = New System.Drawing.Point(2, 2)
        Me.deler1e.Name = "deler1e"
        Me.deler1e.Size = New System.Drawing.Size(40, 50)
        Me.deler1e.TabIndex = 4390
        Me.deler1e.Text = "8"
        Me.deler1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef1e
        '
        Me.oef1e.BackColor = System.Drawing.Color.Maroon
        Me.oef1e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef1e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef1e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oef1e.Location = New System.Drawing.Point(12, 11)
        Me.oef1e.Name = "oef1e"
        Me.oef1e.Size = New System.Drawing.Size(843, 56)
        Me.oef1e.TabIndex = 4370
        Me.oef1e.Text = "18 - 3 - 3 - 3 - 3 - 3 - 3   =   0"
        Me.oef1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel03
        '
        Me.Panel03.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel03.Controls.Add(Me.Panel2b)
        Me.Panel03.Controls.Add(Me.Label4)
        Me.Panel03.Controls.Add(Me.Label5)
        Me.Panel03.Controls.Add(Me.Label6)
        Me.Panel03.Controls.Add(Me.is3d)
        Me.Panel03.Controls.Add(Me.want1d)
        Me.Panel03.Controls.Add(Me.is2d)
        Me.Panel03.Controls.Add(Me.Panel34)
        Me.Panel03.Controls.Add(Me.Panel33)
        Me.Panel03.Controls.Add(Me.Panel32)
        Me.Panel03.Controls.Add(Me.Panel31)
        Me.Panel03.Controls.Add(Me.Panel2c2)
        Me.Panel03.Controls.Add(Me.Panel20)
        Me.Panel03.Controls.Add(Me.Panel30)
        Me.Panel03.Controls.Add(Me.Panel2c1)
        Me.Panel03.Controls.Add(Me.blij35)
        Me.Panel03.Controls.Add(Me.blij34)
        Me.Panel03.Controls.Add(Me.blij33)
        Me.Panel03.Controls.Add(Me.blij32)
        Me.Panel03.Controls.Add(Me.blij31)
        Me.Panel03.Controls.Add(Me.blij30)
        Me.Panel03.Controls.Add(Me.blij29)
        Me.Panel03.Controls.Add(Me.blij28)
        Me.Panel03.Controls.Add(Me.blij27)
        Me.Panel03.Controls.Add(Me.blij26)
        Me.Panel03.Controls.Add(Me.blij25)
        Me.Panel03.Controls.Add(Me.blij24)
        Me.Panel03.Controls.Add(Me.blij23)
        Me.Panel03.Controls.Add(Me.blij22)
        Me.Panel03.Controls.Add(Me.blij21)
        Me.Panel03.Controls.Add(Me.blij20)
        Me.Panel03.Controls.Add(Me.blij19)
        Me.Panel03.Controls.Add(Me.blij18)
        Me.Panel03.Controls.Add(Me.blij17)
        Me.Panel03.Controls.Add(Me.blij16)
        Me.Panel03.Controls.Add(Me.blij15)
        Me.Panel03.Controls.Add(Me.blij14)
        Me.Panel03.Controls.Add(Me.blij13)
        Me.Panel03.Controls.Add(Me.blij12)
        Me.Panel03.Controls.Add(Me.blij11)
        Me.Panel03.Controls.Add(Me.blij10)
        Me.Panel03.Controls.Add(Me.blij9)
        Me.Panel03.Controls.Add(Me.blij8)
        Me.Panel03.Controls.Add(Me.blij7)
        Me.Panel03.Controls.Add(Me.blij6)
        Me.Panel03.Controls.Add(Me.blij5)
        Me.Panel03.Controls.Add(Me.blij4)
        Me.Panel03.Controls.Add(Me.blij3)
        Me.Panel03.Controls.Add(Me.blij2)
        Me.Panel03.Controls.Add(Me.blij1)
        Me.Panel03.Controls.Add(Me.is1d)
        Me.Panel03.Controls.Add(Me.Panel36)
        Me.Panel03.Controls.Add(Me.Panel35)
        Me.Panel03.Controls.Add(Me.vb7a)
        Me.Panel03.Controls.Add(Me.vb6a)
        Me.Panel03.Controls.Add(Me.vb5a)
        Me.Panel03.Controls.Add(Me.vb4a)
        Me.Panel03.Controls.Add(Me.vb1a)
        Me.Panel03.Controls.Add(Me.vb3a)
        Me.Panel03.Controls.Add(Me.vb2a)
        Me.Panel03.Controls.Add(Me.v7)
        Me.Panel03.Controls.Add(Me.h5)
        Me.Panel03.Controls.Add(Me.h4)
        Me.Panel03.Controls.Add(Me.h3)
        Me.Panel03.Controls.Add(Me.h2)
        Me.Panel03.Controls.Add(Me.v5)
        Me.Panel03.Controls.Add(Me.v6)
        Me.Panel03.Controls.Add(Me.v4)
        Me.Panel03.Controls.Add(Me.v2)
        Me.Panel03.Controls.Add(Me.v3)
        Me.Panel03.Controls.Add(Me.h1)
        Me.Panel03.Controls.Add(Me.v1)
        Me.Panel03.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel03.Location = New System.Drawing.Point(3, 0)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(872, 460)
        Me.Panel03.TabIndex = 4519
        Me.Panel03.Visible = False
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel2b.Controls.Add(Me.is2c)
        Me.Panel2b.Controls.Add(Me.is1c)
        Me.Panel2b.Controls.Add(Me.deeltal0ce)
        Me.Panel2b.Controls.Add(Me.quot0c)
        Me.Panel2b.Controls.Add(Me.deeltal0ct)
        Me.Panel2b.Controls.Add(Me.deler0c)
        Me.Panel2b.Controls.Add(Me.stap3)
        Me.Panel2b.Controls.Add(Me.stap2)
        Me.Panel2b.Controls.Add(Me.stap1)
        Me.Panel2b.Controls.Add(Me.Panel39)
        Me.Panel2b.Controls.Add(Me.Panel38)
        Me.Panel2b.Controls.Add(Me.Panel37)
        Me.Panel2b.Controls.Add(Me.Panel2b1)
        Me.Panel2b.Location = New System.Drawing.Point(3, 295)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(871, 166)
        Me.Panel2b.TabIndex = 4576
        '
        'is2c
        '
        Me.is2c.BackColor = System.Drawing.Color.LavenderBlush
        Me.is2c.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2c.ForeColor = System.Drawing.Color.Black
        Me.is2c.Location = New System.Drawing.Point(614, 109)
        Me.is2c.Name = "is2c"
        Me.is2c.Size = New System.Drawing.Size(50, 36)
        Me.is2c.TabIndex = 4233
        Me.is2c.Text = "="
        Me.is2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1c
        '
        Me.is1c.BackColor = System.Drawing.Color.LavenderBlush
        Me.is1c.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1c.ForeColor = System.Drawing.Color.Black
        Me.is1c.Location = New System.Drawing.Point(604, 60)
        Me.is1c.Name = "is1c"
        Me.is1c.Size = New System.Drawing.Size(66, 36)
        Me.is1c.TabIndex = 4232
        Me.is1c.Text = "="
        Me.is1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal0ce
        '
        Me.deeltal0ce.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal0ce.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.deeltal0ce.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal0ce.ForeColor = System.Drawing.Color.Red
        Me.deeltal0ce.Location = New System.Drawing.Point(440, 10)
        Me.deeltal0ce.Name = "deeltal0ce"
        Me.deeltal0ce.Size = New System.Drawing.Size(20, 42)
        Me.deeltal0ce.TabIndex = 4202
        Me.deeltal0ce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot0c
        '
        Me.quot0c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot0c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.quot0c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot0c.ForeColor = System.Drawing.Color.Magenta
        Me.quot0c.Location = New System.Drawing.Point(420, 109)
        Me.quot0c.Name = "quot0c"
        Me.quot0c.Size = New System.Drawing.Size(20, 42)
        Me.quot0c.TabIndex = 4201
        Me.quot0c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal0ct
        '
        Me.deeltal0ct.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal0ct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.deeltal0ct.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal0ct.ForeColor = System.Drawing.Color.Red
        Me.deeltal0ct.Location = New System.Drawing.Point(420, 10)
        Me.deeltal0ct.Name = "deeltal0ct"
        Me.deeltal0ct.Size = New System.Drawing.Size(20, 42)
        Me.deeltal0ct.TabIndex = 4200
        Me.deeltal0ct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler0c
        '
        Me.deler0c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler0c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.deler0c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler0c.ForeColor = System.Drawing.Color.Blue
        Me.deler0c.Location = New System.Drawing.Point(420, 60)
        Me.deler0c.Name = "deler0c"
        Me.deler0c.Size = New System.Drawing.Size(20, 42)
        Me.deler0c.TabIndex = 4199
        Me.deler0c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap3
        '
        Me.stap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap3.ForeColor = System.Drawing.Color.Blue
        Me.stap3.Location = New System.Drawing.Point(20, 108)
        Me.stap3.Name = "stap3"
        Me.stap3.Size = New System.Drawing.Size(400, 42)
        Me.stap3.TabIndex = 4198
        Me.stap3.Text = "Hoeveel gezichtjes  in elke groep ?"
        Me.stap3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stap2
        '
        Me.stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(20, 59)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(400, 42)
        Me.stap2.TabIndex = 4197
        Me.stap2.Text = "In hoeveel groepjes verdeeld  ?"
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stap1
        '
        Me.stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(20, 10)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(400, 42)
        Me.stap1.TabIndex = 4196
        Me.stap1.Text = "Hoeveel gezichtjes zie je ?"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Black
        Me.Panel39.Controls.Add(Me.keer1c)
        Me.Panel39.Controls.Add(Me.quot2c)
        Me.Panel39.Location = New System.Drawing.Point(688, 108)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(168, 40)
        Me.Panel39.TabIndex = 6
        '
        'keer1c
        '
        Me.keer1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.keer1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer1c.ForeColor = System.Drawing.Color.Blue
        Me.keer1c.Location = New System.Drawing.Point(22, 2)
        Me.keer1c.Name = "keer1c"
        Me.keer1c.Size = New System.Drawing.Size(144, 36)
        Me.keer1c.TabIndex = 4260
        Me.keer1c.Text = " keer"
        Me.keer1c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'quot2c
        '
        Me.quot2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot2c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2c.ForeColor = System.Drawing.Color.Blue
        Me.quot2c.Location = New System.Drawing.Point(2, 2)
        Me.quot2c.Name = "quot2c"
        Me.quot2c.Size = New System.Drawing.Size(20, 36)
        Me.quot2c.TabIndex = 4259
        Me.quot2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Black
        Me.Panel38.Controls.Add(Me.deeltal2ce)
        Me.Panel38.Controls.Add(Me.deeltal2ct)
        Me.Panel38.Controls.Add(Me.deel2c)
        Me.Panel38.Controls.Add(Me.deler2c)
        Me.Panel38.Location = New System.Drawing.Point(479, 108)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(97, 40)
        Me.Panel38.TabIndex = 5
        '
        'deeltal2ce
        '
        Me.deeltal2ce.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2ce.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2ce.ForeColor = System.Drawing.Color.Red
        Me.deeltal2ce.Location = New System.Drawing.Point(75, 2)
        Me.deeltal2ce.Name = "deeltal2ce"
        Me.deeltal2ce.Size = New System.Drawing.Size(20, 36)
        Me.deeltal2ce.TabIndex = 4234
        Me.deeltal2ce.Text = "8"
        Me.deeltal2ce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal2ct
        '
        Me.deeltal2ct.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2ct.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2ct.ForeColor = System.Drawing.Color.Red
        Me.deeltal2ct.Location = New System.Drawing.Point(61, 2)
        Me.deeltal2ct.Name = "deeltal2ct"
        Me.deeltal2ct.Size = New System.Drawing.Size(16, 36)
        Me.deeltal2ct.TabIndex = 4233
        Me.deeltal2ct.Text = "8"
        Me.deeltal2ct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel2c
        '
        Me.deel2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel2c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel2c.ForeColor = System.Drawing.Color.Black
        Me.deel2c.Location = New System.Drawing.Point(22, 2)
        Me.deel2c.Name = "deel2c"
        Me.deel2c.Size = New System.Drawing.Size(39, 36)
        Me.deel2c.TabIndex = 4232
        Me.deel2c.Text = "in"
        Me.deel2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler2c
        '
        Me.deler2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler2c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2c.ForeColor = System.Drawing.Color.Magenta
        Me.deler2c.Location = New System.Drawing.Point(2, 2)
        Me.deler2c.Name = "deler2c"
        Me.deler2c.Size = New System.Drawing.Size(20, 36)
        Me.deler2c.TabIndex = 4231
        Me.deler2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Black
        Me.Panel37.Controls.Add(Me.ieder1c)
        Me.Panel37.Controls.Add(Me.quot1c)
        Me.Panel37.Location = New System.Drawing.Point(688, 59)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(168, 40)
        Me.Panel37.TabIndex = 4
        '
        'ieder1c
        '
        Me.ieder1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ieder1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ieder1c.ForeColor = System.Drawing.Color.Magenta
        Me.ieder1c.Location = New System.Drawing.Point(22, 2)
        Me.ieder1c.Name = "ieder1c"
        Me.ieder1c.Size = New System.Drawing.Size(144, 36)
        Me.ieder1c.TabIndex = 4259
        Me.ieder1c.Text = " voor ieder"
        Me.ieder1c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'quot1c
        '
        Me.quot1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1c.ForeColor = System.Drawing.Color.Magenta
        Me.quot1c.Location = New System.Drawing.Point(2, 2)
        Me.quot1c.Name = "quot1c"
        Me.quot1c.Size = New System.Drawing.Size(20, 36)
        Me.quot1c.TabIndex = 4258
        Me.quot1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2b1
        '
        Me.Panel2b1.BackColor = System.Drawing.Color.Black
        Me.Panel2b1.Controls.Add(Me.deler1c)
        Me.Panel2b1.Controls.Add(Me.deel1c)
        Me.Panel2b1.Controls.Add(Me.deeltal1ce)
        Me.Panel2b1.Controls.Add(Me.deeltal1ct)
        Me.Panel2b1.Location = New System.Drawing.Point(479, 59)
        Me.Panel2b1.Name = "Panel2b1"
        Me.Panel2b1.Size = New System.Drawing.Size(97, 40)
        Me.Panel2b1.TabIndex = 3
        '
        'deler1c
        '
        Me.deler1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1c.ForeColor = System.Drawing.Color.Blue
        Me.deler1c.Location = New System.Drawing.Point(71, 2)
        Me.deler1c.Name = "deler1c"
        Me.deler1c.Size = New System.Drawing.Size(24, 36)
        Me.deler1c.TabIndex = 4203
        Me.deler1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel1c
        '
        Me.deel1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel1c.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel1c.ForeColor = System.Drawing.Color.Black
        Me.deel1c.Location = New System.Drawing.Point(45, 2)
        Me.deel1c.Name = "deel1c"
        Me.deel1c.Size = New System.Drawing.Size(26, 36)
        Me.deel1c.TabIndex = 4202
        Me.deel1c.Text = ":"
        Me.deel1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1ce
        '
        Me.deeltal1ce.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1ce.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1ce.ForeColor = System.Drawing.Color.Red
        Me.deeltal1ce.Location = New System.Drawing.Point(21, 2)
        Me.deeltal1ce.Name = "deeltal1ce"
        Me.deeltal1ce.Size = New System.Drawing.Size(24, 36)
        Me.deeltal1ce.TabIndex = 4201
        Me.deeltal1ce.Text = "8"
        Me.deeltal1ce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1ct
        '
        Me.deeltal1ct.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1ct.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1ct.ForeColor = System.Drawing.Color.Red
        Me.deeltal1ct.Location = New System.Drawing.Point(2, 2)
        Me.deeltal1ct.Name = "deeltal1ct"
        Me.deeltal1ct.Size = New System.Drawing.Size(24, 36)
        Me.deeltal1ct.TabIndex = 4200
        Me.deeltal1ct.Text = "8"
        Me.deeltal1ct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(691, 416)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 36)
        Me.Label4.TabIndex = 4575
        Me.Label4.Text = "="
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Purple
        Me.Label5.Location = New System.Drawing.Point(426, 416)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 36)
        Me.Label5.TabIndex = 4574
        Me.Label5.Text = "want"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(208, 416)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 36)
        Me.Label6.TabIndex = 4573
        Me.Label6.Text = "="
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is3d
        '
        Me.is3d.BackColor = System.Drawing.Color.LavenderBlush
        Me.is3d.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3d.ForeColor = System.Drawing.Color.Black
        Me.is3d.Location = New System.Drawing.Point(691, 374)
        Me.is3d.Name = "is3d"
        Me.is3d.Size = New System.Drawing.Size(34, 36)
        Me.is3d.TabIndex = 4572
        Me.is3d.Text = "="
        Me.is3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'want1d
        '
        Me.want1d.BackColor = System.Drawing.Color.LavenderBlush
        Me.want1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.want1d.ForeColor = System.Drawing.Color.Purple
        Me.want1d.Location = New System.Drawing.Point(426, 374)
        Me.want1d.Name = "want1d"
        Me.want1d.Size = New System.Drawing.Size(75, 36)
        Me.want1d.TabIndex = 4571
        Me.want1d.Text = "want"
        Me.want1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2d
        '
        Me.is2d.BackColor = System.Drawing.Color.LavenderBlush
        Me.is2d.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2d.ForeColor = System.Drawing.Color.Black
        Me.is2d.Location = New System.Drawing.Point(147, 374)
        Me.is2d.Name = "is2d"
        Me.is2d.Size = New System.Drawing.Size(36, 36)
        Me.is2d.TabIndex = 4570
        Me.is2d.Text = "="
        Me.is2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Black
        Me.Panel34.Controls.Add(Me.blij10d)
        Me.Panel34.Controls.Add(Me.prod2d1)
        Me.Panel34.Controls.Add(Me.prod2de)
        Me.Panel34.Controls.Add(Me.prod2dt)
        Me.Panel34.Location = New System.Drawing.Point(778, 414)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(72, 40)
        Me.Panel34.TabIndex = 4569
        '
        'blij10d
        '
        Me.blij10d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij10d.Image = CType(resources.GetObject("blij10d.Image"), System.Drawing.Image)
        Me.blij10d.Location = New System.Drawing.Point(44, 10)
        Me.blij10d.Name = "blij10d"
        Me.blij10d.Size = New System.Drawing.Size(22, 22)
        Me.blij10d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij10d.TabIndex = 4342
        Me.blij10d.TabStop = False
        '
        'prod2d1
        '
        Me.prod2d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod2d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod2d1.ForeColor = System.Drawing.Color.Magenta
        Me.prod2d1.Location = New System.Drawing.Point(40, 2)
        Me.prod2d1.Name = "prod2d1"
        Me.prod2d1.Size = New System.Drawing.Size(30, 36)
        Me.prod2d1.TabIndex = 4341
        Me.prod2d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod2de
        '
        Me.prod2de.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod2de.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod2de.ForeColor = System.Drawing.Color.Red
        Me.prod2de.Location = New System.Drawing.Point(23, 2)
        Me.prod2de.Name = "prod2de"
        Me.prod2de.Size = New System.Drawing.Size(18, 36)
        Me.prod2de.TabIndex = 4340
        Me.prod2de.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod2dt
        '
        Me.prod2dt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod2dt.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod2dt.ForeColor = System.Drawing.Color.Red
        Me.prod2dt.Location = New System.Drawing.Point(2, 2)
        Me.prod2dt.Name = "prod2dt"
        Me.prod2dt.Size = New System.Drawing.Size(26, 36)
        Me.prod2dt.TabIndex = 4339
        Me.prod2dt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Black
        Me.Panel33.Controls.Add(Me.blij6d)
        Me.Panel33.Controls.Add(Me.prod1d1)
        Me.Panel33.Controls.Add(Me.prod1de)
        Me.Panel33.Controls.Add(Me.prod1dt)
        Me.Panel33.Location = New System.Drawing.Point(778, 372)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(72, 40)
        Me.Panel33.TabIndex = 4568
        '
        'blij6d
        '
        Me.blij6d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij6d.Image = CType(resources.GetObject("blij6d.Image"), System.Drawing.Image)
        Me.blij6d.Location = New System.Drawing.Point(44, 10)
        Me.blij6d.Name = "blij6d"
        Me.blij6d.Size = New System.Drawing.Size(22, 22)
        Me.blij6d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij6d.TabIndex = 4331
        Me.blij6d.TabStop = False
        '
        'prod1d1
        '
        Me.prod1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1d1.ForeColor = System.Drawing.Color.Magenta
        Me.prod1d1.Location = New System.Drawing.Point(40, 2)
        Me.prod1d1.Name = "prod1d1"
        Me.prod1d1.Size = New System.Drawing.Size(30, 36)
        Me.prod1d1.TabIndex = 4330
        Me.prod1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod1de
        '
        Me.prod1de.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1de.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1de.ForeColor = System.Drawing.Color.Red
        Me.prod1de.Location = New System.Drawing.Point(23, 2)
        Me.prod1de.Name = "prod1de"
        Me.prod1de.Size = New System.Drawing.Size(18, 36)
        Me.prod1de.TabIndex = 4329
        Me.prod1de.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod1dt
        '
        Me.prod1dt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1dt.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1dt.ForeColor = System.Drawing.Color.Red
        Me.prod1dt.Location = New System.Drawing.Point(2, 2)
        Me.prod1dt.Name = "prod1dt"
        Me.prod1dt.Size = New System.Drawing.Size(26, 36)
        Me.prod1dt.TabIndex = 4328
        Me.prod1dt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Black
        Me.Panel32.Controls.Add(Me.blij9d)
        Me.Panel32.Controls.Add(Me.fac4d1)
        Me.Panel32.Controls.Add(Me.fac4d)
        Me.Panel32.Controls.Add(Me.maal2d)
        Me.Panel32.Controls.Add(Me.fac3d)
        Me.Panel32.Location = New System.Drawing.Point(535, 414)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(100, 40)
        Me.Panel32.TabIndex = 4567
        '
        'blij9d
        '
        Me.blij9d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij9d.Image = CType(resources.GetObject("blij9d.Image"), System.Drawing.Image)
        Me.blij9d.Location = New System.Drawing.Point(73, 10)
        Me.blij9d.Name = "blij9d"
        Me.blij9d.Size = New System.Drawing.Size(22, 22)
        Me.blij9d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij9d.TabIndex = 4341
        Me.blij9d.TabStop = False
        '
        'fac4d1
        '
        Me.fac4d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac4d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4d1.ForeColor = System.Drawing.Color.Magenta
        Me.fac4d1.Location = New System.Drawing.Point(68, 2)
        Me.fac4d1.Name = "fac4d1"
        Me.fac4d1.Size = New System.Drawing.Size(30, 36)
        Me.fac4d1.TabIndex = 4340
        Me.fac4d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac4d
        '
        Me.fac4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac4d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4d.ForeColor = System.Drawing.Color.Magenta
        Me.fac4d.Location = New System.Drawing.Point(48, 2)
        Me.fac4d.Name = "fac4d"
        Me.fac4d.Size = New System.Drawing.Size(20, 36)
        Me.fac4d.TabIndex = 4339
        Me.fac4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal2d
        '
        Me.maal2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal2d.ForeColor = System.Drawing.Color.Black
        Me.maal2d.Location = New System.Drawing.Point(22, 2)
        Me.maal2d.Name = "maal2d"
        Me.maal2d.Size = New System.Drawing.Size(26, 36)
        Me.maal2d.TabIndex = 4338
        Me.maal2d.Text = "x"
        Me.maal2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac3d
        '
        Me.fac3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3d.ForeColor = System.Drawing.Color.Blue
        Me.fac3d.Location = New System.Drawing.Point(2, 2)
        Me.fac3d.Name = "fac3d"
        Me.fac3d.Size = New System.Drawing.Size(20, 36)
        Me.fac3d.TabIndex = 4337
        Me.fac3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Black
        Me.Panel31.Controls.Add(Me.blij5d)
        Me.Panel31.Controls.Add(Me.fac2d1)
        Me.Panel31.Controls.Add(Me.fac2d)
        Me.Panel31.Controls.Add(Me.maal1d)
        Me.Panel31.Controls.Add(Me.fac1d)
        Me.Panel31.Location = New System.Drawing.Point(535, 372)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(100, 40)
        Me.Panel31.TabIndex = 4566
        '
        'blij5d
        '
        Me.blij5d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij5d.Image = CType(resources.GetObject("blij5d.Image"), System.Drawing.Image)
        Me.blij5d.Location = New System.Drawing.Point(73, 10)
        Me.blij5d.Name = "blij5d"
        Me.blij5d.Size = New System.Drawing.Size(22, 22)
        Me.blij5d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij5d.TabIndex = 4330
        Me.blij5d.TabStop = False
        '
        'fac2d1
        '
        Me.fac2d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2d1.ForeColor = System.Drawing.Color.Magenta
        Me.fac2d1.Location = New System.Drawing.Point(68, 2)
        Me.fac2d1.Name = "fac2d1"
        Me.fac2d1.Size = New System.Drawing.Size(30, 36)
        Me.fac2d1.TabIndex = 4329
        Me.fac2d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac2d
        '
        Me.fac2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2d.ForeColor = System.Drawing.Color.Magenta
        Me.fac2d.Location = New System.Drawing.Point(48, 2)
        Me.fac2d.Name = "fac2d"
        Me.fac2d.Size = New System.Drawing.Size(20, 36)
        Me.fac2d.TabIndex = 4328
        Me.fac2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal1d
        '
        Me.maal1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal1d.ForeColor = System.Drawing.Color.Black
        Me.maal1d.Location = New System.Drawing.Point(22, 2)
        Me.maal1d.Name = "maal1d"
        Me.maal1d.Size = New System.Drawing.Size(26, 36)
        Me.maal1d.TabIndex = 4327
        Me.maal1d.Text = "x"
        Me.maal1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1d
        '
        Me.fac1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1d.ForeColor = System.Drawing.Color.Blue
        Me.fac1d.Location = New System.Drawing.Point(2, 2)
        Me.fac1d.Name = "fac1d"
        Me.fac1d.Size = New System.Drawing.Size(20, 36)
        Me.fac1d.TabIndex = 4326
        Me.fac1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2c2
        '
        Me.Panel2c2.BackColor = System.Drawing.Color.Black
        Me.Panel2c2.Controls.Add(Me.blij4d)
        Me.Panel2c2.Controls.Add(Me.quot2d1)
        Me.Panel2c2.Controls.Add(Me.ieder1d)
        Me.Panel2c2.Controls.Add(Me.quot2d)
        Me.Panel2c2.Location = New System.Drawing.Point(191, 372)
        Me.Panel2c2.Name = "Panel2c2"
        Me.Panel2c2.Size = New System.Drawing.Size(197, 40)
        Me.Panel2c2.TabIndex = 4565
        '
        'blij4d
        '
        Me.blij4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij4d.Image = CType(resources.GetObject("blij4d.Image"), System.Drawing.Image)
        Me.blij4d.Location = New System.Drawing.Point(25, 10)
        Me.blij4d.Name = "blij4d"
        Me.blij4d.Size = New System.Drawing.Size(22, 22)
        Me.blij4d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij4d.TabIndex = 4315
        Me.blij4d.TabStop = False
        '
        'quot2d1
        '
        Me.quot2d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot2d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2d1.ForeColor = System.Drawing.Color.Magenta
        Me.quot2d1.Location = New System.Drawing.Point(21, 2)
        Me.quot2d1.Name = "quot2d1"
        Me.quot2d1.Size = New System.Drawing.Size(30, 36)
        Me.quot2d1.TabIndex = 4314
        Me.quot2d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ieder1d
        '
        Me.ieder1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ieder1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ieder1d.ForeColor = System.Drawing.Color.Magenta
        Me.ieder1d.Location = New System.Drawing.Point(51, 2)
        Me.ieder1d.Name = "ieder1d"
        Me.ieder1d.Size = New System.Drawing.Size(144, 36)
        Me.ieder1d.TabIndex = 4313
        Me.ieder1d.Text = " voor ieder"
        Me.ieder1d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'quot2d
        '
        Me.quot2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2d.ForeColor = System.Drawing.Color.Magenta
        Me.quot2d.Location = New System.Drawing.Point(2, 2)
        Me.quot2d.Name = "quot2d"
        Me.quot2d.Size = New System.Drawing.Size(20, 36)
        Me.quot2d.TabIndex = 4312
        Me.quot2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Controls.Add(Me.keer2d)
        Me.Panel20.Controls.Add(Me.quot3d)
        Me.Panel20.Location = New System.Drawing.Point(288, 414)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(100, 40)
        Me.Panel20.TabIndex = 4564
        '
        'keer2d
        '
        Me.keer2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.keer2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer2d.ForeColor = System.Drawing.Color.Blue
        Me.keer2d.Location = New System.Drawing.Point(22, 2)
        Me.keer2d.Name = "keer2d"
        Me.keer2d.Size = New System.Drawing.Size(76, 36)
        Me.keer2d.TabIndex = 4320
        Me.keer2d.Text = "keer"
        Me.keer2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot3d
        '
        Me.quot3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot3d.ForeColor = System.Drawing.Color.Blue
        Me.quot3d.Location = New System.Drawing.Point(2, 2)
        Me.quot3d.Name = "quot3d"
        Me.quot3d.Size = New System.Drawing.Size(20, 36)
        Me.quot3d.TabIndex = 4319
        Me.quot3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Black
        Me.Panel30.Controls.Add(Me.blij3d)
        Me.Panel30.Controls.Add(Me.deeltal2d1)
        Me.Panel30.Controls.Add(Me.deler2d)
        Me.Panel30.Controls.Add(Me.deel2d)
        Me.Panel30.Controls.Add(Me.deeltal2de)
        Me.Panel30.Controls.Add(Me.deeltal2dt)
        Me.Panel30.Location = New System.Drawing.Point(20, 372)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(112, 40)
        Me.Panel30.TabIndex = 4563
        '
        'blij3d
        '
        Me.blij3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij3d.Image = CType(resources.GetObject("blij3d.Image"), System.Drawing.Image)
        Me.blij3d.Location = New System.Drawing.Point(39, 10)
        Me.blij3d.Name = "blij3d"
        Me.blij3d.Size = New System.Drawing.Size(22, 22)
        Me.blij3d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij3d.TabIndex = 4315
        Me.blij3d.TabStop = False
        '
        'deeltal2d1
        '
        Me.deeltal2d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2d1.ForeColor = System.Drawing.Color.Magenta
        Me.deeltal2d1.Location = New System.Drawing.Point(34, 2)
        Me.deeltal2d1.Name = "deeltal2d1"
        Me.deeltal2d1.Size = New System.Drawing.Size(30, 36)
        Me.deeltal2d1.TabIndex = 4314
        Me.deeltal2d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler2d
        '
        Me.deler2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2d.ForeColor = System.Drawing.Color.Blue
        Me.deler2d.Location = New System.Drawing.Point(90, 2)
        Me.deler2d.Name = "deler2d"
        Me.deler2d.Size = New System.Drawing.Size(20, 36)
        Me.deler2d.TabIndex = 4313
        Me.deler2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel2d
        '
        Me.deel2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel2d.ForeColor = System.Drawing.Color.Black
        Me.deel2d.Location = New System.Drawing.Point(64, 2)
        Me.deel2d.Name = "deel2d"
        Me.deel2d.Size = New System.Drawing.Size(26, 36)
        Me.deel2d.TabIndex = 4312
        Me.deel2d.Text = ":"
        Me.deel2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal2de
        '
        Me.deeltal2de.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2de.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2de.ForeColor = System.Drawing.Color.Red
        Me.deeltal2de.Location = New System.Drawing.Point(18, 2)
        Me.deeltal2de.Name = "deeltal2de"
        Me.deeltal2de.Size = New System.Drawing.Size(16, 36)
        Me.deeltal2de.TabIndex = 4311
        Me.deeltal2de.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal2dt
        '
        Me.deeltal2dt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2dt.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2dt.ForeColor = System.Drawing.Color.Red
        Me.deeltal2dt.Location = New System.Drawing.Point(2, 2)
        Me.deeltal2dt.Name = "deeltal2dt"
        Me.deeltal2dt.Size = New System.Drawing.Size(20, 36)
        Me.deeltal2dt.TabIndex = 4310
        Me.deeltal2dt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2c1
        '
        Me.Panel2c1.BackColor = System.Drawing.Color.Black
        Me.Panel2c1.Controls.Add(Me.blij8d)
        Me.Panel2c1.Controls.Add(Me.blij7d)
        Me.Panel2c1.Controls.Add(Me.deler3d1)
        Me.Panel2c1.Controls.Add(Me.deeltal3d1)
        Me.Panel2c1.Controls.Add(Me.deler3d)
        Me.Panel2c1.Controls.Add(Me.deel3d)
        Me.Panel2c1.Controls.Add(Me.deeltal3de)
        Me.Panel2c1.Controls.Add(Me.deeltal3dt)
        Me.Panel2c1.Location = New System.Drawing.Point(20, 414)
        Me.Panel2c1.Name = "Panel2c1"
        Me.Panel2c1.Size = New System.Drawing.Size(142, 40)
        Me.Panel2c1.TabIndex = 4562
        '
        'blij8d
        '
        Me.blij8d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij8d.Image = CType(resources.GetObject("blij8d.Image"), System.Drawing.Image)
        Me.blij8d.Location = New System.Drawing.Point(115, 10)
        Me.blij8d.Name = "blij8d"
        Me.blij8d.Size = New System.Drawing.Size(22, 22)
        Me.blij8d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij8d.TabIndex = 4333
        Me.blij8d.TabStop = False
        '
        'blij7d
        '
        Me.blij7d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij7d.Image = CType(resources.GetObject("blij7d.Image"), System.Drawing.Image)
        Me.blij7d.Location = New System.Drawing.Point(39, 10)
        Me.blij7d.Name = "blij7d"
        Me.blij7d.Size = New System.Drawing.Size(22, 22)
        Me.blij7d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij7d.TabIndex = 4332
        Me.blij7d.TabStop = False
        '
        'deler3d1
        '
        Me.deler3d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler3d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler3d1.ForeColor = System.Drawing.Color.Magenta
        Me.deler3d1.Location = New System.Drawing.Point(110, 2)
        Me.deler3d1.Name = "deler3d1"
        Me.deler3d1.Size = New System.Drawing.Size(30, 36)
        Me.deler3d1.TabIndex = 4330
        Me.deler3d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal3d1
        '
        Me.deeltal3d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal3d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3d1.ForeColor = System.Drawing.Color.Magenta
        Me.deeltal3d1.Location = New System.Drawing.Point(34, 2)
        Me.deeltal3d1.Name = "deeltal3d1"
        Me.deeltal3d1.Size = New System.Drawing.Size(30, 36)
        Me.deeltal3d1.TabIndex = 4328
        Me.deeltal3d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler3d
        '
        Me.deler3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler3d.ForeColor = System.Drawing.Color.Magenta
        Me.deler3d.Location = New System.Drawing.Point(90, 2)
        Me.deler3d.Name = "deler3d"
        Me.deler3d.Size = New System.Drawing.Size(20, 36)
        Me.deler3d.TabIndex = 4327
        Me.deler3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel3d
        '
        Me.deel3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel3d.ForeColor = System.Drawing.Color.Black
        Me.deel3d.Location = New System.Drawing.Point(64, 2)
        Me.deel3d.Name = "deel3d"
        Me.deel3d.Size = New System.Drawing.Size(26, 36)
        Me.deel3d.TabIndex = 4326
        Me.deel3d.Text = ":"
        Me.deel3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal3de
        '
        Me.deeltal3de.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal3de.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3de.ForeColor = System.Drawing.Color.Red
        Me.deeltal3de.Location = New System.Drawing.Point(18, 2)
        Me.deeltal3de.Name = "deeltal3de"
        Me.deeltal3de.Size = New System.Drawing.Size(16, 36)
        Me.deeltal3de.TabIndex = 4325
        Me.deeltal3de.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal3dt
        '
        Me.deeltal3dt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal3dt.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3dt.ForeColor = System.Drawing.Color.Red
        Me.deeltal3dt.Location = New System.Drawing.Point(2, 2)
        Me.deeltal3dt.Name = "deeltal3dt"
        Me.deeltal3dt.Size = New System.Drawing.Size(20, 36)
        Me.deeltal3dt.TabIndex = 4324
        Me.deeltal3dt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'blij35
        '
        Me.blij35.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij35.Image = CType(resources.GetObject("blij35.Image"), System.Drawing.Image)
        Me.blij35.Location = New System.Drawing.Point(389, 241)
        Me.blij35.Name = "blij35"
        Me.blij35.Size = New System.Drawing.Size(40, 40)
        Me.blij35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij35.TabIndex = 4561
        Me.blij35.TabStop = False
        Me.blij35.Visible = False
        '
        'blij34
        '
        Me.blij34.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij34.Image = CType(resources.GetObject("blij34.Image"), System.Drawing.Image)
        Me.blij34.Location = New System.Drawing.Point(328, 241)
        Me.blij34.Name = "blij34"
        Me.blij34.Size = New System.Drawing.Size(40, 40)
        Me.blij34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij34.TabIndex = 4560
        Me.blij34.TabStop = False
        Me.blij34.Visible = False
        '
        'blij33
        '
        Me.blij33.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij33.Image = CType(resources.GetObject("blij33.Image"), System.Drawing.Image)
    End Sub
End Class
