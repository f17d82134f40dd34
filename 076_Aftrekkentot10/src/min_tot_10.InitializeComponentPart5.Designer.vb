Partial Class min_tot_10
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_10))
        Me.E17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E17.ForeColor = System.Drawing.Color.Blue
        Me.E17.Location = New System.Drawing.Point(356, 309)
        Me.E17.Name = "E17"
        Me.E17.Size = New System.Drawing.Size(40, 32)
        Me.E17.TabIndex = 2286
        Me.E17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef17
        Me.Oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef17.ForeColor = System.Drawing.Color.Black
        Me.Oef17.Location = New System.Drawing.Point(235, 309)
        Me.Oef17.Name = "Oef17"
        Me.Oef17.Size = New System.Drawing.Size(120, 32)
        Me.Oef17.TabIndex = 2285
        Me.Oef17.Text = "  8 - 3   ="
        Me.Oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E10
        Me.E10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E10.ForeColor = System.Drawing.Color.Blue
        Me.E10.Location = New System.Drawing.Point(133, 419)
        Me.E10.Name = "E10"
        Me.E10.Size = New System.Drawing.Size(40, 32)
        Me.E10.TabIndex = 2284
        Me.E10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef10
        Me.Oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef10.ForeColor = System.Drawing.Color.Black
        Me.Oef10.Location = New System.Drawing.Point(13, 419)
        Me.Oef10.Name = "Oef10"
        Me.Oef10.Size = New System.Drawing.Size(120, 32)
        Me.Oef10.TabIndex = 2283
        Me.Oef10.Text = "  2 - 2   ="
        Me.Oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E9
        Me.E9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E9.ForeColor = System.Drawing.Color.Blue
        Me.E9.Location = New System.Drawing.Point(133, 383)
        Me.E9.Name = "E9"
        Me.E9.Size = New System.Drawing.Size(40, 32)
        Me.E9.TabIndex = 2282
        Me.E9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef9
        Me.Oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef9.ForeColor = System.Drawing.Color.Black
        Me.Oef9.Location = New System.Drawing.Point(13, 383)
        Me.Oef9.Name = "Oef9"
        Me.Oef9.Size = New System.Drawing.Size(120, 32)
        Me.Oef9.TabIndex = 2281
        Me.Oef9.Text = "  4 - 3   ="
        Me.Oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E8
        Me.E8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E8.ForeColor = System.Drawing.Color.Blue
        Me.E8.Location = New System.Drawing.Point(133, 346)
        Me.E8.Name = "E8"
        Me.E8.Size = New System.Drawing.Size(40, 32)
        Me.E8.TabIndex = 2280
        Me.E8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef8
        Me.Oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef8.ForeColor = System.Drawing.Color.Black
        Me.Oef8.Location = New System.Drawing.Point(13, 346)
        Me.Oef8.Name = "Oef8"
        Me.Oef8.Size = New System.Drawing.Size(120, 32)
        Me.Oef8.TabIndex = 2279
        Me.Oef8.Text = "  7 - 1   ="
        Me.Oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E7
        Me.E7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E7.ForeColor = System.Drawing.Color.Blue
        Me.E7.Location = New System.Drawing.Point(133, 309)
        Me.E7.Name = "E7"
        Me.E7.Size = New System.Drawing.Size(40, 32)
        Me.E7.TabIndex = 2278
        Me.E7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef7
        Me.Oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef7.ForeColor = System.Drawing.Color.Black
        Me.Oef7.Location = New System.Drawing.Point(13, 309)
        Me.Oef7.Name = "Oef7"
        Me.Oef7.Size = New System.Drawing.Size(120, 32)
        Me.Oef7.TabIndex = 2277
        Me.Oef7.Text = "10 - 8   ="
        Me.Oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E6
        Me.E6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E6.ForeColor = System.Drawing.Color.Blue
        Me.E6.Location = New System.Drawing.Point(133, 272)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(40, 32)
        Me.E6.TabIndex = 2276
        Me.E6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef6
        Me.Oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef6.ForeColor = System.Drawing.Color.Black
        Me.Oef6.Location = New System.Drawing.Point(13, 272)
        Me.Oef6.Name = "Oef6"
        Me.Oef6.Size = New System.Drawing.Size(120, 32)
        Me.Oef6.TabIndex = 2275
        Me.Oef6.Text = "10 - 2   ="
        Me.Oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E14
        Me.E14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E14.ForeColor = System.Drawing.Color.Blue
        Me.E14.Location = New System.Drawing.Point(356, 183)
        Me.E14.Name = "E14"
        Me.E14.Size = New System.Drawing.Size(40, 32)
        Me.E14.TabIndex = 2274
        Me.E14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef14
        Me.Oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef14.ForeColor = System.Drawing.Color.Black
        Me.Oef14.Location = New System.Drawing.Point(235, 183)
        Me.Oef14.Name = "Oef14"
        Me.Oef14.Size = New System.Drawing.Size(120, 32)
        Me.Oef14.TabIndex = 2273
        Me.Oef14.Text = "  9 - 2   ="
        Me.Oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E35
        Me.E35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E35.ForeColor = System.Drawing.Color.Blue
        Me.E35.Location = New System.Drawing.Point(804, 221)
        Me.E35.Name = "E35"
        Me.E35.Size = New System.Drawing.Size(40, 32)
        Me.E35.TabIndex = 2272
        Me.E35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef35
        Me.Oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef35.ForeColor = System.Drawing.Color.Black
        Me.Oef35.Location = New System.Drawing.Point(685, 220)
        Me.Oef35.Name = "Oef35"
        Me.Oef35.Size = New System.Drawing.Size(120, 32)
        Me.Oef35.TabIndex = 2271
        Me.Oef35.Text = "  8 - 8   ="
        Me.Oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E34
        Me.E34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E34.ForeColor = System.Drawing.Color.Blue
        Me.E34.Location = New System.Drawing.Point(804, 183)
        Me.E34.Name = "E34"
        Me.E34.Size = New System.Drawing.Size(40, 32)
        Me.E34.TabIndex = 2270
        Me.E34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef34
        Me.Oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef34.ForeColor = System.Drawing.Color.Black
        Me.Oef34.Location = New System.Drawing.Point(685, 183)
        Me.Oef34.Name = "Oef34"
        Me.Oef34.Size = New System.Drawing.Size(120, 32)
        Me.Oef34.TabIndex = 2269
        Me.Oef34.Text = "10 - 9   ="
        Me.Oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E33
        Me.E33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E33.ForeColor = System.Drawing.Color.Blue
        Me.E33.Location = New System.Drawing.Point(804, 146)
        Me.E33.Name = "E33"
        Me.E33.Size = New System.Drawing.Size(40, 32)
        Me.E33.TabIndex = 2268
        Me.E33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef33
        Me.Oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef33.ForeColor = System.Drawing.Color.Black
        Me.Oef33.Location = New System.Drawing.Point(685, 146)
        Me.Oef33.Name = "Oef33"
        Me.Oef33.Size = New System.Drawing.Size(120, 32)
        Me.Oef33.TabIndex = 2267
        Me.Oef33.Text = "10 - 6   ="
        Me.Oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E32
        Me.E32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E32.ForeColor = System.Drawing.Color.Blue
        Me.E32.Location = New System.Drawing.Point(804, 109)
        Me.E32.Name = "E32"
        Me.E32.Size = New System.Drawing.Size(40, 32)
        Me.E32.TabIndex = 2266
        Me.E32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef32
        Me.Oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef32.ForeColor = System.Drawing.Color.Black
        Me.Oef32.Location = New System.Drawing.Point(685, 109)
        Me.Oef32.Name = "Oef32"
        Me.Oef32.Size = New System.Drawing.Size(120, 32)
        Me.Oef32.TabIndex = 2265
        Me.Oef32.Text = "  8 - 2   ="
        Me.Oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E31
        Me.E31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E31.ForeColor = System.Drawing.Color.Blue
        Me.E31.Location = New System.Drawing.Point(804, 73)
        Me.E31.Name = "E31"
        Me.E31.Size = New System.Drawing.Size(40, 32)
        Me.E31.TabIndex = 2264
        Me.E31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef31
        Me.Oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef31.ForeColor = System.Drawing.Color.Black
        Me.Oef31.Location = New System.Drawing.Point(685, 73)
        Me.Oef31.Name = "Oef31"
        Me.Oef31.Size = New System.Drawing.Size(120, 32)
        Me.Oef31.TabIndex = 2263
        Me.Oef31.Text = "  9 - 3   ="
        Me.Oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E25
        Me.E25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E25.ForeColor = System.Drawing.Color.Blue
        Me.E25.Location = New System.Drawing.Point(583, 220)
        Me.E25.Name = "E25"
        Me.E25.Size = New System.Drawing.Size(40, 32)
        Me.E25.TabIndex = 2262
        Me.E25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef25
        Me.Oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef25.ForeColor = System.Drawing.Color.Black
        Me.Oef25.Location = New System.Drawing.Point(464, 220)
        Me.Oef25.Name = "Oef25"
        Me.Oef25.Size = New System.Drawing.Size(120, 32)
        Me.Oef25.TabIndex = 2261
        Me.Oef25.Text = "  5 - 3   ="
        Me.Oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E24
        Me.E24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E24.ForeColor = System.Drawing.Color.Blue
        Me.E24.Location = New System.Drawing.Point(583, 183)
        Me.E24.Name = "E24"
        Me.E24.Size = New System.Drawing.Size(40, 32)
        Me.E24.TabIndex = 2260
        Me.E24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef24
        Me.Oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef24.ForeColor = System.Drawing.Color.Black
        Me.Oef24.Location = New System.Drawing.Point(464, 183)
        Me.Oef24.Name = "Oef24"
        Me.Oef24.Size = New System.Drawing.Size(120, 32)
        Me.Oef24.TabIndex = 2259
        Me.Oef24.Text = "  6 - 4   ="
        Me.Oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef23
        Me.Oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef23.ForeColor = System.Drawing.Color.Black
        Me.Oef23.Location = New System.Drawing.Point(464, 146)
        Me.Oef23.Name = "Oef23"
        Me.Oef23.Size = New System.Drawing.Size(120, 32)
        Me.Oef23.TabIndex = 2258
        Me.Oef23.Text = "  7 - 6   ="
        Me.Oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E22
        Me.E22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E22.ForeColor = System.Drawing.Color.Blue
        Me.E22.Location = New System.Drawing.Point(583, 109)
        Me.E22.Name = "E22"
        Me.E22.Size = New System.Drawing.Size(40, 32)
        Me.E22.TabIndex = 2257
        Me.E22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef22
        Me.Oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef22.ForeColor = System.Drawing.Color.Black
        Me.Oef22.Location = New System.Drawing.Point(464, 109)
        Me.Oef22.Name = "Oef22"
        Me.Oef22.Size = New System.Drawing.Size(120, 32)
        Me.Oef22.TabIndex = 2256
        Me.Oef22.Text = "  8 - 4   ="
        Me.Oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E21
        Me.E21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E21.ForeColor = System.Drawing.Color.Blue
        Me.E21.Location = New System.Drawing.Point(583, 73)
        Me.E21.Name = "E21"
        Me.E21.Size = New System.Drawing.Size(40, 32)
        Me.E21.TabIndex = 2255
        Me.E21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef21
        Me.Oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef21.ForeColor = System.Drawing.Color.Black
        Me.Oef21.Location = New System.Drawing.Point(464, 73)
        Me.Oef21.Name = "Oef21"
        Me.Oef21.Size = New System.Drawing.Size(120, 32)
        Me.Oef21.TabIndex = 2254
        Me.Oef21.Text = "  9 - 5   ="
        Me.Oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E15
        Me.E15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E15.ForeColor = System.Drawing.Color.Blue
        Me.E15.Location = New System.Drawing.Point(356, 220)
        Me.E15.Name = "E15"
        Me.E15.Size = New System.Drawing.Size(40, 32)
        Me.E15.TabIndex = 2253
        Me.E15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef15
        Me.Oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef15.ForeColor = System.Drawing.Color.Black
        Me.Oef15.Location = New System.Drawing.Point(235, 220)
        Me.Oef15.Name = "Oef15"
        Me.Oef15.Size = New System.Drawing.Size(120, 32)
        Me.Oef15.TabIndex = 2252
        Me.Oef15.Text = "  6 - 2   ="
        Me.Oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef13
        Me.Oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef13.ForeColor = System.Drawing.Color.Black
        Me.Oef13.Location = New System.Drawing.Point(235, 146)
        Me.Oef13.Name = "Oef13"
        Me.Oef13.Size = New System.Drawing.Size(120, 32)
        Me.Oef13.TabIndex = 2251
        Me.Oef13.Text = "  9 - 6   ="
        Me.Oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E12
        Me.E12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E12.ForeColor = System.Drawing.Color.Blue
        Me.E12.Location = New System.Drawing.Point(356, 109)
        Me.E12.Name = "E12"
        Me.E12.Size = New System.Drawing.Size(40, 32)
        Me.E12.TabIndex = 2250
        Me.E12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef12
        Me.Oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef12.ForeColor = System.Drawing.Color.Black
        Me.Oef12.Location = New System.Drawing.Point(235, 109)
        Me.Oef12.Name = "Oef12"
        Me.Oef12.Size = New System.Drawing.Size(120, 32)
        Me.Oef12.TabIndex = 2249
        Me.Oef12.Text = "  8 - 5   ="
        Me.Oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E11
        Me.E11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E11.ForeColor = System.Drawing.Color.Blue
        Me.E11.Location = New System.Drawing.Point(356, 73)
        Me.E11.Name = "E11"
        Me.E11.Size = New System.Drawing.Size(40, 32)
        Me.E11.TabIndex = 2248
        Me.E11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef11
        Me.Oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef11.ForeColor = System.Drawing.Color.Black
        Me.Oef11.Location = New System.Drawing.Point(235, 73)
        Me.Oef11.Name = "Oef11"
        Me.Oef11.Size = New System.Drawing.Size(120, 32)
        Me.Oef11.TabIndex = 2247
        Me.Oef11.Text = "10 - 4   ="
        Me.Oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E5
        Me.E5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E5.ForeColor = System.Drawing.Color.Blue
        Me.E5.Location = New System.Drawing.Point(133, 220)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(40, 32)
        Me.E5.TabIndex = 2246
        Me.E5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef5
        Me.Oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef5.ForeColor = System.Drawing.Color.Black
        Me.Oef5.Location = New System.Drawing.Point(16, 220)
        Me.Oef5.Name = "Oef5"
        Me.Oef5.Size = New System.Drawing.Size(120, 32)
        Me.Oef5.TabIndex = 2245
        Me.Oef5.Text = "  8 - 0   ="
        Me.Oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E4
        Me.E4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4.ForeColor = System.Drawing.Color.Blue
        Me.E4.Location = New System.Drawing.Point(133, 183)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(40, 32)
        Me.E4.TabIndex = 2244
        Me.E4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef4
        Me.Oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef4.ForeColor = System.Drawing.Color.Black
        Me.Oef4.Location = New System.Drawing.Point(16, 183)
        Me.Oef4.Name = "Oef4"
        Me.Oef4.Size = New System.Drawing.Size(120, 32)
        Me.Oef4.TabIndex = 2243
        Me.Oef4.Text = "  3 - 3   ="
        Me.Oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E3
        Me.E3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3.ForeColor = System.Drawing.Color.Blue
        Me.E3.Location = New System.Drawing.Point(133, 146)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(40, 32)
        Me.E3.TabIndex = 2242
        Me.E3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef3
        Me.Oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef3.ForeColor = System.Drawing.Color.Black
        Me.Oef3.Location = New System.Drawing.Point(16, 146)
        Me.Oef3.Name = "Oef3"
        Me.Oef3.Size = New System.Drawing.Size(120, 32)
        Me.Oef3.TabIndex = 2241
        Me.Oef3.Text = "  4 - 2   ="
        Me.Oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E2
        Me.E2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.ForeColor = System.Drawing.Color.Blue
        Me.E2.Location = New System.Drawing.Point(133, 109)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(40, 32)
        Me.E2.TabIndex = 2240
        Me.E2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef2
        Me.Oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef2.ForeColor = System.Drawing.Color.Black
        Me.Oef2.Location = New System.Drawing.Point(16, 109)
        Me.Oef2.Name = "Oef2"
        Me.Oef2.Size = New System.Drawing.Size(120, 32)
        Me.Oef2.TabIndex = 2239
        Me.Oef2.Text = "  7 - 3   ="
        Me.Oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'E1
        Me.E1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1.ForeColor = System.Drawing.Color.Blue
        Me.E1.Location = New System.Drawing.Point(133, 73)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(40, 32)
        Me.E1.TabIndex = 2238
        Me.E1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Oef1
        Me.Oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef1.ForeColor = System.Drawing.Color.Black
        Me.Oef1.Location = New System.Drawing.Point(13, 73)
        Me.Oef1.Name = "Oef1"
        Me.Oef1.Size = New System.Drawing.Size(120, 32)
        Me.Oef1.TabIndex = 2237
        Me.Oef1.Text = "  5 - 2   ="
        Me.Oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'goed0
        Me.goed0.Image = CType(resources.GetObject("goed0.Image"), System.Drawing.Image)
        Me.goed0.Location = New System.Drawing.Point(532, 452)
        Me.goed0.Name = "goed0"
        Me.goed0.Size = New System.Drawing.Size(64, 64)
        Me.goed0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed0.TabIndex = 2236
        Me.goed0.TabStop = False
        Me.goed0.Visible = False
        'somy
        Me.somy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.somy.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somy.ForeColor = System.Drawing.Color.Red
        Me.somy.Location = New System.Drawing.Point(456, 460)
        Me.somy.Name = "somy"
        Me.somy.Size = New System.Drawing.Size(60, 50)
        Me.somy.TabIndex = 2235
        Me.somy.Text = "10"
        Me.somy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'somx
        Me.somx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.somx.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somx.ForeColor = System.Drawing.Color.Blue
        Me.somx.Location = New System.Drawing.Point(236, 460)
        Me.somx.Name = "somx"
        Me.somx.Size = New System.Drawing.Size(131, 50)
        Me.somx.TabIndex = 2234
        Me.somx.Text = "10 - 2"
        Me.somx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'raad5
        Me.raad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad5.Cursor = System.Windows.Forms.Cursors.No
        Me.raad5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad5.ForeColor = System.Drawing.Color.Blue
        Me.raad5.Location = New System.Drawing.Point(10, 575)
        Me.raad5.Name = "raad5"
        Me.raad5.Size = New System.Drawing.Size(980, 50)
        Me.raad5.TabIndex = 4366
        Me.raad5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad5.Visible = False
        'goed2
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Cursor = System.Windows.Forms.Cursors.No
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(20, 582)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(40, 40)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4365
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        'goed1
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.goed1.Cursor = System.Windows.Forms.Cursors.No
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(20, 580)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(40, 40)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4364
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        'fout1
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1.Cursor = System.Windows.Forms.Cursors.No
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(20, 580)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(40, 40)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4363
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        'btHier
        Me.btHier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier.ForeColor = System.Drawing.Color.Red
        Me.btHier.Location = New System.Drawing.Point(334, 580)
        Me.btHier.Name = "btHier"
        Me.btHier.Size = New System.Drawing.Size(70, 40)
        Me.btHier.TabIndex = 4362
        Me.btHier.Text = "hier"
        Me.btHier.UseVisualStyleBackColor = False
        'raad2
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Black
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4361
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        'raad1x
        Me.raad1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1x.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1x.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1x.ForeColor = System.Drawing.Color.Purple
        Me.raad1x.Location = New System.Drawing.Point(10, 575)
        Me.raad1x.Name = "raad1x"
        Me.raad1x.Size = New System.Drawing.Size(980, 50)
        Me.raad1x.TabIndex = 4360
        Me.raad1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1x.Visible = False
        'raad1
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4359
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        'raad0
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TabIndex = 4358
        Me.raad0.Text = "klik          om te zien hoe het moet."
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Controls.Add(Me.KlikX)
        Me.Klik.Controls.Add(Me.Klik10)
        Me.Klik.Controls.Add(Me.Klik9)
        Me.Klik.Controls.Add(Me.Klik8)
        Me.Klik.Controls.Add(Me.Klik7)
        Me.Klik.Controls.Add(Me.Klik6)
        Me.Klik.Controls.Add(Me.Klik5)
        Me.Klik.Controls.Add(Me.Klik4)
        Me.Klik.Controls.Add(Me.Klik3)
        Me.Klik.Controls.Add(Me.Klik2)
        Me.Klik.Controls.Add(Me.Klik1)
        Me.Klik.Controls.Add(Me.Klik0)
        Me.Klik.Cursor = System.Windows.Forms.Cursors.No
        Me.Klik.Location = New System.Drawing.Point(905, 119)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 444)
        Me.Klik.TabIndex = 4370
        'KlikX
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikX.Cursor = System.Windows.Forms.Cursors.No
        Me.KlikX.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikX.ForeColor = System.Drawing.Color.White
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Name = "KlikX"
        Me.KlikX.Size = New System.Drawing.Size(61, 440)
        Me.KlikX.TabIndex = 4345
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = False
        'Klik10
        Me.Klik10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik10.ForeColor = System.Drawing.Color.White
        Me.Klik10.Location = New System.Drawing.Point(2, 402)
        Me.Klik10.Name = "Klik10"
        Me.Klik10.Size = New System.Drawing.Size(61, 40)
        Me.Klik10.TabIndex = 915
        Me.Klik10.Text = "10"
        Me.Klik10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik9
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 362)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 40)
        Me.Klik9.TabIndex = 914
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik8
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(2, 322)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 40)
        Me.Klik8.TabIndex = 913
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik7
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(2, 282)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 40)
        Me.Klik7.TabIndex = 912
        Me.Klik7.Text = "7"
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik6
        Me.Klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6.ForeColor = System.Drawing.Color.White
        Me.Klik6.Location = New System.Drawing.Point(2, 242)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(61, 40)
        Me.Klik6.TabIndex = 911
        Me.Klik6.Text = "6"
        Me.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik5
        Me.Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5.ForeColor = System.Drawing.Color.White
        Me.Klik5.Location = New System.Drawing.Point(2, 202)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(61, 40)
        Me.Klik5.TabIndex = 910
        Me.Klik5.Text = "5"
        Me.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik4
        Me.Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4.ForeColor = System.Drawing.Color.White
        Me.Klik4.Location = New System.Drawing.Point(2, 162)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(61, 40)
        Me.Klik4.TabIndex = 909
        Me.Klik4.Text = "4"
        Me.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik3
        Me.Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3.ForeColor = System.Drawing.Color.White
        Me.Klik3.Location = New System.Drawing.Point(2, 122)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(61, 40)
        Me.Klik3.TabIndex = 908
        Me.Klik3.Text = "3"
        Me.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik2
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Location = New System.Drawing.Point(2, 82)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 40)
        Me.Klik2.TabIndex = 907
        Me.Klik2.Text = "2"
        Me.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik1
        Me.Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1.ForeColor = System.Drawing.Color.White
        Me.Klik1.Location = New System.Drawing.Point(2, 42)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(61, 40)
        Me.Klik1.TabIndex = 906
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Klik0
        Me.Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0.ForeColor = System.Drawing.Color.White
        Me.Klik0.Location = New System.Drawing.Point(2, 2)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(61, 40)
        Me.Klik0.TabIndex = 905
        Me.Klik0.Text = "0"
        Me.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbKlik
        Me.lbKlik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlik.Cursor = System.Windows.Forms.Cursors.No
        Me.lbKlik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Location = New System.Drawing.Point(886, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(100, 80)
        Me.lbKlik.TabIndex = 4369
        Me.lbKlik.Text = "klik op het juis-te ge-tal."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'btOef
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.Location = New System.Drawing.Point(870, 626)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(120, 52)
        Me.btOef.TabIndex = 4368
        Me.btOef.Text = "vol-gen-de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oe-fe-ning"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        'Timer1500
        Me.Timer1500.Enabled = True
        Me.Timer1500.Interval = 1500
        'uit
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4379
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        'aan
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4378
        Me.aan.TabStop = False
        'btUit
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.TabIndex = 4377
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        'btAan
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.TabIndex = 4376
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        'ProcessRapport
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = False
        Me.ProcessRapport.StartInfo.Password = Nothing

    End Sub

End Class
