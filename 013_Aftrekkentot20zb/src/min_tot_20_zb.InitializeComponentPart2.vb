Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_zb))
        '
        'v31
        '
        Me.v31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v31.ForeColor = System.Drawing.Color.Blue
        Me.v31.Location = New System.Drawing.Point(655, 69)
        Me.v31.Name = "v31"
        Me.v31.Size = New System.Drawing.Size(40, 30)
        Me.v31.TabIndex = 4450
        Me.v31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v30
        '
        Me.v30.BackColor = System.Drawing.Color.LemonChiffon
        Me.v30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v30.ForeColor = System.Drawing.Color.Blue
        Me.v30.Location = New System.Drawing.Point(478, 430)
        Me.v30.Name = "v30"
        Me.v30.Size = New System.Drawing.Size(40, 30)
        Me.v30.TabIndex = 4449
        Me.v30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v29
        '
        Me.v29.BackColor = System.Drawing.Color.LemonChiffon
        Me.v29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v29.ForeColor = System.Drawing.Color.Blue
        Me.v29.Location = New System.Drawing.Point(478, 393)
        Me.v29.Name = "v29"
        Me.v29.Size = New System.Drawing.Size(40, 30)
        Me.v29.TabIndex = 4448
        Me.v29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v28
        '
        Me.v28.BackColor = System.Drawing.Color.LemonChiffon
        Me.v28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v28.ForeColor = System.Drawing.Color.Blue
        Me.v28.Location = New System.Drawing.Point(478, 357)
        Me.v28.Name = "v28"
        Me.v28.Size = New System.Drawing.Size(40, 30)
        Me.v28.TabIndex = 4447
        Me.v28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v27
        '
        Me.v27.BackColor = System.Drawing.Color.LemonChiffon
        Me.v27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v27.ForeColor = System.Drawing.Color.Blue
        Me.v27.Location = New System.Drawing.Point(478, 321)
        Me.v27.Name = "v27"
        Me.v27.Size = New System.Drawing.Size(40, 30)
        Me.v27.TabIndex = 4446
        Me.v27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v26
        '
        Me.v26.BackColor = System.Drawing.Color.LemonChiffon
        Me.v26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v26.ForeColor = System.Drawing.Color.Blue
        Me.v26.Location = New System.Drawing.Point(478, 285)
        Me.v26.Name = "v26"
        Me.v26.Size = New System.Drawing.Size(40, 30)
        Me.v26.TabIndex = 4445
        Me.v26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v25
        '
        Me.v25.BackColor = System.Drawing.Color.LemonChiffon
        Me.v25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v25.ForeColor = System.Drawing.Color.Blue
        Me.v25.Location = New System.Drawing.Point(486, 215)
        Me.v25.Name = "v25"
        Me.v25.Size = New System.Drawing.Size(40, 30)
        Me.v25.TabIndex = 4444
        Me.v25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v24
        '
        Me.v24.BackColor = System.Drawing.Color.LemonChiffon
        Me.v24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v24.ForeColor = System.Drawing.Color.Blue
        Me.v24.Location = New System.Drawing.Point(486, 179)
        Me.v24.Name = "v24"
        Me.v24.Size = New System.Drawing.Size(40, 30)
        Me.v24.TabIndex = 4443
        Me.v24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v23
        '
        Me.v23.BackColor = System.Drawing.Color.LemonChiffon
        Me.v23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v23.ForeColor = System.Drawing.Color.Blue
        Me.v23.Location = New System.Drawing.Point(486, 145)
        Me.v23.Name = "v23"
        Me.v23.Size = New System.Drawing.Size(40, 30)
        Me.v23.TabIndex = 4442
        Me.v23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v22
        '
        Me.v22.BackColor = System.Drawing.Color.LemonChiffon
        Me.v22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v22.ForeColor = System.Drawing.Color.Blue
        Me.v22.Location = New System.Drawing.Point(486, 105)
        Me.v22.Name = "v22"
        Me.v22.Size = New System.Drawing.Size(40, 30)
        Me.v22.TabIndex = 4441
        Me.v22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v21
        '
        Me.v21.BackColor = System.Drawing.Color.LemonChiffon
        Me.v21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v21.ForeColor = System.Drawing.Color.Blue
        Me.v21.Location = New System.Drawing.Point(486, 69)
        Me.v21.Name = "v21"
        Me.v21.Size = New System.Drawing.Size(40, 30)
        Me.v21.TabIndex = 4440
        Me.v21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v20
        '
        Me.v20.BackColor = System.Drawing.Color.LemonChiffon
        Me.v20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v20.ForeColor = System.Drawing.Color.Blue
        Me.v20.Location = New System.Drawing.Point(309, 430)
        Me.v20.Name = "v20"
        Me.v20.Size = New System.Drawing.Size(40, 30)
        Me.v20.TabIndex = 4439
        Me.v20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v19
        '
        Me.v19.BackColor = System.Drawing.Color.LemonChiffon
        Me.v19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v19.ForeColor = System.Drawing.Color.Blue
        Me.v19.Location = New System.Drawing.Point(309, 394)
        Me.v19.Name = "v19"
        Me.v19.Size = New System.Drawing.Size(40, 30)
        Me.v19.TabIndex = 4438
        Me.v19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v18
        '
        Me.v18.BackColor = System.Drawing.Color.LemonChiffon
        Me.v18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v18.ForeColor = System.Drawing.Color.Blue
        Me.v18.Location = New System.Drawing.Point(309, 358)
        Me.v18.Name = "v18"
        Me.v18.Size = New System.Drawing.Size(40, 30)
        Me.v18.TabIndex = 4437
        Me.v18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v17
        '
        Me.v17.BackColor = System.Drawing.Color.LemonChiffon
        Me.v17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v17.ForeColor = System.Drawing.Color.Blue
        Me.v17.Location = New System.Drawing.Point(309, 322)
        Me.v17.Name = "v17"
        Me.v17.Size = New System.Drawing.Size(40, 30)
        Me.v17.TabIndex = 4436
        Me.v17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'info1a
        '
        Me.info1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.info1a.Cursor = System.Windows.Forms.Cursors.No
        Me.info1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1a.ForeColor = System.Drawing.Color.Red
        Me.info1a.Location = New System.Drawing.Point(5, 465)
        Me.info1a.Name = "info1a"
        Me.info1a.Size = New System.Drawing.Size(868, 78)
        Me.info1a.TabIndex = 4355
        Me.info1a.Text = "Als de eerste oefening ingevuld is, verschijnt rechts onderaan een chronometer."
        Me.info1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info1a.Visible = False
        '
        'v16
        '
        Me.v16.BackColor = System.Drawing.Color.LemonChiffon
        Me.v16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v16.ForeColor = System.Drawing.Color.Blue
        Me.v16.Location = New System.Drawing.Point(309, 286)
        Me.v16.Name = "v16"
        Me.v16.Size = New System.Drawing.Size(40, 30)
        Me.v16.TabIndex = 4435
        Me.v16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v15
        '
        Me.v15.BackColor = System.Drawing.Color.LemonChiffon
        Me.v15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v15.ForeColor = System.Drawing.Color.Blue
        Me.v15.Location = New System.Drawing.Point(310, 215)
        Me.v15.Name = "v15"
        Me.v15.Size = New System.Drawing.Size(40, 30)
        Me.v15.TabIndex = 4434
        Me.v15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v14
        '
        Me.v14.BackColor = System.Drawing.Color.LemonChiffon
        Me.v14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v14.ForeColor = System.Drawing.Color.Blue
        Me.v14.Location = New System.Drawing.Point(310, 179)
        Me.v14.Name = "v14"
        Me.v14.Size = New System.Drawing.Size(40, 30)
        Me.v14.TabIndex = 4433
        Me.v14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v13
        '
        Me.v13.BackColor = System.Drawing.Color.LemonChiffon
        Me.v13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v13.ForeColor = System.Drawing.Color.Blue
        Me.v13.Location = New System.Drawing.Point(310, 143)
        Me.v13.Name = "v13"
        Me.v13.Size = New System.Drawing.Size(40, 30)
        Me.v13.TabIndex = 4432
        Me.v13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v12
        '
        Me.v12.BackColor = System.Drawing.Color.LemonChiffon
        Me.v12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v12.ForeColor = System.Drawing.Color.Blue
        Me.v12.Location = New System.Drawing.Point(310, 105)
        Me.v12.Name = "v12"
        Me.v12.Size = New System.Drawing.Size(40, 30)
        Me.v12.TabIndex = 4431
        Me.v12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v11
        '
        Me.v11.BackColor = System.Drawing.Color.LemonChiffon
        Me.v11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v11.ForeColor = System.Drawing.Color.Blue
        Me.v11.Location = New System.Drawing.Point(310, 69)
        Me.v11.Name = "v11"
        Me.v11.Size = New System.Drawing.Size(40, 30)
        Me.v11.TabIndex = 4430
        Me.v11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v10
        '
        Me.v10.BackColor = System.Drawing.Color.LemonChiffon
        Me.v10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v10.ForeColor = System.Drawing.Color.Blue
        Me.v10.Location = New System.Drawing.Point(136, 430)
        Me.v10.Name = "v10"
        Me.v10.Size = New System.Drawing.Size(40, 30)
        Me.v10.TabIndex = 4429
        Me.v10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v9
        '
        Me.v9.BackColor = System.Drawing.Color.LemonChiffon
        Me.v9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v9.ForeColor = System.Drawing.Color.Blue
        Me.v9.Location = New System.Drawing.Point(136, 394)
        Me.v9.Name = "v9"
        Me.v9.Size = New System.Drawing.Size(40, 30)
        Me.v9.TabIndex = 4428
        Me.v9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v8
        '
        Me.v8.BackColor = System.Drawing.Color.LemonChiffon
        Me.v8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v8.ForeColor = System.Drawing.Color.Blue
        Me.v8.Location = New System.Drawing.Point(136, 358)
        Me.v8.Name = "v8"
        Me.v8.Size = New System.Drawing.Size(40, 30)
        Me.v8.TabIndex = 4427
        Me.v8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v7
        '
        Me.v7.BackColor = System.Drawing.Color.LemonChiffon
        Me.v7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v7.ForeColor = System.Drawing.Color.Blue
        Me.v7.Location = New System.Drawing.Point(136, 322)
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(40, 30)
        Me.v7.TabIndex = 4426
        Me.v7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v6
        '
        Me.v6.BackColor = System.Drawing.Color.LemonChiffon
        Me.v6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v6.ForeColor = System.Drawing.Color.Blue
        Me.v6.Location = New System.Drawing.Point(136, 286)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(40, 30)
        Me.v6.TabIndex = 4425
        Me.v6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v5
        '
        Me.v5.BackColor = System.Drawing.Color.LemonChiffon
        Me.v5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v5.ForeColor = System.Drawing.Color.Blue
        Me.v5.Location = New System.Drawing.Point(136, 215)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(40, 30)
        Me.v5.TabIndex = 4424
        Me.v5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v4
        '
        Me.v4.BackColor = System.Drawing.Color.LemonChiffon
        Me.v4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4.ForeColor = System.Drawing.Color.Blue
        Me.v4.Location = New System.Drawing.Point(136, 179)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(40, 30)
        Me.v4.TabIndex = 4423
        Me.v4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v3
        '
        Me.v3.BackColor = System.Drawing.Color.LemonChiffon
        Me.v3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3.ForeColor = System.Drawing.Color.Blue
        Me.v3.Location = New System.Drawing.Point(136, 143)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(40, 30)
        Me.v3.TabIndex = 4422
        Me.v3.Text = "2"
        Me.v3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v2
        '
        Me.v2.BackColor = System.Drawing.Color.LemonChiffon
        Me.v2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2.ForeColor = System.Drawing.Color.Blue
        Me.v2.Location = New System.Drawing.Point(136, 105)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(40, 30)
        Me.v2.TabIndex = 4421
        Me.v2.Text = "12"
        Me.v2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v1
        '
        Me.v1.BackColor = System.Drawing.Color.LemonChiffon
        Me.v1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1.ForeColor = System.Drawing.Color.Blue
        Me.v1.Location = New System.Drawing.Point(136, 69)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(40, 30)
        Me.v1.TabIndex = 4420
        Me.v1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'oef40
        '
        Me.oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef40.ForeColor = System.Drawing.Color.Black
        Me.oef40.Location = New System.Drawing.Point(537, 430)
        Me.oef40.Name = "oef40"
        Me.oef40.Size = New System.Drawing.Size(120, 30)
        Me.oef40.TabIndex = 4419
        Me.oef40.Text = "19 - 14  ="
        Me.oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef39
        '
        Me.oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef39.ForeColor = System.Drawing.Color.Black
        Me.oef39.Location = New System.Drawing.Point(537, 394)
        Me.oef39.Name = "oef39"
        Me.oef39.Size = New System.Drawing.Size(120, 30)
        Me.oef39.TabIndex = 4418
        Me.oef39.Text = "19 -   5  ="
        Me.oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef38
        '
        Me.oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef38.ForeColor = System.Drawing.Color.Black
        Me.oef38.Location = New System.Drawing.Point(537, 358)
        Me.oef38.Name = "oef38"
        Me.oef38.Size = New System.Drawing.Size(120, 30)
        Me.oef38.TabIndex = 4417
        Me.oef38.Text = "16 - 15  ="
        Me.oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef37
        '
        Me.oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef37.ForeColor = System.Drawing.Color.Black
        Me.oef37.Location = New System.Drawing.Point(537, 322)
        Me.oef37.Name = "oef37"
        Me.oef37.Size = New System.Drawing.Size(120, 30)
        Me.oef37.TabIndex = 4416
        Me.oef37.Text = "16 -   4  ="
        Me.oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef36
        '
        Me.oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef36.ForeColor = System.Drawing.Color.Black
        Me.oef36.Location = New System.Drawing.Point(537, 286)
        Me.oef36.Name = "oef36"
        Me.oef36.Size = New System.Drawing.Size(120, 30)
        Me.oef36.TabIndex = 4415
        Me.oef36.Text = "19 - 12  ="
        Me.oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef35
        '
        Me.oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef35.ForeColor = System.Drawing.Color.Black
        Me.oef35.Location = New System.Drawing.Point(537, 215)
        Me.oef35.Name = "oef35"
        Me.oef35.Size = New System.Drawing.Size(120, 30)
        Me.oef35.TabIndex = 4414
        Me.oef35.Text = "18 - 14  ="
        Me.oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef34
        '
        Me.oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef34.ForeColor = System.Drawing.Color.Black
        Me.oef34.Location = New System.Drawing.Point(537, 179)
        Me.oef34.Name = "oef34"
        Me.oef34.Size = New System.Drawing.Size(120, 30)
        Me.oef34.TabIndex = 4413
        Me.oef34.Text = "18 -   3  ="
        Me.oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef33
        '
        Me.oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef33.ForeColor = System.Drawing.Color.Black
        Me.oef33.Location = New System.Drawing.Point(537, 143)
        Me.oef33.Name = "oef33"
        Me.oef33.Size = New System.Drawing.Size(120, 30)
        Me.oef33.TabIndex = 4412
        Me.oef33.Text = "16 -   3  ="
        Me.oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef32
        '
        Me.oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef32.ForeColor = System.Drawing.Color.Black
        Me.oef32.Location = New System.Drawing.Point(537, 106)
        Me.oef32.Name = "oef32"
        Me.oef32.Size = New System.Drawing.Size(120, 30)
        Me.oef32.TabIndex = 4411
        Me.oef32.Text = "16 - 13  ="
        Me.oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef31
        '
        Me.oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef31.ForeColor = System.Drawing.Color.Black
        Me.oef31.Location = New System.Drawing.Point(537, 69)
        Me.oef31.Name = "oef31"
        Me.oef31.Size = New System.Drawing.Size(120, 30)
        Me.oef31.TabIndex = 4410
        Me.oef31.Text = "17 - 14  ="
        Me.oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef30
        '
        Me.oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef30.ForeColor = System.Drawing.Color.Black
        Me.oef30.Location = New System.Drawing.Point(368, 430)
        Me.oef30.Name = "oef30"
        Me.oef30.Size = New System.Drawing.Size(120, 30)
        Me.oef30.TabIndex = 4409
        Me.oef30.Text = "17 -   4  ="
        Me.oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef29
        '
        Me.oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef29.ForeColor = System.Drawing.Color.Black
        Me.oef29.Location = New System.Drawing.Point(368, 394)
        Me.oef29.Name = "oef29"
        Me.oef29.Size = New System.Drawing.Size(120, 30)
        Me.oef29.TabIndex = 4408
        Me.oef29.Text = "19 -   3  ="
        Me.oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef28
        '
        Me.oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef28.ForeColor = System.Drawing.Color.Black
        Me.oef28.Location = New System.Drawing.Point(368, 358)
        Me.oef28.Name = "oef28"
        Me.oef28.Size = New System.Drawing.Size(120, 30)
        Me.oef28.TabIndex = 4407
        Me.oef28.Text = "19 -   6  ="
        Me.oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef27
        '
        Me.oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef27.ForeColor = System.Drawing.Color.Black
        Me.oef27.Location = New System.Drawing.Point(368, 322)
        Me.oef27.Name = "oef27"
        Me.oef27.Size = New System.Drawing.Size(120, 30)
        Me.oef27.TabIndex = 4406
        Me.oef27.Text = "19 - 13  ="
        Me.oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef26
        '
        Me.oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef26.ForeColor = System.Drawing.Color.Black
        Me.oef26.Location = New System.Drawing.Point(368, 286)
        Me.oef26.Name = "oef26"
        Me.oef26.Size = New System.Drawing.Size(120, 30)
        Me.oef26.TabIndex = 4405
        Me.oef26.Text = "19 - 16  ="
        Me.oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef25
        '
        Me.oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef25.ForeColor = System.Drawing.Color.Black
        Me.oef25.Location = New System.Drawing.Point(368, 215)
        Me.oef25.Name = "oef25"
        Me.oef25.Size = New System.Drawing.Size(120, 30)
        Me.oef25.TabIndex = 4404
        Me.oef25.Text = "15 - 11  ="
        Me.oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef24
        '
        Me.oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef24.ForeColor = System.Drawing.Color.Black
        Me.oef24.Location = New System.Drawing.Point(368, 179)
        Me.oef24.Name = "oef24"
        Me.oef24.Size = New System.Drawing.Size(120, 30)
        Me.oef24.TabIndex = 4403
        Me.oef24.Text = "17 -   2  ="
        Me.oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef23
        '
        Me.oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef23.ForeColor = System.Drawing.Color.Black
        Me.oef23.Location = New System.Drawing.Point(368, 143)
        Me.oef23.Name = "oef23"
        Me.oef23.Size = New System.Drawing.Size(120, 30)
        Me.oef23.TabIndex = 4402
        Me.oef23.Text = "19 -   7  ="
        Me.oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef22
        '
        Me.oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef22.ForeColor = System.Drawing.Color.Black
        Me.oef22.Location = New System.Drawing.Point(368, 106)
        Me.oef22.Name = "oef22"
        Me.oef22.Size = New System.Drawing.Size(120, 30)
        Me.oef22.TabIndex = 4401
        Me.oef22.Text = "19 - 17  ="
        Me.oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef21
        '
        Me.oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef21.ForeColor = System.Drawing.Color.Black
        Me.oef21.Location = New System.Drawing.Point(368, 69)
        Me.oef21.Name = "oef21"
        Me.oef21.Size = New System.Drawing.Size(120, 30)
        Me.oef21.TabIndex = 4400
        Me.oef21.Text = "15 - 12  ="
        Me.oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef11
        '
        Me.oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef11.ForeColor = System.Drawing.Color.Black
        Me.oef11.Location = New System.Drawing.Point(192, 69)
        Me.oef11.Name = "oef11"
        Me.oef11.Size = New System.Drawing.Size(120, 30)
        Me.oef11.TabIndex = 4399
        Me.oef11.Text = "17 - 13  ="
        Me.oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef12
        '
        Me.oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef12.ForeColor = System.Drawing.Color.Black
        Me.oef12.Location = New System.Drawing.Point(192, 106)
        Me.oef12.Name = "oef12"
        Me.oef12.Size = New System.Drawing.Size(120, 30)
        Me.oef12.TabIndex = 4398
        Me.oef12.Text = "18 - 16  ="
        Me.oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef13
        '
        Me.oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef13.ForeColor = System.Drawing.Color.Black
        Me.oef13.Location = New System.Drawing.Point(192, 143)
        Me.oef13.Name = "oef13"
        Me.oef13.Size = New System.Drawing.Size(120, 30)
        Me.oef13.TabIndex = 4397
        Me.oef13.Text = "18 -   6  ="
        Me.oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef14
        '
        Me.oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef14.ForeColor = System.Drawing.Color.Black
        Me.oef14.Location = New System.Drawing.Point(192, 181)
        Me.oef14.Name = "oef14"
        Me.oef14.Size = New System.Drawing.Size(120, 30)
        Me.oef14.TabIndex = 4396
        Me.oef14.Text = "17 -   3  ="
        Me.oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef15
        '
        Me.oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef15.ForeColor = System.Drawing.Color.Black
        Me.oef15.Location = New System.Drawing.Point(192, 215)
        Me.oef15.Name = "oef15"
        Me.oef15.Size = New System.Drawing.Size(120, 30)
        Me.oef15.TabIndex = 4395
        Me.oef15.Text = "19 -   6  ="
        Me.oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef20
        '
        Me.oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef20.ForeColor = System.Drawing.Color.Black
        Me.oef20.Location = New System.Drawing.Point(192, 430)
        Me.oef20.Name = "oef20"
        Me.oef20.Size = New System.Drawing.Size(120, 30)
        Me.oef20.TabIndex = 4394
        Me.oef20.Text = "15 -   2  ="
        Me.oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef19
        '
        Me.oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef19.ForeColor = System.Drawing.Color.Black
        Me.oef19.Location = New System.Drawing.Point(192, 394)
        Me.oef19.Name = "oef19"
        Me.oef19.Size = New System.Drawing.Size(120, 30)
        Me.oef19.TabIndex = 4393
        Me.oef19.Text = "18 -   7  ="
        Me.oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef18
        '
        Me.oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef18.ForeColor = System.Drawing.Color.Black
        Me.oef18.Location = New System.Drawing.Point(192, 358)
        Me.oef18.Name = "oef18"
        Me.oef18.Size = New System.Drawing.Size(120, 30)
        Me.oef18.TabIndex = 4392
        Me.oef18.Text = "18 - 17  ="
        Me.oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef17
        '
        Me.oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef17.ForeColor = System.Drawing.Color.Black
        Me.oef17.Location = New System.Drawing.Point(192, 322)
        Me.oef17.Name = "oef17"
        Me.oef17.Size = New System.Drawing.Size(120, 30)
        Me.oef17.TabIndex = 4391
        Me.oef17.Text = "16 - 12  ="
        Me.oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef16
        '
        Me.oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef16.ForeColor = System.Drawing.Color.Black
        Me.oef16.Location = New System.Drawing.Point(192, 286)
        Me.oef16.Name = "oef16"
        Me.oef16.Size = New System.Drawing.Size(120, 30)
        Me.oef16.TabIndex = 4390
        Me.oef16.Text = "19 - 16  ="
        Me.oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef10
        '
        Me.oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef10.ForeColor = System.Drawing.Color.Black
        Me.oef10.Location = New System.Drawing.Point(20, 430)
        Me.oef10.Name = "oef10"
        Me.oef10.Size = New System.Drawing.Size(120, 30)
        Me.oef10.TabIndex = 4389
        Me.oef10.Text = "15 - 14  ="
        Me.oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef9
        '
        Me.oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef9.ForeColor = System.Drawing.Color.Black
        Me.oef9.Location = New System.Drawing.Point(20, 394)
        Me.oef9.Name = "oef9"
        Me.oef9.Size = New System.Drawing.Size(120, 30)
        Me.oef9.TabIndex = 4388
        Me.oef9.Text = "14 -   3  ="
        Me.oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef8
        '
        Me.oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef8.ForeColor = System.Drawing.Color.Black
        Me.oef8.Location = New System.Drawing.Point(20, 358)
        Me.oef8.Name = "oef8"
        Me.oef8.Size = New System.Drawing.Size(120, 30)
        Me.oef8.TabIndex = 4387
        Me.oef8.Text = "18 - 15  ="
        Me.oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef7
        '
        Me.oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef7.ForeColor = System.Drawing.Color.Black
        Me.oef7.Location = New System.Drawing.Point(20, 322)
        Me.oef7.Name = "oef7"
        Me.oef7.Size = New System.Drawing.Size(120, 30)
        Me.oef7.TabIndex = 4386
        Me.oef7.Text = "15 - 13  ="
        Me.oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef6
        '
        Me.oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef6.ForeColor = System.Drawing.Color.Black
        Me.oef6.Location = New System.Drawing.Point(20, 286)
        Me.oef6.Name = "oef6"
        Me.oef6.Size = New System.Drawing.Size(120, 30)
        Me.oef6.TabIndex = 4385
        Me.oef6.Text = "18 -   5  ="
        Me.oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef5
        '
        Me.oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef5.ForeColor = System.Drawing.Color.Black
        Me.oef5.Location = New System.Drawing.Point(20, 215)
        Me.oef5.Name = "oef5"
        Me.oef5.Size = New System.Drawing.Size(120, 30)
        Me.oef5.TabIndex = 4384
        Me.oef5.Text = "15 -   3  ="
        Me.oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef4
        '
        Me.oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef4.ForeColor = System.Drawing.Color.Black
        Me.oef4.Location = New System.Drawing.Point(20, 179)
        Me.oef4.Name = "oef4"
        Me.oef4.Size = New System.Drawing.Size(120, 30)
        Me.oef4.TabIndex = 4383
        Me.oef4.Text = "13 - 12  ="
        Me.oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef3
        '
        Me.oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef3.ForeColor = System.Drawing.Color.Black
        Me.oef3.Location = New System.Drawing.Point(20, 143)
        Me.oef3.Name = "oef3"
        Me.oef3.Size = New System.Drawing.Size(120, 30)
        Me.oef3.TabIndex = 4382
        Me.oef3.Text = "17 - 15  ="
        Me.oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef2
        '
        Me.oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef2.ForeColor = System.Drawing.Color.Black
        Me.oef2.Location = New System.Drawing.Point(20, 106)
        Me.oef2.Name = "oef2"
        Me.oef2.Size = New System.Drawing.Size(120, 30)
        Me.oef2.TabIndex = 4381
        Me.oef2.Text = "14 -   2  ="
        Me.oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef1
        '
        Me.oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef1.ForeColor = System.Drawing.Color.Black
        Me.oef1.Location = New System.Drawing.Point(20, 69)
        Me.oef1.Name = "oef1"
        Me.oef1.Size = New System.Drawing.Size(120, 30)
        Me.oef1.TabIndex = 4380
        Me.oef1.Text = "17 -   5  ="
        Me.oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1c
        '
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(778, 173)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(42, 42)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 4379
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.hulp4)
        Me.Panel10.Controls.Add(Me.hulp3)
        Me.Panel10.Controls.Add(Me.hulp2)
        Me.Panel10.Controls.Add(Me.hulp1)
        Me.Panel10.Location = New System.Drawing.Point(5, 463)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(363, 122)
        Me.Panel10.TabIndex = 2130
        '
        'hulp4
        '
        Me.hulp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp4.ForeColor = System.Drawing.Color.Blue
        Me.hulp4.Location = New System.Drawing.Point(0, 7)
        Me.hulp4.Name = "hulp4"
        Me.hulp4.Size = New System.Drawing.Size(106, 114)
        Me.hulp4.TabIndex = 2107
        Me.hulp4.Text = "VOOR-BEELD"
        Me.hulp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp4.Visible = False
        '
        'hulp3
        '
        Me.hulp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp3.ForeColor = System.Drawing.Color.Magenta
        Me.hulp3.Location = New System.Drawing.Point(106, 83)
        Me.hulp3.Name = "hulp3"
        Me.hulp3.Size = New System.Drawing.Size(256, 38)
        Me.hulp3.TabIndex = 2106
        Me.hulp3.Text = "17 - 14     =       3"
        Me.hulp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp3.Visible = False
        '
        'hulp2
        '
        Me.hulp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2.ForeColor = System.Drawing.Color.Magenta
        Me.hulp2.Location = New System.Drawing.Point(106, 45)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(256, 38)
        Me.hulp2.TabIndex = 2105
        Me.hulp2.Text = "17 -   4     =     13"
        Me.hulp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp2.Visible = False
        '
        'hulp1
        '
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1.ForeColor = System.Drawing.Color.Red
        Me.hulp1.Location = New System.Drawing.Point(106, 7)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(256, 38)
        Me.hulp1.TabIndex = 2104
        Me.hulp1.Text = "  7 -   4     =       3"
        Me.hulp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp1.Visible = False
        '
        'goed1c
        '
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(765, 161)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 2129
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        '
        'goed2c
        '
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(767, 160)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 2128
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        '
        'goed3c
        '
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(723, 119)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(140, 140)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 2127
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        '
        'Panel3a
        '
        Me.Panel3a.Controls.Add(Me.Panel3b1)
        Me.Panel3a.Controls.Add(Me.Panel3a1)
        Me.Panel3a.Controls.Add(Me.Panel3a2)
        Me.Panel3a.Location = New System.Drawing.Point(716, 369)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(148, 100)
        Me.Panel3a.TabIndex = 2126
        '
        'Panel3b1
        '
        Me.Panel3b1.BackColor = System.Drawing.Color.Black
        Me.Panel3b1.Controls.Add(Me.verschil2c)
        Me.Panel3b1.Controls.Add(Me.verschil1c)
        Me.Panel3b1.Location = New System.Drawing.Point(51, 48)
        Me.Panel3b1.Name = "Panel3b1"
        Me.Panel3b1.Size = New System.Drawing.Size(52, 44)
        Me.Panel3b1.TabIndex = 2140
        Me.Panel3b1.Visible = False
        '
        'verschil2c
        '
        Me.verschil2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.verschil2c.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2c.ForeColor = System.Drawing.Color.Blue
        Me.verschil2c.Location = New System.Drawing.Point(22, 2)
        Me.verschil2c.Name = "verschil2c"
        Me.verschil2c.Size = New System.Drawing.Size(28, 40)
        Me.verschil2c.TabIndex = 1861
        Me.verschil2c.Text = "8"
        Me.verschil2c.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'verschil1c
        '
        Me.verschil1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.verschil1c.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1c.ForeColor = System.Drawing.Color.Red
    End Sub

End Class
