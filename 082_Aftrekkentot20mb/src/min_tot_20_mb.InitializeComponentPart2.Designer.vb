Partial Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_mb))
        Me.oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef33.ForeColor = System.Drawing.Color.Black
        Me.oef33.Location = New System.Drawing.Point(6, 74)
        Me.oef33.Name = "oef33"
        Me.oef33.Size = New System.Drawing.Size(120, 30)
        Me.oef33.TabIndex = 4542
        Me.oef33.Text = "15 - 8   ="
        Me.oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef32
        Me.oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef32.ForeColor = System.Drawing.Color.Black
        Me.oef32.Location = New System.Drawing.Point(6, 39)
        Me.oef32.Name = "oef32"
        Me.oef32.Size = New System.Drawing.Size(120, 30)
        Me.oef32.TabIndex = 4541
        Me.oef32.Text = "15 - 7   ="
        Me.oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef31
        Me.oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef31.ForeColor = System.Drawing.Color.Black
        Me.oef31.Location = New System.Drawing.Point(6, 4)
        Me.oef31.Name = "oef31"
        Me.oef31.Size = New System.Drawing.Size(120, 30)
        Me.oef31.TabIndex = 4540
        Me.oef31.Text = "13 - 9   ="
        Me.oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel3c3
        Me.Panel3c3.Controls.Add(Me.v30)
        Me.Panel3c3.Controls.Add(Me.v29)
        Me.Panel3c3.Controls.Add(Me.v28)
        Me.Panel3c3.Controls.Add(Me.v27)
        Me.Panel3c3.Controls.Add(Me.v26)
        Me.Panel3c3.Controls.Add(Me.v25)
        Me.Panel3c3.Controls.Add(Me.v24)
        Me.Panel3c3.Controls.Add(Me.v23)
        Me.Panel3c3.Controls.Add(Me.v22)
        Me.Panel3c3.Controls.Add(Me.v21)
        Me.Panel3c3.Controls.Add(Me.oef30)
        Me.Panel3c3.Controls.Add(Me.oef29)
        Me.Panel3c3.Controls.Add(Me.oef28)
        Me.Panel3c3.Controls.Add(Me.oef27)
        Me.Panel3c3.Controls.Add(Me.oef26)
        Me.Panel3c3.Controls.Add(Me.oef25)
        Me.Panel3c3.Controls.Add(Me.oef24)
        Me.Panel3c3.Controls.Add(Me.oef23)
        Me.Panel3c3.Controls.Add(Me.oef22)
        Me.Panel3c3.Controls.Add(Me.oef21)
        Me.Panel3c3.Location = New System.Drawing.Point(364, 66)
        Me.Panel3c3.Name = "Panel3c3"
        Me.Panel3c3.Size = New System.Drawing.Size(170, 385)
        Me.Panel3c3.TabIndex = 5155
        'v30
        Me.v30.BackColor = System.Drawing.Color.LemonChiffon
        Me.v30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v30.ForeColor = System.Drawing.Color.Blue
        Me.v30.Location = New System.Drawing.Point(124, 351)
        Me.v30.Name = "v30"
        Me.v30.Size = New System.Drawing.Size(40, 30)
        Me.v30.TabIndex = 4549
        Me.v30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v29
        Me.v29.BackColor = System.Drawing.Color.LemonChiffon
        Me.v29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v29.ForeColor = System.Drawing.Color.Blue
        Me.v29.Location = New System.Drawing.Point(124, 316)
        Me.v29.Name = "v29"
        Me.v29.Size = New System.Drawing.Size(40, 30)
        Me.v29.TabIndex = 4548
        Me.v29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v28
        Me.v28.BackColor = System.Drawing.Color.LemonChiffon
        Me.v28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v28.ForeColor = System.Drawing.Color.Blue
        Me.v28.Location = New System.Drawing.Point(124, 281)
        Me.v28.Name = "v28"
        Me.v28.Size = New System.Drawing.Size(40, 30)
        Me.v28.TabIndex = 4547
        Me.v28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v27
        Me.v27.BackColor = System.Drawing.Color.LemonChiffon
        Me.v27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v27.ForeColor = System.Drawing.Color.Blue
        Me.v27.Location = New System.Drawing.Point(124, 246)
        Me.v27.Name = "v27"
        Me.v27.Size = New System.Drawing.Size(40, 30)
        Me.v27.TabIndex = 4546
        Me.v27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v26
        Me.v26.BackColor = System.Drawing.Color.LemonChiffon
        Me.v26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v26.ForeColor = System.Drawing.Color.Blue
        Me.v26.Location = New System.Drawing.Point(124, 211)
        Me.v26.Name = "v26"
        Me.v26.Size = New System.Drawing.Size(40, 30)
        Me.v26.TabIndex = 4545
        Me.v26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v25
        Me.v25.BackColor = System.Drawing.Color.LemonChiffon
        Me.v25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v25.ForeColor = System.Drawing.Color.Blue
        Me.v25.Location = New System.Drawing.Point(124, 144)
        Me.v25.Name = "v25"
        Me.v25.Size = New System.Drawing.Size(40, 30)
        Me.v25.TabIndex = 4544
        Me.v25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v24
        Me.v24.BackColor = System.Drawing.Color.LemonChiffon
        Me.v24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v24.ForeColor = System.Drawing.Color.Blue
        Me.v24.Location = New System.Drawing.Point(124, 109)
        Me.v24.Name = "v24"
        Me.v24.Size = New System.Drawing.Size(40, 30)
        Me.v24.TabIndex = 4543
        Me.v24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v23
        Me.v23.BackColor = System.Drawing.Color.LemonChiffon
        Me.v23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v23.ForeColor = System.Drawing.Color.Blue
        Me.v23.Location = New System.Drawing.Point(124, 74)
        Me.v23.Name = "v23"
        Me.v23.Size = New System.Drawing.Size(40, 30)
        Me.v23.TabIndex = 4542
        Me.v23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v22
        Me.v22.BackColor = System.Drawing.Color.LemonChiffon
        Me.v22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v22.ForeColor = System.Drawing.Color.Blue
        Me.v22.Location = New System.Drawing.Point(124, 39)
        Me.v22.Name = "v22"
        Me.v22.Size = New System.Drawing.Size(40, 30)
        Me.v22.TabIndex = 4541
        Me.v22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v21
        Me.v21.BackColor = System.Drawing.Color.LemonChiffon
        Me.v21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v21.ForeColor = System.Drawing.Color.Blue
        Me.v21.Location = New System.Drawing.Point(124, 4)
        Me.v21.Name = "v21"
        Me.v21.Size = New System.Drawing.Size(40, 30)
        Me.v21.TabIndex = 4540
        Me.v21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef30
        Me.oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef30.ForeColor = System.Drawing.Color.Black
        Me.oef30.Location = New System.Drawing.Point(6, 351)
        Me.oef30.Name = "oef30"
        Me.oef30.Size = New System.Drawing.Size(120, 30)
        Me.oef30.TabIndex = 4539
        Me.oef30.Text = "11 - 5   ="
        Me.oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef29
        Me.oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef29.ForeColor = System.Drawing.Color.Black
        Me.oef29.Location = New System.Drawing.Point(6, 316)
        Me.oef29.Name = "oef29"
        Me.oef29.Size = New System.Drawing.Size(120, 30)
        Me.oef29.TabIndex = 4538
        Me.oef29.Text = "17 - 9   ="
        Me.oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef28
        Me.oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef28.ForeColor = System.Drawing.Color.Black
        Me.oef28.Location = New System.Drawing.Point(6, 281)
        Me.oef28.Name = "oef28"
        Me.oef28.Size = New System.Drawing.Size(120, 30)
        Me.oef28.TabIndex = 4537
        Me.oef28.Text = "16 - 7   ="
        Me.oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef27
        Me.oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef27.ForeColor = System.Drawing.Color.Black
        Me.oef27.Location = New System.Drawing.Point(6, 246)
        Me.oef27.Name = "oef27"
        Me.oef27.Size = New System.Drawing.Size(120, 30)
        Me.oef27.TabIndex = 4536
        Me.oef27.Text = "14 - 9   ="
        Me.oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef26
        Me.oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef26.ForeColor = System.Drawing.Color.Black
        Me.oef26.Location = New System.Drawing.Point(6, 211)
        Me.oef26.Name = "oef26"
        Me.oef26.Size = New System.Drawing.Size(120, 30)
        Me.oef26.TabIndex = 4535
        Me.oef26.Text = "13 - 8   ="
        Me.oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef25
        Me.oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef25.ForeColor = System.Drawing.Color.Black
        Me.oef25.Location = New System.Drawing.Point(6, 144)
        Me.oef25.Name = "oef25"
        Me.oef25.Size = New System.Drawing.Size(120, 30)
        Me.oef25.TabIndex = 4534
        Me.oef25.Text = "13 - 5   ="
        Me.oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef24
        Me.oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef24.ForeColor = System.Drawing.Color.Black
        Me.oef24.Location = New System.Drawing.Point(6, 109)
        Me.oef24.Name = "oef24"
        Me.oef24.Size = New System.Drawing.Size(120, 30)
        Me.oef24.TabIndex = 4533
        Me.oef24.Text = "11 - 4   ="
        Me.oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef23
        Me.oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef23.ForeColor = System.Drawing.Color.Black
        Me.oef23.Location = New System.Drawing.Point(6, 74)
        Me.oef23.Name = "oef23"
        Me.oef23.Size = New System.Drawing.Size(120, 30)
        Me.oef23.TabIndex = 4532
        Me.oef23.Text = "15 - 9   ="
        Me.oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef22
        Me.oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef22.ForeColor = System.Drawing.Color.Black
        Me.oef22.Location = New System.Drawing.Point(6, 39)
        Me.oef22.Name = "oef22"
        Me.oef22.Size = New System.Drawing.Size(120, 30)
        Me.oef22.TabIndex = 4531
        Me.oef22.Text = "15 - 6   ="
        Me.oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef21
        Me.oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef21.ForeColor = System.Drawing.Color.Black
        Me.oef21.Location = New System.Drawing.Point(6, 4)
        Me.oef21.Name = "oef21"
        Me.oef21.Size = New System.Drawing.Size(120, 30)
        Me.oef21.TabIndex = 4530
        Me.oef21.Text = "11 - 2   ="
        Me.oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel3c2
        Me.Panel3c2.Controls.Add(Me.v20)
        Me.Panel3c2.Controls.Add(Me.v19)
        Me.Panel3c2.Controls.Add(Me.v18)
        Me.Panel3c2.Controls.Add(Me.v17)
        Me.Panel3c2.Controls.Add(Me.v16)
        Me.Panel3c2.Controls.Add(Me.v15)
        Me.Panel3c2.Controls.Add(Me.v14)
        Me.Panel3c2.Controls.Add(Me.v13)
        Me.Panel3c2.Controls.Add(Me.v12)
        Me.Panel3c2.Controls.Add(Me.v11)
        Me.Panel3c2.Controls.Add(Me.oef11)
        Me.Panel3c2.Controls.Add(Me.oef12)
        Me.Panel3c2.Controls.Add(Me.oef13)
        Me.Panel3c2.Controls.Add(Me.oef14)
        Me.Panel3c2.Controls.Add(Me.oef15)
        Me.Panel3c2.Controls.Add(Me.oef20)
        Me.Panel3c2.Controls.Add(Me.oef19)
        Me.Panel3c2.Controls.Add(Me.oef18)
        Me.Panel3c2.Controls.Add(Me.oef17)
        Me.Panel3c2.Controls.Add(Me.oef16)
        Me.Panel3c2.Location = New System.Drawing.Point(189, 66)
        Me.Panel3c2.Name = "Panel3c2"
        Me.Panel3c2.Size = New System.Drawing.Size(170, 385)
        Me.Panel3c2.TabIndex = 5154
        'v20
        Me.v20.BackColor = System.Drawing.Color.LemonChiffon
        Me.v20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v20.ForeColor = System.Drawing.Color.Blue
        Me.v20.Location = New System.Drawing.Point(125, 351)
        Me.v20.Name = "v20"
        Me.v20.Size = New System.Drawing.Size(40, 30)
        Me.v20.TabIndex = 4539
        Me.v20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v19
        Me.v19.BackColor = System.Drawing.Color.LemonChiffon
        Me.v19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v19.ForeColor = System.Drawing.Color.Blue
        Me.v19.Location = New System.Drawing.Point(125, 316)
        Me.v19.Name = "v19"
        Me.v19.Size = New System.Drawing.Size(40, 30)
        Me.v19.TabIndex = 4538
        Me.v19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v18
        Me.v18.BackColor = System.Drawing.Color.LemonChiffon
        Me.v18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v18.ForeColor = System.Drawing.Color.Blue
        Me.v18.Location = New System.Drawing.Point(125, 281)
        Me.v18.Name = "v18"
        Me.v18.Size = New System.Drawing.Size(40, 30)
        Me.v18.TabIndex = 4537
        Me.v18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v17
        Me.v17.BackColor = System.Drawing.Color.LemonChiffon
        Me.v17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v17.ForeColor = System.Drawing.Color.Blue
        Me.v17.Location = New System.Drawing.Point(125, 246)
        Me.v17.Name = "v17"
        Me.v17.Size = New System.Drawing.Size(40, 30)
        Me.v17.TabIndex = 4536
        Me.v17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v16
        Me.v16.BackColor = System.Drawing.Color.LemonChiffon
        Me.v16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v16.ForeColor = System.Drawing.Color.Blue
        Me.v16.Location = New System.Drawing.Point(125, 211)
        Me.v16.Name = "v16"
        Me.v16.Size = New System.Drawing.Size(40, 30)
        Me.v16.TabIndex = 4535
        Me.v16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v15
        Me.v15.BackColor = System.Drawing.Color.LemonChiffon
        Me.v15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v15.ForeColor = System.Drawing.Color.Blue
        Me.v15.Location = New System.Drawing.Point(125, 144)
        Me.v15.Name = "v15"
        Me.v15.Size = New System.Drawing.Size(40, 30)
        Me.v15.TabIndex = 4534
        Me.v15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v14
        Me.v14.BackColor = System.Drawing.Color.LemonChiffon
        Me.v14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v14.ForeColor = System.Drawing.Color.Blue
        Me.v14.Location = New System.Drawing.Point(125, 109)
        Me.v14.Name = "v14"
        Me.v14.Size = New System.Drawing.Size(40, 30)
        Me.v14.TabIndex = 4533
        Me.v14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v13
        Me.v13.BackColor = System.Drawing.Color.LemonChiffon
        Me.v13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v13.ForeColor = System.Drawing.Color.Blue
        Me.v13.Location = New System.Drawing.Point(125, 74)
        Me.v13.Name = "v13"
        Me.v13.Size = New System.Drawing.Size(40, 30)
        Me.v13.TabIndex = 4532
        Me.v13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v12
        Me.v12.BackColor = System.Drawing.Color.LemonChiffon
        Me.v12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v12.ForeColor = System.Drawing.Color.Blue
        Me.v12.Location = New System.Drawing.Point(125, 39)
        Me.v12.Name = "v12"
        Me.v12.Size = New System.Drawing.Size(40, 30)
        Me.v12.TabIndex = 4531
        Me.v12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v11
        Me.v11.BackColor = System.Drawing.Color.LemonChiffon
        Me.v11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v11.ForeColor = System.Drawing.Color.Blue
        Me.v11.Location = New System.Drawing.Point(125, 4)
        Me.v11.Name = "v11"
        Me.v11.Size = New System.Drawing.Size(40, 30)
        Me.v11.TabIndex = 4530
        Me.v11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef11
        Me.oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef11.ForeColor = System.Drawing.Color.Black
        Me.oef11.Location = New System.Drawing.Point(6, 4)
        Me.oef11.Name = "oef11"
        Me.oef11.Size = New System.Drawing.Size(120, 30)
        Me.oef11.TabIndex = 4529
        Me.oef11.Text = "12 - 5   ="
        Me.oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef12
        Me.oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef12.ForeColor = System.Drawing.Color.Black
        Me.oef12.Location = New System.Drawing.Point(6, 39)
        Me.oef12.Name = "oef12"
        Me.oef12.Size = New System.Drawing.Size(120, 30)
        Me.oef12.TabIndex = 4528
        Me.oef12.Text = "12 - 7   ="
        Me.oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef13
        Me.oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef13.ForeColor = System.Drawing.Color.Black
        Me.oef13.Location = New System.Drawing.Point(6, 74)
        Me.oef13.Name = "oef13"
        Me.oef13.Size = New System.Drawing.Size(120, 30)
        Me.oef13.TabIndex = 4527
        Me.oef13.Text = "16 - 8   ="
        Me.oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef14
        Me.oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef14.ForeColor = System.Drawing.Color.Black
        Me.oef14.Location = New System.Drawing.Point(6, 109)
        Me.oef14.Name = "oef14"
        Me.oef14.Size = New System.Drawing.Size(120, 30)
        Me.oef14.TabIndex = 4526
        Me.oef14.Text = "12 - 6   ="
        Me.oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef15
        Me.oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef15.ForeColor = System.Drawing.Color.Black
        Me.oef15.Location = New System.Drawing.Point(6, 144)
        Me.oef15.Name = "oef15"
        Me.oef15.Size = New System.Drawing.Size(120, 30)
        Me.oef15.TabIndex = 4525
        Me.oef15.Text = "14 - 7   ="
        Me.oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef20
        Me.oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef20.ForeColor = System.Drawing.Color.Black
        Me.oef20.Location = New System.Drawing.Point(6, 351)
        Me.oef20.Name = "oef20"
        Me.oef20.Size = New System.Drawing.Size(120, 30)
        Me.oef20.TabIndex = 4524
        Me.oef20.Text = "12 - 3   ="
        Me.oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef19
        Me.oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef19.ForeColor = System.Drawing.Color.Black
        Me.oef19.Location = New System.Drawing.Point(6, 316)
        Me.oef19.Name = "oef19"
        Me.oef19.Size = New System.Drawing.Size(120, 30)
        Me.oef19.TabIndex = 4523
        Me.oef19.Text = "18 - 9   ="
        Me.oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef18
        Me.oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef18.ForeColor = System.Drawing.Color.Black
        Me.oef18.Location = New System.Drawing.Point(6, 281)
        Me.oef18.Name = "oef18"
        Me.oef18.Size = New System.Drawing.Size(120, 30)
        Me.oef18.TabIndex = 4522
        Me.oef18.Text = "12 - 9   ="
        Me.oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef17
        Me.oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef17.ForeColor = System.Drawing.Color.Black
        Me.oef17.Location = New System.Drawing.Point(6, 246)
        Me.oef17.Name = "oef17"
        Me.oef17.Size = New System.Drawing.Size(120, 30)
        Me.oef17.TabIndex = 4521
        Me.oef17.Text = "11 - 6   ="
        Me.oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef16
        Me.oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef16.ForeColor = System.Drawing.Color.Black
        Me.oef16.Location = New System.Drawing.Point(6, 211)
        Me.oef16.Name = "oef16"
        Me.oef16.Size = New System.Drawing.Size(120, 30)
        Me.oef16.TabIndex = 4520
        Me.oef16.Text = "14 - 5   ="
        Me.oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel3c1
        Me.Panel3c1.Controls.Add(Me.v10)
        Me.Panel3c1.Controls.Add(Me.v9)
        Me.Panel3c1.Controls.Add(Me.v8)
        Me.Panel3c1.Controls.Add(Me.v7)
        Me.Panel3c1.Controls.Add(Me.v6)
        Me.Panel3c1.Controls.Add(Me.v5)
        Me.Panel3c1.Controls.Add(Me.v4)
        Me.Panel3c1.Controls.Add(Me.v3)
        Me.Panel3c1.Controls.Add(Me.v2)
        Me.Panel3c1.Controls.Add(Me.v1)
        Me.Panel3c1.Controls.Add(Me.oef10)
        Me.Panel3c1.Controls.Add(Me.oef9)
        Me.Panel3c1.Controls.Add(Me.oef8)
        Me.Panel3c1.Controls.Add(Me.oef7)
        Me.Panel3c1.Controls.Add(Me.oef6)
        Me.Panel3c1.Controls.Add(Me.oef5)
        Me.Panel3c1.Controls.Add(Me.oef4)
        Me.Panel3c1.Controls.Add(Me.oef3)
        Me.Panel3c1.Controls.Add(Me.oef2)
        Me.Panel3c1.Controls.Add(Me.oef1)
        Me.Panel3c1.Location = New System.Drawing.Point(15, 66)
        Me.Panel3c1.Name = "Panel3c1"
        Me.Panel3c1.Size = New System.Drawing.Size(170, 385)
        Me.Panel3c1.TabIndex = 5153
        'v10
        Me.v10.BackColor = System.Drawing.Color.LemonChiffon
        Me.v10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v10.ForeColor = System.Drawing.Color.Blue
        Me.v10.Location = New System.Drawing.Point(122, 351)
        Me.v10.Name = "v10"
        Me.v10.Size = New System.Drawing.Size(40, 30)
        Me.v10.TabIndex = 4561
        Me.v10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v9
        Me.v9.BackColor = System.Drawing.Color.LemonChiffon
        Me.v9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v9.ForeColor = System.Drawing.Color.Blue
        Me.v9.Location = New System.Drawing.Point(122, 316)
        Me.v9.Name = "v9"
        Me.v9.Size = New System.Drawing.Size(40, 30)
        Me.v9.TabIndex = 4560
        Me.v9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v8
        Me.v8.BackColor = System.Drawing.Color.LemonChiffon
        Me.v8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v8.ForeColor = System.Drawing.Color.Blue
        Me.v8.Location = New System.Drawing.Point(122, 281)
        Me.v8.Name = "v8"
        Me.v8.Size = New System.Drawing.Size(40, 30)
        Me.v8.TabIndex = 4559
        Me.v8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v7
        Me.v7.BackColor = System.Drawing.Color.LemonChiffon
        Me.v7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v7.ForeColor = System.Drawing.Color.Blue
        Me.v7.Location = New System.Drawing.Point(122, 246)
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(40, 30)
        Me.v7.TabIndex = 4558
        Me.v7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v6
        Me.v6.BackColor = System.Drawing.Color.LemonChiffon
        Me.v6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v6.ForeColor = System.Drawing.Color.Blue
        Me.v6.Location = New System.Drawing.Point(122, 211)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(40, 30)
        Me.v6.TabIndex = 4557
        Me.v6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v5
        Me.v5.BackColor = System.Drawing.Color.LemonChiffon
        Me.v5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v5.ForeColor = System.Drawing.Color.Blue
        Me.v5.Location = New System.Drawing.Point(122, 144)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(40, 30)
        Me.v5.TabIndex = 4556
        Me.v5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v4
        Me.v4.BackColor = System.Drawing.Color.LemonChiffon
        Me.v4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v4.ForeColor = System.Drawing.Color.Blue
        Me.v4.Location = New System.Drawing.Point(122, 109)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(40, 30)
        Me.v4.TabIndex = 4555
        Me.v4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v3
        Me.v3.BackColor = System.Drawing.Color.LemonChiffon
        Me.v3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v3.ForeColor = System.Drawing.Color.Blue
        Me.v3.Location = New System.Drawing.Point(122, 74)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(40, 30)
        Me.v3.TabIndex = 4554
        Me.v3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v2
        Me.v2.BackColor = System.Drawing.Color.LemonChiffon
        Me.v2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v2.ForeColor = System.Drawing.Color.Blue
        Me.v2.Location = New System.Drawing.Point(122, 39)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(40, 30)
        Me.v2.TabIndex = 4553
        Me.v2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'v1
        Me.v1.BackColor = System.Drawing.Color.LemonChiffon
        Me.v1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1.ForeColor = System.Drawing.Color.Blue
        Me.v1.Location = New System.Drawing.Point(122, 4)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(40, 30)
        Me.v1.TabIndex = 4552
        Me.v1.Text = "8"
        Me.v1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef10
        Me.oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef10.ForeColor = System.Drawing.Color.Black
        Me.oef10.Location = New System.Drawing.Point(3, 351)
        Me.oef10.Name = "oef10"
        Me.oef10.Size = New System.Drawing.Size(120, 30)
        Me.oef10.TabIndex = 4551
        Me.oef10.Text = "11 - 7   ="
        Me.oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef9
        Me.oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef9.ForeColor = System.Drawing.Color.Black
        Me.oef9.Location = New System.Drawing.Point(3, 316)
        Me.oef9.Name = "oef9"
        Me.oef9.Size = New System.Drawing.Size(120, 30)
        Me.oef9.TabIndex = 4550
        Me.oef9.Text = "13 - 7   ="
        Me.oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef8
        Me.oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef8.ForeColor = System.Drawing.Color.Black
        Me.oef8.Location = New System.Drawing.Point(3, 281)
        Me.oef8.Name = "oef8"
        Me.oef8.Size = New System.Drawing.Size(120, 30)
        Me.oef8.TabIndex = 4549
        Me.oef8.Text = "13 - 6   ="
        Me.oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef7
        Me.oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef7.ForeColor = System.Drawing.Color.Black
        Me.oef7.Location = New System.Drawing.Point(3, 246)
        Me.oef7.Name = "oef7"
        Me.oef7.Size = New System.Drawing.Size(120, 30)
        Me.oef7.TabIndex = 4548
        Me.oef7.Text = "12 - 8   ="
        Me.oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef6
        Me.oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef6.ForeColor = System.Drawing.Color.Black
        Me.oef6.Location = New System.Drawing.Point(3, 211)
        Me.oef6.Name = "oef6"
        Me.oef6.Size = New System.Drawing.Size(120, 30)
        Me.oef6.TabIndex = 4547
        Me.oef6.Text = "12 - 4   ="
        Me.oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef5
        Me.oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef5.ForeColor = System.Drawing.Color.Black
        Me.oef5.Location = New System.Drawing.Point(3, 144)
        Me.oef5.Name = "oef5"
        Me.oef5.Size = New System.Drawing.Size(120, 30)
        Me.oef5.TabIndex = 4546
        Me.oef5.Text = "11 - 8   ="
        Me.oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef4
        Me.oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef4.ForeColor = System.Drawing.Color.Black
        Me.oef4.Location = New System.Drawing.Point(3, 109)
        Me.oef4.Name = "oef4"
        Me.oef4.Size = New System.Drawing.Size(120, 30)
        Me.oef4.TabIndex = 4545
        Me.oef4.Text = "11 - 3   ="
        Me.oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef3
        Me.oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef3.ForeColor = System.Drawing.Color.Black
        Me.oef3.Location = New System.Drawing.Point(3, 74)
        Me.oef3.Name = "oef3"
        Me.oef3.Size = New System.Drawing.Size(120, 30)
        Me.oef3.TabIndex = 4544
        Me.oef3.Text = "14 - 6   ="
        Me.oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef2
        Me.oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef2.ForeColor = System.Drawing.Color.Black
        Me.oef2.Location = New System.Drawing.Point(3, 39)
        Me.oef2.Name = "oef2"
        Me.oef2.Size = New System.Drawing.Size(120, 30)
        Me.oef2.TabIndex = 4543
        Me.oef2.Text = "11 - 9   ="
        Me.oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'oef1
        Me.oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef1.ForeColor = System.Drawing.Color.Black
        Me.oef1.Location = New System.Drawing.Point(3, 4)
        Me.oef1.Name = "oef1"
        Me.oef1.Size = New System.Drawing.Size(120, 30)
        Me.oef1.TabIndex = 4542
        Me.oef1.Text = "13 - 4   ="
        Me.oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'info2a
        Me.info2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info2a.Cursor = System.Windows.Forms.Cursors.No
        Me.info2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2a.ForeColor = System.Drawing.Color.Blue
        Me.info2a.Location = New System.Drawing.Point(3, 539)
        Me.info2a.Name = "info2a"
        Me.info2a.Size = New System.Drawing.Size(870, 44)
        Me.info2a.TabIndex = 4543
        Me.info2a.Text = "Probeer juist en vlug te werken."
        Me.info2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info2a.Visible = False
        'info1a
        Me.info1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info1a.Cursor = System.Windows.Forms.Cursors.No
        Me.info1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1a.ForeColor = System.Drawing.Color.Red
        Me.info1a.Location = New System.Drawing.Point(3, 457)
        Me.info1a.Name = "info1a"
        Me.info1a.Size = New System.Drawing.Size(870, 83)
        Me.info1a.TabIndex = 4542
        Me.info1a.Text = "Als de eerste oefening ingevuld is, verschijnt rechts onderaan een chronometer."
        Me.info1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info1a.Visible = False
        'fout1c
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(774, 119)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(42, 42)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 4379
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        'Panel10
        Me.Panel10.Controls.Add(Me.hulp4)
        Me.Panel10.Controls.Add(Me.hulp3)
        Me.Panel10.Controls.Add(Me.hulp2)
        Me.Panel10.Controls.Add(Me.hulp1)
        Me.Panel10.Location = New System.Drawing.Point(2, 460)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(363, 122)
        Me.Panel10.TabIndex = 2130
        'hulp4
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
        'hulp3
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
        'hulp2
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
        'hulp1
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
        'goed1c
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(761, 109)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 2129
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        'goed2c
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(760, 109)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 2128
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        'goed3c
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(720, 67)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(140, 140)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 2127
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        'Panel3a
        Me.Panel3a.Controls.Add(Me.verschil2d)
        Me.Panel3a.Controls.Add(Me.verschil1d)
        Me.Panel3a.Controls.Add(Me.Panel3a3)
        Me.Panel3a.Controls.Add(Me.Panel3b1)
        Me.Panel3a.Controls.Add(Me.Panel3a1)
        Me.Panel3a.Controls.Add(Me.Panel3a2)
        Me.Panel3a.Location = New System.Drawing.Point(714, 302)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(155, 147)
        Me.Panel3a.TabIndex = 2126
        'verschil2d
        Me.verschil2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.verschil2d.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2d.ForeColor = System.Drawing.Color.Red
        Me.verschil2d.Location = New System.Drawing.Point(15, 53)
        Me.verschil2d.Name = "verschil2d"
        Me.verschil2d.Size = New System.Drawing.Size(128, 40)
        Me.verschil2d.TabIndex = 2143
        Me.verschil2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.verschil2d.Visible = False
        'verschil1d
        Me.verschil1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.verschil1d.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1d.ForeColor = System.Drawing.Color.Blue
        Me.verschil1d.Location = New System.Drawing.Point(15, 2)
        Me.verschil1d.Name = "verschil1d"
        Me.verschil1d.Size = New System.Drawing.Size(128, 40)
        Me.verschil1d.TabIndex = 2142
        Me.verschil1d.Text = "13 - 4"
    End Sub
End Class
