Partial Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    'OPMERKING: de volgende procedure is vereist voor de Windows Form-ontwerper
    'Het kan worden gewijzigd met behulp van de Windows Form-ontwerper.  
    'Gebruik niet de code-editor om deze te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Panel3b1.Controls.Add(Me.somE3b1)
        Me.Panel3b1.Controls.Add(Me.somT3b1)
        Me.Panel3b1.Location = New System.Drawing.Point(49, 48)
        Me.Panel3b1.Name = "Panel3b1"
        Me.Panel3b1.Size = New System.Drawing.Size(53, 44)
        Me.Panel3b1.TabIndex = 2140
        Me.Panel3b1.Visible = False
        '
        'somE3b1
        '
        Me.somE3b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somE3b1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE3b1.ForeColor = System.Drawing.Color.Blue
        Me.somE3b1.Location = New System.Drawing.Point(24, 2)
        Me.somE3b1.Name = "somE3b1"
        Me.somE3b1.Size = New System.Drawing.Size(27, 40)
        Me.somE3b1.TabIndex = 2141
        Me.somE3b1.Text = "8"
        Me.somE3b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT3b1
        '
        Me.somT3b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somT3b1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT3b1.ForeColor = System.Drawing.Color.Red
        Me.somT3b1.Location = New System.Drawing.Point(2, 2)
        Me.somT3b1.Name = "somT3b1"
        Me.somT3b1.Size = New System.Drawing.Size(32, 40)
        Me.somT3b1.TabIndex = 2140
        Me.somT3b1.Text = "?"
        Me.somT3b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a1
        '
        Me.Panel3a1.BackColor = System.Drawing.Color.Black
        Me.Panel3a1.Controls.Add(Me.is3a1)
        Me.Panel3a1.Controls.Add(Me.term3a2)
        Me.Panel3a1.Controls.Add(Me.term3a1)
        Me.Panel3a1.Controls.Add(Me.som3a1)
        Me.Panel3a1.Controls.Add(Me.plus3a1)
        Me.Panel3a1.Location = New System.Drawing.Point(0, -1)
        Me.Panel3a1.Name = "Panel3a1"
        Me.Panel3a1.Size = New System.Drawing.Size(147, 45)
        Me.Panel3a1.TabIndex = 2139
        '
        'is3a1
        '
        Me.is3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is3a1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3a1.ForeColor = System.Drawing.Color.Black
        Me.is3a1.Location = New System.Drawing.Point(72, 3)
        Me.is3a1.Name = "is3a1"
        Me.is3a1.Size = New System.Drawing.Size(46, 40)
        Me.is3a1.TabIndex = 2131
        Me.is3a1.Text = "="
        Me.is3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term3a2
        '
        Me.term3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term3a2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term3a2.ForeColor = System.Drawing.Color.Blue
        Me.term3a2.Location = New System.Drawing.Point(48, 3)
        Me.term3a2.Name = "term3a2"
        Me.term3a2.Size = New System.Drawing.Size(24, 40)
        Me.term3a2.TabIndex = 2130
        Me.term3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term3a1
        '
        Me.term3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term3a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term3a1.ForeColor = System.Drawing.Color.Blue
        Me.term3a1.Location = New System.Drawing.Point(2, 3)
        Me.term3a1.Name = "term3a1"
        Me.term3a1.Size = New System.Drawing.Size(26, 40)
        Me.term3a1.TabIndex = 2129
        Me.term3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som3a1
        '
        Me.som3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som3a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som3a1.ForeColor = System.Drawing.Color.Red
        Me.som3a1.Location = New System.Drawing.Point(118, 3)
        Me.som3a1.Name = "som3a1"
        Me.som3a1.Size = New System.Drawing.Size(27, 40)
        Me.som3a1.TabIndex = 2128
        Me.som3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus3a1
        '
        Me.plus3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus3a1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus3a1.ForeColor = System.Drawing.Color.Black
        Me.plus3a1.Location = New System.Drawing.Point(26, 3)
        Me.plus3a1.Name = "plus3a1"
        Me.plus3a1.Size = New System.Drawing.Size(22, 40)
        Me.plus3a1.TabIndex = 2127
        Me.plus3a1.Text = "+"
        Me.plus3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a2
        '
        Me.Panel3a2.BackColor = System.Drawing.Color.Black
        Me.Panel3a2.Controls.Add(Me.termE3a2)
        Me.Panel3a2.Controls.Add(Me.termT3a2)
        Me.Panel3a2.Controls.Add(Me.somT3a1)
        Me.Panel3a2.Controls.Add(Me.somE3a1)
        Me.Panel3a2.Controls.Add(Me.termT3a1)
        Me.Panel3a2.Controls.Add(Me.is3a2)
        Me.Panel3a2.Controls.Add(Me.termE3a1)
        Me.Panel3a2.Controls.Add(Me.plus3a2)
        Me.Panel3a2.Location = New System.Drawing.Point(0, 48)
        Me.Panel3a2.Name = "Panel3a2"
        Me.Panel3a2.Size = New System.Drawing.Size(147, 44)
        Me.Panel3a2.TabIndex = 2136
        '
        'termE3a2
        '
        Me.termE3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termE3a2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termE3a2.ForeColor = System.Drawing.Color.Blue
        Me.termE3a2.Location = New System.Drawing.Point(68, 2)
        Me.termE3a2.Name = "termE3a2"
        Me.termE3a2.Size = New System.Drawing.Size(16, 40)
        Me.termE3a2.TabIndex = 2142
        Me.termE3a2.Text = "6"
        Me.termE3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termT3a2
        '
        Me.termT3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termT3a2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termT3a2.ForeColor = System.Drawing.Color.Red
        Me.termT3a2.Location = New System.Drawing.Point(52, 2)
        Me.termT3a2.Name = "termT3a2"
        Me.termT3a2.Size = New System.Drawing.Size(16, 40)
        Me.termT3a2.TabIndex = 2141
        Me.termT3a2.Text = "1"
        Me.termT3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT3a1
        '
        Me.somT3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somT3a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT3a1.ForeColor = System.Drawing.Color.Red
        Me.somT3a1.Location = New System.Drawing.Point(113, 2)
        Me.somT3a1.Name = "somT3a1"
        Me.somT3a1.Size = New System.Drawing.Size(16, 40)
        Me.somT3a1.TabIndex = 2140
        Me.somT3a1.Text = "1"
        Me.somT3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somE3a1
        '
        Me.somE3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somE3a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE3a1.ForeColor = System.Drawing.Color.Blue
        Me.somE3a1.Location = New System.Drawing.Point(129, 2)
        Me.somE3a1.Name = "somE3a1"
        Me.somE3a1.Size = New System.Drawing.Size(16, 40)
        Me.somE3a1.TabIndex = 2139
        Me.somE3a1.Text = "6"
        Me.somE3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termT3a1
        '
        Me.termT3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termT3a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termT3a1.ForeColor = System.Drawing.Color.Red
        Me.termT3a1.Location = New System.Drawing.Point(2, 2)
        Me.termT3a1.Name = "termT3a1"
        Me.termT3a1.Size = New System.Drawing.Size(16, 40)
        Me.termT3a1.TabIndex = 2138
        Me.termT3a1.Text = "1"
        Me.termT3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is3a2
        '
        Me.is3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is3a2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3a2.ForeColor = System.Drawing.Color.Black
        Me.is3a2.Location = New System.Drawing.Point(83, 2)
        Me.is3a2.Name = "is3a2"
        Me.is3a2.Size = New System.Drawing.Size(30, 40)
        Me.is3a2.TabIndex = 2137
        Me.is3a2.Text = "="
        Me.is3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termE3a1
        '
        Me.termE3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termE3a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termE3a1.ForeColor = System.Drawing.Color.Blue
        Me.termE3a1.Location = New System.Drawing.Point(18, 2)
        Me.termE3a1.Name = "termE3a1"
        Me.termE3a1.Size = New System.Drawing.Size(16, 40)
        Me.termE3a1.TabIndex = 2136
        Me.termE3a1.Text = "6"
        Me.termE3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus3a2
        '
        Me.plus3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus3a2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus3a2.ForeColor = System.Drawing.Color.Black
        Me.plus3a2.Location = New System.Drawing.Point(34, 2)
        Me.plus3a2.Name = "plus3a2"
        Me.plus3a2.Size = New System.Drawing.Size(18, 40)
        Me.plus3a2.TabIndex = 2135
        Me.plus3a2.Text = "+"
        Me.plus3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef3a1
        '
        Me.oef3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef3a1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef3a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef3a1.ForeColor = System.Drawing.Color.Blue
        Me.oef3a1.Location = New System.Drawing.Point(718, 315)
        Me.oef3a1.Name = "oef3a1"
        Me.oef3a1.Size = New System.Drawing.Size(144, 40)
        Me.oef3a1.TabIndex = 2122
        Me.oef3a1.Text = "14 - 2"
        Me.oef3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad4a
        '
        Me.raad4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4a.ForeColor = System.Drawing.Color.Black
        Me.raad4a.Location = New System.Drawing.Point(370, 471)
        Me.raad4a.Name = "raad4a"
        Me.raad4a.Size = New System.Drawing.Size(508, 115)
        Me.raad4a.TabIndex = 2108
        Me.raad4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4a.Visible = False
        '
        'raad3a
        '
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Purple
        Me.raad3a.Location = New System.Drawing.Point(370, 515)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(507, 70)
        Me.raad3a.TabIndex = 2107
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        '
        'raad2a
        '
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.Blue
        Me.raad2a.Location = New System.Drawing.Point(370, 515)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(507, 70)
        Me.raad2a.TabIndex = 2106
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.Visible = False
        '
        'raad1a
        '
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.Red
        Me.raad1a.Location = New System.Drawing.Point(370, 515)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(507, 70)
        Me.raad1a.TabIndex = 2105
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.Visible = False
        '
        'info1
        '
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Red
        Me.info1.Location = New System.Drawing.Point(370, 504)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(506, 80)
        Me.info1.TabIndex = 2104
        Me.info1.Text = "Vul het volgende cijfer in."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info1.Visible = False
        '
        'v40
        '
        Me.v40.BackColor = System.Drawing.Color.LemonChiffon
        Me.v40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v40.ForeColor = System.Drawing.Color.Blue
        Me.v40.Location = New System.Drawing.Point(641, 420)
        Me.v40.Name = "v40"
        Me.v40.Size = New System.Drawing.Size(40, 30)
        Me.v40.TabIndex = 2099
        Me.v40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v39
        '
        Me.v39.BackColor = System.Drawing.Color.LemonChiffon
        Me.v39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v39.ForeColor = System.Drawing.Color.Blue
        Me.v39.Location = New System.Drawing.Point(641, 385)
        Me.v39.Name = "v39"
        Me.v39.Size = New System.Drawing.Size(40, 30)
        Me.v39.TabIndex = 2098
        Me.v39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v38
        '
        Me.v38.BackColor = System.Drawing.Color.LemonChiffon
        Me.v38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v38.ForeColor = System.Drawing.Color.Blue
        Me.v38.Location = New System.Drawing.Point(641, 349)
        Me.v38.Name = "v38"
        Me.v38.Size = New System.Drawing.Size(40, 30)
        Me.v38.TabIndex = 2097
        Me.v38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v37
        '
        Me.v37.BackColor = System.Drawing.Color.LemonChiffon
        Me.v37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v37.ForeColor = System.Drawing.Color.Blue
        Me.v37.Location = New System.Drawing.Point(641, 313)
        Me.v37.Name = "v37"
        Me.v37.Size = New System.Drawing.Size(40, 30)
        Me.v37.TabIndex = 2096
        Me.v37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v36
        '
        Me.v36.BackColor = System.Drawing.Color.LemonChiffon
        Me.v36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v36.ForeColor = System.Drawing.Color.Blue
        Me.v36.Location = New System.Drawing.Point(641, 277)
        Me.v36.Name = "v36"
        Me.v36.Size = New System.Drawing.Size(40, 30)
        Me.v36.TabIndex = 2095
        Me.v36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v35
        '
        Me.v35.BackColor = System.Drawing.Color.LemonChiffon
        Me.v35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v35.ForeColor = System.Drawing.Color.Blue
        Me.v35.Location = New System.Drawing.Point(642, 215)
        Me.v35.Name = "v35"
        Me.v35.Size = New System.Drawing.Size(40, 30)
        Me.v35.TabIndex = 2094
        Me.v35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v34
        '
        Me.v34.BackColor = System.Drawing.Color.LemonChiffon
        Me.v34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v34.ForeColor = System.Drawing.Color.Blue
        Me.v34.Location = New System.Drawing.Point(642, 178)
        Me.v34.Name = "v34"
        Me.v34.Size = New System.Drawing.Size(40, 30)
        Me.v34.TabIndex = 2093
        Me.v34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v33
        '
        Me.v33.BackColor = System.Drawing.Color.LemonChiffon
        Me.v33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v33.ForeColor = System.Drawing.Color.Blue
        Me.v33.Location = New System.Drawing.Point(642, 142)
        Me.v33.Name = "v33"
        Me.v33.Size = New System.Drawing.Size(40, 30)
        Me.v33.TabIndex = 2092
        Me.v33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v32
        '
        Me.v32.BackColor = System.Drawing.Color.LemonChiffon
        Me.v32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v32.ForeColor = System.Drawing.Color.Blue
        Me.v32.Location = New System.Drawing.Point(642, 106)
        Me.v32.Name = "v32"
        Me.v32.Size = New System.Drawing.Size(40, 30)
        Me.v32.TabIndex = 2091
        Me.v32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v31
        '
        Me.v31.BackColor = System.Drawing.Color.LemonChiffon
        Me.v31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v31.ForeColor = System.Drawing.Color.Blue
        Me.v31.Location = New System.Drawing.Point(642, 70)
        Me.v31.Name = "v31"
        Me.v31.Size = New System.Drawing.Size(40, 30)
        Me.v31.TabIndex = 2090
        Me.v31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v30
        '
        Me.v30.BackColor = System.Drawing.Color.LemonChiffon
        Me.v30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v30.ForeColor = System.Drawing.Color.Blue
        Me.v30.Location = New System.Drawing.Point(468, 420)
        Me.v30.Name = "v30"
        Me.v30.Size = New System.Drawing.Size(40, 30)
        Me.v30.TabIndex = 2089
        Me.v30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v29
        '
        Me.v29.BackColor = System.Drawing.Color.LemonChiffon
        Me.v29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v29.ForeColor = System.Drawing.Color.Blue
        Me.v29.Location = New System.Drawing.Point(468, 385)
        Me.v29.Name = "v29"
        Me.v29.Size = New System.Drawing.Size(40, 30)
        Me.v29.TabIndex = 2088
        Me.v29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v28
        '
        Me.v28.BackColor = System.Drawing.Color.LemonChiffon
        Me.v28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v28.ForeColor = System.Drawing.Color.Blue
        Me.v28.Location = New System.Drawing.Point(468, 349)
        Me.v28.Name = "v28"
        Me.v28.Size = New System.Drawing.Size(40, 30)
        Me.v28.TabIndex = 2087
        Me.v28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v27
        '
        Me.v27.BackColor = System.Drawing.Color.LemonChiffon
        Me.v27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v27.ForeColor = System.Drawing.Color.Blue
        Me.v27.Location = New System.Drawing.Point(468, 313)
        Me.v27.Name = "v27"
        Me.v27.Size = New System.Drawing.Size(40, 30)
        Me.v27.TabIndex = 2086
        Me.v27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v26
        '
        Me.v26.BackColor = System.Drawing.Color.LemonChiffon
        Me.v26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v26.ForeColor = System.Drawing.Color.Blue
        Me.v26.Location = New System.Drawing.Point(468, 277)
        Me.v26.Name = "v26"
        Me.v26.Size = New System.Drawing.Size(40, 30)
        Me.v26.TabIndex = 2085
        Me.v26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v25
        '
        Me.v25.BackColor = System.Drawing.Color.LemonChiffon
        Me.v25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v25.ForeColor = System.Drawing.Color.Blue
        Me.v25.Location = New System.Drawing.Point(469, 215)
        Me.v25.Name = "v25"
        Me.v25.Size = New System.Drawing.Size(40, 30)
        Me.v25.TabIndex = 2084
        Me.v25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v24
        '
        Me.v24.BackColor = System.Drawing.Color.LemonChiffon
        Me.v24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v24.ForeColor = System.Drawing.Color.Blue
        Me.v24.Location = New System.Drawing.Point(469, 178)
        Me.v24.Name = "v24"
        Me.v24.Size = New System.Drawing.Size(40, 30)
        Me.v24.TabIndex = 2083
        Me.v24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v23
        '
        Me.v23.BackColor = System.Drawing.Color.LemonChiffon
        Me.v23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v23.ForeColor = System.Drawing.Color.Blue
        Me.v23.Location = New System.Drawing.Point(469, 142)
        Me.v23.Name = "v23"
        Me.v23.Size = New System.Drawing.Size(40, 30)
        Me.v23.TabIndex = 2082
        Me.v23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v22
        '
        Me.v22.BackColor = System.Drawing.Color.LemonChiffon
        Me.v22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v22.ForeColor = System.Drawing.Color.Blue
        Me.v22.Location = New System.Drawing.Point(469, 106)
        Me.v22.Name = "v22"
        Me.v22.Size = New System.Drawing.Size(40, 30)
        Me.v22.TabIndex = 2081
        Me.v22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v21
        '
        Me.v21.BackColor = System.Drawing.Color.LemonChiffon
        Me.v21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v21.ForeColor = System.Drawing.Color.Blue
        Me.v21.Location = New System.Drawing.Point(469, 70)
        Me.v21.Name = "v21"
        Me.v21.Size = New System.Drawing.Size(40, 30)
        Me.v21.TabIndex = 2080
        Me.v21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v20
        '
        Me.v20.BackColor = System.Drawing.Color.LemonChiffon
        Me.v20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v20.ForeColor = System.Drawing.Color.Blue
        Me.v20.Location = New System.Drawing.Point(296, 420)
        Me.v20.Name = "v20"
        Me.v20.Size = New System.Drawing.Size(40, 30)
        Me.v20.TabIndex = 2079
        Me.v20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v19
        '
        Me.v19.BackColor = System.Drawing.Color.LemonChiffon
        Me.v19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v19.ForeColor = System.Drawing.Color.Blue
        Me.v19.Location = New System.Drawing.Point(296, 385)
        Me.v19.Name = "v19"
        Me.v19.Size = New System.Drawing.Size(40, 30)
        Me.v19.TabIndex = 2078
        Me.v19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v18
        '
        Me.v18.BackColor = System.Drawing.Color.LemonChiffon
        Me.v18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v18.ForeColor = System.Drawing.Color.Blue
        Me.v18.Location = New System.Drawing.Point(296, 349)
        Me.v18.Name = "v18"
        Me.v18.Size = New System.Drawing.Size(40, 30)
        Me.v18.TabIndex = 2077
        Me.v18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v17
        '
        Me.v17.BackColor = System.Drawing.Color.LemonChiffon
        Me.v17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v17.ForeColor = System.Drawing.Color.Blue
        Me.v17.Location = New System.Drawing.Point(296, 313)
        Me.v17.Name = "v17"
        Me.v17.Size = New System.Drawing.Size(40, 30)
        Me.v17.TabIndex = 2076
        Me.v17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v16
        '
        Me.v16.BackColor = System.Drawing.Color.LemonChiffon
        Me.v16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v16.ForeColor = System.Drawing.Color.Blue
        Me.v16.Location = New System.Drawing.Point(296, 277)
        Me.v16.Name = "v16"
        Me.v16.Size = New System.Drawing.Size(40, 30)
        Me.v16.TabIndex = 2075
        Me.v16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v15
        '
        Me.v15.BackColor = System.Drawing.Color.LemonChiffon
        Me.v15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v15.ForeColor = System.Drawing.Color.Blue
        Me.v15.Location = New System.Drawing.Point(296, 215)
        Me.v15.Name = "v15"
        Me.v15.Size = New System.Drawing.Size(40, 30)
        Me.v15.TabIndex = 2074
        Me.v15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v14
        '
        Me.v14.BackColor = System.Drawing.Color.LemonChiffon
        Me.v14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v14.ForeColor = System.Drawing.Color.Blue
        Me.v14.Location = New System.Drawing.Point(296, 178)
        Me.v14.Name = "v14"
        Me.v14.Size = New System.Drawing.Size(40, 30)
        Me.v14.TabIndex = 2073
        Me.v14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v13
        '
        Me.v13.BackColor = System.Drawing.Color.LemonChiffon
        Me.v13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v13.ForeColor = System.Drawing.Color.Blue
        Me.v13.Location = New System.Drawing.Point(296, 142)
        Me.v13.Name = "v13"
        Me.v13.Size = New System.Drawing.Size(40, 30)
        Me.v13.TabIndex = 2072
        Me.v13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v12
        '
        Me.v12.BackColor = System.Drawing.Color.LemonChiffon
        Me.v12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v12.ForeColor = System.Drawing.Color.Blue
        Me.v12.Location = New System.Drawing.Point(296, 106)
        Me.v12.Name = "v12"
        Me.v12.Size = New System.Drawing.Size(40, 30)
        Me.v12.TabIndex = 2071
        Me.v12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v11
        '
        Me.v11.BackColor = System.Drawing.Color.LemonChiffon
        Me.v11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v11.ForeColor = System.Drawing.Color.Blue
        Me.v11.Location = New System.Drawing.Point(296, 70)
        Me.v11.Name = "v11"
        Me.v11.Size = New System.Drawing.Size(40, 30)
        Me.v11.TabIndex = 2070
        Me.v11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v10
        '
        Me.v10.BackColor = System.Drawing.Color.LemonChiffon
        Me.v10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v10.ForeColor = System.Drawing.Color.Blue
        Me.v10.Location = New System.Drawing.Point(123, 420)
        Me.v10.Name = "v10"
        Me.v10.Size = New System.Drawing.Size(40, 30)
        Me.v10.TabIndex = 2069
        Me.v10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v9
        '
        Me.v9.BackColor = System.Drawing.Color.LemonChiffon
        Me.v9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v9.ForeColor = System.Drawing.Color.Blue
        Me.v9.Location = New System.Drawing.Point(123, 385)
        Me.v9.Name = "v9"
        Me.v9.Size = New System.Drawing.Size(40, 30)
        Me.v9.TabIndex = 2068
        Me.v9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v8
        '
        Me.v8.BackColor = System.Drawing.Color.LemonChiffon
        Me.v8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v8.ForeColor = System.Drawing.Color.Blue
        Me.v8.Location = New System.Drawing.Point(123, 349)
        Me.v8.Name = "v8"
        Me.v8.Size = New System.Drawing.Size(40, 30)
        Me.v8.TabIndex = 2067
        Me.v8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v7
        '
        Me.v7.BackColor = System.Drawing.Color.LemonChiffon
        Me.v7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v7.ForeColor = System.Drawing.Color.Blue
        Me.v7.Location = New System.Drawing.Point(123, 313)
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(40, 30)
        Me.v7.TabIndex = 2066
        Me.v7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v6
        '
        Me.v6.BackColor = System.Drawing.Color.LemonChiffon
        Me.v6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v6.ForeColor = System.Drawing.Color.Blue
        Me.v6.Location = New System.Drawing.Point(123, 277)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(40, 30)
        Me.v6.TabIndex = 2065
        Me.v6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v5
        '
        Me.v5.BackColor = System.Drawing.Color.LemonChiffon
        Me.v5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v5.ForeColor = System.Drawing.Color.Blue
        Me.v5.Location = New System.Drawing.Point(123, 215)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(40, 30)
        Me.v5.TabIndex = 2064
        Me.v5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v4
        '
        Me.v4.BackColor = System.Drawing.Color.LemonChiffon
        Me.v4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4.ForeColor = System.Drawing.Color.Blue
        Me.v4.Location = New System.Drawing.Point(123, 178)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(40, 30)
        Me.v4.TabIndex = 2063
        Me.v4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v3
        '
        Me.v3.BackColor = System.Drawing.Color.LemonChiffon
        Me.v3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3.ForeColor = System.Drawing.Color.Blue
        Me.v3.Location = New System.Drawing.Point(123, 142)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(40, 30)
        Me.v3.TabIndex = 2062
        Me.v3.Text = "2"
        Me.v3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v2
        '
        Me.v2.BackColor = System.Drawing.Color.LemonChiffon
        Me.v2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2.ForeColor = System.Drawing.Color.Blue
        Me.v2.Location = New System.Drawing.Point(123, 106)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(40, 30)
        Me.v2.TabIndex = 2061
        Me.v2.Text = "12"
        Me.v2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v1
        '
        Me.v1.BackColor = System.Drawing.Color.LemonChiffon
        Me.v1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1.ForeColor = System.Drawing.Color.Blue
        Me.v1.Location = New System.Drawing.Point(123, 70)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(40, 30)
        Me.v1.TabIndex = 2060
        Me.v1.Text = "17"
        Me.v1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'oef40
        '
        Me.oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef40.ForeColor = System.Drawing.Color.Black
        Me.oef40.Location = New System.Drawing.Point(522, 420)
        Me.oef40.Name = "oef40"
        Me.oef40.Size = New System.Drawing.Size(120, 30)
        Me.oef40.TabIndex = 2059
        Me.oef40.Text = "12 +   4  ="
        Me.oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef39
        '
        Me.oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef39.ForeColor = System.Drawing.Color.Black
        Me.oef39.Location = New System.Drawing.Point(522, 385)
        Me.oef39.Name = "oef39"
        Me.oef39.Size = New System.Drawing.Size(120, 30)
        Me.oef39.TabIndex = 2058
        Me.oef39.Text = "  7 + 12  ="
        Me.oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef38
        '
        Me.oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef38.ForeColor = System.Drawing.Color.Black
        Me.oef38.Location = New System.Drawing.Point(522, 349)
        Me.oef38.Name = "oef38"
        Me.oef38.Size = New System.Drawing.Size(120, 30)
        Me.oef38.TabIndex = 2057
        Me.oef38.Text = "  3 + 15  ="
        Me.oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef37
        '
        Me.oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef37.ForeColor = System.Drawing.Color.Black
        Me.oef37.Location = New System.Drawing.Point(522, 313)
        Me.oef37.Name = "oef37"
        Me.oef37.Size = New System.Drawing.Size(120, 30)
        Me.oef37.TabIndex = 2056
        Me.oef37.Text = "13 +   5  ="
        Me.oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef36
        '
        Me.oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef36.ForeColor = System.Drawing.Color.Black
        Me.oef36.Location = New System.Drawing.Point(522, 277)
        Me.oef36.Name = "oef36"
        Me.oef36.Size = New System.Drawing.Size(120, 30)
        Me.oef36.TabIndex = 2055
        Me.oef36.Text = "18 +   1  ="
        Me.oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef35
        '
        Me.oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef35.ForeColor = System.Drawing.Color.Black
        Me.oef35.Location = New System.Drawing.Point(522, 215)
        Me.oef35.Name = "oef35"
        Me.oef35.Size = New System.Drawing.Size(120, 30)
        Me.oef35.TabIndex = 2054
        Me.oef35.Text = "  2 + 13  ="
        Me.oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef34
        '
        Me.oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef34.ForeColor = System.Drawing.Color.Black
        Me.oef34.Location = New System.Drawing.Point(522, 178)
        Me.oef34.Name = "oef34"
        Me.oef34.Size = New System.Drawing.Size(120, 30)
        Me.oef34.TabIndex = 2053
        Me.oef34.Text = "16 +   3  ="
        Me.oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef33
        '
        Me.oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef33.ForeColor = System.Drawing.Color.Black
        Me.oef33.Location = New System.Drawing.Point(522, 142)
        Me.oef33.Name = "oef33"
        Me.oef33.Size = New System.Drawing.Size(120, 30)
        Me.oef33.TabIndex = 2052
        Me.oef33.Text = "13 +   2  ="
        Me.oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef32
        '
        Me.oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef32.ForeColor = System.Drawing.Color.Black
        Me.oef32.Location = New System.Drawing.Point(522, 106)
        Me.oef32.Name = "oef32"
        Me.oef32.Size = New System.Drawing.Size(120, 30)
        Me.oef32.TabIndex = 2051
        Me.oef32.Text = "12 +   7  ="
        Me.oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef31
        '
        Me.oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef31.ForeColor = System.Drawing.Color.Black
        Me.oef31.Location = New System.Drawing.Point(522, 70)
        Me.oef31.Name = "oef31"
        Me.oef31.Size = New System.Drawing.Size(120, 30)
        Me.oef31.TabIndex = 2050
        Me.oef31.Text = "  4 + 12  ="
        Me.oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef30
        '
        Me.oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef30.ForeColor = System.Drawing.Color.Black
        Me.oef30.Location = New System.Drawing.Point(349, 420)
        Me.oef30.Name = "oef30"
        Me.oef30.Size = New System.Drawing.Size(120, 30)
        Me.oef30.TabIndex = 2049
        Me.oef30.Text = "  8 + 11  ="
        Me.oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef29
        '
        Me.oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef29.ForeColor = System.Drawing.Color.Black
        Me.oef29.Location = New System.Drawing.Point(349, 385)
        Me.oef29.Name = "oef29"
        Me.oef29.Size = New System.Drawing.Size(120, 30)
        Me.oef29.TabIndex = 2048
        Me.oef29.Text = "  2 + 15  ="
        Me.oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef28
        '
        Me.oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef28.ForeColor = System.Drawing.Color.Black
        Me.oef28.Location = New System.Drawing.Point(349, 349)
        Me.oef28.Name = "oef28"
        Me.oef28.Size = New System.Drawing.Size(120, 30)
        Me.oef28.TabIndex = 2047
        Me.oef28.Text = "15 +   3  ="
        Me.oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef27
        '
        Me.oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef27.ForeColor = System.Drawing.Color.Black
        Me.oef27.Location = New System.Drawing.Point(349, 313)
        Me.oef27.Name = "oef27"
        Me.oef27.Size = New System.Drawing.Size(120, 30)
        Me.oef27.TabIndex = 2046
        Me.oef27.Text = "12 +   5  ="
        Me.oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef26
        '
        Me.oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef26.ForeColor = System.Drawing.Color.Black
        Me.oef26.Location = New System.Drawing.Point(349, 277)
        Me.oef26.Name = "oef26"
        Me.oef26.Size = New System.Drawing.Size(120, 30)
        Me.oef26.TabIndex = 2045
        Me.oef26.Text = "14 +   2  ="
        Me.oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef25
        '
        Me.oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef25.ForeColor = System.Drawing.Color.Black
        Me.oef25.Location = New System.Drawing.Point(349, 215)
        Me.oef25.Name = "oef25"
        Me.oef25.Size = New System.Drawing.Size(120, 30)
        Me.oef25.TabIndex = 2044
        Me.oef25.Text = "  2 + 14  ="
        Me.oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef24
        '
        Me.oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef24.ForeColor = System.Drawing.Color.Black
        Me.oef24.Location = New System.Drawing.Point(349, 178)
        Me.oef24.Name = "oef24"
        Me.oef24.Size = New System.Drawing.Size(120, 30)
        Me.oef24.TabIndex = 2043
        Me.oef24.Text = "  2 + 17  ="
        Me.oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef23
        '
        Me.oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef23.ForeColor = System.Drawing.Color.Black
        Me.oef23.Location = New System.Drawing.Point(349, 142)
        Me.oef23.Name = "oef23"
        Me.oef23.Size = New System.Drawing.Size(120, 30)
        Me.oef23.TabIndex = 2042
        Me.oef23.Text = "  4 + 15  ="
        Me.oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef22
        '
        Me.oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef22.ForeColor = System.Drawing.Color.Black
        Me.oef22.Location = New System.Drawing.Point(349, 106)
        Me.oef22.Name = "oef22"
        Me.oef22.Size = New System.Drawing.Size(120, 30)
        Me.oef22.TabIndex = 2041
        Me.oef22.Text = "15 +   4  ="
        Me.oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef21
        '
        Me.oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef21.ForeColor = System.Drawing.Color.Black
        Me.oef21.Location = New System.Drawing.Point(349, 70)
        Me.oef21.Name = "oef21"
        Me.oef21.Size = New System.Drawing.Size(120, 30)
        Me.oef21.TabIndex = 2040
        Me.oef21.Text = "12 +   2  ="
        Me.oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef11
        '
        Me.oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef11.ForeColor = System.Drawing.Color.Black
        Me.oef11.Location = New System.Drawing.Point(177, 70)
        Me.oef11.Name = "oef11"
        Me.oef11.Size = New System.Drawing.Size(120, 30)
        Me.oef11.TabIndex = 2039
        Me.oef11.Text = "  4 + 11  ="
        Me.oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
