Partial Class maal_tot_20
    Inherits System.Windows.Forms.Form

    'NOTE: De volgende procedure is vereist voor de Windows Form-Designer
    'Kan aangepast worden met de Windows Form-Designer.  
    'Gebruik de code-editor niet om het aan te passen.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(maal_tot_20))
        '
        'v31
        '
        Me.v31.ForeColor = System.Drawing.Color.Blue
        Me.v31.Location = New System.Drawing.Point(757, 22)
        Me.v31.Name = "v31"
        Me.v31.Size = New System.Drawing.Size(40, 30)
        Me.v31.TabIndex = 4077
        Me.v31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v30
        '
        Me.v30.BackColor = System.Drawing.Color.LemonChiffon
        Me.v30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v30.ForeColor = System.Drawing.Color.Blue
        Me.v30.Location = New System.Drawing.Point(553, 372)
        Me.v30.Name = "v30"
        Me.v30.Size = New System.Drawing.Size(40, 30)
        Me.v30.TabIndex = 4076
        Me.v30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v29
        '
        Me.v29.BackColor = System.Drawing.Color.LemonChiffon
        Me.v29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v29.ForeColor = System.Drawing.Color.Blue
        Me.v29.Location = New System.Drawing.Point(553, 337)
        Me.v29.Name = "v29"
        Me.v29.Size = New System.Drawing.Size(40, 30)
        Me.v29.TabIndex = 4075
        Me.v29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v28
        '
        Me.v28.BackColor = System.Drawing.Color.LemonChiffon
        Me.v28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v28.ForeColor = System.Drawing.Color.Blue
        Me.v28.Location = New System.Drawing.Point(553, 301)
        Me.v28.Name = "v28"
        Me.v28.Size = New System.Drawing.Size(40, 30)
        Me.v28.TabIndex = 4074
        Me.v28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v27
        '
        Me.v27.BackColor = System.Drawing.Color.LemonChiffon
        Me.v27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v27.ForeColor = System.Drawing.Color.Blue
        Me.v27.Location = New System.Drawing.Point(553, 264)
        Me.v27.Name = "v27"
        Me.v27.Size = New System.Drawing.Size(40, 30)
        Me.v27.TabIndex = 4073
        Me.v27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v26
        '
        Me.v26.BackColor = System.Drawing.Color.LemonChiffon
        Me.v26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v26.ForeColor = System.Drawing.Color.Blue
        Me.v26.Location = New System.Drawing.Point(553, 227)
        Me.v26.Name = "v26"
        Me.v26.Size = New System.Drawing.Size(40, 30)
        Me.v26.TabIndex = 4072
        Me.v26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v25
        '
        Me.v25.BackColor = System.Drawing.Color.LemonChiffon
        Me.v25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v25.ForeColor = System.Drawing.Color.Blue
        Me.v25.Location = New System.Drawing.Point(553, 164)
        Me.v25.Name = "v25"
        Me.v25.Size = New System.Drawing.Size(40, 30)
        Me.v25.TabIndex = 4071
        Me.v25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v24
        '
        Me.v24.BackColor = System.Drawing.Color.LemonChiffon
        Me.v24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v24.ForeColor = System.Drawing.Color.Blue
        Me.v24.Location = New System.Drawing.Point(553, 128)
        Me.v24.Name = "v24"
        Me.v24.Size = New System.Drawing.Size(40, 30)
        Me.v24.TabIndex = 4070
        Me.v24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v23
        '
        Me.v23.BackColor = System.Drawing.Color.LemonChiffon
        Me.v23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v23.ForeColor = System.Drawing.Color.Blue
        Me.v23.Location = New System.Drawing.Point(553, 92)
        Me.v23.Name = "v23"
        Me.v23.Size = New System.Drawing.Size(40, 30)
        Me.v23.TabIndex = 4069
        Me.v23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v22
        '
        Me.v22.BackColor = System.Drawing.Color.LemonChiffon
        Me.v22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v22.ForeColor = System.Drawing.Color.Blue
        Me.v22.Location = New System.Drawing.Point(553, 57)
        Me.v22.Name = "v22"
        Me.v22.Size = New System.Drawing.Size(40, 30)
        Me.v22.TabIndex = 4068
        Me.v22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v21
        '
        Me.v21.BackColor = System.Drawing.Color.LemonChiffon
        Me.v21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v21.ForeColor = System.Drawing.Color.Blue
        Me.v21.Location = New System.Drawing.Point(553, 22)
        Me.v21.Name = "v21"
        Me.v21.Size = New System.Drawing.Size(40, 30)
        Me.v21.TabIndex = 4067
        Me.v21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v20
        '
        Me.v20.BackColor = System.Drawing.Color.LemonChiffon
        Me.v20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v20.ForeColor = System.Drawing.Color.Blue
        Me.v20.Location = New System.Drawing.Point(351, 372)
        Me.v20.Name = "v20"
        Me.v20.Size = New System.Drawing.Size(40, 30)
        Me.v20.TabIndex = 4066
        Me.v20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v19
        '
        Me.v19.BackColor = System.Drawing.Color.LemonChiffon
        Me.v19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v19.ForeColor = System.Drawing.Color.Blue
        Me.v19.Location = New System.Drawing.Point(351, 337)
        Me.v19.Name = "v19"
        Me.v19.Size = New System.Drawing.Size(40, 30)
        Me.v19.TabIndex = 4065
        Me.v19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v18
        '
        Me.v18.BackColor = System.Drawing.Color.LemonChiffon
        Me.v18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v18.ForeColor = System.Drawing.Color.Blue
        Me.v18.Location = New System.Drawing.Point(351, 301)
        Me.v18.Name = "v18"
        Me.v18.Size = New System.Drawing.Size(40, 30)
        Me.v18.TabIndex = 4064
        Me.v18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v17
        '
        Me.v17.BackColor = System.Drawing.Color.LemonChiffon
        Me.v17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v17.ForeColor = System.Drawing.Color.Blue
        Me.v17.Location = New System.Drawing.Point(351, 264)
        Me.v17.Name = "v17"
        Me.v17.Size = New System.Drawing.Size(40, 30)
        Me.v17.TabIndex = 4063
        Me.v17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v16
        '
        Me.v16.BackColor = System.Drawing.Color.LemonChiffon
        Me.v16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v16.ForeColor = System.Drawing.Color.Blue
        Me.v16.Location = New System.Drawing.Point(351, 227)
        Me.v16.Name = "v16"
        Me.v16.Size = New System.Drawing.Size(40, 30)
        Me.v16.TabIndex = 4062
        Me.v16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v15
        '
        Me.v15.BackColor = System.Drawing.Color.LemonChiffon
        Me.v15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v15.ForeColor = System.Drawing.Color.Blue
        Me.v15.Location = New System.Drawing.Point(351, 164)
        Me.v15.Name = "v15"
        Me.v15.Size = New System.Drawing.Size(40, 30)
        Me.v15.TabIndex = 4061
        Me.v15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v14
        '
        Me.v14.BackColor = System.Drawing.Color.LemonChiffon
        Me.v14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v14.ForeColor = System.Drawing.Color.Blue
        Me.v14.Location = New System.Drawing.Point(351, 128)
        Me.v14.Name = "v14"
        Me.v14.Size = New System.Drawing.Size(40, 30)
        Me.v14.TabIndex = 4060
        Me.v14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v13
        '
        Me.v13.BackColor = System.Drawing.Color.LemonChiffon
        Me.v13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v13.ForeColor = System.Drawing.Color.Blue
        Me.v13.Location = New System.Drawing.Point(351, 92)
        Me.v13.Name = "v13"
        Me.v13.Size = New System.Drawing.Size(40, 30)
        Me.v13.TabIndex = 4059
        Me.v13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v12
        '
        Me.v12.BackColor = System.Drawing.Color.LemonChiffon
        Me.v12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v12.ForeColor = System.Drawing.Color.Blue
        Me.v12.Location = New System.Drawing.Point(351, 57)
        Me.v12.Name = "v12"
        Me.v12.Size = New System.Drawing.Size(40, 30)
        Me.v12.TabIndex = 4058
        Me.v12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v11
        '
        Me.v11.BackColor = System.Drawing.Color.LemonChiffon
        Me.v11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v11.ForeColor = System.Drawing.Color.Blue
        Me.v11.Location = New System.Drawing.Point(351, 22)
        Me.v11.Name = "v11"
        Me.v11.Size = New System.Drawing.Size(40, 30)
        Me.v11.TabIndex = 4057
        Me.v11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p10
        '
        Me.p10.BackColor = System.Drawing.Color.LemonChiffon
        Me.p10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p10.ForeColor = System.Drawing.Color.Blue
        Me.p10.Location = New System.Drawing.Point(147, 372)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(40, 30)
        Me.p10.TabIndex = 4056
        Me.p10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p9
        '
        Me.p9.BackColor = System.Drawing.Color.LemonChiffon
        Me.p9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p9.ForeColor = System.Drawing.Color.Blue
        Me.p9.Location = New System.Drawing.Point(147, 337)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(40, 30)
        Me.p9.TabIndex = 4055
        Me.p9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p8
        '
        Me.p8.BackColor = System.Drawing.Color.LemonChiffon
        Me.p8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p8.ForeColor = System.Drawing.Color.Blue
        Me.p8.Location = New System.Drawing.Point(147, 301)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(40, 30)
        Me.p8.TabIndex = 4054
        Me.p8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p7
        '
        Me.p7.BackColor = System.Drawing.Color.LemonChiffon
        Me.p7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p7.ForeColor = System.Drawing.Color.Blue
        Me.p7.Location = New System.Drawing.Point(147, 264)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(40, 30)
        Me.p7.TabIndex = 4053
        Me.p7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p6
        '
        Me.p6.BackColor = System.Drawing.Color.LemonChiffon
        Me.p6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p6.ForeColor = System.Drawing.Color.Blue
        Me.p6.Location = New System.Drawing.Point(147, 227)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(40, 30)
        Me.p6.TabIndex = 4052
        Me.p6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.Color.LemonChiffon
        Me.p5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p5.ForeColor = System.Drawing.Color.Blue
        Me.p5.Location = New System.Drawing.Point(147, 164)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(40, 30)
        Me.p5.TabIndex = 4051
        Me.p5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.LemonChiffon
        Me.p4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p4.ForeColor = System.Drawing.Color.Blue
        Me.p4.Location = New System.Drawing.Point(147, 128)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(40, 30)
        Me.p4.TabIndex = 4050
        Me.p4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.LemonChiffon
        Me.p3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p3.ForeColor = System.Drawing.Color.Blue
        Me.p3.Location = New System.Drawing.Point(147, 92)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(40, 30)
        Me.p3.TabIndex = 4049
        Me.p3.Text = "2"
        Me.p3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.LemonChiffon
        Me.p2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p2.ForeColor = System.Drawing.Color.Blue
        Me.p2.Location = New System.Drawing.Point(147, 57)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(40, 30)
        Me.p2.TabIndex = 4048
        Me.p2.Text = "12"
        Me.p2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.LemonChiffon
        Me.p1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p1.ForeColor = System.Drawing.Color.Blue
        Me.p1.Location = New System.Drawing.Point(147, 22)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(40, 30)
        Me.p1.TabIndex = 4047
        Me.p1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4a1
        '
        Me.Panel4a1.BackColor = System.Drawing.Color.Black
        Me.Panel4a1.Controls.Add(Me.verschil2c)
        Me.Panel4a1.Controls.Add(Me.verschil1c)
        Me.Panel4a1.Location = New System.Drawing.Point(394, 415)
        Me.Panel4a1.Name = "Panel4a1"
        Me.Panel4a1.Size = New System.Drawing.Size(52, 44)
        Me.Panel4a1.TabIndex = 2144
        Me.Panel4a1.Visible = False
        '
        'verschil2c
        '
        Me.verschil2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2c.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2c.ForeColor = System.Drawing.Color.Blue
        Me.verschil2c.Location = New System.Drawing.Point(24, 2)
        Me.verschil2c.Name = "verschil2c"
        Me.verschil2c.Size = New System.Drawing.Size(26, 40)
        Me.verschil2c.TabIndex = 2141
        Me.verschil2c.Text = "8"
        Me.verschil2c.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'verschil1c
        '
        Me.verschil1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1c.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1c.ForeColor = System.Drawing.Color.Red
        Me.verschil1c.Location = New System.Drawing.Point(2, 2)
        Me.verschil1c.Name = "verschil1c"
        Me.verschil1c.Size = New System.Drawing.Size(32, 40)
        Me.verschil1c.TabIndex = 2140
        Me.verschil1c.Text = "1"
        Me.verschil1c.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'oefx
        '
        Me.oefx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oefx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oefx.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oefx.ForeColor = System.Drawing.Color.Red
        Me.oefx.Location = New System.Drawing.Point(482, 415)
        Me.oefx.Name = "oefx"
        Me.oefx.Size = New System.Drawing.Size(116, 40)
        Me.oefx.TabIndex = 2143
        Me.oefx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef0
        '
        Me.oef0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef0.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef0.ForeColor = System.Drawing.Color.Blue
        Me.oef0.Location = New System.Drawing.Point(233, 415)
        Me.oef0.Name = "oef0"
        Me.oef0.Size = New System.Drawing.Size(116, 40)
        Me.oef0.TabIndex = 2142
        Me.oef0.Text = "14 - 2"
        Me.oef0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef40
        '
        Me.oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef40.ForeColor = System.Drawing.Color.Black
        Me.oef40.Location = New System.Drawing.Point(638, 372)
        Me.oef40.Name = "oef40"
        Me.oef40.Size = New System.Drawing.Size(120, 30)
        Me.oef40.TabIndex = 2059
        Me.oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef39
        '
        Me.oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef39.ForeColor = System.Drawing.Color.Black
        Me.oef39.Location = New System.Drawing.Point(638, 337)
        Me.oef39.Name = "oef39"
        Me.oef39.Size = New System.Drawing.Size(120, 30)
        Me.oef39.TabIndex = 2058
        Me.oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef38
        '
        Me.oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef38.ForeColor = System.Drawing.Color.Black
        Me.oef38.Location = New System.Drawing.Point(638, 301)
        Me.oef38.Name = "oef38"
        Me.oef38.Size = New System.Drawing.Size(120, 30)
        Me.oef38.TabIndex = 2057
        Me.oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef37
        '
        Me.oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef37.ForeColor = System.Drawing.Color.Black
        Me.oef37.Location = New System.Drawing.Point(638, 264)
        Me.oef37.Name = "oef37"
        Me.oef37.Size = New System.Drawing.Size(120, 30)
        Me.oef37.TabIndex = 2056
        Me.oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef36
        '
        Me.oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef36.ForeColor = System.Drawing.Color.Black
        Me.oef36.Location = New System.Drawing.Point(638, 227)
        Me.oef36.Name = "oef36"
        Me.oef36.Size = New System.Drawing.Size(120, 30)
        Me.oef36.TabIndex = 2055
        Me.oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef35
        '
        Me.oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef35.ForeColor = System.Drawing.Color.Black
        Me.oef35.Location = New System.Drawing.Point(638, 164)
        Me.oef35.Name = "oef35"
        Me.oef35.Size = New System.Drawing.Size(120, 30)
        Me.oef35.TabIndex = 2054
        Me.oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef34
        '
        Me.oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef34.ForeColor = System.Drawing.Color.Black
        Me.oef34.Location = New System.Drawing.Point(638, 128)
        Me.oef34.Name = "oef34"
        Me.oef34.Size = New System.Drawing.Size(120, 30)
        Me.oef34.TabIndex = 2053
        Me.oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef33
        '
        Me.oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef33.ForeColor = System.Drawing.Color.Black
        Me.oef33.Location = New System.Drawing.Point(638, 92)
        Me.oef33.Name = "oef33"
        Me.oef33.Size = New System.Drawing.Size(120, 30)
        Me.oef33.TabIndex = 2052
        Me.oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef32
        '
        Me.oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef32.ForeColor = System.Drawing.Color.Black
        Me.oef32.Location = New System.Drawing.Point(638, 57)
        Me.oef32.Name = "oef32"
        Me.oef32.Size = New System.Drawing.Size(120, 30)
        Me.oef32.TabIndex = 2051
        Me.oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef31
        '
        Me.oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef31.ForeColor = System.Drawing.Color.Black
        Me.oef31.Location = New System.Drawing.Point(638, 22)
        Me.oef31.Name = "oef31"
        Me.oef31.Size = New System.Drawing.Size(120, 30)
        Me.oef31.TabIndex = 2050
        Me.oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef30
        '
        Me.oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef30.ForeColor = System.Drawing.Color.Black
        Me.oef30.Location = New System.Drawing.Point(435, 372)
        Me.oef30.Name = "oef30"
        Me.oef30.Size = New System.Drawing.Size(120, 30)
        Me.oef30.TabIndex = 2049
        Me.oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef29
        '
        Me.oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef29.ForeColor = System.Drawing.Color.Black
        Me.oef29.Location = New System.Drawing.Point(435, 337)
        Me.oef29.Name = "oef29"
        Me.oef29.Size = New System.Drawing.Size(120, 30)
        Me.oef29.TabIndex = 2048
        Me.oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef28
        '
        Me.oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef28.ForeColor = System.Drawing.Color.Black
        Me.oef28.Location = New System.Drawing.Point(435, 301)
        Me.oef28.Name = "oef28"
        Me.oef28.Size = New System.Drawing.Size(120, 30)
        Me.oef28.TabIndex = 2047
        Me.oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef27
        '
        Me.oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef27.ForeColor = System.Drawing.Color.Black
        Me.oef27.Location = New System.Drawing.Point(435, 264)
        Me.oef27.Name = "oef27"
        Me.oef27.Size = New System.Drawing.Size(120, 30)
        Me.oef27.TabIndex = 2046
        Me.oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef26
        '
        Me.oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef26.ForeColor = System.Drawing.Color.Black
        Me.oef26.Location = New System.Drawing.Point(435, 227)
        Me.oef26.Name = "oef26"
        Me.oef26.Size = New System.Drawing.Size(120, 30)
        Me.oef26.TabIndex = 2045
        Me.oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef25
        '
        Me.oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef25.ForeColor = System.Drawing.Color.Black
        Me.oef25.Location = New System.Drawing.Point(435, 164)
        Me.oef25.Name = "oef25"
        Me.oef25.Size = New System.Drawing.Size(120, 30)
        Me.oef25.TabIndex = 2044
        Me.oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef24
        '
        Me.oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef24.ForeColor = System.Drawing.Color.Black
        Me.oef24.Location = New System.Drawing.Point(435, 128)
        Me.oef24.Name = "oef24"
        Me.oef24.Size = New System.Drawing.Size(120, 30)
        Me.oef24.TabIndex = 2043
        Me.oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef23
        '
        Me.oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef23.ForeColor = System.Drawing.Color.Black
        Me.oef23.Location = New System.Drawing.Point(435, 92)
        Me.oef23.Name = "oef23"
        Me.oef23.Size = New System.Drawing.Size(120, 30)
        Me.oef23.TabIndex = 2042
        Me.oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef22
        '
        Me.oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef22.ForeColor = System.Drawing.Color.Black
        Me.oef22.Location = New System.Drawing.Point(435, 57)
        Me.oef22.Name = "oef22"
        Me.oef22.Size = New System.Drawing.Size(120, 30)
        Me.oef22.TabIndex = 2041
        Me.oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef21
        '
        Me.oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef21.ForeColor = System.Drawing.Color.Black
        Me.oef21.Location = New System.Drawing.Point(435, 22)
        Me.oef21.Name = "oef21"
        Me.oef21.Size = New System.Drawing.Size(120, 30)
        Me.oef21.TabIndex = 2040
        Me.oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef11
        '
        Me.oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef11.ForeColor = System.Drawing.Color.Black
        Me.oef11.Location = New System.Drawing.Point(231, 22)
        Me.oef11.Name = "oef11"
        Me.oef11.Size = New System.Drawing.Size(120, 30)
        Me.oef11.TabIndex = 2039
        Me.oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef12
        '
        Me.oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef12.ForeColor = System.Drawing.Color.Black
        Me.oef12.Location = New System.Drawing.Point(231, 57)
        Me.oef12.Name = "oef12"
        Me.oef12.Size = New System.Drawing.Size(120, 30)
        Me.oef12.TabIndex = 2038
        Me.oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef13
        '
        Me.oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef13.ForeColor = System.Drawing.Color.Black
        Me.oef13.Location = New System.Drawing.Point(231, 92)
        Me.oef13.Name = "oef13"
        Me.oef13.Size = New System.Drawing.Size(120, 30)
        Me.oef13.TabIndex = 2037
        Me.oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef14
        '
        Me.oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef14.ForeColor = System.Drawing.Color.Black
        Me.oef14.Location = New System.Drawing.Point(231, 128)
        Me.oef14.Name = "oef14"
        Me.oef14.Size = New System.Drawing.Size(120, 30)
        Me.oef14.TabIndex = 2036
        Me.oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef15
        '
        Me.oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef15.ForeColor = System.Drawing.Color.Black
        Me.oef15.Location = New System.Drawing.Point(231, 164)
        Me.oef15.Name = "oef15"
        Me.oef15.Size = New System.Drawing.Size(120, 30)
        Me.oef15.TabIndex = 2035
        Me.oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef20
        '
        Me.oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef20.ForeColor = System.Drawing.Color.Black
        Me.oef20.Location = New System.Drawing.Point(231, 372)
        Me.oef20.Name = "oef20"
        Me.oef20.Size = New System.Drawing.Size(120, 30)
        Me.oef20.TabIndex = 2034
        Me.oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef19
        '
        Me.oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef19.ForeColor = System.Drawing.Color.Black
        Me.oef19.Location = New System.Drawing.Point(231, 337)
        Me.oef19.Name = "oef19"
        Me.oef19.Size = New System.Drawing.Size(120, 30)
        Me.oef19.TabIndex = 2033
        Me.oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef18
        '
        Me.oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef18.ForeColor = System.Drawing.Color.Black
        Me.oef18.Location = New System.Drawing.Point(231, 301)
        Me.oef18.Name = "oef18"
        Me.oef18.Size = New System.Drawing.Size(120, 30)
        Me.oef18.TabIndex = 2032
        Me.oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef17
        '
        Me.oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef17.ForeColor = System.Drawing.Color.Black
        Me.oef17.Location = New System.Drawing.Point(231, 264)
        Me.oef17.Name = "oef17"
        Me.oef17.Size = New System.Drawing.Size(120, 30)
        Me.oef17.TabIndex = 2031
        Me.oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef16
        '
        Me.oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef16.ForeColor = System.Drawing.Color.Black
        Me.oef16.Location = New System.Drawing.Point(231, 227)
        Me.oef16.Name = "oef16"
        Me.oef16.Size = New System.Drawing.Size(120, 30)
        Me.oef16.TabIndex = 2030
        Me.oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef10
        '
        Me.oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef10.ForeColor = System.Drawing.Color.Black
        Me.oef10.Location = New System.Drawing.Point(30, 372)
        Me.oef10.Name = "oef10"
        Me.oef10.Size = New System.Drawing.Size(120, 30)
        Me.oef10.TabIndex = 2029
        Me.oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef9
        '
        Me.oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef9.ForeColor = System.Drawing.Color.Black
        Me.oef9.Location = New System.Drawing.Point(30, 337)
        Me.oef9.Name = "oef9"
        Me.oef9.Size = New System.Drawing.Size(120, 30)
        Me.oef9.TabIndex = 2028
        Me.oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef8
        '
        Me.oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef8.ForeColor = System.Drawing.Color.Black
        Me.oef8.Location = New System.Drawing.Point(30, 301)
        Me.oef8.Name = "oef8"
        Me.oef8.Size = New System.Drawing.Size(120, 30)
        Me.oef8.TabIndex = 2027
        Me.oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef7
        '
        Me.oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef7.ForeColor = System.Drawing.Color.Black
        Me.oef7.Location = New System.Drawing.Point(30, 264)
        Me.oef7.Name = "oef7"
        Me.oef7.Size = New System.Drawing.Size(120, 30)
        Me.oef7.TabIndex = 2026
        Me.oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef6
        '
        Me.oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef6.ForeColor = System.Drawing.Color.Black
        Me.oef6.Location = New System.Drawing.Point(30, 227)
        Me.oef6.Name = "oef6"
        Me.oef6.Size = New System.Drawing.Size(120, 30)
        Me.oef6.TabIndex = 2025
        Me.oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef5
        '
        Me.oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef5.ForeColor = System.Drawing.Color.Black
        Me.oef5.Location = New System.Drawing.Point(30, 164)
        Me.oef5.Name = "oef5"
        Me.oef5.Size = New System.Drawing.Size(120, 30)
        Me.oef5.TabIndex = 2024
        Me.oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef4
        '
        Me.oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef4.ForeColor = System.Drawing.Color.Black
        Me.oef4.Location = New System.Drawing.Point(30, 128)
        Me.oef4.Name = "oef4"
        Me.oef4.Size = New System.Drawing.Size(120, 30)
        Me.oef4.TabIndex = 2023
        Me.oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef3
        '
        Me.oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef3.ForeColor = System.Drawing.Color.Black
        Me.oef3.Location = New System.Drawing.Point(30, 92)
        Me.oef3.Name = "oef3"
        Me.oef3.Size = New System.Drawing.Size(120, 30)
        Me.oef3.TabIndex = 2022
        Me.oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef2
        '
        Me.oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef2.ForeColor = System.Drawing.Color.Black
        Me.oef2.Location = New System.Drawing.Point(30, 57)
        Me.oef2.Name = "oef2"
        Me.oef2.Size = New System.Drawing.Size(120, 30)
        Me.oef2.TabIndex = 2021
        Me.oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef1
        '
        Me.oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef1.ForeColor = System.Drawing.Color.Black
        Me.oef1.Location = New System.Drawing.Point(30, 22)
        Me.oef1.Name = "oef1"
        Me.oef1.Size = New System.Drawing.Size(120, 30)
        Me.oef1.TabIndex = 2020
        Me.oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTijd2
        '
        Me.lbTijd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbTijd2.Location = New System.Drawing.Point(873, 632)
        Me.lbTijd2.Name = "lbTijd2"
        Me.lbTijd2.Size = New System.Drawing.Size(66, 42)
        Me.lbTijd2.TabIndex = 4401
        Me.lbTijd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTijd2.Visible = False
        '
        'lbTijd1
        '
        Me.lbTijd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd1.ForeColor = System.Drawing.Color.Magenta
        Me.lbTijd1.Location = New System.Drawing.Point(873, 632)
        Me.lbTijd1.Name = "lbTijd1"
        Me.lbTijd1.Size = New System.Drawing.Size(66, 42)
        Me.lbTijd1.TabIndex = 4400
        Me.lbTijd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTijd1.Visible = False
        '
        'lbSec
        '
        Me.lbSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSec.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSec.ForeColor = System.Drawing.Color.Magenta
        Me.lbSec.Location = New System.Drawing.Point(929, 632)
        Me.lbSec.Name = "lbSec"
        Me.lbSec.Size = New System.Drawing.Size(66, 42)
        Me.lbSec.TabIndex = 4399
        Me.lbSec.Text = "sec."
        Me.lbSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSec.Visible = False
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
        Me.uit.TabIndex = 4413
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
        Me.aan.TabIndex = 4412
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
        Me.btUit.TabIndex = 4411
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
        Me.btAan.TabIndex = 4410
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4409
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
        Me.punten.Size = New System.Drawing.Size(850, 41)

    End Sub

End Class
