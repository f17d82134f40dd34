Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gelijke_deeltallen))
        Me.goed3d.Location = New System.Drawing.Point(450, 105)
        Me.goed3d.Name = "goed3d"
        Me.goed3d.Size = New System.Drawing.Size(64, 64)
        Me.goed3d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3d.TabIndex = 4376
        Me.goed3d.TabStop = False
        Me.goed3d.Visible = False
        Me.goed2d.Image = CType(resources.GetObject("goed2d.Image"), System.Drawing.Image)
        Me.goed2d.Location = New System.Drawing.Point(450, 105)
        Me.goed2d.Name = "goed2d"
        Me.goed2d.Size = New System.Drawing.Size(64, 64)
        Me.goed2d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2d.TabIndex = 4375
        Me.goed2d.TabStop = False
        Me.goed2d.Visible = False
        Me.hulp3a.BackColor = System.Drawing.Color.Maroon
        Me.hulp3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp3a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp3a.Location = New System.Drawing.Point(668, 323)
        Me.hulp3a.Name = "hulp3a"
        Me.hulp3a.Size = New System.Drawing.Size(237, 92)
        Me.hulp3a.TabIndex = 3583
        Me.hulp3a.Text = " 4 = 2x2 en 9 = 3x3, dus  2x3   en   2x3"
        Me.hulp3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp3a.Visible = False
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(544, 180)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(179, 88)
        Me.Panel4.TabIndex = 3578
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Wingdings 3", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(3, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 47)
        Me.Label2.TabIndex = 3601
        Me.Label2.Text = "i i"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Wingdings 3", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(133, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 45)
        Me.Label3.TabIndex = 3600
        Me.Label3.Text = "g"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.BackColor = System.Drawing.Color.Maroon
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 38)
        Me.Label4.TabIndex = 3598
        Me.Label4.Text = "omkeren"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3a2.Controls.Add(Me.pijl4d)
        Me.Panel3a2.Controls.Add(Me.pijl3d)
        Me.Panel3a2.Controls.Add(Me.hulp2d)
        Me.Panel3a2.Location = New System.Drawing.Point(316, 326)
        Me.Panel3a2.Name = "Panel3a2"
        Me.Panel3a2.Size = New System.Drawing.Size(179, 88)
        Me.Panel3a2.TabIndex = 1946
        Me.pijl4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pijl4d.Font = New System.Drawing.Font("Wingdings 3", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.pijl4d.ForeColor = System.Drawing.Color.Blue
        Me.pijl4d.Location = New System.Drawing.Point(127, 2)
        Me.pijl4d.Name = "pijl4d"
        Me.pijl4d.Size = New System.Drawing.Size(50, 34)
        Me.pijl4d.TabIndex = 3601
        Me.pijl4d.Text = "g"
        Me.pijl4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pijl3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pijl3d.Font = New System.Drawing.Font("Wingdings 3", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.pijl3d.ForeColor = System.Drawing.Color.Red
        Me.pijl3d.Location = New System.Drawing.Point(1, 2)
        Me.pijl3d.Name = "pijl3d"
        Me.pijl3d.Size = New System.Drawing.Size(128, 47)
        Me.pijl3d.TabIndex = 3600
        Me.pijl3d.Text = "h h"
        Me.pijl3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp2d.BackColor = System.Drawing.Color.Maroon
        Me.hulp2d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2d.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp2d.Location = New System.Drawing.Point(3, 48)
        Me.hulp2d.Name = "hulp2d"
        Me.hulp2d.Size = New System.Drawing.Size(124, 38)
        Me.hulp2d.TabIndex = 3599
        Me.hulp2d.Text = ": 2        x2"
        Me.hulp2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3a1.Controls.Add(Me.Label1)
        Me.Panel3a1.Controls.Add(Me.pijl2d)
        Me.Panel3a1.Controls.Add(Me.hulp1d)
        Me.Panel3a1.Location = New System.Drawing.Point(93, 180)
        Me.Panel3a1.Name = "Panel3a1"
        Me.Panel3a1.Size = New System.Drawing.Size(205, 88)
        Me.Panel3a1.TabIndex = 1945
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Wingdings 3", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(2, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 47)
        Me.Label1.TabIndex = 3601
        Me.Label1.Text = "i i"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pijl2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pijl2d.Font = New System.Drawing.Font("Wingdings 3", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.pijl2d.ForeColor = System.Drawing.Color.Blue
        Me.pijl2d.Location = New System.Drawing.Point(133, 41)
        Me.pijl2d.Name = "pijl2d"
        Me.pijl2d.Size = New System.Drawing.Size(43, 45)
        Me.pijl2d.TabIndex = 3600
        Me.pijl2d.Text = "g"
        Me.pijl2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp1d.BackColor = System.Drawing.Color.Maroon
        Me.hulp1d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1d.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp1d.Location = New System.Drawing.Point(1, 1)
        Me.hulp1d.Name = "hulp1d"
        Me.hulp1d.Size = New System.Drawing.Size(124, 38)
        Me.hulp1d.TabIndex = 3598
        Me.hulp1d.Text = "omkeren"
        Me.hulp1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel12.Controls.Add(Me.goed1c)
        Me.Panel12.Controls.Add(Me.fout1c)
        Me.Panel12.Controls.Add(Me.goed3c)
        Me.Panel12.Controls.Add(Me.goed2c)
        Me.Panel12.Controls.Add(Me.vb)
        Me.Panel12.Location = New System.Drawing.Point(496, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(122, 529)
        Me.Panel12.TabIndex = 2363
        Me.goed1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(28, 181)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 4382
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(40, 288)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(38, 38)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 4381
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        Me.goed3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(28, 275)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(64, 64)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 4380
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(28, 368)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 4379
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        Me.vb.BackColor = System.Drawing.Color.Black
        Me.vb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb.Location = New System.Drawing.Point(5, 5)
        Me.vb.Name = "vb"
        Me.vb.Size = New System.Drawing.Size(113, 143)
        Me.vb.TabIndex = 2385
        Me.vb.Text = "Voorbeeld : Bij 28 : 7 is 7 de deler, dus 7 x ..."
        Me.vb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vb.Visible = False
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.info2)
        Me.Panel2.Controls.Add(Me.lb12a2)
        Me.Panel2.Controls.Add(Me.lb12a1)
        Me.Panel2.Controls.Add(Me.lb11a2)
        Me.Panel2.Controls.Add(Me.lb11a1)
        Me.Panel2.Controls.Add(Me.lb12a)
        Me.Panel2.Controls.Add(Me.lb11a)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.lb16b)
        Me.Panel2.Controls.Add(Me.info1)
        Me.Panel2.Controls.Add(Me.lb7b)
        Me.Panel2.Controls.Add(Me.lb14b)
        Me.Panel2.Controls.Add(Me.lb6b)
        Me.Panel2.Controls.Add(Me.lb8b)
        Me.Panel2.Controls.Add(Me.lb9b)
        Me.Panel2.Controls.Add(Me.lb15b)
        Me.Panel2.Controls.Add(Me.lb2b)
        Me.Panel2.Controls.Add(Me.lb10b)
        Me.Panel2.Controls.Add(Me.lb11b)
        Me.Panel2.Controls.Add(Me.lb3b)
        Me.Panel2.Controls.Add(Me.lb4b)
        Me.Panel2.Controls.Add(Me.lb5b)
        Me.Panel2.Controls.Add(Me.lb12b)
        Me.Panel2.Controls.Add(Me.lb13b)
        Me.Panel2.Controls.Add(Me.lb1b)
        Me.Panel2.Controls.Add(Me.lb10a2)
        Me.Panel2.Controls.Add(Me.lb10a1)
        Me.Panel2.Controls.Add(Me.lb9a2)
        Me.Panel2.Controls.Add(Me.lb9a1)
        Me.Panel2.Controls.Add(Me.lb8a2)
        Me.Panel2.Controls.Add(Me.lb8a1)
        Me.Panel2.Controls.Add(Me.lb7a2)
        Me.Panel2.Controls.Add(Me.lb7a1)
        Me.Panel2.Controls.Add(Me.lb6a2)
        Me.Panel2.Controls.Add(Me.lb6a1)
        Me.Panel2.Controls.Add(Me.lb5a2)
        Me.Panel2.Controls.Add(Me.lb5a1)
        Me.Panel2.Controls.Add(Me.lb4a2)
        Me.Panel2.Controls.Add(Me.lb4a1)
        Me.Panel2.Controls.Add(Me.lb3a2)
        Me.Panel2.Controls.Add(Me.lb3a1)
        Me.Panel2.Controls.Add(Me.lb2a2)
        Me.Panel2.Controls.Add(Me.lb2a1)
        Me.Panel2.Controls.Add(Me.lb1a2)
        Me.Panel2.Controls.Add(Me.lb1a1)
        Me.Panel2.Controls.Add(Me.lb4a)
        Me.Panel2.Controls.Add(Me.lb3a)
        Me.Panel2.Controls.Add(Me.lb6a)
        Me.Panel2.Controls.Add(Me.lb5a)
        Me.Panel2.Controls.Add(Me.lb10a)
        Me.Panel2.Controls.Add(Me.lb9a)
        Me.Panel2.Controls.Add(Me.lb8a)
        Me.Panel2.Controls.Add(Me.lb7a)
        Me.Panel2.Controls.Add(Me.lb2a)
        Me.Panel2.Controls.Add(Me.lb1a)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(10, 3030)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 535)
        Me.Panel2.TabIndex = 4380
        Me.Panel2.Visible = False
        Me.info2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info2.Location = New System.Drawing.Point(620, 72)
        Me.info2.Name = "info2"
        Me.info2.Size = New System.Drawing.Size(357, 67)
        Me.info2.TabIndex = 2370
        Me.info2.Text = "Voorbeeld :   bij  7 x 4  past  28 : 7, want                 ik  kan 7 keer 4 uitdelen. "
        Me.info2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb12a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb12a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12a2.ForeColor = System.Drawing.Color.Red
        Me.lb12a2.Location = New System.Drawing.Point(249, 487)
        Me.lb12a2.Name = "lb12a2"
        Me.lb12a2.Size = New System.Drawing.Size(245, 45)
        Me.lb12a2.TabIndex = 2369
        Me.lb12a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb12a2.Visible = False
        Me.lb12a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb12a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12a1.ForeColor = System.Drawing.Color.Black
        Me.lb12a1.Location = New System.Drawing.Point(249, 444)
        Me.lb12a1.Name = "lb12a1"
        Me.lb12a1.Size = New System.Drawing.Size(245, 45)
        Me.lb12a1.TabIndex = 2368
        Me.lb12a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb12a1.Visible = False
        Me.lb11a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb11a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11a2.ForeColor = System.Drawing.Color.Red
        Me.lb11a2.Location = New System.Drawing.Point(3, 487)
        Me.lb11a2.Name = "lb11a2"
        Me.lb11a2.Size = New System.Drawing.Size(245, 45)
        Me.lb11a2.TabIndex = 2367
        Me.lb11a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11a2.Visible = False
        Me.lb11a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb11a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11a1.ForeColor = System.Drawing.Color.Black
        Me.lb11a1.Location = New System.Drawing.Point(3, 444)
        Me.lb11a1.Name = "lb11a1"
        Me.lb11a1.Size = New System.Drawing.Size(245, 45)
        Me.lb11a1.TabIndex = 2366
        Me.lb11a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11a1.Visible = False
        Me.lb12a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb12a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12a.ForeColor = System.Drawing.Color.Blue
        Me.lb12a.Location = New System.Drawing.Point(249, 444)
        Me.lb12a.Name = "lb12a"
        Me.lb12a.Size = New System.Drawing.Size(245, 88)
        Me.lb12a.TabIndex = 2365
        Me.lb12a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb11a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11a.ForeColor = System.Drawing.Color.Blue
        Me.lb11a.Location = New System.Drawing.Point(3, 444)
        Me.lb11a.Name = "lb11a"
        Me.lb11a.Size = New System.Drawing.Size(245, 88)
        Me.lb11a.TabIndex = 2364
        Me.lb11a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb16b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb16b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16b.ForeColor = System.Drawing.Color.Red
        Me.lb16b.Location = New System.Drawing.Point(798, 483)
        Me.lb16b.Name = "lb16b"
        Me.lb16b.Size = New System.Drawing.Size(180, 50)
        Me.lb16b.TabIndex = 2362
        Me.lb16b.Text = "16"
        Me.lb16b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Blue
        Me.info1.Location = New System.Drawing.Point(620, 3)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(357, 68)
        Me.info1.TabIndex = 2361
        Me.info1.Text = "Sam, klik op de passende oefening."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7b.ForeColor = System.Drawing.Color.Red
        Me.lb7b.Location = New System.Drawing.Point(619, 434)
        Me.lb7b.Name = "lb7b"
        Me.lb7b.Size = New System.Drawing.Size(180, 50)
        Me.lb7b.TabIndex = 2360
        Me.lb7b.Text = "7"
        Me.lb7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb14b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb14b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14b.ForeColor = System.Drawing.Color.Red
        Me.lb14b.Location = New System.Drawing.Point(798, 385)
        Me.lb14b.Name = "lb14b"
        Me.lb14b.Size = New System.Drawing.Size(180, 50)
        Me.lb14b.TabIndex = 2359
        Me.lb14b.Text = "14"
        Me.lb14b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6b.ForeColor = System.Drawing.Color.Red
        Me.lb6b.Location = New System.Drawing.Point(619, 385)
        Me.lb6b.Name = "lb6b"
        Me.lb6b.Size = New System.Drawing.Size(180, 50)
        Me.lb6b.TabIndex = 2358
        Me.lb6b.Text = "6"
        Me.lb6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8b.ForeColor = System.Drawing.Color.Red
        Me.lb8b.Location = New System.Drawing.Point(619, 483)
        Me.lb8b.Name = "lb8b"
        Me.lb8b.Size = New System.Drawing.Size(180, 50)
        Me.lb8b.TabIndex = 2357
        Me.lb8b.Text = "8"
        Me.lb8b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9b.ForeColor = System.Drawing.Color.Red
        Me.lb9b.Location = New System.Drawing.Point(798, 140)
        Me.lb9b.Name = "lb9b"
        Me.lb9b.Size = New System.Drawing.Size(180, 50)
        Me.lb9b.TabIndex = 2356
        Me.lb9b.Text = "9"
        Me.lb9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb15b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb15b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15b.ForeColor = System.Drawing.Color.Red
        Me.lb15b.Location = New System.Drawing.Point(798, 434)
        Me.lb15b.Name = "lb15b"
        Me.lb15b.Size = New System.Drawing.Size(180, 50)
        Me.lb15b.TabIndex = 2355
        Me.lb15b.Text = "15"
        Me.lb15b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2b.ForeColor = System.Drawing.Color.Red
        Me.lb2b.Location = New System.Drawing.Point(619, 189)
        Me.lb2b.Name = "lb2b"
        Me.lb2b.Size = New System.Drawing.Size(180, 50)
        Me.lb2b.TabIndex = 2354
        Me.lb2b.Text = "2"
        Me.lb2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10b.ForeColor = System.Drawing.Color.Red
        Me.lb10b.Location = New System.Drawing.Point(798, 189)
        Me.lb10b.Name = "lb10b"
        Me.lb10b.Size = New System.Drawing.Size(180, 50)
        Me.lb10b.TabIndex = 2353
        Me.lb10b.Text = "10"
        Me.lb10b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb11b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11b.ForeColor = System.Drawing.Color.Red
        Me.lb11b.Location = New System.Drawing.Point(798, 238)
        Me.lb11b.Name = "lb11b"
        Me.lb11b.Size = New System.Drawing.Size(180, 50)
        Me.lb11b.TabIndex = 2352
        Me.lb11b.Text = "11"
        Me.lb11b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3b.ForeColor = System.Drawing.Color.Red
        Me.lb3b.Location = New System.Drawing.Point(619, 238)
        Me.lb3b.Name = "lb3b"
        Me.lb3b.Size = New System.Drawing.Size(180, 50)
        Me.lb3b.TabIndex = 2351
        Me.lb3b.Text = "3"
        Me.lb3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4b.ForeColor = System.Drawing.Color.Red
        Me.lb4b.Location = New System.Drawing.Point(619, 287)
        Me.lb4b.Name = "lb4b"
        Me.lb4b.Size = New System.Drawing.Size(180, 50)
        Me.lb4b.TabIndex = 2350
        Me.lb4b.Text = "4"
        Me.lb4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5b.ForeColor = System.Drawing.Color.Red
        Me.lb5b.Location = New System.Drawing.Point(619, 336)
        Me.lb5b.Name = "lb5b"
        Me.lb5b.Size = New System.Drawing.Size(180, 50)
        Me.lb5b.TabIndex = 2349
        Me.lb5b.Text = "5"
        Me.lb5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb12b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb12b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12b.ForeColor = System.Drawing.Color.Red
        Me.lb12b.Location = New System.Drawing.Point(798, 287)
        Me.lb12b.Name = "lb12b"
        Me.lb12b.Size = New System.Drawing.Size(180, 50)
        Me.lb12b.TabIndex = 2348
        Me.lb12b.Text = "12"
        Me.lb12b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb13b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb13b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13b.ForeColor = System.Drawing.Color.Red
        Me.lb13b.Location = New System.Drawing.Point(798, 336)
        Me.lb13b.Name = "lb13b"
        Me.lb13b.Size = New System.Drawing.Size(180, 50)
        Me.lb13b.TabIndex = 2347
        Me.lb13b.Text = "13"
        Me.lb13b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1b.ForeColor = System.Drawing.Color.Red
        Me.lb1b.Location = New System.Drawing.Point(619, 140)
        Me.lb1b.Name = "lb1b"
        Me.lb1b.Size = New System.Drawing.Size(180, 50)
        Me.lb1b.TabIndex = 2346
        Me.lb1b.Text = "1"
        Me.lb1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a2.ForeColor = System.Drawing.Color.Red
        Me.lb10a2.Location = New System.Drawing.Point(249, 398)
        Me.lb10a2.Name = "lb10a2"
        Me.lb10a2.Size = New System.Drawing.Size(245, 45)
        Me.lb10a2.TabIndex = 2345
        Me.lb10a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a2.Visible = False
        Me.lb10a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a1.ForeColor = System.Drawing.Color.Black
        Me.lb10a1.Location = New System.Drawing.Point(249, 355)
        Me.lb10a1.Name = "lb10a1"
        Me.lb10a1.Size = New System.Drawing.Size(245, 45)
        Me.lb10a1.TabIndex = 2343
        Me.lb10a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a1.Visible = False
        Me.lb9a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a2.ForeColor = System.Drawing.Color.Red
        Me.lb9a2.Location = New System.Drawing.Point(3, 398)
        Me.lb9a2.Name = "lb9a2"
        Me.lb9a2.Size = New System.Drawing.Size(245, 45)
        Me.lb9a2.TabIndex = 2342
        Me.lb9a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a2.Visible = False
        Me.lb9a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a1.ForeColor = System.Drawing.Color.Black
        Me.lb9a1.Location = New System.Drawing.Point(3, 355)
        Me.lb9a1.Name = "lb9a1"
        Me.lb9a1.Size = New System.Drawing.Size(245, 45)
        Me.lb9a1.TabIndex = 2340
        Me.lb9a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a1.Visible = False
        Me.lb8a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a2.ForeColor = System.Drawing.Color.Red
        Me.lb8a2.Location = New System.Drawing.Point(249, 310)
        Me.lb8a2.Name = "lb8a2"
        Me.lb8a2.Size = New System.Drawing.Size(245, 44)
        Me.lb8a2.TabIndex = 2339
        Me.lb8a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a2.Visible = False
        Me.lb8a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a1.ForeColor = System.Drawing.Color.Black
        Me.lb8a1.Location = New System.Drawing.Point(249, 267)
        Me.lb8a1.Name = "lb8a1"
        Me.lb8a1.Size = New System.Drawing.Size(245, 44)
        Me.lb8a1.TabIndex = 2337
        Me.lb8a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a1.Visible = False
        Me.lb7a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a2.ForeColor = System.Drawing.Color.Red
        Me.lb7a2.Location = New System.Drawing.Point(3, 310)
        Me.lb7a2.Name = "lb7a2"
        Me.lb7a2.Size = New System.Drawing.Size(245, 44)
        Me.lb7a2.TabIndex = 2336
        Me.lb7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a2.Visible = False
        Me.lb7a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a1.ForeColor = System.Drawing.Color.Black
        Me.lb7a1.Location = New System.Drawing.Point(3, 267)
        Me.lb7a1.Name = "lb7a1"
        Me.lb7a1.Size = New System.Drawing.Size(245, 44)
        Me.lb7a1.TabIndex = 2334
        Me.lb7a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a1.Visible = False
        Me.lb6a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a2.ForeColor = System.Drawing.Color.Red
        Me.lb6a2.Location = New System.Drawing.Point(249, 222)
        Me.lb6a2.Name = "lb6a2"
        Me.lb6a2.Size = New System.Drawing.Size(245, 44)
        Me.lb6a2.TabIndex = 2333
        Me.lb6a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a2.Visible = False
        Me.lb6a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a1.ForeColor = System.Drawing.Color.Black
        Me.lb6a1.Location = New System.Drawing.Point(249, 179)
        Me.lb6a1.Name = "lb6a1"
        Me.lb6a1.Size = New System.Drawing.Size(245, 44)
        Me.lb6a1.TabIndex = 2331
        Me.lb6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a1.Visible = False
        Me.lb5a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a2.ForeColor = System.Drawing.Color.Red
        Me.lb5a2.Location = New System.Drawing.Point(3, 222)
        Me.lb5a2.Name = "lb5a2"
        Me.lb5a2.Size = New System.Drawing.Size(245, 44)
        Me.lb5a2.TabIndex = 2330
        Me.lb5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a2.Visible = False
        Me.lb5a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a1.ForeColor = System.Drawing.Color.Black
        Me.lb5a1.Location = New System.Drawing.Point(3, 179)
        Me.lb5a1.Name = "lb5a1"
        Me.lb5a1.Size = New System.Drawing.Size(245, 44)
        Me.lb5a1.TabIndex = 2328
        Me.lb5a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a1.Visible = False
        Me.lb4a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a2.ForeColor = System.Drawing.Color.Red
        Me.lb4a2.Location = New System.Drawing.Point(249, 134)
        Me.lb4a2.Name = "lb4a2"
        Me.lb4a2.Size = New System.Drawing.Size(245, 44)
        Me.lb4a2.TabIndex = 2327
        Me.lb4a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a2.Visible = False
        Me.lb4a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a1.ForeColor = System.Drawing.Color.Black
        Me.lb4a1.Location = New System.Drawing.Point(249, 91)
        Me.lb4a1.Name = "lb4a1"
        Me.lb4a1.Size = New System.Drawing.Size(245, 44)
        Me.lb4a1.TabIndex = 2325
        Me.lb4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a1.Visible = False
        Me.lb3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a2.ForeColor = System.Drawing.Color.Red
        Me.lb3a2.Location = New System.Drawing.Point(3, 134)
        Me.lb3a2.Name = "lb3a2"
        Me.lb3a2.Size = New System.Drawing.Size(245, 44)
        Me.lb3a2.TabIndex = 2324
        Me.lb3a2.Text = "12  =  6  x  2"
        Me.lb3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a2.Visible = False
        Me.lb3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a1.ForeColor = System.Drawing.Color.Black
        Me.lb3a1.Location = New System.Drawing.Point(3, 91)
        Me.lb3a1.Name = "lb3a1"
        Me.lb3a1.Size = New System.Drawing.Size(245, 44)
        Me.lb3a1.TabIndex = 2322
        Me.lb3a1.Text = "12  :   6  =  2"
        Me.lb3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a1.Visible = False
        Me.lb2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a2.ForeColor = System.Drawing.Color.Red
        Me.lb2a2.Location = New System.Drawing.Point(249, 46)
        Me.lb2a2.Name = "lb2a2"
        Me.lb2a2.Size = New System.Drawing.Size(245, 44)
        Me.lb2a2.TabIndex = 2321
        Me.lb2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a2.Visible = False
        Me.lb2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a1.ForeColor = System.Drawing.Color.Black
        Me.lb2a1.Location = New System.Drawing.Point(249, 3)
        Me.lb2a1.Name = "lb2a1"
        Me.lb2a1.Size = New System.Drawing.Size(245, 44)
        Me.lb2a1.TabIndex = 2319
        Me.lb2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a1.Visible = False
        Me.lb1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a2.ForeColor = System.Drawing.Color.Red
        Me.lb1a2.Location = New System.Drawing.Point(3, 46)
        Me.lb1a2.Name = "lb1a2"
        Me.lb1a2.Size = New System.Drawing.Size(245, 44)
        Me.lb1a2.TabIndex = 2318
        Me.lb1a2.Text = "  6  =  1  x  6"
        Me.lb1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a2.Visible = False
        Me.lb1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a1.ForeColor = System.Drawing.Color.Black
        Me.lb1a1.Location = New System.Drawing.Point(3, 3)
        Me.lb1a1.Name = "lb1a1"
        Me.lb1a1.Size = New System.Drawing.Size(245, 44)
        Me.lb1a1.TabIndex = 2316
        Me.lb1a1.Text = "  6  :   1  =  6"
        Me.lb1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a1.Visible = False
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(249, 91)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(245, 87)
        Me.lb4a.TabIndex = 2294
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(3, 91)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(245, 87)
        Me.lb3a.TabIndex = 2293
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(249, 179)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(245, 87)
        Me.lb6a.TabIndex = 2292
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(3, 179)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(245, 87)
        Me.lb5a.TabIndex = 2291
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(249, 355)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(245, 88)
        Me.lb10a.TabIndex = 2290
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(3, 355)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(245, 88)
        Me.lb9a.TabIndex = 2289
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(249, 267)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(245, 87)
        Me.lb8a.TabIndex = 2288
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(3, 267)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(245, 87)
        Me.lb7a.TabIndex = 2287
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(249, 3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(245, 87)
        Me.lb2a.TabIndex = 2286
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(245, 87)
        Me.lb1a.TabIndex = 2285
        Me.lb1a.Text = "10 + ?   =    20"
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Timer3000.Interval = 3000
        Me.tb0.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb0.ForeColor = System.Drawing.Color.Blue
        Me.tb0.Location = New System.Drawing.Point(905, 645)
        Me.tb0.Name = "tb0"
        Me.tb0.Size = New System.Drawing.Size(20, 20)
        Me.tb0.TabIndex = 4385
        Me.tb0.Text = "10"
        Me.tb0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4393
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4392
        Me.aan.TabStop = False
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.TabIndex = 4391
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.TabIndex = 4390
        Me.btAan.Text = "Geluid aan"

    End Sub
End Class
