Partial Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb19d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb19d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb19d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb19d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb19d.ForeColor = System.Drawing.Color.Red
        Me.tb19d.Location = New System.Drawing.Point(281, 330)
        Me.tb19d.Name = "tb19d"
        Me.tb19d.Size = New System.Drawing.Size(110, 25)
        Me.tb19d.TabIndex = 2587
        Me.lb19.BackColor = System.Drawing.Color.PaleGreen
        Me.lb19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Blue
        Me.lb19.Location = New System.Drawing.Point(2, 322)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(414, 40)
        Me.lb19.TabIndex = 2586
        Me.lb19.Text = " 19. Nu mag jij jouw tekening"
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb18d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb18d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb18d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb18d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18d.ForeColor = System.Drawing.Color.Red
        Me.tb18d.Location = New System.Drawing.Point(284, 290)
        Me.tb18d.Name = "tb18d"
        Me.tb18d.Size = New System.Drawing.Size(110, 25)
        Me.tb18d.TabIndex = 2585
        Me.lb18.BackColor = System.Drawing.Color.PaleGreen
        Me.lb18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Blue
        Me.lb18.Location = New System.Drawing.Point(2, 282)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(414, 40)
        Me.lb18.TabIndex = 2584
        Me.lb18.Text = " 18. Dat zonnige weer is een"
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb17d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb17d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb17d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb17d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb17d.ForeColor = System.Drawing.Color.Red
        Me.tb17d.Location = New System.Drawing.Point(195, 250)
        Me.tb17d.Name = "tb17d"
        Me.tb17d.Size = New System.Drawing.Size(110, 25)
        Me.tb17d.TabIndex = 2583
        Me.lb17.BackColor = System.Drawing.Color.PaleGreen
        Me.lb17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Blue
        Me.lb17.Location = New System.Drawing.Point(2, 242)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(414, 40)
        Me.lb17.TabIndex = 2582
        Me.lb17.Text = " 17. Oom heeft drie"
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb16d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb16d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb16d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb16d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16d.ForeColor = System.Drawing.Color.Red
        Me.tb16d.Location = New System.Drawing.Point(255, 210)
        Me.tb16d.Name = "tb16d"
        Me.tb16d.Size = New System.Drawing.Size(110, 25)
        Me.tb16d.TabIndex = 2581
        Me.lb16.BackColor = System.Drawing.Color.PaleGreen
        Me.lb16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Blue
        Me.lb16.Location = New System.Drawing.Point(2, 202)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(414, 40)
        Me.lb16.TabIndex = 2580
        Me.lb16.Text = " 16. Tante laat haar kindje"
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb15d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb15d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb15d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb15d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15d.ForeColor = System.Drawing.Color.Red
        Me.tb15d.Location = New System.Drawing.Point(199, 170)
        Me.tb15d.Name = "tb15d"
        Me.tb15d.Size = New System.Drawing.Size(110, 25)
        Me.tb15d.TabIndex = 2579
        Me.lb15.BackColor = System.Drawing.Color.PaleGreen
        Me.lb15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Blue
        Me.lb15.Location = New System.Drawing.Point(2, 162)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(414, 40)
        Me.lb15.TabIndex = 2578
        Me.lb15.Text = " 15. Weet jij wat ze"
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb14d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb14d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb14d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb14d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb14d.ForeColor = System.Drawing.Color.Red
        Me.tb14d.Location = New System.Drawing.Point(317, 130)
        Me.tb14d.Name = "tb14d"
        Me.tb14d.Size = New System.Drawing.Size(90, 25)
        Me.tb14d.TabIndex = 2577
        Me.lb14.BackColor = System.Drawing.Color.PaleGreen
        Me.lb14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Blue
        Me.lb14.Location = New System.Drawing.Point(2, 122)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(414, 40)
        Me.lb14.TabIndex = 2576
        Me.lb14.Text = " 14. Inderdaad, dat is een goede"
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb13d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb13d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb13d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb13d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb13d.ForeColor = System.Drawing.Color.Red
        Me.tb13d.Location = New System.Drawing.Point(297, 90)
        Me.tb13d.Name = "tb13d"
        Me.tb13d.Size = New System.Drawing.Size(110, 25)
        Me.tb13d.TabIndex = 2575
        Me.lb13.BackColor = System.Drawing.Color.PaleGreen
        Me.lb13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Blue
        Me.lb13.Location = New System.Drawing.Point(2, 82)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(414, 40)
        Me.lb13.TabIndex = 2574
        Me.lb13.Text = " 13. Die pestkoppen willen ons"
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb12d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb12d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb12d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb12d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb12d.ForeColor = System.Drawing.Color.Red
        Me.tb12d.Location = New System.Drawing.Point(274, 50)
        Me.tb12d.Name = "tb12d"
        Me.tb12d.Size = New System.Drawing.Size(110, 25)
        Me.tb12d.TabIndex = 2573
        Me.lb12.BackColor = System.Drawing.Color.PaleGreen
        Me.lb12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Blue
        Me.lb12.Location = New System.Drawing.Point(2, 42)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(414, 40)
        Me.lb12.TabIndex = 2572
        Me.lb12.Text = " 12. Mijn vriendinnen dragen"
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb11d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb11d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb11d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb11d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11d.ForeColor = System.Drawing.Color.Red
        Me.tb11d.Location = New System.Drawing.Point(199, 10)
        Me.tb11d.Name = "tb11d"
        Me.tb11d.Size = New System.Drawing.Size(110, 25)
        Me.tb11d.TabIndex = 2571
        Me.lb11.BackColor = System.Drawing.Color.PaleGreen
        Me.lb11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Blue
        Me.lb11.Location = New System.Drawing.Point(2, 2)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(414, 40)
        Me.lb11.TabIndex = 2570
        Me.lb11.Text = " 11. In die tuin staan veel"
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Controls.Add(Me.tb10d)
        Me.Panel15.Controls.Add(Me.lb10)
        Me.Panel15.Controls.Add(Me.tb9d)
        Me.Panel15.Controls.Add(Me.lb9)
        Me.Panel15.Controls.Add(Me.tb8d)
        Me.Panel15.Controls.Add(Me.lb8)
        Me.Panel15.Controls.Add(Me.tb7d)
        Me.Panel15.Controls.Add(Me.lb7)
        Me.Panel15.Controls.Add(Me.tb6d)
        Me.Panel15.Controls.Add(Me.lb6)
        Me.Panel15.Controls.Add(Me.tb5d)
        Me.Panel15.Controls.Add(Me.lb5)
        Me.Panel15.Controls.Add(Me.tb4d)
        Me.Panel15.Controls.Add(Me.lb4)
        Me.Panel15.Controls.Add(Me.tb3d)
        Me.Panel15.Controls.Add(Me.lb3)
        Me.Panel15.Controls.Add(Me.tb2d)
        Me.Panel15.Controls.Add(Me.lb2)
        Me.Panel15.Controls.Add(Me.tb1d)
        Me.Panel15.Controls.Add(Me.lb1)
        Me.Panel15.Location = New System.Drawing.Point(5, 4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(418, 404)
        Me.Panel15.TabIndex = 1
        Me.tb10d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb10d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb10d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb10d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10d.ForeColor = System.Drawing.Color.Red
        Me.tb10d.Location = New System.Drawing.Point(196, 370)
        Me.tb10d.Name = "tb10d"
        Me.tb10d.Size = New System.Drawing.Size(110, 25)
        Me.tb10d.TabIndex = 2569
        Me.lb10.BackColor = System.Drawing.Color.PaleGreen
        Me.lb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Blue
        Me.lb10.Location = New System.Drawing.Point(2, 362)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(414, 40)
        Me.lb10.TabIndex = 2568
        Me.lb10.Text = "10. Ik zucht diep als ik"
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb9d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb9d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb9d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb9d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9d.ForeColor = System.Drawing.Color.Red
        Me.tb9d.Location = New System.Drawing.Point(283, 330)
        Me.tb9d.Name = "tb9d"
        Me.tb9d.Size = New System.Drawing.Size(110, 25)
        Me.tb9d.TabIndex = 2567
        Me.lb9.BackColor = System.Drawing.Color.PaleGreen
        Me.lb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Blue
        Me.lb9.Location = New System.Drawing.Point(2, 322)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(414, 40)
        Me.lb9.TabIndex = 2566
        Me.lb9.Text = "  9. Naast dat huis staan drie"
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb8d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb8d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb8d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8d.ForeColor = System.Drawing.Color.Red
        Me.tb8d.Location = New System.Drawing.Point(293, 290)
        Me.tb8d.Name = "tb8d"
        Me.tb8d.Size = New System.Drawing.Size(110, 25)
        Me.tb8d.TabIndex = 2565
        Me.lb8.BackColor = System.Drawing.Color.PaleGreen
        Me.lb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Blue
        Me.lb8.Location = New System.Drawing.Point(2, 282)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(414, 40)
        Me.lb8.TabIndex = 2564
        Me.lb8.Text = "  8. Gelukkig kon men het kind"
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb7d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb7d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb7d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb7d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7d.ForeColor = System.Drawing.Color.Red
        Me.tb7d.Location = New System.Drawing.Point(244, 250)
        Me.tb7d.Name = "tb7d"
        Me.tb7d.Size = New System.Drawing.Size(110, 25)
        Me.tb7d.TabIndex = 2563
        Me.lb7.BackColor = System.Drawing.Color.PaleGreen
        Me.lb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Blue
        Me.lb7.Location = New System.Drawing.Point(2, 242)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(414, 40)
        Me.lb7.TabIndex = 2562
        Me.lb7.Text = "  7. Vader is gestopt met"
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb6d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb6d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb6d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6d.ForeColor = System.Drawing.Color.Red
        Me.tb6d.Location = New System.Drawing.Point(234, 210)
        Me.tb6d.Name = "tb6d"
        Me.tb6d.Size = New System.Drawing.Size(110, 25)
        Me.tb6d.TabIndex = 2561
        Me.lb6.BackColor = System.Drawing.Color.PaleGreen
        Me.lb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Blue
        Me.lb6.Location = New System.Drawing.Point(2, 202)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(414, 40)
        Me.lb6.TabIndex = 2560
        Me.lb6.Text = "  6. Hoor je de vogeltjes"
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb5d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb5d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb5d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5d.ForeColor = System.Drawing.Color.Red
        Me.tb5d.Location = New System.Drawing.Point(250, 170)
        Me.tb5d.Name = "tb5d"
        Me.tb5d.Size = New System.Drawing.Size(110, 25)
        Me.tb5d.TabIndex = 2559
        Me.lb5.BackColor = System.Drawing.Color.PaleGreen
        Me.lb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Blue
        Me.lb5.Location = New System.Drawing.Point(2, 162)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(414, 40)
        Me.lb5.TabIndex = 2558
        Me.lb5.Text = "  5. Het vliegtuig gooit vijf"
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb4d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb4d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb4d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4d.ForeColor = System.Drawing.Color.Red
        Me.tb4d.Location = New System.Drawing.Point(274, 130)
        Me.tb4d.Name = "tb4d"
        Me.tb4d.Size = New System.Drawing.Size(110, 25)
        Me.tb4d.TabIndex = 2557
        Me.lb4.BackColor = System.Drawing.Color.PaleGreen
        Me.lb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Blue
        Me.lb4.Location = New System.Drawing.Point(2, 122)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(414, 40)
        Me.lb4.TabIndex = 2556
        Me.lb4.Text = "  4. Iedereen moet dat zeker"
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb3d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb3d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb3d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3d.ForeColor = System.Drawing.Color.Red
        Me.tb3d.Location = New System.Drawing.Point(243, 90)
        Me.tb3d.Name = "tb3d"
        Me.tb3d.Size = New System.Drawing.Size(110, 25)
        Me.tb3d.TabIndex = 2555
        Me.lb3.BackColor = System.Drawing.Color.PaleGreen
        Me.lb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Blue
        Me.lb3.Location = New System.Drawing.Point(2, 82)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(414, 40)
        Me.lb3.TabIndex = 2554
        Me.lb3.Text = "  3. Zoveel boeken in die"
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb2d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb2d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb2d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2d.ForeColor = System.Drawing.Color.Red
        Me.tb2d.Location = New System.Drawing.Point(307, 50)
        Me.tb2d.Name = "tb2d"
        Me.tb2d.Size = New System.Drawing.Size(104, 25)
        Me.tb2d.TabIndex = 2553
        Me.lb2.BackColor = System.Drawing.Color.PaleGreen
        Me.lb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Blue
        Me.lb2.Location = New System.Drawing.Point(2, 42)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(414, 40)
        Me.lb2.TabIndex = 2552
        Me.lb2.Text = "  2. Met de kermis staan er veel"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb1d.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1d.ForeColor = System.Drawing.Color.Red
        Me.tb1d.Location = New System.Drawing.Point(304, 10)
        Me.tb1d.Name = "tb1d"
        Me.tb1d.Size = New System.Drawing.Size(110, 25)
        Me.tb1d.TabIndex = 2551
        Me.lb1.BackColor = System.Drawing.Color.PaleGreen
        Me.lb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Blue
        Me.lb1.Location = New System.Drawing.Point(2, 2)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(414, 40)
        Me.lb1.TabIndex = 2550
        Me.lb1.Text = "  1. Aan heel veel huizen hingen"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.spelgroep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spelgroep2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spelgroep2.Controls.Add(Me.hulp2)
        Me.spelgroep2.Controls.Add(Me.hulp1)
        Me.spelgroep2.Controls.Add(Me.Panel11)
        Me.spelgroep2.Controls.Add(Me.Panel10)
        Me.spelgroep2.Location = New System.Drawing.Point(2, 2)
        Me.spelgroep2.Name = "spelgroep2"
        Me.spelgroep2.Size = New System.Drawing.Size(851, 481)
        Me.spelgroep2.TabIndex = 4988
        Me.spelgroep2.Visible = False
        Me.hulp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp2.Controls.Add(Me.l12)
        Me.hulp2.Controls.Add(Me.l11)
        Me.hulp2.Controls.Add(Me.l13)
        Me.hulp2.Controls.Add(Me.l14)
        Me.hulp2.Controls.Add(Me.raad6c)
        Me.hulp2.Controls.Add(Me.l18)
        Me.hulp2.Controls.Add(Me.l16)
        Me.hulp2.Controls.Add(Me.l15)
        Me.hulp2.Controls.Add(Me.l17)
        Me.hulp2.Controls.Add(Me.raad6d)
        Me.hulp2.Location = New System.Drawing.Point(3, 414)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(847, 60)
        Me.hulp2.TabIndex = 4444
        Me.hulp2.Visible = False
        Me.l12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l12.ForeColor = System.Drawing.Color.Red
        Me.l12.Location = New System.Drawing.Point(243, 8)
        Me.l12.Name = "l12"
        Me.l12.Size = New System.Drawing.Size(20, 22)
        Me.l12.TabIndex = 4437
        Me.l12.Text = "ll"
        Me.l12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l11.AutoSize = True
        Me.l11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l11.ForeColor = System.Drawing.Color.Red
        Me.l11.Location = New System.Drawing.Point(90, 7)
        Me.l11.Name = "l11"
        Me.l11.Size = New System.Drawing.Size(15, 22)
        Me.l11.TabIndex = 4436
        Me.l11.Text = "l"
        Me.l11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l13.AutoSize = True
        Me.l13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l13.ForeColor = System.Drawing.Color.Red
        Me.l13.Location = New System.Drawing.Point(80, 30)
        Me.l13.Name = "l13"
        Me.l13.Size = New System.Drawing.Size(32, 22)
        Me.l13.TabIndex = 4435
        Me.l13.Text = "ee"
        Me.l13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l14.AutoSize = True
        Me.l14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l14.ForeColor = System.Drawing.Color.Red
        Me.l14.Location = New System.Drawing.Point(234, 30)
        Me.l14.Name = "l14"
        Me.l14.Size = New System.Drawing.Size(21, 22)
        Me.l14.TabIndex = 4434
        Me.l14.Text = "e"
        Me.l14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad6c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad6c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad6c.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad6c.ForeColor = System.Drawing.Color.Black
        Me.raad6c.Location = New System.Drawing.Point(0, 0)
        Me.raad6c.Name = "raad6c"
        Me.raad6c.Size = New System.Drawing.Size(420, 60)
        Me.raad6c.TabIndex = 4433
        Me.raad6c.Text = "    Ik   spel  .     --    Wij   spe    en." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Ik   spee" & _
            "  l.   --    Wij   spe  len."
        Me.raad6c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.l18.AutoSize = True
        Me.l18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l18.ForeColor = System.Drawing.Color.Red
        Me.l18.Location = New System.Drawing.Point(672, 30)
        Me.l18.Name = "l18"
        Me.l18.Size = New System.Drawing.Size(34, 22)
        Me.l18.TabIndex = 4432
        Me.l18.Text = "oo"
        Me.l18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l16.AutoSize = True
        Me.l16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l16.ForeColor = System.Drawing.Color.Red
        Me.l16.Location = New System.Drawing.Point(684, 8)
        Me.l16.Name = "l16"
        Me.l16.Size = New System.Drawing.Size(22, 22)
        Me.l16.TabIndex = 4431
        Me.l16.Text = "p"
        Me.l16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l15.AutoSize = True
        Me.l15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l15.ForeColor = System.Drawing.Color.Red
        Me.l15.Location = New System.Drawing.Point(516, 8)
        Me.l15.Name = "l15"
        Me.l15.Size = New System.Drawing.Size(34, 22)
        Me.l15.TabIndex = 4430
        Me.l15.Text = "pp"
        Me.l15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l17.AutoSize = True
        Me.l17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l17.ForeColor = System.Drawing.Color.Red
        Me.l17.Location = New System.Drawing.Point(502, 30)
        Me.l17.Name = "l17"
        Me.l17.Size = New System.Drawing.Size(22, 22)
        Me.l17.TabIndex = 4429
        Me.l17.Text = "o"
        Me.l17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad6d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad6d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad6d.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad6d.ForeColor = System.Drawing.Color.Black
        Me.raad6d.Location = New System.Drawing.Point(424, 0)
        Me.raad6d.Name = "raad6d"
        Me.raad6d.Size = New System.Drawing.Size(420, 60)
        Me.raad6d.TabIndex = 4428
        Me.raad6d.Text = "    Wij   do       en.    --    Ik   do    ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Wij   " & _
            "d    pen.       --    Ik   d       p."
        Me.raad6d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp1.Controls.Add(Me.l10)
        Me.hulp1.Controls.Add(Me.l9)
        Me.hulp1.Controls.Add(Me.l8)
        Me.hulp1.Controls.Add(Me.l7)
        Me.hulp1.Controls.Add(Me.raad6b)
        Me.hulp1.Controls.Add(Me.l5)
        Me.hulp1.Controls.Add(Me.l6)
        Me.hulp1.Controls.Add(Me.l3)
        Me.hulp1.Controls.Add(Me.l2)
        Me.hulp1.Controls.Add(Me.l4)
        Me.hulp1.Controls.Add(Me.l1)
        Me.hulp1.Controls.Add(Me.raad6a)
        Me.hulp1.Location = New System.Drawing.Point(4, 415)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(847, 60)
        Me.hulp1.TabIndex = 4443
        Me.l10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l10.ForeColor = System.Drawing.Color.Red
        Me.l10.Location = New System.Drawing.Point(670, 30)
        Me.l10.Name = "l10"
        Me.l10.Size = New System.Drawing.Size(18, 20)
        Me.l10.TabIndex = 2668
        Me.l10.Text = "e"
        Me.l10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l9.ForeColor = System.Drawing.Color.Red
        Me.l9.Location = New System.Drawing.Point(507, 30)
        Me.l9.Name = "l9"
        Me.l9.Size = New System.Drawing.Size(34, 20)
        Me.l9.TabIndex = 2667
        Me.l9.Text = "ee"
        Me.l9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l8.ForeColor = System.Drawing.Color.Red
        Me.l8.Location = New System.Drawing.Point(665, 8)
        Me.l8.Name = "l8"
        Me.l8.Size = New System.Drawing.Size(18, 20)
        Me.l8.TabIndex = 2666
        Me.l8.Text = "oo"
        Me.l8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l7.ForeColor = System.Drawing.Color.Red
        Me.l7.Location = New System.Drawing.Point(510, 8)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(34, 20)
        Me.l7.TabIndex = 2665
        Me.l7.Text = "oo"
        Me.l7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad6b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad6b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad6b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad6b.ForeColor = System.Drawing.Color.Black
        Me.raad6b.Location = New System.Drawing.Point(423, 0)
        Me.raad6b.Name = "raad6b"
        Me.raad6b.Size = New System.Drawing.Size(420, 60)
        Me.raad6b.TabIndex = 2664
        Me.raad6b.Text = "    een   pooet    --    veel   po - ten  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    een   beeek    --   " & _
            " veel   be  - ken"
        Me.raad6b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.l5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l5.ForeColor = System.Drawing.Color.Red
        Me.l5.Location = New System.Drawing.Point(229, 30)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(12, 18)
        Me.l5.TabIndex = 2663
        Me.l5.Text = "s"
        Me.l5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l6.ForeColor = System.Drawing.Color.Red
        Me.l6.Location = New System.Drawing.Point(251, 30)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(12, 18)
        Me.l6.TabIndex = 2662
        Me.l6.Text = "t"
        Me.l6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l3.ForeColor = System.Drawing.Color.Red
        Me.l3.Location = New System.Drawing.Point(245, 8)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(12, 18)
        Me.l3.TabIndex = 2661
        Me.l3.Text = "t"
        Me.l3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l2.ForeColor = System.Drawing.Color.Red
        Me.l2.Location = New System.Drawing.Point(227, 8)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(12, 18)
        Me.l2.TabIndex = 2660
        Me.l2.Text = "t"
        Me.l2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l4.AutoSize = True
        Me.l4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l4.ForeColor = System.Drawing.Color.Red
        Me.l4.Location = New System.Drawing.Point(95, 30)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(27, 22)
        Me.l4.TabIndex = 2659
        Me.l4.Text = "st"
        Me.l4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1.ForeColor = System.Drawing.Color.Red
        Me.l1.Location = New System.Drawing.Point(97, 8)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(14, 18)
        Me.l1.TabIndex = 2658
        Me.l1.Text = "t"
        Me.l1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad6a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad6a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad6a.ForeColor = System.Drawing.Color.Black
        Me.raad6a.Location = New System.Drawing.Point(-1, 0)
        Me.raad6a.Name = "raad6a"
        Me.raad6a.Size = New System.Drawing.Size(420, 60)
        Me.raad6a.TabIndex = 2657
        Me.raad6a.Text = "    een   pot     --  veel   pot - ten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    een   po st  --  veel   pos" & _
            " - ten"
        Me.raad6a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Controls.Add(Me.tb20)
        Me.Panel11.Controls.Add(Me.lb10d)
        Me.Panel11.Controls.Add(Me.Label8)
        Me.Panel11.Controls.Add(Me.lb10c)
        Me.Panel11.Controls.Add(Me.tb19)
        Me.Panel11.Controls.Add(Me.lb9d)
        Me.Panel11.Controls.Add(Me.Label7)
        Me.Panel11.Controls.Add(Me.lb9c)
        Me.Panel11.Controls.Add(Me.tb18)
        Me.Panel11.Controls.Add(Me.lb8d)
        Me.Panel11.Controls.Add(Me.Label6)
        Me.Panel11.Controls.Add(Me.lb8c)
        Me.Panel11.Controls.Add(Me.tb17)
        Me.Panel11.Controls.Add(Me.lb7d)
        Me.Panel11.Controls.Add(Me.Label5)
        Me.Panel11.Controls.Add(Me.lb7c)
        Me.Panel11.Controls.Add(Me.tb16)
        Me.Panel11.Controls.Add(Me.lb6d)
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.lb6c)
        Me.Panel11.Controls.Add(Me.tb15)
        Me.Panel11.Controls.Add(Me.lb5d)
        Me.Panel11.Controls.Add(Me.lb5c)
        Me.Panel11.Controls.Add(Me.tb14)
        Me.Panel11.Controls.Add(Me.lb4d)
        Me.Panel11.Controls.Add(Me.lb4c)
        Me.Panel11.Controls.Add(Me.tb13)
        Me.Panel11.Controls.Add(Me.lb3d)
        Me.Panel11.Controls.Add(Me.lb3c)
        Me.Panel11.Controls.Add(Me.tb12)
        Me.Panel11.Controls.Add(Me.lb2d)
        Me.Panel11.Controls.Add(Me.lb2c)
        Me.Panel11.Controls.Add(Me.tb11)
        Me.Panel11.Controls.Add(Me.lb1d)
        Me.Panel11.Controls.Add(Me.lb1c)
        Me.Panel11.Location = New System.Drawing.Point(426, 4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(419, 404)
        Me.Panel11.TabIndex = 2
        Me.tb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb20.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20.ForeColor = System.Drawing.Color.Red
        Me.tb20.Location = New System.Drawing.Point(266, 368)
        Me.tb20.Name = "tb20"
        Me.tb20.Size = New System.Drawing.Size(143, 28)
        Me.tb20.TabIndex = 2562
        Me.lb10d.BackColor = System.Drawing.Color.Moccasin
        Me.lb10d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10d.ForeColor = System.Drawing.Color.Red
        Me.lb10d.Location = New System.Drawing.Point(209, 362)
        Me.lb10d.Name = "lb10d"
        Me.lb10d.Size = New System.Drawing.Size(208, 40)
        Me.lb10d.TabIndex = 2561
        Me.lb10d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(69, 560)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(164, 30)
        Me.Label8.TabIndex = 2560
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb10c.BackColor = System.Drawing.Color.Moccasin
        Me.lb10c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10c.ForeColor = System.Drawing.Color.Blue
        Me.lb10c.Location = New System.Drawing.Point(2, 362)
        Me.lb10c.Name = "lb10c"
        Me.lb10c.Size = New System.Drawing.Size(208, 40)
        Me.lb10c.TabIndex = 2560
        Me.lb10c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb19.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb19.ForeColor = System.Drawing.Color.Red
        Me.tb19.Location = New System.Drawing.Point(266, 328)
        Me.tb19.Name = "tb19"
        Me.tb19.Size = New System.Drawing.Size(143, 28)
        Me.tb19.TabIndex = 2559
        Me.lb9d.BackColor = System.Drawing.Color.Moccasin
        Me.lb9d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9d.ForeColor = System.Drawing.Color.Red
        Me.lb9d.Location = New System.Drawing.Point(209, 322)
        Me.lb9d.Name = "lb9d"
        Me.lb9d.Size = New System.Drawing.Size(208, 40)
        Me.lb9d.TabIndex = 2558
        Me.lb9d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(69, 528)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 30)
        Me.Label7.TabIndex = 2557
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb9c.BackColor = System.Drawing.Color.Moccasin
        Me.lb9c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9c.ForeColor = System.Drawing.Color.Blue
        Me.lb9c.Location = New System.Drawing.Point(2, 322)
        Me.lb9c.Name = "lb9c"
        Me.lb9c.Size = New System.Drawing.Size(208, 40)
        Me.lb9c.TabIndex = 2557
        Me.lb9c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb18.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18.ForeColor = System.Drawing.Color.Red
        Me.tb18.Location = New System.Drawing.Point(266, 288)
        Me.tb18.Name = "tb18"
        Me.tb18.Size = New System.Drawing.Size(143, 28)
        Me.tb18.TabIndex = 2556
        Me.lb8d.BackColor = System.Drawing.Color.Moccasin
        Me.lb8d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8d.ForeColor = System.Drawing.Color.Red
        Me.lb8d.Location = New System.Drawing.Point(209, 282)
        Me.lb8d.Name = "lb8d"
        Me.lb8d.Size = New System.Drawing.Size(208, 40)
        Me.lb8d.TabIndex = 2555
        Me.lb8d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(69, 496)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 30)
        Me.Label6.TabIndex = 2554
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb8c.BackColor = System.Drawing.Color.Moccasin
        Me.lb8c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8c.ForeColor = System.Drawing.Color.Blue
        Me.lb8c.Location = New System.Drawing.Point(2, 282)
        Me.lb8c.Name = "lb8c"
        Me.lb8c.Size = New System.Drawing.Size(208, 40)
        Me.lb8c.TabIndex = 2554
        Me.lb8c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb17.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb17.ForeColor = System.Drawing.Color.Red
        Me.tb17.Location = New System.Drawing.Point(266, 248)
        Me.tb17.Name = "tb17"
        Me.tb17.Size = New System.Drawing.Size(143, 28)
        Me.tb17.TabIndex = 2553
        Me.lb7d.BackColor = System.Drawing.Color.Moccasin
        Me.lb7d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7d.ForeColor = System.Drawing.Color.Red
        Me.lb7d.Location = New System.Drawing.Point(209, 242)
        Me.lb7d.Name = "lb7d"
        Me.lb7d.Size = New System.Drawing.Size(208, 40)
        Me.lb7d.TabIndex = 2552
        Me.lb7d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(69, 464)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 30)
        Me.Label5.TabIndex = 2551
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb7c.BackColor = System.Drawing.Color.Moccasin
        Me.lb7c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7c.ForeColor = System.Drawing.Color.Blue
        Me.lb7c.Location = New System.Drawing.Point(2, 242)
        Me.lb7c.Name = "lb7c"
        Me.lb7c.Size = New System.Drawing.Size(208, 40)
        Me.lb7c.TabIndex = 2551
        Me.lb7c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb16.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16.ForeColor = System.Drawing.Color.Red
        Me.tb16.Location = New System.Drawing.Point(266, 208)
        Me.tb16.Name = "tb16"
        Me.tb16.Size = New System.Drawing.Size(143, 28)
        Me.tb16.TabIndex = 2550
        Me.lb6d.BackColor = System.Drawing.Color.Moccasin
    End Sub

#End Region
End Class
