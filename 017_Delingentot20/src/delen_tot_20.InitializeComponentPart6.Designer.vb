Partial Class delen_tot_20
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.b4a.Visible = False
        Me.b4b.BackColor = System.Drawing.Color.Blue
        Me.b4b.ForeColor = System.Drawing.Color.Black
        Me.b4b.Location = New System.Drawing.Point(374, 30)
        Me.b4b.Name = "b4b"
        Me.b4b.Size = New System.Drawing.Size(75, 2)
        Me.b4b.TabIndex = 4170
        Me.b4b.Visible = False
        Me.b4d.BackColor = System.Drawing.Color.Blue
        Me.b4d.ForeColor = System.Drawing.Color.Black
        Me.b4d.Location = New System.Drawing.Point(374, 318)
        Me.b4d.Name = "b4d"
        Me.b4d.Size = New System.Drawing.Size(75, 2)
        Me.b4d.TabIndex = 4169
        Me.b4d.Visible = False
        Me.b2c.BackColor = System.Drawing.Color.Blue
        Me.b2c.ForeColor = System.Drawing.Color.Black
        Me.b2c.Location = New System.Drawing.Point(214, 30)
        Me.b2c.Name = "b2c"
        Me.b2c.Size = New System.Drawing.Size(2, 290)
        Me.b2c.TabIndex = 4168
        Me.b2c.Visible = False
        Me.b2a.BackColor = System.Drawing.Color.Blue
        Me.b2a.ForeColor = System.Drawing.Color.Black
        Me.b2a.Location = New System.Drawing.Point(139, 30)
        Me.b2a.Name = "b2a"
        Me.b2a.Size = New System.Drawing.Size(2, 290)
        Me.b2a.TabIndex = 4167
        Me.b2a.Visible = False
        Me.b2b.BackColor = System.Drawing.Color.Blue
        Me.b2b.ForeColor = System.Drawing.Color.Black
        Me.b2b.Location = New System.Drawing.Point(140, 30)
        Me.b2b.Name = "b2b"
        Me.b2b.Size = New System.Drawing.Size(75, 2)
        Me.b2b.TabIndex = 4166
        Me.b2b.Visible = False
        Me.b2d.BackColor = System.Drawing.Color.Blue
        Me.b2d.ForeColor = System.Drawing.Color.Black
        Me.b2d.Location = New System.Drawing.Point(140, 318)
        Me.b2d.Name = "b2d"
        Me.b2d.Size = New System.Drawing.Size(75, 2)
        Me.b2d.TabIndex = 4165
        Me.b2d.Visible = False
        Me.b1c.BackColor = System.Drawing.Color.Blue
        Me.b1c.ForeColor = System.Drawing.Color.Black
        Me.b1c.Location = New System.Drawing.Point(99, 30)
        Me.b1c.Name = "b1c"
        Me.b1c.Size = New System.Drawing.Size(2, 290)
        Me.b1c.TabIndex = 4164
        Me.b1c.Visible = False
        Me.b1a.BackColor = System.Drawing.Color.Blue
        Me.b1a.ForeColor = System.Drawing.Color.Black
        Me.b1a.Location = New System.Drawing.Point(24, 30)
        Me.b1a.Name = "b1a"
        Me.b1a.Size = New System.Drawing.Size(2, 290)
        Me.b1a.TabIndex = 4163
        Me.b1a.Visible = False
        Me.b1b.BackColor = System.Drawing.Color.Blue
        Me.b1b.ForeColor = System.Drawing.Color.Black
        Me.b1b.Location = New System.Drawing.Point(24, 30)
        Me.b1b.Name = "b1b"
        Me.b1b.Size = New System.Drawing.Size(75, 2)
        Me.b1b.TabIndex = 4162
        Me.b1b.Visible = False
        Me.b1d.BackColor = System.Drawing.Color.Blue
        Me.b1d.ForeColor = System.Drawing.Color.Black
        Me.b1d.Location = New System.Drawing.Point(24, 318)
        Me.b1d.Name = "b1d"
        Me.b1d.Size = New System.Drawing.Size(75, 2)
        Me.b1d.TabIndex = 4161
        Me.b1d.Visible = False
        Me.r3.BackColor = System.Drawing.Color.Red
        Me.r3.Location = New System.Drawing.Point(851, 15)
        Me.r3.Name = "r3"
        Me.r3.Size = New System.Drawing.Size(4, 325)
        Me.r3.TabIndex = 3686
        Me.r4.BackColor = System.Drawing.Color.Red
        Me.r4.ForeColor = System.Drawing.Color.Black
        Me.r4.Location = New System.Drawing.Point(11, 338)
        Me.r4.Name = "r4"
        Me.r4.Size = New System.Drawing.Size(844, 4)
        Me.r4.TabIndex = 3685
        Me.r2.BackColor = System.Drawing.Color.Red
        Me.r2.ForeColor = System.Drawing.Color.Black
        Me.r2.Location = New System.Drawing.Point(11, 15)
        Me.r2.Name = "r2"
        Me.r2.Size = New System.Drawing.Size(844, 4)
        Me.r2.TabIndex = 3684
        Me.r1.BackColor = System.Drawing.Color.Red
        Me.r1.Location = New System.Drawing.Point(11, 15)
        Me.r1.Name = "r1"
        Me.r1.Size = New System.Drawing.Size(4, 325)
        Me.r1.TabIndex = 3683
        Me.lab4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab4.ForeColor = System.Drawing.Color.Blue
        Me.lab4.Location = New System.Drawing.Point(3, 277)
        Me.lab4.Name = "lab4"
        Me.lab4.Size = New System.Drawing.Size(217, 91)
        Me.lab4.TabIndex = 4515
        Me.lab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab5.ForeColor = System.Drawing.Color.Blue
        Me.lab5.Location = New System.Drawing.Point(3, 369)
        Me.lab5.Name = "lab5"
        Me.lab5.Size = New System.Drawing.Size(217, 91)
        Me.lab5.TabIndex = 4514
        Me.lab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab2.ForeColor = System.Drawing.Color.Blue
        Me.lab2.Location = New System.Drawing.Point(3, 94)
        Me.lab2.Name = "lab2"
        Me.lab2.Size = New System.Drawing.Size(217, 90)
        Me.lab2.TabIndex = 4513
        Me.lab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab3.ForeColor = System.Drawing.Color.Blue
        Me.lab3.Location = New System.Drawing.Point(3, 185)
        Me.lab3.Name = "lab3"
        Me.lab3.Size = New System.Drawing.Size(217, 91)
        Me.lab3.TabIndex = 4512
        Me.lab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab1.ForeColor = System.Drawing.Color.Blue
        Me.lab1.Location = New System.Drawing.Point(3, 3)
        Me.lab1.Name = "lab1"
        Me.lab1.Size = New System.Drawing.Size(217, 90)
        Me.lab1.TabIndex = 4511
        Me.lab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab17.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab17.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab17.ForeColor = System.Drawing.Color.Blue
        Me.lab17.Location = New System.Drawing.Point(657, 94)
        Me.lab17.Name = "lab17"
        Me.lab17.Size = New System.Drawing.Size(218, 90)
        Me.lab17.TabIndex = 4510
        Me.lab17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab18.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab18.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab18.ForeColor = System.Drawing.Color.Blue
        Me.lab18.Location = New System.Drawing.Point(657, 185)
        Me.lab18.Name = "lab18"
        Me.lab18.Size = New System.Drawing.Size(218, 91)
        Me.lab18.TabIndex = 4509
        Me.lab18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab20.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab20.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab20.ForeColor = System.Drawing.Color.Blue
        Me.lab20.Location = New System.Drawing.Point(657, 369)
        Me.lab20.Name = "lab20"
        Me.lab20.Size = New System.Drawing.Size(218, 91)
        Me.lab20.TabIndex = 4508
        Me.lab20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab19.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab19.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab19.ForeColor = System.Drawing.Color.Blue
        Me.lab19.Location = New System.Drawing.Point(657, 277)
        Me.lab19.Name = "lab19"
        Me.lab19.Size = New System.Drawing.Size(218, 91)
        Me.lab19.TabIndex = 4507
        Me.lab19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab16.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab16.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab16.ForeColor = System.Drawing.Color.Blue
        Me.lab16.Location = New System.Drawing.Point(657, 3)
        Me.lab16.Name = "lab16"
        Me.lab16.Size = New System.Drawing.Size(218, 90)
        Me.lab16.TabIndex = 4506
        Me.lab16.Text = "4"
        Me.lab16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab12.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab12.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab12.ForeColor = System.Drawing.Color.Blue
        Me.lab12.Location = New System.Drawing.Point(439, 94)
        Me.lab12.Name = "lab12"
        Me.lab12.Size = New System.Drawing.Size(217, 90)
        Me.lab12.TabIndex = 4505
        Me.lab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab13.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab13.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab13.ForeColor = System.Drawing.Color.Blue
        Me.lab13.Location = New System.Drawing.Point(439, 185)
        Me.lab13.Name = "lab13"
        Me.lab13.Size = New System.Drawing.Size(217, 91)
        Me.lab13.TabIndex = 4504
        Me.lab13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab15.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab15.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab15.ForeColor = System.Drawing.Color.Blue
        Me.lab15.Location = New System.Drawing.Point(439, 369)
        Me.lab15.Name = "lab15"
        Me.lab15.Size = New System.Drawing.Size(217, 91)
        Me.lab15.TabIndex = 4503
        Me.lab15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab14.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab14.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab14.ForeColor = System.Drawing.Color.Blue
        Me.lab14.Location = New System.Drawing.Point(439, 277)
        Me.lab14.Name = "lab14"
        Me.lab14.Size = New System.Drawing.Size(217, 91)
        Me.lab14.TabIndex = 4502
        Me.lab14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab11.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab11.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab11.ForeColor = System.Drawing.Color.Blue
        Me.lab11.Location = New System.Drawing.Point(439, 3)
        Me.lab11.Name = "lab11"
        Me.lab11.Size = New System.Drawing.Size(217, 90)
        Me.lab11.TabIndex = 4501
        Me.lab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab7.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab7.ForeColor = System.Drawing.Color.Blue
        Me.lab7.Location = New System.Drawing.Point(221, 94)
        Me.lab7.Name = "lab7"
        Me.lab7.Size = New System.Drawing.Size(217, 90)
        Me.lab7.TabIndex = 4500
        Me.lab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab8.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab8.ForeColor = System.Drawing.Color.Blue
        Me.lab8.Location = New System.Drawing.Point(221, 185)
        Me.lab8.Name = "lab8"
        Me.lab8.Size = New System.Drawing.Size(217, 91)
        Me.lab8.TabIndex = 4499
        Me.lab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab10.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab10.ForeColor = System.Drawing.Color.Blue
        Me.lab10.Location = New System.Drawing.Point(221, 369)
        Me.lab10.Name = "lab10"
        Me.lab10.Size = New System.Drawing.Size(217, 91)
        Me.lab10.TabIndex = 4498
        Me.lab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab9.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab9.ForeColor = System.Drawing.Color.Blue
        Me.lab9.Location = New System.Drawing.Point(221, 277)
        Me.lab9.Name = "lab9"
        Me.lab9.Size = New System.Drawing.Size(217, 91)
        Me.lab9.TabIndex = 4497
        Me.lab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lab6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lab6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab6.ForeColor = System.Drawing.Color.Blue
        Me.lab6.Location = New System.Drawing.Point(221, 3)
        Me.lab6.Name = "lab6"
        Me.lab6.Size = New System.Drawing.Size(217, 90)
        Me.lab6.TabIndex = 4496
        Me.lab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel08.BackColor = System.Drawing.Color.Moccasin
        Me.Panel08.Controls.Add(Me.oefx)
        Me.Panel08.Controls.Add(Me.oef0)
        Me.Panel08.Controls.Add(Me.v40)
        Me.Panel08.Controls.Add(Me.v39)
        Me.Panel08.Controls.Add(Me.v38)
        Me.Panel08.Controls.Add(Me.v37)
        Me.Panel08.Controls.Add(Me.v36)
        Me.Panel08.Controls.Add(Me.v35)
        Me.Panel08.Controls.Add(Me.v34)
        Me.Panel08.Controls.Add(Me.v33)
        Me.Panel08.Controls.Add(Me.v32)
        Me.Panel08.Controls.Add(Me.v31)
        Me.Panel08.Controls.Add(Me.v30)
        Me.Panel08.Controls.Add(Me.v29)
        Me.Panel08.Controls.Add(Me.v28)
        Me.Panel08.Controls.Add(Me.v27)
        Me.Panel08.Controls.Add(Me.v26)
        Me.Panel08.Controls.Add(Me.v25)
        Me.Panel08.Controls.Add(Me.v24)
        Me.Panel08.Controls.Add(Me.v23)
        Me.Panel08.Controls.Add(Me.v22)
        Me.Panel08.Controls.Add(Me.v21)
        Me.Panel08.Controls.Add(Me.v20)
        Me.Panel08.Controls.Add(Me.v19)
        Me.Panel08.Controls.Add(Me.v18)
        Me.Panel08.Controls.Add(Me.v17)
        Me.Panel08.Controls.Add(Me.v16)
        Me.Panel08.Controls.Add(Me.v15)
        Me.Panel08.Controls.Add(Me.v14)
        Me.Panel08.Controls.Add(Me.v13)
        Me.Panel08.Controls.Add(Me.v12)
        Me.Panel08.Controls.Add(Me.v11)
        Me.Panel08.Controls.Add(Me.p10)
        Me.Panel08.Controls.Add(Me.p9)
        Me.Panel08.Controls.Add(Me.p8)
        Me.Panel08.Controls.Add(Me.p7)
        Me.Panel08.Controls.Add(Me.p6)
        Me.Panel08.Controls.Add(Me.p5)
        Me.Panel08.Controls.Add(Me.p4)
        Me.Panel08.Controls.Add(Me.p3)
        Me.Panel08.Controls.Add(Me.p2)
        Me.Panel08.Controls.Add(Me.p1)
        Me.Panel08.Controls.Add(Me.Panel4a1)
        Me.Panel08.Controls.Add(Me.oef40)
        Me.Panel08.Controls.Add(Me.oef39)
        Me.Panel08.Controls.Add(Me.oef38)
        Me.Panel08.Controls.Add(Me.oef37)
        Me.Panel08.Controls.Add(Me.oef36)
        Me.Panel08.Controls.Add(Me.oef35)
        Me.Panel08.Controls.Add(Me.oef34)
        Me.Panel08.Controls.Add(Me.oef33)
        Me.Panel08.Controls.Add(Me.oef32)
        Me.Panel08.Controls.Add(Me.oef31)
        Me.Panel08.Controls.Add(Me.oef30)
        Me.Panel08.Controls.Add(Me.oef29)
        Me.Panel08.Controls.Add(Me.oef28)
        Me.Panel08.Controls.Add(Me.oef27)
        Me.Panel08.Controls.Add(Me.oef26)
        Me.Panel08.Controls.Add(Me.oef25)
        Me.Panel08.Controls.Add(Me.oef24)
        Me.Panel08.Controls.Add(Me.oef23)
        Me.Panel08.Controls.Add(Me.oef22)
        Me.Panel08.Controls.Add(Me.oef21)
        Me.Panel08.Controls.Add(Me.oef11)
        Me.Panel08.Controls.Add(Me.oef12)
        Me.Panel08.Controls.Add(Me.oef13)
        Me.Panel08.Controls.Add(Me.oef14)
        Me.Panel08.Controls.Add(Me.oef15)
        Me.Panel08.Controls.Add(Me.oef20)
        Me.Panel08.Controls.Add(Me.oef19)
        Me.Panel08.Controls.Add(Me.oef18)
        Me.Panel08.Controls.Add(Me.oef17)
        Me.Panel08.Controls.Add(Me.oef16)
        Me.Panel08.Controls.Add(Me.oef10)
        Me.Panel08.Controls.Add(Me.oef9)
        Me.Panel08.Controls.Add(Me.oef8)
        Me.Panel08.Controls.Add(Me.oef7)
        Me.Panel08.Controls.Add(Me.oef6)
        Me.Panel08.Controls.Add(Me.oef5)
        Me.Panel08.Controls.Add(Me.oef4)
        Me.Panel08.Controls.Add(Me.oef3)
        Me.Panel08.Controls.Add(Me.oef2)
        Me.Panel08.Controls.Add(Me.oef1)
        Me.Panel08.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel08.Location = New System.Drawing.Point(16, 96)
        Me.Panel08.Name = "Panel08"
        Me.Panel08.Size = New System.Drawing.Size(871, 460)
        Me.Panel08.TabIndex = 4439
        Me.Panel08.Visible = False
        Me.oefx.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.oefx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oefx.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oefx.ForeColor = System.Drawing.Color.Red
        Me.oefx.Location = New System.Drawing.Point(482, 408)
        Me.oefx.Name = "oefx"
        Me.oefx.Size = New System.Drawing.Size(140, 40)
        Me.oefx.TabIndex = 4088
        Me.oefx.Text = "2 x 10"
        Me.oefx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef0.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.oef0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef0.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef0.ForeColor = System.Drawing.Color.Blue
        Me.oef0.Location = New System.Drawing.Point(222, 408)
        Me.oef0.Name = "oef0"
        Me.oef0.Size = New System.Drawing.Size(140, 40)
        Me.oef0.TabIndex = 4087
        Me.oef0.Text = "20 : 10"
        Me.oef0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v40.BackColor = System.Drawing.Color.LemonChiffon
        Me.v40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v40.ForeColor = System.Drawing.Color.Blue
        Me.v40.Location = New System.Drawing.Point(757, 371)
        Me.v40.Name = "v40"
        Me.v40.Size = New System.Drawing.Size(40, 30)
        Me.v40.TabIndex = 4086
        Me.v40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v39.BackColor = System.Drawing.Color.LemonChiffon
        Me.v39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v39.ForeColor = System.Drawing.Color.Blue
        Me.v39.Location = New System.Drawing.Point(757, 335)
        Me.v39.Name = "v39"
        Me.v39.Size = New System.Drawing.Size(40, 30)
        Me.v39.TabIndex = 4085
        Me.v39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v38.BackColor = System.Drawing.Color.LemonChiffon
        Me.v38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v38.ForeColor = System.Drawing.Color.Blue
        Me.v38.Location = New System.Drawing.Point(757, 299)
        Me.v38.Name = "v38"
        Me.v38.Size = New System.Drawing.Size(40, 30)
        Me.v38.TabIndex = 4084
        Me.v38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v37.BackColor = System.Drawing.Color.LemonChiffon
        Me.v37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v37.ForeColor = System.Drawing.Color.Blue
        Me.v37.Location = New System.Drawing.Point(757, 263)
        Me.v37.Name = "v37"
        Me.v37.Size = New System.Drawing.Size(40, 30)
        Me.v37.TabIndex = 4083
        Me.v37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v36.BackColor = System.Drawing.Color.LemonChiffon
        Me.v36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v36.ForeColor = System.Drawing.Color.Blue
        Me.v36.Location = New System.Drawing.Point(757, 227)
        Me.v36.Name = "v36"
        Me.v36.Size = New System.Drawing.Size(40, 30)
        Me.v36.TabIndex = 4082
        Me.v36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v35.BackColor = System.Drawing.Color.LemonChiffon
        Me.v35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v35.ForeColor = System.Drawing.Color.Blue
        Me.v35.Location = New System.Drawing.Point(757, 165)
        Me.v35.Name = "v35"
        Me.v35.Size = New System.Drawing.Size(40, 30)
        Me.v35.TabIndex = 4081
        Me.v35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v34.BackColor = System.Drawing.Color.LemonChiffon
        Me.v34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v34.ForeColor = System.Drawing.Color.Blue
        Me.v34.Location = New System.Drawing.Point(757, 129)
        Me.v34.Name = "v34"
        Me.v34.Size = New System.Drawing.Size(40, 30)
        Me.v34.TabIndex = 4080
        Me.v34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v33.BackColor = System.Drawing.Color.LemonChiffon
        Me.v33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v33.ForeColor = System.Drawing.Color.Blue
        Me.v33.Location = New System.Drawing.Point(757, 93)
        Me.v33.Name = "v33"
        Me.v33.Size = New System.Drawing.Size(40, 30)
        Me.v33.TabIndex = 4079
        Me.v33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v32.BackColor = System.Drawing.Color.LemonChiffon
        Me.v32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v32.ForeColor = System.Drawing.Color.Blue
        Me.v32.Location = New System.Drawing.Point(757, 58)
        Me.v32.Name = "v32"
        Me.v32.Size = New System.Drawing.Size(40, 30)
        Me.v32.TabIndex = 4078
        Me.v32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v31.BackColor = System.Drawing.Color.LemonChiffon
        Me.v31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v31.ForeColor = System.Drawing.Color.Blue
        Me.v31.Location = New System.Drawing.Point(757, 22)
        Me.v31.Name = "v31"
        Me.v31.Size = New System.Drawing.Size(40, 30)
        Me.v31.TabIndex = 4077
        Me.v31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v30.BackColor = System.Drawing.Color.LemonChiffon
        Me.v30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v30.ForeColor = System.Drawing.Color.Blue
        Me.v30.Location = New System.Drawing.Point(553, 371)
        Me.v30.Name = "v30"
        Me.v30.Size = New System.Drawing.Size(40, 30)
        Me.v30.TabIndex = 4076
        Me.v30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v29.BackColor = System.Drawing.Color.LemonChiffon
        Me.v29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v29.ForeColor = System.Drawing.Color.Blue
        Me.v29.Location = New System.Drawing.Point(553, 335)
        Me.v29.Name = "v29"
        Me.v29.Size = New System.Drawing.Size(40, 30)
        Me.v29.TabIndex = 4075
        Me.v29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v28.BackColor = System.Drawing.Color.LemonChiffon
        Me.v28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v28.ForeColor = System.Drawing.Color.Blue
        Me.v28.Location = New System.Drawing.Point(553, 299)
        Me.v28.Name = "v28"
        Me.v28.Size = New System.Drawing.Size(40, 30)
        Me.v28.TabIndex = 4074
        Me.v28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v27.BackColor = System.Drawing.Color.LemonChiffon
        Me.v27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v27.ForeColor = System.Drawing.Color.Blue
        Me.v27.Location = New System.Drawing.Point(553, 263)
        Me.v27.Name = "v27"
        Me.v27.Size = New System.Drawing.Size(40, 30)
        Me.v27.TabIndex = 4073
        Me.v27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v26.BackColor = System.Drawing.Color.LemonChiffon
        Me.v26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v26.ForeColor = System.Drawing.Color.Blue
        Me.v26.Location = New System.Drawing.Point(553, 227)
        Me.v26.Name = "v26"
        Me.v26.Size = New System.Drawing.Size(40, 30)
        Me.v26.TabIndex = 4072
        Me.v26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v25.BackColor = System.Drawing.Color.LemonChiffon
        Me.v25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v25.ForeColor = System.Drawing.Color.Blue
        Me.v25.Location = New System.Drawing.Point(553, 165)
        Me.v25.Name = "v25"
        Me.v25.Size = New System.Drawing.Size(40, 30)
        Me.v25.TabIndex = 4071
        Me.v25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v24.BackColor = System.Drawing.Color.LemonChiffon
        Me.v24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v24.ForeColor = System.Drawing.Color.Blue
        Me.v24.Location = New System.Drawing.Point(553, 129)
        Me.v24.Name = "v24"
        Me.v24.Size = New System.Drawing.Size(40, 30)
        Me.v24.TabIndex = 4070
        Me.v24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v23.BackColor = System.Drawing.Color.LemonChiffon
        Me.v23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v23.ForeColor = System.Drawing.Color.Blue
        Me.v23.Location = New System.Drawing.Point(553, 93)
        Me.v23.Name = "v23"
        Me.v23.Size = New System.Drawing.Size(40, 30)
        Me.v23.TabIndex = 4069
        Me.v23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v22.BackColor = System.Drawing.Color.LemonChiffon
        Me.v22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v22.ForeColor = System.Drawing.Color.Blue
        Me.v22.Location = New System.Drawing.Point(553, 58)
        Me.v22.Name = "v22"
        Me.v22.Size = New System.Drawing.Size(40, 30)
        Me.v22.TabIndex = 4068
        Me.v22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v21.BackColor = System.Drawing.Color.LemonChiffon
        Me.v21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v21.ForeColor = System.Drawing.Color.Blue
        Me.v21.Location = New System.Drawing.Point(553, 22)
        Me.v21.Name = "v21"
        Me.v21.Size = New System.Drawing.Size(40, 30)
        Me.v21.TabIndex = 4067
        Me.v21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v20.BackColor = System.Drawing.Color.LemonChiffon
        Me.v20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v20.ForeColor = System.Drawing.Color.Blue
        Me.v20.Location = New System.Drawing.Point(350, 371)
        Me.v20.Name = "v20"
        Me.v20.Size = New System.Drawing.Size(40, 30)
        Me.v20.TabIndex = 4066
        Me.v20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v19.BackColor = System.Drawing.Color.LemonChiffon
        Me.v19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v19.ForeColor = System.Drawing.Color.Blue
        Me.v19.Location = New System.Drawing.Point(350, 335)
        Me.v19.Name = "v19"
        Me.v19.Size = New System.Drawing.Size(40, 30)
        Me.v19.TabIndex = 4065
        Me.v19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v18.BackColor = System.Drawing.Color.LemonChiffon
        Me.v18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v18.ForeColor = System.Drawing.Color.Blue
        Me.v18.Location = New System.Drawing.Point(350, 299)
        Me.v18.Name = "v18"
        Me.v18.Size = New System.Drawing.Size(40, 30)
        Me.v18.TabIndex = 4064
        Me.v18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v17.BackColor = System.Drawing.Color.LemonChiffon
        Me.v17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v17.ForeColor = System.Drawing.Color.Blue
        Me.v17.Location = New System.Drawing.Point(350, 263)
        Me.v17.Name = "v17"
        Me.v17.Size = New System.Drawing.Size(40, 30)
        Me.v17.TabIndex = 4063
        Me.v17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v16.BackColor = System.Drawing.Color.LemonChiffon
        Me.v16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v16.ForeColor = System.Drawing.Color.Blue
        Me.v16.Location = New System.Drawing.Point(351, 227)
        Me.v16.Name = "v16"
        Me.v16.Size = New System.Drawing.Size(40, 30)
        Me.v16.TabIndex = 4062
        Me.v16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v15.BackColor = System.Drawing.Color.LemonChiffon
        Me.v15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v15.ForeColor = System.Drawing.Color.Blue
        Me.v15.Location = New System.Drawing.Point(351, 165)
        Me.v15.Name = "v15"
        Me.v15.Size = New System.Drawing.Size(40, 30)
        Me.v15.TabIndex = 4061
        Me.v15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v14.BackColor = System.Drawing.Color.LemonChiffon
        Me.v14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v14.ForeColor = System.Drawing.Color.Blue
        Me.v14.Location = New System.Drawing.Point(351, 129)
        Me.v14.Name = "v14"
        Me.v14.Size = New System.Drawing.Size(40, 30)
        Me.v14.TabIndex = 4060
        Me.v14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v13.BackColor = System.Drawing.Color.LemonChiffon
        Me.v13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v13.ForeColor = System.Drawing.Color.Blue
        Me.v13.Location = New System.Drawing.Point(351, 93)
        Me.v13.Name = "v13"
        Me.v13.Size = New System.Drawing.Size(40, 30)
        Me.v13.TabIndex = 4059
        Me.v13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v12.BackColor = System.Drawing.Color.LemonChiffon
        Me.v12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v12.ForeColor = System.Drawing.Color.Blue
        Me.v12.Location = New System.Drawing.Point(351, 58)
        Me.v12.Name = "v12"
        Me.v12.Size = New System.Drawing.Size(40, 30)
        Me.v12.TabIndex = 4058
        Me.v12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.v11.BackColor = System.Drawing.Color.LemonChiffon
        Me.v11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v11.ForeColor = System.Drawing.Color.Blue
        Me.v11.Location = New System.Drawing.Point(351, 22)
        Me.v11.Name = "v11"
        Me.v11.Size = New System.Drawing.Size(40, 30)
        Me.v11.TabIndex = 4057
        Me.v11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p10.BackColor = System.Drawing.Color.LemonChiffon
        Me.p10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p10.ForeColor = System.Drawing.Color.Blue
        Me.p10.Location = New System.Drawing.Point(146, 370)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(40, 30)
        Me.p10.TabIndex = 4056
        Me.p10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p9.BackColor = System.Drawing.Color.LemonChiffon
        Me.p9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p9.ForeColor = System.Drawing.Color.Blue
        Me.p9.Location = New System.Drawing.Point(146, 335)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(40, 30)
        Me.p9.TabIndex = 4055
        Me.p9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p8.BackColor = System.Drawing.Color.LemonChiffon
        Me.p8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p8.ForeColor = System.Drawing.Color.Blue
        Me.p8.Location = New System.Drawing.Point(146, 299)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(40, 30)
        Me.p8.TabIndex = 4054
        Me.p8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p7.BackColor = System.Drawing.Color.LemonChiffon
        Me.p7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p7.ForeColor = System.Drawing.Color.Blue
        Me.p7.Location = New System.Drawing.Point(146, 263)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(40, 30)
        Me.p7.TabIndex = 4053
        Me.p7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p6.BackColor = System.Drawing.Color.LemonChiffon
        Me.p6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p6.ForeColor = System.Drawing.Color.Blue
        Me.p6.Location = New System.Drawing.Point(147, 227)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(40, 30)
        Me.p6.TabIndex = 4052
        Me.p6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p5.BackColor = System.Drawing.Color.LemonChiffon
        Me.p5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p5.ForeColor = System.Drawing.Color.Blue
        Me.p5.Location = New System.Drawing.Point(147, 165)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(40, 30)
        Me.p5.TabIndex = 4051
        Me.p5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p4.BackColor = System.Drawing.Color.LemonChiffon
        Me.p4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p4.ForeColor = System.Drawing.Color.Blue
        Me.p4.Location = New System.Drawing.Point(147, 129)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(40, 30)
        Me.p4.TabIndex = 4050
        Me.p4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p3.BackColor = System.Drawing.Color.LemonChiffon
        Me.p3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p3.ForeColor = System.Drawing.Color.Blue
        Me.p3.Location = New System.Drawing.Point(147, 93)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(40, 30)
        Me.p3.TabIndex = 4049
        Me.p3.Text = "2"
        Me.p3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p2.BackColor = System.Drawing.Color.LemonChiffon
        Me.p2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p2.ForeColor = System.Drawing.Color.Blue
        Me.p2.Location = New System.Drawing.Point(147, 58)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(40, 30)
        Me.p2.TabIndex = 4048
        Me.p2.Text = "12"
        Me.p2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.p1.BackColor = System.Drawing.Color.LemonChiffon
        Me.p1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p1.ForeColor = System.Drawing.Color.Blue
        Me.p1.Location = New System.Drawing.Point(147, 22)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(40, 30)
        Me.p1.TabIndex = 4047
        Me.p1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel4a1.BackColor = System.Drawing.Color.Black
        Me.Panel4a1.Controls.Add(Me.verschil1c)
        Me.Panel4a1.Location = New System.Drawing.Point(394, 408)
        Me.Panel4a1.Name = "Panel4a1"
        Me.Panel4a1.Size = New System.Drawing.Size(52, 44)
        Me.Panel4a1.TabIndex = 2144
        Me.verschil1c.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.verschil1c.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1c.ForeColor = System.Drawing.Color.Red
        Me.verschil1c.Location = New System.Drawing.Point(2, 2)
        Me.verschil1c.Name = "verschil1c"
        Me.verschil1c.Size = New System.Drawing.Size(48, 40)
        Me.verschil1c.TabIndex = 4051
        Me.verschil1c.Text = "1"
        Me.verschil1c.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.oef40.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef40.ForeColor = System.Drawing.Color.Black
        Me.oef40.Location = New System.Drawing.Point(638, 371)
        Me.oef40.Name = "oef40"
        Me.oef40.Size = New System.Drawing.Size(120, 30)
        Me.oef40.TabIndex = 2059
        Me.oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef39.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef39.ForeColor = System.Drawing.Color.Black
        Me.oef39.Location = New System.Drawing.Point(638, 335)
        Me.oef39.Name = "oef39"
        Me.oef39.Size = New System.Drawing.Size(120, 30)
        Me.oef39.TabIndex = 2058
        Me.oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef38.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef38.ForeColor = System.Drawing.Color.Black
        Me.oef38.Location = New System.Drawing.Point(638, 299)
        Me.oef38.Name = "oef38"
        Me.oef38.Size = New System.Drawing.Size(120, 30)
        Me.oef38.TabIndex = 2057
        Me.oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef37.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef37.ForeColor = System.Drawing.Color.Black
        Me.oef37.Location = New System.Drawing.Point(638, 263)
        Me.oef37.Name = "oef37"
        Me.oef37.Size = New System.Drawing.Size(120, 30)
        Me.oef37.TabIndex = 2056
        Me.oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef36.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef36.ForeColor = System.Drawing.Color.Black
        Me.oef36.Location = New System.Drawing.Point(638, 227)
        Me.oef36.Name = "oef36"
        Me.oef36.Size = New System.Drawing.Size(120, 30)
        Me.oef36.TabIndex = 2055
        Me.oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef35.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef35.ForeColor = System.Drawing.Color.Black
        Me.oef35.Location = New System.Drawing.Point(638, 165)
        Me.oef35.Name = "oef35"
        Me.oef35.Size = New System.Drawing.Size(120, 30)
        Me.oef35.TabIndex = 2054
        Me.oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef34.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef34.ForeColor = System.Drawing.Color.Black
        Me.oef34.Location = New System.Drawing.Point(638, 129)
        Me.oef34.Name = "oef34"
        Me.oef34.Size = New System.Drawing.Size(120, 30)
        Me.oef34.TabIndex = 2053
        Me.oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef33.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef33.ForeColor = System.Drawing.Color.Black
        Me.oef33.Location = New System.Drawing.Point(638, 93)
        Me.oef33.Name = "oef33"
        Me.oef33.Size = New System.Drawing.Size(120, 30)
        Me.oef33.TabIndex = 2052
        Me.oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef32.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
