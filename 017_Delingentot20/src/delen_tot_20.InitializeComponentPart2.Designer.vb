Partial Class delen_tot_20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Klik6.Size = New System.Drawing.Size(61, 42)
        Klik6.TabIndex = 911
        Klik6.Text = "6"
        Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik5
        '
        Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Klik5.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Klik5.ForeColor = System.Drawing.Color.White
        Klik5.Location = New System.Drawing.Point(2, 212)
        Klik5.Name = "Klik5"
        Klik5.Size = New System.Drawing.Size(61, 42)
        Klik5.TabIndex = 910
        Klik5.Text = "5"
        Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik4
        '
        Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Klik4.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Klik4.ForeColor = System.Drawing.Color.White
        Klik4.Location = New System.Drawing.Point(2, 170)
        Klik4.Name = "Klik4"
        Klik4.Size = New System.Drawing.Size(61, 42)
        Klik4.TabIndex = 909
        Klik4.Text = "4"
        Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik3
        '
        Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Klik3.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Klik3.ForeColor = System.Drawing.Color.White
        Klik3.Location = New System.Drawing.Point(2, 128)
        Klik3.Name = "Klik3"
        Klik3.Size = New System.Drawing.Size(61, 42)
        Klik3.TabIndex = 908
        Klik3.Text = "3"
        Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2
        '
        Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Klik2.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Klik2.ForeColor = System.Drawing.Color.White
        Klik2.Location = New System.Drawing.Point(2, 86)
        Klik2.Name = "Klik2"
        Klik2.Size = New System.Drawing.Size(61, 42)
        Klik2.TabIndex = 907
        Klik2.Text = "2"
        Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik1
        '
        Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Klik1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Klik1.ForeColor = System.Drawing.Color.White
        Klik1.Location = New System.Drawing.Point(2, 44)
        Klik1.Name = "Klik1"
        Klik1.Size = New System.Drawing.Size(61, 42)
        Klik1.TabIndex = 906
        Klik1.Text = "1"
        Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik0
        '
        Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Klik0.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Klik0.ForeColor = System.Drawing.Color.White
        Klik0.Location = New System.Drawing.Point(2, 2)
        Klik0.Name = "Klik0"
        Klik0.Size = New System.Drawing.Size(61, 42)
        Klik0.TabIndex = 905
        Klik0.Text = "0"
        Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTijd2
        '
        lbTijd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbTijd2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbTijd2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbTijd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        lbTijd2.Location = New System.Drawing.Point(890, 630)
        lbTijd2.Name = "lbTijd2"
        lbTijd2.Size = New System.Drawing.Size(50, 42)
        lbTijd2.TabIndex = 4431
        lbTijd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbTijd2.Visible = False
        '
        'lbTijd1
        '
        lbTijd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbTijd1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbTijd1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbTijd1.ForeColor = System.Drawing.Color.Magenta
        lbTijd1.Location = New System.Drawing.Point(890, 630)
        lbTijd1.Name = "lbTijd1"
        lbTijd1.Size = New System.Drawing.Size(50, 42)
        lbTijd1.TabIndex = 4430
        lbTijd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbTijd1.Visible = False
        '
        'lbSec
        '
        lbSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbSec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbSec.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbSec.ForeColor = System.Drawing.Color.Magenta
        lbSec.Location = New System.Drawing.Point(940, 630)
        lbSec.Name = "lbSec"
        lbSec.Size = New System.Drawing.Size(52, 42)
        lbSec.TabIndex = 4429
        lbSec.Text = "sec."
        lbSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbSec.Visible = False
        '
        'tChrono
        '
        tChrono.Interval = 1000
        '
        'Panel0
        '
        Panel0.BackColor = System.Drawing.Color.Black
        Panel0.Controls.Add(Panel05)
        Panel0.Controls.Add(Panel03)
        Panel0.Controls.Add(Panel01)
        Panel0.Controls.Add(lab4)
        Panel0.Controls.Add(lab5)
        Panel0.Controls.Add(lab2)
        Panel0.Controls.Add(lab3)
        Panel0.Controls.Add(lab1)
        Panel0.Controls.Add(lab17)
        Panel0.Controls.Add(lab18)
        Panel0.Controls.Add(lab20)
        Panel0.Controls.Add(lab19)
        Panel0.Controls.Add(lab16)
        Panel0.Controls.Add(lab12)
        Panel0.Controls.Add(lab13)
        Panel0.Controls.Add(lab15)
        Panel0.Controls.Add(lab14)
        Panel0.Controls.Add(lab11)
        Panel0.Controls.Add(lab7)
        Panel0.Controls.Add(lab8)
        Panel0.Controls.Add(lab10)
        Panel0.Controls.Add(lab9)
        Panel0.Controls.Add(lab6)
        Panel0.Cursor = System.Windows.Forms.Cursors.No
        Panel0.Location = New System.Drawing.Point(13, 96)
        Panel0.Name = "Panel0"
        Panel0.Size = New System.Drawing.Size(878, 463)
        Panel0.TabIndex = 4438
        Panel0.Visible = False
        '
        'Panel05
        '
        Panel05.BackColor = System.Drawing.Color.Moccasin
        Panel05.Controls.Add(Label3)
        Panel05.Controls.Add(Label2)
        Panel05.Controls.Add(Label1)
        Panel05.Controls.Add(is8e)
        Panel05.Controls.Add(is6e)
        Panel05.Controls.Add(is4e)
        Panel05.Controls.Add(is2e)
        Panel05.Controls.Add(Panel29)
        Panel05.Controls.Add(Panel28)
        Panel05.Controls.Add(Panel27)
        Panel05.Controls.Add(Panel25)
        Panel05.Controls.Add(want4e)
        Panel05.Controls.Add(want3e)
        Panel05.Controls.Add(want2e)
        Panel05.Controls.Add(want1e)
        Panel05.Controls.Add(Panel23)
        Panel05.Controls.Add(Panel21)
        Panel05.Controls.Add(Panel19)
        Panel05.Controls.Add(Panel17)
        Panel05.Controls.Add(is7e)
        Panel05.Controls.Add(is5e)
        Panel05.Controls.Add(is3e)
        Panel05.Controls.Add(is1e)
        Panel05.Controls.Add(Panel15)
        Panel05.Controls.Add(Panel13)
        Panel05.Controls.Add(Panel12)
        Panel05.Controls.Add(Panel11)
        Panel05.Controls.Add(Panel10)
        Panel05.Controls.Add(Panel9)
        Panel05.Controls.Add(Panel8)
        Panel05.Controls.Add(Panel7)
        Panel05.Controls.Add(oef1e)
        Panel05.Cursor = System.Windows.Forms.Cursors.No
        Panel05.Location = New System.Drawing.Point(3, 0)
        Panel05.Name = "Panel05"
        Panel05.Size = New System.Drawing.Size(872, 460)
        Panel05.TabIndex = 4520
        Panel05.Visible = False
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.Moccasin
        Label3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Purple
        Label3.Location = New System.Drawing.Point(422, 366)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(106, 50)
        Label3.TabIndex = 4469
        Label3.Text = "want"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Moccasin
        Label2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Purple
        Label2.Location = New System.Drawing.Point(422, 281)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(106, 50)
        Label2.TabIndex = 4468
        Label2.Text = "want"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Moccasin
        Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Purple
        Label1.Location = New System.Drawing.Point(422, 166)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(106, 50)
        Label1.TabIndex = 4467
        Label1.Text = "want"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is8e
        '
        is8e.BackColor = System.Drawing.Color.Moccasin
        is8e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        is8e.ForeColor = System.Drawing.Color.Black
        is8e.Location = New System.Drawing.Point(689, 366)
        is8e.Name = "is8e"
        is8e.Size = New System.Drawing.Size(58, 50)
        is8e.TabIndex = 4466
        is8e.Text = "="
        is8e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is6e
        '
        is6e.BackColor = System.Drawing.Color.Moccasin
        is6e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        is6e.ForeColor = System.Drawing.Color.Black
        is6e.Location = New System.Drawing.Point(689, 281)
        is6e.Name = "is6e"
        is6e.Size = New System.Drawing.Size(58, 50)
        is6e.TabIndex = 4465
        is6e.Text = "="
        is6e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is4e
        '
        is4e.BackColor = System.Drawing.Color.Moccasin
        is4e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        is4e.ForeColor = System.Drawing.Color.Black
        is4e.Location = New System.Drawing.Point(689, 166)
        is4e.Name = "is4e"
        is4e.Size = New System.Drawing.Size(58, 50)
        is4e.TabIndex = 4464
        is4e.Text = "="
        is4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2e
        '
        is2e.BackColor = System.Drawing.Color.Moccasin
        is2e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        is2e.ForeColor = System.Drawing.Color.Black
        is2e.Location = New System.Drawing.Point(689, 82)
        is2e.Name = "is2e"
        is2e.Size = New System.Drawing.Size(58, 50)
        is2e.TabIndex = 4463
        is2e.Text = "="
        is2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Panel29.BackColor = System.Drawing.Color.Black
        Panel29.Controls.Add(prod4ee)
        Panel29.Controls.Add(prod4et)
        Panel29.Location = New System.Drawing.Point(792, 364)
        Panel29.Name = "Panel29"
        Panel29.Size = New System.Drawing.Size(45, 54)
        Panel29.TabIndex = 4462
        '
        'prod4ee
        '
        prod4ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        prod4ee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        prod4ee.ForeColor = System.Drawing.Color.Red
        prod4ee.Location = New System.Drawing.Point(23, 2)
        prod4ee.Name = "prod4ee"
        prod4ee.Size = New System.Drawing.Size(20, 50)
        prod4ee.TabIndex = 4457
        prod4ee.Text = "8"
        prod4ee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod4et
        '
        prod4et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        prod4et.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        prod4et.ForeColor = System.Drawing.Color.Red
        prod4et.Location = New System.Drawing.Point(2, 2)
        prod4et.Name = "prod4et"
        prod4et.Size = New System.Drawing.Size(26, 50)
        prod4et.TabIndex = 4456
        prod4et.Text = "8"
        prod4et.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Panel28.BackColor = System.Drawing.Color.Black
        Panel28.Controls.Add(prod2ee)
        Panel28.Controls.Add(prod2et)
        Panel28.Location = New System.Drawing.Point(792, 279)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(45, 54)
        Panel28.TabIndex = 4461
        '
        'prod2ee
        '
        prod2ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        prod2ee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        prod2ee.ForeColor = System.Drawing.Color.Red
        prod2ee.Location = New System.Drawing.Point(23, 2)
        prod2ee.Name = "prod2ee"
        prod2ee.Size = New System.Drawing.Size(20, 50)
        prod2ee.TabIndex = 4443
        prod2ee.Text = "8"
        prod2ee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod2et
        '
        prod2et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        prod2et.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        prod2et.ForeColor = System.Drawing.Color.Red
        prod2et.Location = New System.Drawing.Point(2, 2)
        prod2et.Name = "prod2et"
        prod2et.Size = New System.Drawing.Size(26, 50)
        prod2et.TabIndex = 4442
        prod2et.Text = "8"
        prod2et.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Panel27.BackColor = System.Drawing.Color.Black
        Panel27.Controls.Add(prod3ee)
        Panel27.Controls.Add(prod3et)
        Panel27.Location = New System.Drawing.Point(792, 164)
        Panel27.Name = "Panel27"
        Panel27.Size = New System.Drawing.Size(45, 54)
        Panel27.TabIndex = 4460
        '
        'prod3ee
        '
        prod3ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        prod3ee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        prod3ee.ForeColor = System.Drawing.Color.Red
        prod3ee.Location = New System.Drawing.Point(23, 2)
        prod3ee.Name = "prod3ee"
        prod3ee.Size = New System.Drawing.Size(20, 50)
        prod3ee.TabIndex = 4604
        prod3ee.Text = "8"
        prod3ee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod3et
        '
        prod3et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        prod3et.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        prod3et.ForeColor = System.Drawing.Color.Red
        prod3et.Location = New System.Drawing.Point(2, 2)
        prod3et.Name = "prod3et"
        prod3et.Size = New System.Drawing.Size(26, 50)
        prod3et.TabIndex = 4603
        prod3et.Text = "8"
        prod3et.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Panel25.BackColor = System.Drawing.Color.Black
        Panel25.Controls.Add(prod1ee)
        Panel25.Controls.Add(prod1et)
        Panel25.Location = New System.Drawing.Point(792, 80)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(45, 54)
        Panel25.TabIndex = 4459
        '
        'prod1ee
        '
        prod1ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        prod1ee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        prod1ee.ForeColor = System.Drawing.Color.Red
        prod1ee.Location = New System.Drawing.Point(23, 2)
        prod1ee.Name = "prod1ee"
        prod1ee.Size = New System.Drawing.Size(20, 50)
        prod1ee.TabIndex = 4401
        prod1ee.Text = "8"
        prod1ee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod1et
        '
        prod1et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        prod1et.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        prod1et.ForeColor = System.Drawing.Color.Red
        prod1et.Location = New System.Drawing.Point(2, 2)
        prod1et.Name = "prod1et"
        prod1et.Size = New System.Drawing.Size(26, 50)
        prod1et.TabIndex = 4400
        prod1et.Text = "8"
        prod1et.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'want4e
        '
        want4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        want4e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        want4e.ForeColor = System.Drawing.Color.Purple
        want4e.Location = New System.Drawing.Point(362, 287)
        want4e.Name = "want4e"
        want4e.Size = New System.Drawing.Size(0, 50)
        want4e.TabIndex = 4458
        want4e.Text = "want"
        want4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'want3e
        '
        want3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        want3e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        want3e.ForeColor = System.Drawing.Color.Purple
        want3e.Location = New System.Drawing.Point(362, 222)
        want3e.Name = "want3e"
        want3e.Size = New System.Drawing.Size(0, 50)
        want3e.TabIndex = 4457
        want3e.Text = "want"
        want3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'want2e
        '
        want2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        want2e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        want2e.ForeColor = System.Drawing.Color.Purple
        want2e.Location = New System.Drawing.Point(362, 147)
        want2e.Name = "want2e"
        want2e.Size = New System.Drawing.Size(0, 50)
        want2e.TabIndex = 4456
        want2e.Text = "want"
        want2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'want1e
        '
        want1e.BackColor = System.Drawing.Color.Moccasin
        want1e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        want1e.ForeColor = System.Drawing.Color.Purple
        want1e.Location = New System.Drawing.Point(422, 82)
        want1e.Name = "want1e"
        want1e.Size = New System.Drawing.Size(106, 50)
        want1e.TabIndex = 4455
        want1e.Text = "want"
        want1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Panel23.BackColor = System.Drawing.Color.Black
        Panel23.Controls.Add(fac8e)
        Panel23.Controls.Add(maal4e)
        Panel23.Controls.Add(fac7e)
        Panel23.Location = New System.Drawing.Point(550, 364)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(94, 54)
        Panel23.TabIndex = 4454
        '
        'fac8e
        '
        fac8e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        fac8e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fac8e.ForeColor = System.Drawing.Color.Magenta
        fac8e.Location = New System.Drawing.Point(62, 2)
        fac8e.Name = "fac8e"
        fac8e.Size = New System.Drawing.Size(30, 50)
        fac8e.TabIndex = 4455
        fac8e.Text = "8"
        fac8e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal4e
        '
        maal4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        maal4e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        maal4e.ForeColor = System.Drawing.Color.Black
        maal4e.Location = New System.Drawing.Point(32, 2)
        maal4e.Name = "maal4e"
        maal4e.Size = New System.Drawing.Size(30, 50)
        maal4e.TabIndex = 4454
        maal4e.Text = "x"
        maal4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac7e
        '
        fac7e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        fac7e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fac7e.ForeColor = System.Drawing.Color.Blue
        fac7e.Location = New System.Drawing.Point(1, 2)
        fac7e.Name = "fac7e"
        fac7e.Size = New System.Drawing.Size(40, 50)
        fac7e.TabIndex = 4453
        fac7e.Text = "8"
        fac7e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Panel21.BackColor = System.Drawing.Color.Black
        Panel21.Controls.Add(fac4e)
        Panel21.Controls.Add(maal3e)
        Panel21.Controls.Add(fac3e)
        Panel21.Location = New System.Drawing.Point(550, 279)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(94, 54)
        Panel21.TabIndex = 4453
        '
        'fac4e
        '
        fac4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        fac4e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fac4e.ForeColor = System.Drawing.Color.Magenta
        fac4e.Location = New System.Drawing.Point(62, 2)
        fac4e.Name = "fac4e"
        fac4e.Size = New System.Drawing.Size(30, 50)
        fac4e.TabIndex = 4441
        fac4e.Text = "8"
        fac4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal3e
        '
        maal3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        maal3e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        maal3e.ForeColor = System.Drawing.Color.Black
        maal3e.Location = New System.Drawing.Point(32, 2)
        maal3e.Name = "maal3e"
        maal3e.Size = New System.Drawing.Size(30, 50)
        maal3e.TabIndex = 4440
        maal3e.Text = "x"
        maal3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac3e
        '
        fac3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        fac3e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fac3e.ForeColor = System.Drawing.Color.Blue
        fac3e.Location = New System.Drawing.Point(2, 2)
        fac3e.Name = "fac3e"
        fac3e.Size = New System.Drawing.Size(40, 50)
        fac3e.TabIndex = 4439
        fac3e.Text = "8"
        fac3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Panel19.BackColor = System.Drawing.Color.Black
        Panel19.Controls.Add(fac6e)
        Panel19.Controls.Add(maal2e)
        Panel19.Controls.Add(fac5e)
        Panel19.Location = New System.Drawing.Point(550, 164)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(94, 54)
        Panel19.TabIndex = 4452
        '
        'fac6e
        '
        fac6e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        fac6e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fac6e.ForeColor = System.Drawing.Color.Magenta
        fac6e.Location = New System.Drawing.Point(62, 2)
        fac6e.Name = "fac6e"
        fac6e.Size = New System.Drawing.Size(30, 50)
        fac6e.TabIndex = 4413
        fac6e.Text = "8"
        fac6e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal2e
        '
        maal2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        maal2e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        maal2e.ForeColor = System.Drawing.Color.Black
        maal2e.Location = New System.Drawing.Point(32, 2)
        maal2e.Name = "maal2e"
        maal2e.Size = New System.Drawing.Size(30, 50)
        maal2e.TabIndex = 4412
        maal2e.Text = "x"
        maal2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac5e
        '
        fac5e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        fac5e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fac5e.ForeColor = System.Drawing.Color.Blue
        fac5e.Location = New System.Drawing.Point(2, 2)
        fac5e.Name = "fac5e"
        fac5e.Size = New System.Drawing.Size(40, 50)
        fac5e.TabIndex = 4411
        fac5e.Text = "8"
        fac5e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Panel17.BackColor = System.Drawing.Color.Black
        Panel17.Controls.Add(fac2e)
        Panel17.Controls.Add(maal1e)
        Panel17.Controls.Add(fac1e)
        Panel17.Location = New System.Drawing.Point(550, 80)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(94, 54)
        Panel17.TabIndex = 4451
        '
        'fac2e
        '
        fac2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        fac2e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fac2e.ForeColor = System.Drawing.Color.Magenta
        fac2e.Location = New System.Drawing.Point(62, 2)
        fac2e.Name = "fac2e"
        fac2e.Size = New System.Drawing.Size(30, 50)
        fac2e.TabIndex = 4399
        fac2e.Text = "8"
        fac2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal1e
        '
        maal1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        maal1e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        maal1e.ForeColor = System.Drawing.Color.Black
        maal1e.Location = New System.Drawing.Point(32, 2)
        maal1e.Name = "maal1e"
        maal1e.Size = New System.Drawing.Size(30, 50)
        maal1e.TabIndex = 4398
        maal1e.Text = "x"
        maal1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1e
        '
        fac1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        fac1e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fac1e.ForeColor = System.Drawing.Color.Blue
        fac1e.Location = New System.Drawing.Point(2, 2)
        fac1e.Name = "fac1e"
        fac1e.Size = New System.Drawing.Size(40, 50)
        fac1e.TabIndex = 4397
        fac1e.Text = "8"
        fac1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is7e
        '
        is7e.BackColor = System.Drawing.Color.Moccasin
        is7e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        is7e.ForeColor = System.Drawing.Color.Black
        is7e.Location = New System.Drawing.Point(145, 366)
        is7e.Name = "is7e"
        is7e.Size = New System.Drawing.Size(58, 50)
        is7e.TabIndex = 4450
        is7e.Text = "="
        is7e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is5e
        '
        is5e.BackColor = System.Drawing.Color.Moccasin
        is5e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        is5e.ForeColor = System.Drawing.Color.Black
        is5e.Location = New System.Drawing.Point(145, 281)
        is5e.Name = "is5e"
        is5e.Size = New System.Drawing.Size(58, 48)
        is5e.TabIndex = 4449
        is5e.Text = "="
        is5e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is3e
        '
        is3e.BackColor = System.Drawing.Color.Moccasin
        is3e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        is3e.ForeColor = System.Drawing.Color.Black
        is3e.Location = New System.Drawing.Point(178, 166)
        is3e.Name = "is3e"
        is3e.Size = New System.Drawing.Size(58, 50)
        is3e.TabIndex = 4448
        is3e.Text = "="
        is3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1e
        '
        is1e.BackColor = System.Drawing.Color.Moccasin
        is1e.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        is1e.ForeColor = System.Drawing.Color.Black
        is1e.Location = New System.Drawing.Point(178, 82)
        is1e.Name = "is1e"
        is1e.Size = New System.Drawing.Size(58, 50)
        is1e.TabIndex = 4447
        is1e.Text = "="
        is1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Panel15.BackColor = System.Drawing.Color.Black
        Panel15.Controls.Add(elk2e)
        Panel15.Controls.Add(quot4e)
        Panel15.Location = New System.Drawing.Point(213, 364)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(174, 54)
        Panel15.TabIndex = 4378
        '
        'elk2e
        '
        elk2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        elk2e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        elk2e.ForeColor = System.Drawing.Color.Magenta
        elk2e.Location = New System.Drawing.Point(30, 2)
        elk2e.Name = "elk2e"
        elk2e.Size = New System.Drawing.Size(142, 50)
        elk2e.TabIndex = 4450
        elk2e.Text = "voor elk"
        elk2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot4e
        '
        quot4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        quot4e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        quot4e.ForeColor = System.Drawing.Color.Magenta
        quot4e.Location = New System.Drawing.Point(2, 2)
        quot4e.Name = "quot4e"
        quot4e.Size = New System.Drawing.Size(40, 50)
        quot4e.TabIndex = 4449
        quot4e.Text = "8"
        quot4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Panel13.BackColor = System.Drawing.Color.Black
        Panel13.Controls.Add(elk1e)
        Panel13.Controls.Add(quot2e)
        Panel13.Location = New System.Drawing.Point(213, 279)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(174, 54)
        Panel13.TabIndex = 4377
        '
        'elk1e
        '
        elk1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        elk1e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        elk1e.ForeColor = System.Drawing.Color.Magenta
        elk1e.Location = New System.Drawing.Point(30, 2)
        elk1e.Name = "elk1e"
        elk1e.Size = New System.Drawing.Size(142, 50)
        elk1e.TabIndex = 4436
        elk1e.Text = "voor elk"
        elk1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot2e
        '
        quot2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        quot2e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        quot2e.ForeColor = System.Drawing.Color.Magenta
        quot2e.Location = New System.Drawing.Point(2, 2)
        quot2e.Name = "quot2e"
        quot2e.Size = New System.Drawing.Size(40, 50)
        quot2e.TabIndex = 4435
        quot2e.Text = "8"
        quot2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Panel12.BackColor = System.Drawing.Color.Black
        Panel12.Controls.Add(keer2e)
        Panel12.Controls.Add(quot3e)
        Panel12.Location = New System.Drawing.Point(246, 164)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(142, 54)
        Panel12.TabIndex = 4376
        '
        'keer2e
        '
        keer2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        keer2e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        keer2e.ForeColor = System.Drawing.Color.Blue
        keer2e.Location = New System.Drawing.Point(32, 2)
        keer2e.Name = "keer2e"
        keer2e.Size = New System.Drawing.Size(108, 50)
        keer2e.TabIndex = 4408
        keer2e.Text = "keer"
        keer2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot3e
        '
        quot3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        quot3e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        quot3e.ForeColor = System.Drawing.Color.Blue
        quot3e.Location = New System.Drawing.Point(2, 2)
        quot3e.Name = "quot3e"
        quot3e.Size = New System.Drawing.Size(40, 50)
        quot3e.TabIndex = 4407
        quot3e.Text = "8"
        quot3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Panel11.BackColor = System.Drawing.Color.Black
        Panel11.Controls.Add(keer1e)
        Panel11.Controls.Add(quot1e)
        Panel11.Location = New System.Drawing.Point(246, 80)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(142, 54)
        Panel11.TabIndex = 4375
        '
        'keer1e
        '
        keer1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        keer1e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        keer1e.ForeColor = System.Drawing.Color.Blue
        keer1e.Location = New System.Drawing.Point(32, 2)
        keer1e.Name = "keer1e"
        keer1e.Size = New System.Drawing.Size(108, 50)
        keer1e.TabIndex = 4394
        keer1e.Text = "keer"
        keer1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot1e
        '
        quot1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        quot1e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        quot1e.ForeColor = System.Drawing.Color.Blue
        quot1e.Location = New System.Drawing.Point(2, 2)
        quot1e.Name = "quot1e"
        quot1e.Size = New System.Drawing.Size(40, 50)
        quot1e.TabIndex = 4393
        quot1e.Text = "8"
        quot1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Panel10.BackColor = System.Drawing.Color.Black
        Panel10.Controls.Add(deeltal4ee)
        Panel10.Controls.Add(deeltal4et)
        Panel10.Controls.Add(deel2e)
        Panel10.Controls.Add(deler4e)
        Panel10.Location = New System.Drawing.Point(12, 364)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(104, 54)
        Panel10.TabIndex = 4374
        '
        'deeltal4ee
        '
        deeltal4ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deeltal4ee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deeltal4ee.ForeColor = System.Drawing.Color.Red
        deeltal4ee.Location = New System.Drawing.Point(24, 2)
        deeltal4ee.Name = "deeltal4ee"
        deeltal4ee.Size = New System.Drawing.Size(20, 50)
        deeltal4ee.TabIndex = 4449
        deeltal4ee.Text = "8"
        deeltal4ee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal4et
        '
        deeltal4et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deeltal4et.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deeltal4et.ForeColor = System.Drawing.Color.Red
        deeltal4et.Location = New System.Drawing.Point(2, 2)
        deeltal4et.Name = "deeltal4et"
        deeltal4et.Size = New System.Drawing.Size(26, 50)
        deeltal4et.TabIndex = 4448
        deeltal4et.Text = "8"
        deeltal4et.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel2e
        '
        deel2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deel2e.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deel2e.ForeColor = System.Drawing.Color.Black
        deel2e.Location = New System.Drawing.Point(44, 2)
        deel2e.Name = "deel2e"
        deel2e.Size = New System.Drawing.Size(28, 50)
        deel2e.TabIndex = 4447
        deel2e.Text = ":"
        deel2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler4e
        '
        deler4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deler4e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deler4e.ForeColor = System.Drawing.Color.Blue
        deler4e.Location = New System.Drawing.Point(72, 2)
        deler4e.Name = "deler4e"
        deler4e.Size = New System.Drawing.Size(30, 50)
        deler4e.TabIndex = 4446
        deler4e.Text = "8"
        deler4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Panel9.BackColor = System.Drawing.Color.Black
        Panel9.Controls.Add(deeltal2ee)
        Panel9.Controls.Add(deeltal2et)
        Panel9.Controls.Add(deel1e)
        Panel9.Controls.Add(deler2e)
        Panel9.Location = New System.Drawing.Point(12, 279)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(104, 54)
        Panel9.TabIndex = 4373
        '
        'deeltal2ee
        '
        deeltal2ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deeltal2ee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deeltal2ee.ForeColor = System.Drawing.Color.Red
        deeltal2ee.Location = New System.Drawing.Point(24, 2)
        deeltal2ee.Name = "deeltal2ee"
        deeltal2ee.Size = New System.Drawing.Size(20, 50)
        deeltal2ee.TabIndex = 4435
        deeltal2ee.Text = "8"
        deeltal2ee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal2et
        '
        deeltal2et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deeltal2et.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deeltal2et.ForeColor = System.Drawing.Color.Red
        deeltal2et.Location = New System.Drawing.Point(2, 2)
        deeltal2et.Name = "deeltal2et"
        deeltal2et.Size = New System.Drawing.Size(26, 50)
        deeltal2et.TabIndex = 4434
        deeltal2et.Text = "8"
        deeltal2et.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel1e
        '
        deel1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deel1e.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deel1e.ForeColor = System.Drawing.Color.Black
        deel1e.Location = New System.Drawing.Point(44, 2)
        deel1e.Name = "deel1e"
        deel1e.Size = New System.Drawing.Size(28, 50)
        deel1e.TabIndex = 4433
        deel1e.Text = ":"
        deel1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler2e
        '
        deler2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deler2e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deler2e.ForeColor = System.Drawing.Color.Blue
        deler2e.Location = New System.Drawing.Point(72, 2)
        deler2e.Name = "deler2e"
        deler2e.Size = New System.Drawing.Size(30, 50)
        deler2e.TabIndex = 4432
        deler2e.Text = "8"
        deler2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Panel8.BackColor = System.Drawing.Color.Black
        Panel8.Controls.Add(deeltal3ee)
        Panel8.Controls.Add(deeltal3et)
        Panel8.Controls.Add(in2e)
        Panel8.Controls.Add(deler3e)
        Panel8.Location = New System.Drawing.Point(12, 164)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(133, 54)
        Panel8.TabIndex = 4372
        '
        'deeltal3ee
        '
        deeltal3ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deeltal3ee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deeltal3ee.ForeColor = System.Drawing.Color.Red
        deeltal3ee.Location = New System.Drawing.Point(111, 2)
        deeltal3ee.Name = "deeltal3ee"
        deeltal3ee.Size = New System.Drawing.Size(20, 50)
        deeltal3ee.TabIndex = 4407
        deeltal3ee.Text = "8"
        deeltal3ee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal3et
        '
        deeltal3et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deeltal3et.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deeltal3et.ForeColor = System.Drawing.Color.Red
        deeltal3et.Location = New System.Drawing.Point(92, 2)
        deeltal3et.Name = "deeltal3et"
        deeltal3et.Size = New System.Drawing.Size(20, 50)
        deeltal3et.TabIndex = 4406
        deeltal3et.Text = "8"
        deeltal3et.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in2e
        '
        in2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        in2e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        in2e.ForeColor = System.Drawing.Color.Black
        in2e.Location = New System.Drawing.Point(32, 2)
        in2e.Name = "in2e"
        in2e.Size = New System.Drawing.Size(60, 50)
        in2e.TabIndex = 4405
        in2e.Text = "in"
        in2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler3e
        '
        deler3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deler3e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deler3e.ForeColor = System.Drawing.Color.Magenta
        deler3e.Location = New System.Drawing.Point(2, 2)
        deler3e.Name = "deler3e"
        deler3e.Size = New System.Drawing.Size(40, 50)
        deler3e.TabIndex = 4404
        deler3e.Text = "8"
        deler3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Panel7.BackColor = System.Drawing.Color.Black
        Panel7.Controls.Add(deeltal1ee)
        Panel7.Controls.Add(deeltal1et)
        Panel7.Controls.Add(in1e)
        Panel7.Controls.Add(deler1e)
        Panel7.Location = New System.Drawing.Point(12, 80)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(133, 54)
        Panel7.TabIndex = 4371
        '
        'deeltal1ee
        '
        deeltal1ee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deeltal1ee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deeltal1ee.ForeColor = System.Drawing.Color.Red
        deeltal1ee.Location = New System.Drawing.Point(111, 2)
        deeltal1ee.Name = "deeltal1ee"
        deeltal1ee.Size = New System.Drawing.Size(20, 50)
        deeltal1ee.TabIndex = 4393
        deeltal1ee.Text = "8"
        deeltal1ee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1et
        '
        deeltal1et.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deeltal1et.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        deeltal1et.ForeColor = System.Drawing.Color.Red
        deeltal1et.Location = New System.Drawing.Point(92, 2)
        deeltal1et.Name = "deeltal1et"
        deeltal1et.Size = New System.Drawing.Size(20, 50)
        deeltal1et.TabIndex = 4392
        deeltal1et.Text = "8"
        deeltal1et.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in1e
        '
        in1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        in1e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        in1e.ForeColor = System.Drawing.Color.Black
        in1e.Location = New System.Drawing.Point(32, 2)
        in1e.Name = "in1e"
        in1e.Size = New System.Drawing.Size(60, 50)
        in1e.TabIndex = 4391
        in1e.Text = "in"
        in1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler1e
        '
        deler1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        deler1e.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
