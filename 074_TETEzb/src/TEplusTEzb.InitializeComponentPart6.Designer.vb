Partial Class TEplusTEzb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.e18d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e18d.Cursor = System.Windows.Forms.Cursors.No
        Me.e18d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e18d.ForeColor = System.Drawing.Color.Blue
        Me.e18d.Location = New System.Drawing.Point(690, 421)
        Me.e18d.Name = "e18d"
        Me.e18d.Size = New System.Drawing.Size(30, 28)
        Me.e18d.TabIndex = 4623
        Me.e18d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e17d
        '
        Me.e17d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e17d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e17d.Cursor = System.Windows.Forms.Cursors.No
        Me.e17d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e17d.ForeColor = System.Drawing.Color.Blue
        Me.e17d.Location = New System.Drawing.Point(690, 388)
        Me.e17d.Name = "e17d"
        Me.e17d.Size = New System.Drawing.Size(30, 28)
        Me.e17d.TabIndex = 4622
        Me.e17d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e16d
        '
        Me.e16d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e16d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e16d.Cursor = System.Windows.Forms.Cursors.No
        Me.e16d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e16d.ForeColor = System.Drawing.Color.Blue
        Me.e16d.Location = New System.Drawing.Point(690, 355)
        Me.e16d.Name = "e16d"
        Me.e16d.Size = New System.Drawing.Size(30, 28)
        Me.e16d.TabIndex = 4621
        Me.e16d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e15d
        '
        Me.e15d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e15d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e15d.Cursor = System.Windows.Forms.Cursors.No
        Me.e15d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e15d.ForeColor = System.Drawing.Color.Blue
        Me.e15d.Location = New System.Drawing.Point(690, 312)
        Me.e15d.Name = "e15d"
        Me.e15d.Size = New System.Drawing.Size(30, 28)
        Me.e15d.TabIndex = 4620
        Me.e15d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e14d
        '
        Me.e14d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e14d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e14d.Cursor = System.Windows.Forms.Cursors.No
        Me.e14d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e14d.ForeColor = System.Drawing.Color.Blue
        Me.e14d.Location = New System.Drawing.Point(690, 279)
        Me.e14d.Name = "e14d"
        Me.e14d.Size = New System.Drawing.Size(30, 28)
        Me.e14d.TabIndex = 4619
        Me.e14d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e13d
        '
        Me.e13d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e13d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e13d.Cursor = System.Windows.Forms.Cursors.No
        Me.e13d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e13d.ForeColor = System.Drawing.Color.Blue
        Me.e13d.Location = New System.Drawing.Point(690, 246)
        Me.e13d.Name = "e13d"
        Me.e13d.Size = New System.Drawing.Size(30, 28)
        Me.e13d.TabIndex = 4618
        Me.e13d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e12d
        '
        Me.e12d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e12d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e12d.Cursor = System.Windows.Forms.Cursors.No
        Me.e12d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e12d.ForeColor = System.Drawing.Color.Blue
        Me.e12d.Location = New System.Drawing.Point(690, 213)
        Me.e12d.Name = "e12d"
        Me.e12d.Size = New System.Drawing.Size(30, 28)
        Me.e12d.TabIndex = 4617
        Me.e12d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e11d
        '
        Me.e11d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e11d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e11d.Cursor = System.Windows.Forms.Cursors.No
        Me.e11d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e11d.ForeColor = System.Drawing.Color.Blue
        Me.e11d.Location = New System.Drawing.Point(690, 180)
        Me.e11d.Name = "e11d"
        Me.e11d.Size = New System.Drawing.Size(30, 28)
        Me.e11d.TabIndex = 4616
        Me.e11d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e10e
        '
        Me.e10e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e10e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e10e.Cursor = System.Windows.Forms.Cursors.No
        Me.e10e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e10e.ForeColor = System.Drawing.Color.Red
        Me.e10e.Location = New System.Drawing.Point(330, 487)
        Me.e10e.Name = "e10e"
        Me.e10e.Size = New System.Drawing.Size(30, 28)
        Me.e10e.TabIndex = 4615
        Me.e10e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e9e
        '
        Me.e9e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e9e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e9e.Cursor = System.Windows.Forms.Cursors.No
        Me.e9e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e9e.ForeColor = System.Drawing.Color.Red
        Me.e9e.Location = New System.Drawing.Point(330, 454)
        Me.e9e.Name = "e9e"
        Me.e9e.Size = New System.Drawing.Size(30, 28)
        Me.e9e.TabIndex = 4614
        Me.e9e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e8e
        '
        Me.e8e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e8e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e8e.Cursor = System.Windows.Forms.Cursors.No
        Me.e8e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e8e.ForeColor = System.Drawing.Color.Red
        Me.e8e.Location = New System.Drawing.Point(330, 421)
        Me.e8e.Name = "e8e"
        Me.e8e.Size = New System.Drawing.Size(30, 28)
        Me.e8e.TabIndex = 4613
        Me.e8e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e7e
        '
        Me.e7e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e7e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e7e.Cursor = System.Windows.Forms.Cursors.No
        Me.e7e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e7e.ForeColor = System.Drawing.Color.Red
        Me.e7e.Location = New System.Drawing.Point(330, 388)
        Me.e7e.Name = "e7e"
        Me.e7e.Size = New System.Drawing.Size(30, 28)
        Me.e7e.TabIndex = 4612
        Me.e7e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e6e
        '
        Me.e6e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e6e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e6e.Cursor = System.Windows.Forms.Cursors.No
        Me.e6e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e6e.ForeColor = System.Drawing.Color.Red
        Me.e6e.Location = New System.Drawing.Point(330, 355)
        Me.e6e.Name = "e6e"
        Me.e6e.Size = New System.Drawing.Size(30, 28)
        Me.e6e.TabIndex = 4611
        Me.e6e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e5e
        '
        Me.e5e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e5e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e5e.Cursor = System.Windows.Forms.Cursors.No
        Me.e5e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e5e.ForeColor = System.Drawing.Color.Red
        Me.e5e.Location = New System.Drawing.Point(330, 312)
        Me.e5e.Name = "e5e"
        Me.e5e.Size = New System.Drawing.Size(30, 28)
        Me.e5e.TabIndex = 4610
        Me.e5e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e4e
        '
        Me.e4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e4e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e4e.Cursor = System.Windows.Forms.Cursors.No
        Me.e4e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e4e.ForeColor = System.Drawing.Color.Red
        Me.e4e.Location = New System.Drawing.Point(330, 279)
        Me.e4e.Name = "e4e"
        Me.e4e.Size = New System.Drawing.Size(30, 28)
        Me.e4e.TabIndex = 4609
        Me.e4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e3e
        '
        Me.e3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e3e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e3e.Cursor = System.Windows.Forms.Cursors.No
        Me.e3e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3e.ForeColor = System.Drawing.Color.Red
        Me.e3e.Location = New System.Drawing.Point(330, 246)
        Me.e3e.Name = "e3e"
        Me.e3e.Size = New System.Drawing.Size(30, 28)
        Me.e3e.TabIndex = 4608
        Me.e3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e2e
        '
        Me.e2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e2e.Cursor = System.Windows.Forms.Cursors.No
        Me.e2e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2e.ForeColor = System.Drawing.Color.Red
        Me.e2e.Location = New System.Drawing.Point(330, 213)
        Me.e2e.Name = "e2e"
        Me.e2e.Size = New System.Drawing.Size(30, 28)
        Me.e2e.TabIndex = 4607
        Me.e2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e1e
        '
        Me.e1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e1e.Cursor = System.Windows.Forms.Cursors.No
        Me.e1e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1e.ForeColor = System.Drawing.Color.Red
        Me.e1e.Location = New System.Drawing.Point(330, 180)
        Me.e1e.Name = "e1e"
        Me.e1e.Size = New System.Drawing.Size(30, 28)
        Me.e1e.TabIndex = 4606
        Me.e1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e10d
        '
        Me.e10d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e10d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e10d.Cursor = System.Windows.Forms.Cursors.No
        Me.e10d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e10d.ForeColor = System.Drawing.Color.Blue
        Me.e10d.Location = New System.Drawing.Point(220, 487)
        Me.e10d.Name = "e10d"
        Me.e10d.Size = New System.Drawing.Size(30, 28)
        Me.e10d.TabIndex = 4605
        Me.e10d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e9d
        '
        Me.e9d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e9d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e9d.Cursor = System.Windows.Forms.Cursors.No
        Me.e9d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e9d.ForeColor = System.Drawing.Color.Blue
        Me.e9d.Location = New System.Drawing.Point(220, 454)
        Me.e9d.Name = "e9d"
        Me.e9d.Size = New System.Drawing.Size(30, 28)
        Me.e9d.TabIndex = 4604
        Me.e9d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e8d
        '
        Me.e8d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e8d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e8d.Cursor = System.Windows.Forms.Cursors.No
        Me.e8d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e8d.ForeColor = System.Drawing.Color.Blue
        Me.e8d.Location = New System.Drawing.Point(220, 421)
        Me.e8d.Name = "e8d"
        Me.e8d.Size = New System.Drawing.Size(30, 28)
        Me.e8d.TabIndex = 4603
        Me.e8d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e7d
        '
        Me.e7d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e7d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e7d.Cursor = System.Windows.Forms.Cursors.No
        Me.e7d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e7d.ForeColor = System.Drawing.Color.Blue
        Me.e7d.Location = New System.Drawing.Point(220, 388)
        Me.e7d.Name = "e7d"
        Me.e7d.Size = New System.Drawing.Size(30, 28)
        Me.e7d.TabIndex = 4602
        Me.e7d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e6d
        '
        Me.e6d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e6d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e6d.Cursor = System.Windows.Forms.Cursors.No
        Me.e6d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e6d.ForeColor = System.Drawing.Color.Blue
        Me.e6d.Location = New System.Drawing.Point(220, 355)
        Me.e6d.Name = "e6d"
        Me.e6d.Size = New System.Drawing.Size(30, 28)
        Me.e6d.TabIndex = 4601
        Me.e6d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e5d
        '
        Me.e5d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e5d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e5d.Cursor = System.Windows.Forms.Cursors.No
        Me.e5d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e5d.ForeColor = System.Drawing.Color.Blue
        Me.e5d.Location = New System.Drawing.Point(220, 312)
        Me.e5d.Name = "e5d"
        Me.e5d.Size = New System.Drawing.Size(30, 28)
        Me.e5d.TabIndex = 4600
        Me.e5d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e4d
        '
        Me.e4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e4d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e4d.Cursor = System.Windows.Forms.Cursors.No
        Me.e4d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e4d.ForeColor = System.Drawing.Color.Blue
        Me.e4d.Location = New System.Drawing.Point(220, 279)
        Me.e4d.Name = "e4d"
        Me.e4d.Size = New System.Drawing.Size(30, 28)
        Me.e4d.TabIndex = 4599
        Me.e4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e3d
        '
        Me.e3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e3d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e3d.Cursor = System.Windows.Forms.Cursors.No
        Me.e3d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3d.ForeColor = System.Drawing.Color.Blue
        Me.e3d.Location = New System.Drawing.Point(220, 246)
        Me.e3d.Name = "e3d"
        Me.e3d.Size = New System.Drawing.Size(30, 28)
        Me.e3d.TabIndex = 4598
        Me.e3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e2d
        '
        Me.e2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e2d.Cursor = System.Windows.Forms.Cursors.No
        Me.e2d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2d.ForeColor = System.Drawing.Color.Blue
        Me.e2d.Location = New System.Drawing.Point(220, 213)
        Me.e2d.Name = "e2d"
        Me.e2d.Size = New System.Drawing.Size(30, 28)
        Me.e2d.TabIndex = 4597
        Me.e2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e1d
        '
        Me.e1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e1d.Cursor = System.Windows.Forms.Cursors.No
        Me.e1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1d.ForeColor = System.Drawing.Color.Blue
        Me.e1d.Location = New System.Drawing.Point(220, 180)
        Me.e1d.Name = "e1d"
        Me.e1d.Size = New System.Drawing.Size(30, 28)
        Me.e1d.TabIndex = 4596
        Me.e1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't20e
        '
        Me.t20e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t20e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t20e.Cursor = System.Windows.Forms.Cursors.No
        Me.t20e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t20e.ForeColor = System.Drawing.Color.Red
        Me.t20e.Location = New System.Drawing.Point(770, 487)
        Me.t20e.Name = "t20e"
        Me.t20e.Size = New System.Drawing.Size(30, 28)
        Me.t20e.TabIndex = 4595
        Me.t20e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't17e
        '
        Me.t17e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t17e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t17e.Cursor = System.Windows.Forms.Cursors.No
        Me.t17e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t17e.ForeColor = System.Drawing.Color.Red
        Me.t17e.Location = New System.Drawing.Point(770, 388)
        Me.t17e.Name = "t17e"
        Me.t17e.Size = New System.Drawing.Size(30, 28)
        Me.t17e.TabIndex = 4592
        Me.t17e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't19e
        '
        Me.t19e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t19e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t19e.Cursor = System.Windows.Forms.Cursors.No
        Me.t19e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t19e.ForeColor = System.Drawing.Color.Red
        Me.t19e.Location = New System.Drawing.Point(770, 454)
        Me.t19e.Name = "t19e"
        Me.t19e.Size = New System.Drawing.Size(30, 28)
        Me.t19e.TabIndex = 4594
        Me.t19e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't18e
        '
        Me.t18e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t18e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t18e.Cursor = System.Windows.Forms.Cursors.No
        Me.t18e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t18e.ForeColor = System.Drawing.Color.Red
        Me.t18e.Location = New System.Drawing.Point(770, 421)
        Me.t18e.Name = "t18e"
        Me.t18e.Size = New System.Drawing.Size(30, 28)
        Me.t18e.TabIndex = 4593
        Me.t18e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't16e
        '
        Me.t16e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t16e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t16e.Cursor = System.Windows.Forms.Cursors.No
        Me.t16e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t16e.ForeColor = System.Drawing.Color.Red
        Me.t16e.Location = New System.Drawing.Point(770, 355)
        Me.t16e.Name = "t16e"
        Me.t16e.Size = New System.Drawing.Size(30, 28)
        Me.t16e.TabIndex = 4591
        Me.t16e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't15e
        '
        Me.t15e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t15e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t15e.Cursor = System.Windows.Forms.Cursors.No
        Me.t15e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t15e.ForeColor = System.Drawing.Color.Red
        Me.t15e.Location = New System.Drawing.Point(770, 312)
        Me.t15e.Name = "t15e"
        Me.t15e.Size = New System.Drawing.Size(30, 28)
        Me.t15e.TabIndex = 4590
        Me.t15e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't14e
        '
        Me.t14e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t14e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t14e.Cursor = System.Windows.Forms.Cursors.No
        Me.t14e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t14e.ForeColor = System.Drawing.Color.Red
        Me.t14e.Location = New System.Drawing.Point(770, 279)
        Me.t14e.Name = "t14e"
        Me.t14e.Size = New System.Drawing.Size(30, 28)
        Me.t14e.TabIndex = 4589
        Me.t14e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't13e
        '
        Me.t13e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t13e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t13e.Cursor = System.Windows.Forms.Cursors.No
        Me.t13e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t13e.ForeColor = System.Drawing.Color.Red
        Me.t13e.Location = New System.Drawing.Point(770, 246)
        Me.t13e.Name = "t13e"
        Me.t13e.Size = New System.Drawing.Size(30, 28)
        Me.t13e.TabIndex = 4588
        Me.t13e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't12e
        '
        Me.t12e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t12e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t12e.Cursor = System.Windows.Forms.Cursors.No
        Me.t12e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t12e.ForeColor = System.Drawing.Color.Red
        Me.t12e.Location = New System.Drawing.Point(771, 213)
        Me.t12e.Name = "t12e"
        Me.t12e.Size = New System.Drawing.Size(30, 28)
        Me.t12e.TabIndex = 4587
        Me.t12e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't11e
        '
        Me.t11e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t11e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t11e.Cursor = System.Windows.Forms.Cursors.No
        Me.t11e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t11e.ForeColor = System.Drawing.Color.Red
        Me.t11e.Location = New System.Drawing.Point(770, 180)
        Me.t11e.Name = "t11e"
        Me.t11e.Size = New System.Drawing.Size(30, 28)
        Me.t11e.TabIndex = 4586
        Me.t11e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef18x
        '
        Me.oef18x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef18x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef18x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef18x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef18x.ForeColor = System.Drawing.Color.Black
        Me.oef18x.Location = New System.Drawing.Point(470, 421)
        Me.oef18x.Name = "oef18x"
        Me.oef18x.Size = New System.Drawing.Size(120, 28)
        Me.oef18x.TabIndex = 4573
        Me.oef18x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef17x
        '
        Me.oef17x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef17x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef17x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef17x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef17x.ForeColor = System.Drawing.Color.Black
        Me.oef17x.Location = New System.Drawing.Point(470, 388)
        Me.oef17x.Name = "oef17x"
        Me.oef17x.Size = New System.Drawing.Size(120, 28)
        Me.oef17x.TabIndex = 4572
        Me.oef17x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef16x
        '
        Me.oef16x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef16x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef16x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef16x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef16x.ForeColor = System.Drawing.Color.Black
        Me.oef16x.Location = New System.Drawing.Point(470, 355)
        Me.oef16x.Name = "oef16x"
        Me.oef16x.Size = New System.Drawing.Size(120, 28)
        Me.oef16x.TabIndex = 4571
        Me.oef16x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef15x
        '
        Me.oef15x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef15x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef15x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef15x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef15x.ForeColor = System.Drawing.Color.Black
        Me.oef15x.Location = New System.Drawing.Point(470, 312)
        Me.oef15x.Name = "oef15x"
        Me.oef15x.Size = New System.Drawing.Size(120, 28)
        Me.oef15x.TabIndex = 4570
        Me.oef15x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef14x
        '
        Me.oef14x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef14x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef14x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef14x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef14x.ForeColor = System.Drawing.Color.Black
        Me.oef14x.Location = New System.Drawing.Point(470, 279)
        Me.oef14x.Name = "oef14x"
        Me.oef14x.Size = New System.Drawing.Size(120, 28)
        Me.oef14x.TabIndex = 4569
        Me.oef14x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef19x
        '
        Me.oef19x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef19x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef19x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef19x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef19x.ForeColor = System.Drawing.Color.Black
        Me.oef19x.Location = New System.Drawing.Point(470, 454)
        Me.oef19x.Name = "oef19x"
        Me.oef19x.Size = New System.Drawing.Size(120, 28)
        Me.oef19x.TabIndex = 4574
        Me.oef19x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef20x
        '
        Me.oef20x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef20x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef20x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef20x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef20x.ForeColor = System.Drawing.Color.Black
        Me.oef20x.Location = New System.Drawing.Point(470, 487)
        Me.oef20x.Name = "oef20x"
        Me.oef20x.Size = New System.Drawing.Size(120, 28)
        Me.oef20x.TabIndex = 4575
        Me.oef20x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't20d
        '
        Me.t20d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t20d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t20d.Cursor = System.Windows.Forms.Cursors.No
        Me.t20d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t20d.ForeColor = System.Drawing.Color.Blue
        Me.t20d.Location = New System.Drawing.Point(660, 487)
        Me.t20d.Name = "t20d"
        Me.t20d.Size = New System.Drawing.Size(30, 28)
        Me.t20d.TabIndex = 4585
        Me.t20d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't17d
        '
        Me.t17d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t17d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t17d.Cursor = System.Windows.Forms.Cursors.No
        Me.t17d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t17d.ForeColor = System.Drawing.Color.Blue
        Me.t17d.Location = New System.Drawing.Point(660, 388)
        Me.t17d.Name = "t17d"
        Me.t17d.Size = New System.Drawing.Size(30, 28)
        Me.t17d.TabIndex = 4582
        Me.t17d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef13x
        '
        Me.oef13x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef13x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef13x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef13x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef13x.ForeColor = System.Drawing.Color.Black
        Me.oef13x.Location = New System.Drawing.Point(470, 246)
        Me.oef13x.Name = "oef13x"
        Me.oef13x.Size = New System.Drawing.Size(120, 28)
        Me.oef13x.TabIndex = 4568
        Me.oef13x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't19d
        '
        Me.t19d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t19d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t19d.Cursor = System.Windows.Forms.Cursors.No
        Me.t19d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t19d.ForeColor = System.Drawing.Color.Blue
        Me.t19d.Location = New System.Drawing.Point(660, 454)
        Me.t19d.Name = "t19d"
        Me.t19d.Size = New System.Drawing.Size(30, 28)
        Me.t19d.TabIndex = 4584
        Me.t19d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef12x
        '
        Me.oef12x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef12x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef12x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef12x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef12x.ForeColor = System.Drawing.Color.Black
        Me.oef12x.Location = New System.Drawing.Point(470, 213)
        Me.oef12x.Name = "oef12x"
        Me.oef12x.Size = New System.Drawing.Size(120, 28)
        Me.oef12x.TabIndex = 4567
        Me.oef12x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't18d
        '
        Me.t18d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t18d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t18d.Cursor = System.Windows.Forms.Cursors.No
        Me.t18d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t18d.ForeColor = System.Drawing.Color.Blue
        Me.t18d.Location = New System.Drawing.Point(660, 421)
        Me.t18d.Name = "t18d"
        Me.t18d.Size = New System.Drawing.Size(30, 28)
        Me.t18d.TabIndex = 4583
        Me.t18d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef11x
        '
        Me.oef11x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef11x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef11x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef11x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef11x.ForeColor = System.Drawing.Color.Black
        Me.oef11x.Location = New System.Drawing.Point(470, 180)
        Me.oef11x.Name = "oef11x"
        Me.oef11x.Size = New System.Drawing.Size(120, 28)
        Me.oef11x.TabIndex = 4566
        Me.oef11x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't16d
        '
        Me.t16d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t16d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t16d.Cursor = System.Windows.Forms.Cursors.No
        Me.t16d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t16d.ForeColor = System.Drawing.Color.Blue
        Me.t16d.Location = New System.Drawing.Point(660, 355)
        Me.t16d.Name = "t16d"
        Me.t16d.Size = New System.Drawing.Size(30, 28)
        Me.t16d.TabIndex = 4581
        Me.t16d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't15d
        '
        Me.t15d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t15d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t15d.Cursor = System.Windows.Forms.Cursors.No
        Me.t15d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t15d.ForeColor = System.Drawing.Color.Blue
        Me.t15d.Location = New System.Drawing.Point(660, 312)
        Me.t15d.Name = "t15d"
        Me.t15d.Size = New System.Drawing.Size(30, 28)
        Me.t15d.TabIndex = 4580
        Me.t15d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't14d
        '
        Me.t14d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t14d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t14d.Cursor = System.Windows.Forms.Cursors.No
        Me.t14d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t14d.ForeColor = System.Drawing.Color.Blue
        Me.t14d.Location = New System.Drawing.Point(660, 279)
        Me.t14d.Name = "t14d"
        Me.t14d.Size = New System.Drawing.Size(30, 28)
        Me.t14d.TabIndex = 4579
        Me.t14d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't13d
        '
        Me.t13d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t13d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t13d.Cursor = System.Windows.Forms.Cursors.No
        Me.t13d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t13d.ForeColor = System.Drawing.Color.Blue
        Me.t13d.Location = New System.Drawing.Point(660, 246)
        Me.t13d.Name = "t13d"
        Me.t13d.Size = New System.Drawing.Size(30, 28)
        Me.t13d.TabIndex = 4578
        Me.t13d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't12d
        '
        Me.t12d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t12d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t12d.Cursor = System.Windows.Forms.Cursors.No
        Me.t12d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t12d.ForeColor = System.Drawing.Color.Blue
        Me.t12d.Location = New System.Drawing.Point(660, 213)
        Me.t12d.Name = "t12d"
        Me.t12d.Size = New System.Drawing.Size(30, 28)
        Me.t12d.TabIndex = 4577
        Me.t12d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't11d
        '
        Me.t11d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t11d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t11d.Cursor = System.Windows.Forms.Cursors.No
        Me.t11d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t11d.ForeColor = System.Drawing.Color.Blue
        Me.t11d.Location = New System.Drawing.Point(660, 180)
        Me.t11d.Name = "t11d"
        Me.t11d.Size = New System.Drawing.Size(30, 28)
        Me.t11d.TabIndex = 4576
        Me.t11d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't10e
        '
        Me.t10e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t10e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t10e.Cursor = System.Windows.Forms.Cursors.No
        Me.t10e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10e.ForeColor = System.Drawing.Color.Red
        Me.t10e.Location = New System.Drawing.Point(300, 487)
        Me.t10e.Name = "t10e"
        Me.t10e.Size = New System.Drawing.Size(30, 28)
        Me.t10e.TabIndex = 4565
        Me.t10e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't7e
        '
        Me.t7e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t7e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t7e.Cursor = System.Windows.Forms.Cursors.No
        Me.t7e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t7e.ForeColor = System.Drawing.Color.Red
        Me.t7e.Location = New System.Drawing.Point(300, 388)
        Me.t7e.Name = "t7e"
        Me.t7e.Size = New System.Drawing.Size(30, 28)
        Me.t7e.TabIndex = 4562
        Me.t7e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't9e
        '
        Me.t9e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t9e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t9e.Cursor = System.Windows.Forms.Cursors.No
        Me.t9e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t9e.ForeColor = System.Drawing.Color.Red
        Me.t9e.Location = New System.Drawing.Point(300, 454)
        Me.t9e.Name = "t9e"
        Me.t9e.Size = New System.Drawing.Size(30, 28)
        Me.t9e.TabIndex = 4564
        Me.t9e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't8e
        '
        Me.t8e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t8e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t8e.Cursor = System.Windows.Forms.Cursors.No
        Me.t8e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t8e.ForeColor = System.Drawing.Color.Red
        Me.t8e.Location = New System.Drawing.Point(300, 421)
        Me.t8e.Name = "t8e"
        Me.t8e.Size = New System.Drawing.Size(30, 28)
        Me.t8e.TabIndex = 4563
        Me.t8e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't6e
        '
        Me.t6e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t6e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t6e.Cursor = System.Windows.Forms.Cursors.No
        Me.t6e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6e.ForeColor = System.Drawing.Color.Red
        Me.t6e.Location = New System.Drawing.Point(300, 355)
        Me.t6e.Name = "t6e"
        Me.t6e.Size = New System.Drawing.Size(30, 28)
        Me.t6e.TabIndex = 4561
        Me.t6e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't5e
        '
        Me.t5e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t5e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t5e.Cursor = System.Windows.Forms.Cursors.No
        Me.t5e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5e.ForeColor = System.Drawing.Color.Red
        Me.t5e.Location = New System.Drawing.Point(300, 312)
        Me.t5e.Name = "t5e"
        Me.t5e.Size = New System.Drawing.Size(30, 28)
        Me.t5e.TabIndex = 4560
        Me.t5e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't4e
        '
        Me.t4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t4e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t4e.Cursor = System.Windows.Forms.Cursors.No
        Me.t4e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4e.ForeColor = System.Drawing.Color.Red
        Me.t4e.Location = New System.Drawing.Point(300, 279)
        Me.t4e.Name = "t4e"
        Me.t4e.Size = New System.Drawing.Size(30, 28)
        Me.t4e.TabIndex = 4559
        Me.t4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3e
        '
        Me.t3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t3e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t3e.Cursor = System.Windows.Forms.Cursors.No
        Me.t3e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3e.ForeColor = System.Drawing.Color.Red
        Me.t3e.Location = New System.Drawing.Point(300, 246)
        Me.t3e.Name = "t3e"
        Me.t3e.Size = New System.Drawing.Size(30, 28)
        Me.t3e.TabIndex = 4558
        Me.t3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2e
        '
        Me.t2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t2e.Cursor = System.Windows.Forms.Cursors.No
        Me.t2e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2e.ForeColor = System.Drawing.Color.Red
        Me.t2e.Location = New System.Drawing.Point(300, 213)
        Me.t2e.Name = "t2e"
        Me.t2e.Size = New System.Drawing.Size(30, 28)
        Me.t2e.TabIndex = 4557
        Me.t2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1e
        '
        Me.t1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t1e.Cursor = System.Windows.Forms.Cursors.No
        Me.t1e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1e.ForeColor = System.Drawing.Color.Red
        Me.t1e.Location = New System.Drawing.Point(300, 180)
        Me.t1e.Name = "t1e"
        Me.t1e.Size = New System.Drawing.Size(30, 28)
        Me.t1e.TabIndex = 4556
        Me.t1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef8x
        '
        Me.oef8x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef8x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef8x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef8x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef8x.ForeColor = System.Drawing.Color.Black
        Me.oef8x.Location = New System.Drawing.Point(20, 421)
        Me.oef8x.Name = "oef8x"
        Me.oef8x.Size = New System.Drawing.Size(120, 28)
        Me.oef8x.TabIndex = 4543
        Me.oef8x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef7x
        '
        Me.oef7x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef7x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef7x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef7x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef7x.ForeColor = System.Drawing.Color.Black
        Me.oef7x.Location = New System.Drawing.Point(20, 388)
        Me.oef7x.Name = "oef7x"
        Me.oef7x.Size = New System.Drawing.Size(120, 28)
        Me.oef7x.TabIndex = 4542
        Me.oef7x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef6x
        '
        Me.oef6x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef6x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef6x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef6x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef6x.ForeColor = System.Drawing.Color.Black
        Me.oef6x.Location = New System.Drawing.Point(20, 355)
        Me.oef6x.Name = "oef6x"
        Me.oef6x.Size = New System.Drawing.Size(120, 28)
        Me.oef6x.TabIndex = 4541
        Me.oef6x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef5x
        '
        Me.oef5x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef5x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef5x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef5x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef5x.ForeColor = System.Drawing.Color.Black
        Me.oef5x.Location = New System.Drawing.Point(20, 312)
        Me.oef5x.Name = "oef5x"
        Me.oef5x.Size = New System.Drawing.Size(120, 28)
        Me.oef5x.TabIndex = 4540
        Me.oef5x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef4x
        '
        Me.oef4x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef4x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef4x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef4x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef4x.ForeColor = System.Drawing.Color.Black
        Me.oef4x.Location = New System.Drawing.Point(20, 279)
        Me.oef4x.Name = "oef4x"
        Me.oef4x.Size = New System.Drawing.Size(120, 28)
        Me.oef4x.TabIndex = 4539
        Me.oef4x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef9x
        '
        Me.oef9x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef9x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef9x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef9x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef9x.ForeColor = System.Drawing.Color.Black
        Me.oef9x.Location = New System.Drawing.Point(20, 454)
        Me.oef9x.Name = "oef9x"
        Me.oef9x.Size = New System.Drawing.Size(120, 28)
        Me.oef9x.TabIndex = 4544
        Me.oef9x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef10x
        '
        Me.oef10x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef10x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef10x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef10x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef10x.ForeColor = System.Drawing.Color.Black
        Me.oef10x.Location = New System.Drawing.Point(20, 487)
        Me.oef10x.Name = "oef10x"
        Me.oef10x.Size = New System.Drawing.Size(120, 28)
        Me.oef10x.TabIndex = 4545
        Me.oef10x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't10d
        '
        Me.t10d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t10d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t10d.Cursor = System.Windows.Forms.Cursors.No
        Me.t10d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10d.ForeColor = System.Drawing.Color.Blue
        Me.t10d.Location = New System.Drawing.Point(190, 487)
        Me.t10d.Name = "t10d"
        Me.t10d.Size = New System.Drawing.Size(30, 28)
        Me.t10d.TabIndex = 4555
        Me.t10d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't7d
        '
        Me.t7d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t7d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t7d.Cursor = System.Windows.Forms.Cursors.No
        Me.t7d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t7d.ForeColor = System.Drawing.Color.Blue
        Me.t7d.Location = New System.Drawing.Point(190, 388)
        Me.t7d.Name = "t7d"
        Me.t7d.Size = New System.Drawing.Size(30, 28)
        Me.t7d.TabIndex = 4552
        Me.t7d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef3x
        '
        Me.oef3x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef3x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef3x.Cursor = System.Windows.Forms.Cursors.No
        Me.oef3x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef3x.ForeColor = System.Drawing.Color.Black
        Me.oef3x.Location = New System.Drawing.Point(20, 246)
        Me.oef3x.Name = "oef3x"
        Me.oef3x.Size = New System.Drawing.Size(120, 28)
        Me.oef3x.TabIndex = 4538
        Me.oef3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't9d
        '
        Me.t9d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t9d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
