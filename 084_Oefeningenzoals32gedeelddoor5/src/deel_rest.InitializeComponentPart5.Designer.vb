Partial Class deel_rest
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deel_rest))
        Me.deel7.ForeColor = System.Drawing.Color.Magenta
        Me.deel7.Location = New System.Drawing.Point(35, 1)
        Me.deel7.Name = "deel7"
        Me.deel7.Size = New System.Drawing.Size(12, 30)
        Me.deel7.TabIndex = 2917
        Me.deel7.Text = ":"
        Me.deel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler7
        '
        Me.deler7.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler7.ForeColor = System.Drawing.Color.Blue
        Me.deler7.Location = New System.Drawing.Point(47, 1)
        Me.deler7.Name = "deler7"
        Me.deler7.Size = New System.Drawing.Size(24, 30)
        Me.deler7.TabIndex = 2916
        Me.deler7.Text = "5"
        Me.deler7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal7
        '
        Me.deeltal7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal7.ForeColor = System.Drawing.Color.Black
        Me.deeltal7.Location = New System.Drawing.Point(1, 1)
        Me.deeltal7.Name = "deeltal7"
        Me.deeltal7.Size = New System.Drawing.Size(34, 30)
        Me.deeltal7.TabIndex = 2915
        Me.deeltal7.Text = "32"
        Me.deeltal7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Controls.Add(Me.deel6)
        Me.Panel19.Controls.Add(Me.deler6)
        Me.Panel19.Controls.Add(Me.deeltal6)
        Me.Panel19.Location = New System.Drawing.Point(30, 289)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(72, 32)
        Me.Panel19.TabIndex = 3025
        '
        'deel6
        '
        Me.deel6.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel6.ForeColor = System.Drawing.Color.Magenta
        Me.deel6.Location = New System.Drawing.Point(35, 1)
        Me.deel6.Name = "deel6"
        Me.deel6.Size = New System.Drawing.Size(12, 30)
        Me.deel6.TabIndex = 2924
        Me.deel6.Text = ":"
        Me.deel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler6
        '
        Me.deler6.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler6.ForeColor = System.Drawing.Color.Blue
        Me.deler6.Location = New System.Drawing.Point(47, 1)
        Me.deler6.Name = "deler6"
        Me.deler6.Size = New System.Drawing.Size(24, 30)
        Me.deler6.TabIndex = 2923
        Me.deler6.Text = "5"
        Me.deler6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal6
        '
        Me.deeltal6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal6.ForeColor = System.Drawing.Color.Black
        Me.deeltal6.Location = New System.Drawing.Point(1, 1)
        Me.deeltal6.Name = "deeltal6"
        Me.deeltal6.Size = New System.Drawing.Size(34, 30)
        Me.deeltal6.TabIndex = 2922
        Me.deeltal6.Text = "32"
        Me.deeltal6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Controls.Add(Me.deel5)
        Me.Panel18.Controls.Add(Me.deler5)
        Me.Panel18.Controls.Add(Me.deeltal5)
        Me.Panel18.Location = New System.Drawing.Point(30, 247)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(72, 32)
        Me.Panel18.TabIndex = 3024
        '
        'deel5
        '
        Me.deel5.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel5.ForeColor = System.Drawing.Color.Magenta
        Me.deel5.Location = New System.Drawing.Point(35, 1)
        Me.deel5.Name = "deel5"
        Me.deel5.Size = New System.Drawing.Size(12, 30)
        Me.deel5.TabIndex = 2899
        Me.deel5.Text = ":"
        Me.deel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler5
        '
        Me.deler5.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler5.ForeColor = System.Drawing.Color.Blue
        Me.deler5.Location = New System.Drawing.Point(47, 1)
        Me.deler5.Name = "deler5"
        Me.deler5.Size = New System.Drawing.Size(24, 30)
        Me.deler5.TabIndex = 2898
        Me.deler5.Text = "5"
        Me.deler5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal5
        '
        Me.deeltal5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal5.ForeColor = System.Drawing.Color.Black
        Me.deeltal5.Location = New System.Drawing.Point(1, 1)
        Me.deeltal5.Name = "deeltal5"
        Me.deeltal5.Size = New System.Drawing.Size(34, 30)
        Me.deeltal5.TabIndex = 2897
        Me.deeltal5.Text = "32"
        Me.deeltal5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Controls.Add(Me.deel4)
        Me.Panel17.Controls.Add(Me.deler4)
        Me.Panel17.Controls.Add(Me.deeltal4)
        Me.Panel17.Location = New System.Drawing.Point(30, 205)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(72, 32)
        Me.Panel17.TabIndex = 3023
        '
        'deel4
        '
        Me.deel4.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel4.ForeColor = System.Drawing.Color.Magenta
        Me.deel4.Location = New System.Drawing.Point(35, 1)
        Me.deel4.Name = "deel4"
        Me.deel4.Size = New System.Drawing.Size(12, 30)
        Me.deel4.TabIndex = 2892
        Me.deel4.Text = ":"
        Me.deel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler4
        '
        Me.deler4.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler4.ForeColor = System.Drawing.Color.Blue
        Me.deler4.Location = New System.Drawing.Point(47, 1)
        Me.deler4.Name = "deler4"
        Me.deler4.Size = New System.Drawing.Size(24, 30)
        Me.deler4.TabIndex = 2891
        Me.deler4.Text = "5"
        Me.deler4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal4
        '
        Me.deeltal4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal4.ForeColor = System.Drawing.Color.Black
        Me.deeltal4.Location = New System.Drawing.Point(1, 1)
        Me.deeltal4.Name = "deeltal4"
        Me.deeltal4.Size = New System.Drawing.Size(34, 30)
        Me.deeltal4.TabIndex = 2890
        Me.deeltal4.Text = "32"
        Me.deeltal4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Controls.Add(Me.deel3)
        Me.Panel16.Controls.Add(Me.deler3)
        Me.Panel16.Controls.Add(Me.deeltal3)
        Me.Panel16.Location = New System.Drawing.Point(30, 163)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(72, 32)
        Me.Panel16.TabIndex = 3022
        '
        'deel3
        '
        Me.deel3.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel3.ForeColor = System.Drawing.Color.Magenta
        Me.deel3.Location = New System.Drawing.Point(35, 1)
        Me.deel3.Name = "deel3"
        Me.deel3.Size = New System.Drawing.Size(12, 30)
        Me.deel3.TabIndex = 2885
        Me.deel3.Text = ":"
        Me.deel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler3
        '
        Me.deler3.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler3.ForeColor = System.Drawing.Color.Blue
        Me.deler3.Location = New System.Drawing.Point(47, 1)
        Me.deler3.Name = "deler3"
        Me.deler3.Size = New System.Drawing.Size(24, 30)
        Me.deler3.TabIndex = 2884
        Me.deler3.Text = "5"
        Me.deler3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal3
        '
        Me.deeltal3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3.ForeColor = System.Drawing.Color.Black
        Me.deeltal3.Location = New System.Drawing.Point(1, 1)
        Me.deeltal3.Name = "deeltal3"
        Me.deeltal3.Size = New System.Drawing.Size(34, 30)
        Me.deeltal3.TabIndex = 2883
        Me.deeltal3.Text = "32"
        Me.deeltal3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Controls.Add(Me.deel2)
        Me.Panel15.Controls.Add(Me.deler2)
        Me.Panel15.Controls.Add(Me.deeltal2)
        Me.Panel15.Location = New System.Drawing.Point(30, 121)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(72, 32)
        Me.Panel15.TabIndex = 3021
        '
        'deel2
        '
        Me.deel2.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel2.ForeColor = System.Drawing.Color.Magenta
        Me.deel2.Location = New System.Drawing.Point(35, 1)
        Me.deel2.Name = "deel2"
        Me.deel2.Size = New System.Drawing.Size(12, 30)
        Me.deel2.TabIndex = 2878
        Me.deel2.Text = ":"
        Me.deel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler2
        '
        Me.deler2.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2.ForeColor = System.Drawing.Color.Blue
        Me.deler2.Location = New System.Drawing.Point(47, 1)
        Me.deler2.Name = "deler2"
        Me.deler2.Size = New System.Drawing.Size(24, 30)
        Me.deler2.TabIndex = 2877
        Me.deler2.Text = "5"
        Me.deler2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal2
        '
        Me.deeltal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2.ForeColor = System.Drawing.Color.Black
        Me.deeltal2.Location = New System.Drawing.Point(1, 1)
        Me.deeltal2.Name = "deeltal2"
        Me.deeltal2.Size = New System.Drawing.Size(34, 30)
        Me.deeltal2.TabIndex = 2876
        Me.deeltal2.Text = "32"
        Me.deeltal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Controls.Add(Me.deel20)
        Me.Panel14.Controls.Add(Me.deler20)
        Me.Panel14.Controls.Add(Me.deeltal20)
        Me.Panel14.Location = New System.Drawing.Point(610, 330)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(72, 32)
        Me.Panel14.TabIndex = 3020
        '
        'deel20
        '
        Me.deel20.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel20.ForeColor = System.Drawing.Color.Magenta
        Me.deel20.Location = New System.Drawing.Point(35, 1)
        Me.deel20.Name = "deel20"
        Me.deel20.Size = New System.Drawing.Size(12, 30)
        Me.deel20.TabIndex = 2987
        Me.deel20.Text = ":"
        Me.deel20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler20
        '
        Me.deler20.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler20.ForeColor = System.Drawing.Color.Blue
        Me.deler20.Location = New System.Drawing.Point(47, 1)
        Me.deler20.Name = "deler20"
        Me.deler20.Size = New System.Drawing.Size(24, 30)
        Me.deler20.TabIndex = 2986
        Me.deler20.Text = "5"
        Me.deler20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal20
        '
        Me.deeltal20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal20.ForeColor = System.Drawing.Color.Black
        Me.deeltal20.Location = New System.Drawing.Point(1, 1)
        Me.deeltal20.Name = "deeltal20"
        Me.deeltal20.Size = New System.Drawing.Size(34, 30)
        Me.deeltal20.TabIndex = 2985
        Me.deeltal20.Text = "32"
        Me.deeltal20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.rest1b)
        Me.Panel8.Controls.Add(Me.quot01)
        Me.Panel8.Controls.Add(Me.rest1a)
        Me.Panel8.Location = New System.Drawing.Point(163, 80)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(100, 32)
        Me.Panel8.TabIndex = 3018
        '
        'rest1b
        '
        Me.rest1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest1b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest1b.ForeColor = System.Drawing.Color.Red
        Me.rest1b.Location = New System.Drawing.Point(75, 1)
        Me.rest1b.Name = "rest1b"
        Me.rest1b.Size = New System.Drawing.Size(24, 30)
        Me.rest1b.TabIndex = 2874
        Me.rest1b.Text = "2"
        Me.rest1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot01
        '
        Me.quot01.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot01.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot01.ForeColor = System.Drawing.Color.Red
        Me.quot01.Location = New System.Drawing.Point(0, 0)
        Me.quot01.Name = "quot01"
        Me.quot01.Size = New System.Drawing.Size(28, 32)
        Me.quot01.TabIndex = 2873
        Me.quot01.Text = "6"
        Me.quot01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest1a
        '
        Me.rest1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest1a.ForeColor = System.Drawing.Color.Blue
        Me.rest1a.Location = New System.Drawing.Point(27, 1)
        Me.rest1a.Name = "rest1a"
        Me.rest1a.Size = New System.Drawing.Size(47, 30)
        Me.rest1a.TabIndex = 2872
        Me.rest1a.Text = "rest"
        Me.rest1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.deel)
        Me.Panel4.Controls.Add(Me.deler1)
        Me.Panel4.Controls.Add(Me.deeltal1)
        Me.Panel4.Location = New System.Drawing.Point(30, 80)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(72, 32)
        Me.Panel4.TabIndex = 3017
        '
        'deel
        '
        Me.deel.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel.ForeColor = System.Drawing.Color.Magenta
        Me.deel.Location = New System.Drawing.Point(35, 1)
        Me.deel.Name = "deel"
        Me.deel.Size = New System.Drawing.Size(12, 30)
        Me.deel.TabIndex = 2871
        Me.deel.Text = ":"
        Me.deel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler1
        '
        Me.deler1.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1.ForeColor = System.Drawing.Color.Blue
        Me.deler1.Location = New System.Drawing.Point(47, 1)
        Me.deler1.Name = "deler1"
        Me.deler1.Size = New System.Drawing.Size(24, 30)
        Me.deler1.TabIndex = 2870
        Me.deler1.Text = "5"
        Me.deler1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1
        '
        Me.deeltal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1.ForeColor = System.Drawing.Color.Black
        Me.deeltal1.Location = New System.Drawing.Point(1, 1)
        Me.deeltal1.Name = "deeltal1"
        Me.deeltal1.Size = New System.Drawing.Size(34, 30)
        Me.deeltal1.TabIndex = 2869
        Me.deeltal1.Text = "32"
        Me.deeltal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.rest0x)
        Me.Panel7.Controls.Add(Me.quot0x)
        Me.Panel7.Controls.Add(Me.rest0y)
        Me.Panel7.Location = New System.Drawing.Point(466, 400)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(130, 48)
        Me.Panel7.TabIndex = 3016
        '
        'rest0x
        '
        Me.rest0x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rest0x.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest0x.ForeColor = System.Drawing.Color.Magenta
        Me.rest0x.Location = New System.Drawing.Point(36, 2)
        Me.rest0x.Name = "rest0x"
        Me.rest0x.Size = New System.Drawing.Size(59, 44)
        Me.rest0x.TabIndex = 2582
        Me.rest0x.Text = "rest"
        Me.rest0x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'quot0x
        '
        Me.quot0x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot0x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot0x.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot0x.ForeColor = System.Drawing.Color.Red
        Me.quot0x.Location = New System.Drawing.Point(1, 1)
        Me.quot0x.Name = "quot0x"
        Me.quot0x.Size = New System.Drawing.Size(35, 46)
        Me.quot0x.TabIndex = 2581
        Me.quot0x.Text = "?"
        Me.quot0x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest0y
        '
        Me.rest0y.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rest0y.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest0y.ForeColor = System.Drawing.Color.Blue
        Me.rest0y.Location = New System.Drawing.Point(96, 2)
        Me.rest0y.Name = "rest0y"
        Me.rest0y.Size = New System.Drawing.Size(32, 44)
        Me.rest0y.TabIndex = 2580
        Me.rest0y.Text = "9"
        Me.rest0y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is16
        '
        Me.is16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is16.ForeColor = System.Drawing.Color.Magenta
        Me.is16.Location = New System.Drawing.Point(682, 164)
        Me.is16.Name = "is16"
        Me.is16.Size = New System.Drawing.Size(60, 30)
        Me.is16.TabIndex = 3014
        Me.is16.Text = "="
        Me.is16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is17
        '
        Me.is17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is17.ForeColor = System.Drawing.Color.Magenta
        Me.is17.Location = New System.Drawing.Point(682, 206)
        Me.is17.Name = "is17"
        Me.is17.Size = New System.Drawing.Size(60, 30)
        Me.is17.TabIndex = 3007
        Me.is17.Text = "="
        Me.is17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is18
        '
        Me.is18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is18.ForeColor = System.Drawing.Color.Magenta
        Me.is18.Location = New System.Drawing.Point(682, 248)
        Me.is18.Name = "is18"
        Me.is18.Size = New System.Drawing.Size(60, 30)
        Me.is18.TabIndex = 3000
        Me.is18.Text = "="
        Me.is18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is19
        '
        Me.is19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is19.ForeColor = System.Drawing.Color.Magenta
        Me.is19.Location = New System.Drawing.Point(682, 290)
        Me.is19.Name = "is19"
        Me.is19.Size = New System.Drawing.Size(60, 30)
        Me.is19.TabIndex = 2993
        Me.is19.Text = "="
        Me.is19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is20
        '
        Me.is20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is20.ForeColor = System.Drawing.Color.Magenta
        Me.is20.Location = New System.Drawing.Point(682, 331)
        Me.is20.Name = "is20"
        Me.is20.Size = New System.Drawing.Size(60, 30)
        Me.is20.TabIndex = 2986
        Me.is20.Text = "="
        Me.is20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is15
        '
        Me.is15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is15.ForeColor = System.Drawing.Color.Magenta
        Me.is15.Location = New System.Drawing.Point(682, 122)
        Me.is15.Name = "is15"
        Me.is15.Size = New System.Drawing.Size(60, 30)
        Me.is15.TabIndex = 2979
        Me.is15.Text = "="
        Me.is15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is14
        '
        Me.is14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is14.ForeColor = System.Drawing.Color.Magenta
        Me.is14.Location = New System.Drawing.Point(683, 81)
        Me.is14.Name = "is14"
        Me.is14.Size = New System.Drawing.Size(60, 30)
        Me.is14.TabIndex = 2972
        Me.is14.Text = "="
        Me.is14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is13
        '
        Me.is13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is13.ForeColor = System.Drawing.Color.Magenta
        Me.is13.Location = New System.Drawing.Point(392, 331)
        Me.is13.Name = "is13"
        Me.is13.Size = New System.Drawing.Size(60, 30)
        Me.is13.TabIndex = 2965
        Me.is13.Text = "="
        Me.is13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is12
        '
        Me.is12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is12.ForeColor = System.Drawing.Color.Magenta
        Me.is12.Location = New System.Drawing.Point(392, 290)
        Me.is12.Name = "is12"
        Me.is12.Size = New System.Drawing.Size(60, 30)
        Me.is12.TabIndex = 2958
        Me.is12.Text = "="
        Me.is12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is11
        '
        Me.is11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is11.ForeColor = System.Drawing.Color.Magenta
        Me.is11.Location = New System.Drawing.Point(392, 248)
        Me.is11.Name = "is11"
        Me.is11.Size = New System.Drawing.Size(60, 30)
        Me.is11.TabIndex = 2951
        Me.is11.Text = "="
        Me.is11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is8
        '
        Me.is8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is8.ForeColor = System.Drawing.Color.Magenta
        Me.is8.Location = New System.Drawing.Point(392, 81)
        Me.is8.Name = "is8"
        Me.is8.Size = New System.Drawing.Size(60, 30)
        Me.is8.TabIndex = 2944
        Me.is8.Text = "="
        Me.is8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is9
        '
        Me.is9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is9.ForeColor = System.Drawing.Color.Magenta
        Me.is9.Location = New System.Drawing.Point(392, 122)
        Me.is9.Name = "is9"
        Me.is9.Size = New System.Drawing.Size(60, 30)
        Me.is9.TabIndex = 2937
        Me.is9.Text = "="
        Me.is9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is10
        '
        Me.is10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is10.ForeColor = System.Drawing.Color.Magenta
        Me.is10.Location = New System.Drawing.Point(392, 164)
        Me.is10.Name = "is10"
        Me.is10.Size = New System.Drawing.Size(60, 30)
        Me.is10.TabIndex = 2930
        Me.is10.Text = "="
        Me.is10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is6
        '
        Me.is6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is6.ForeColor = System.Drawing.Color.Magenta
        Me.is6.Location = New System.Drawing.Point(103, 290)
        Me.is6.Name = "is6"
        Me.is6.Size = New System.Drawing.Size(60, 30)
        Me.is6.TabIndex = 2923
        Me.is6.Text = "="
        Me.is6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is7
        '
        Me.is7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is7.ForeColor = System.Drawing.Color.Magenta
        Me.is7.Location = New System.Drawing.Point(103, 331)
        Me.is7.Name = "is7"
        Me.is7.Size = New System.Drawing.Size(60, 30)
        Me.is7.TabIndex = 2916
        Me.is7.Text = "="
        Me.is7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is5
        '
        Me.is5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is5.ForeColor = System.Drawing.Color.Magenta
        Me.is5.Location = New System.Drawing.Point(103, 248)
        Me.is5.Name = "is5"
        Me.is5.Size = New System.Drawing.Size(60, 30)
        Me.is5.TabIndex = 2898
        Me.is5.Text = "="
        Me.is5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is4
        '
        Me.is4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is4.ForeColor = System.Drawing.Color.Magenta
        Me.is4.Location = New System.Drawing.Point(103, 206)
        Me.is4.Name = "is4"
        Me.is4.Size = New System.Drawing.Size(60, 30)
        Me.is4.TabIndex = 2891
        Me.is4.Text = "="
        Me.is4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is3
        '
        Me.is3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3.ForeColor = System.Drawing.Color.Magenta
        Me.is3.Location = New System.Drawing.Point(103, 164)
        Me.is3.Name = "is3"
        Me.is3.Size = New System.Drawing.Size(60, 30)
        Me.is3.TabIndex = 2884
        Me.is3.Text = "="
        Me.is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2
        '
        Me.is2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Magenta
        Me.is2.Location = New System.Drawing.Point(103, 122)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(60, 30)
        Me.is2.TabIndex = 2877
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Magenta
        Me.is1.Location = New System.Drawing.Point(103, 81)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(60, 30)
        Me.is1.TabIndex = 2870
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.deler0)
        Me.Panel6.Controls.Add(Me.deel0)
        Me.Panel6.Controls.Add(Me.deeltal0)
        Me.Panel6.Location = New System.Drawing.Point(261, 400)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(110, 48)
        Me.Panel6.TabIndex = 2864
        '
        'deler0
        '
        Me.deler0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler0.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler0.ForeColor = System.Drawing.Color.Red
        Me.deler0.Location = New System.Drawing.Point(74, 2)
        Me.deler0.Name = "deler0"
        Me.deler0.Size = New System.Drawing.Size(34, 44)
        Me.deler0.TabIndex = 2586
        Me.deler0.Text = "?"
        Me.deler0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel0
        '
        Me.deel0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel0.ForeColor = System.Drawing.Color.Magenta
        Me.deel0.Location = New System.Drawing.Point(50, 2)
        Me.deel0.Name = "deel0"
        Me.deel0.Size = New System.Drawing.Size(24, 44)
        Me.deel0.TabIndex = 2585
        Me.deel0.Text = ":"
        Me.deel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal0
        '
        Me.deeltal0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal0.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal0.ForeColor = System.Drawing.Color.Black
        Me.deeltal0.Location = New System.Drawing.Point(2, 2)
        Me.deeltal0.Name = "deeltal0"
        Me.deeltal0.Size = New System.Drawing.Size(48, 44)
        Me.deeltal0.TabIndex = 2584
        Me.deeltal0.Text = "75"
        Me.deeltal0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picG1
        '
        Me.picG1.Image = CType(resources.GetObject("picG1.Image"), System.Drawing.Image)
        Me.picG1.Location = New System.Drawing.Point(422, 407)
        Me.picG1.Name = "picG1"
        Me.picG1.Size = New System.Drawing.Size(36, 36)
        Me.picG1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picG1.TabIndex = 2863
        Me.picG1.TabStop = False
        Me.picG1.Visible = False
        '
        'picG2
        '
        Me.picG2.Image = CType(resources.GetObject("picG2.Image"), System.Drawing.Image)
        Me.picG2.Location = New System.Drawing.Point(602, 407)
        Me.picG2.Name = "picG2"
        Me.picG2.Size = New System.Drawing.Size(36, 36)
        Me.picG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picG2.TabIndex = 2862
        Me.picG2.TabStop = False
        Me.picG2.Visible = False
        '
        'raad3a
        '
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Black
        Me.raad3a.Location = New System.Drawing.Point(416, 464)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(435, 100)
        Me.raad3a.TabIndex = 2861
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        '
        'raad2a
        '
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.Blue
        Me.raad2a.Location = New System.Drawing.Point(416, 464)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(435, 100)
        Me.raad2a.TabIndex = 2860
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.Visible = False
        '
        'raad1a
        '
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.Red
        Me.raad1a.Location = New System.Drawing.Point(416, 464)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(435, 100)
        Me.raad1a.TabIndex = 2859
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.Visible = False
        '
        'raad0a
        '
        Me.raad0a.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad0a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.raad0a.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0a.ForeColor = System.Drawing.Color.Navy
        Me.raad0a.Location = New System.Drawing.Point(416, 464)
        Me.raad0a.Name = "raad0a"
        Me.raad0a.Size = New System.Drawing.Size(435, 100)
        Me.raad0a.TabIndex = 2858
        Me.raad0a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.fout1b)
        Me.Panel5.Controls.Add(Me.vb0a)
        Me.Panel5.Controls.Add(Me.vb2a)
        Me.Panel5.Controls.Add(Me.vb3a)
        Me.Panel5.Controls.Add(Me.vb1a)
        Me.Panel5.Location = New System.Drawing.Point(30, 465)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(385, 101)
        Me.Panel5.TabIndex = 2857
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.Navy
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(76, 32)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(38, 38)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 2866
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'vb0a
        '
        Me.vb0a.BackColor = System.Drawing.Color.Navy
        Me.vb0a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb0a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb0a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb0a.Location = New System.Drawing.Point(2, 2)
        Me.vb0a.Name = "vb0a"
        Me.vb0a.Size = New System.Drawing.Size(184, 98)
        Me.vb0a.TabIndex = 2738
        Me.vb0a.Text = "VOORBEELD :                         76  =  ? x 9 + ?"
        Me.vb0a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb2a
        '
        Me.vb2a.BackColor = System.Drawing.Color.Navy
        Me.vb2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb2a.ForeColor = System.Drawing.Color.White
        Me.vb2a.Location = New System.Drawing.Point(186, 34)
        Me.vb2a.Name = "vb2a"
        Me.vb2a.Size = New System.Drawing.Size(198, 32)
        Me.vb2a.TabIndex = 2737
        Me.vb2a.Text = "72 + 4    =    76"
        Me.vb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb3a
        '
        Me.vb3a.BackColor = System.Drawing.Color.Navy
        Me.vb3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb3a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb3a.Location = New System.Drawing.Point(186, 66)
        Me.vb3a.Name = "vb3a"
        Me.vb3a.Size = New System.Drawing.Size(198, 34)
        Me.vb3a.TabIndex = 2736
        Me.vb3a.Text = "76  =  8 x 9 + 4"
        Me.vb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb1a
        '
        Me.vb1a.BackColor = System.Drawing.Color.Navy
        Me.vb1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1a.ForeColor = System.Drawing.Color.White
        Me.vb1a.Location = New System.Drawing.Point(186, 2)
        Me.vb1a.Name = "vb1a"
        Me.vb1a.Size = New System.Drawing.Size(198, 32)
        Me.vb1a.TabIndex = 2735
        Me.vb1a.Text = "  8 x 9    =    72"
        Me.vb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'evaluatiepanel
        '
        Me.evaluatiepanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.evaluatiepanel.Controls.Add(Me.picBlij)
        Me.evaluatiepanel.Controls.Add(Me.picFier)
        Me.evaluatiepanel.Controls.Add(Me.picSip)
        Me.evaluatiepanel.Controls.Add(Me.PictureBox1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv2)
        Me.evaluatiepanel.Controls.Add(Me.lbEv3)
        Me.evaluatiepanel.Location = New System.Drawing.Point(-950, 450)
        Me.evaluatiepanel.Name = "evaluatiepanel"
        Me.evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        Me.evaluatiepanel.TabIndex = 5153
        '
        'picBlij
        '
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picBlij.Image = CType(resources.GetObject("picBlij.Image"), System.Drawing.Image)
        Me.picBlij.Location = New System.Drawing.Point(2, 2)
        Me.picBlij.Name = "picBlij"
        Me.picBlij.Size = New System.Drawing.Size(596, 596)
        Me.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlij.TabIndex = 3658
        Me.picBlij.TabStop = False
        Me.picBlij.Visible = False
        '
        'picFier
        '
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picFier.Image = CType(resources.GetObject("picFier.Image"), System.Drawing.Image)
        Me.picFier.Location = New System.Drawing.Point(2, 2)
        Me.picFier.Name = "picFier"
        Me.picFier.Size = New System.Drawing.Size(596, 596)
        Me.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFier.TabIndex = 3657
        Me.picFier.TabStop = False
        Me.picFier.Visible = False
        '
        'picSip
        '
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picSip.Image = CType(resources.GetObject("picSip.Image"), System.Drawing.Image)
        Me.picSip.Location = New System.Drawing.Point(2, 2)
        Me.picSip.Name = "picSip"
        Me.picSip.Size = New System.Drawing.Size(596, 596)
        Me.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSip.TabIndex = 3656
        Me.picSip.TabStop = False
        Me.picSip.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3655
        Me.PictureBox1.TabStop = False
        '
        'lbEv1
        '
        Me.lbEv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv1.ForeColor = System.Drawing.Color.Red
        Me.lbEv1.Location = New System.Drawing.Point(587, 3)
        Me.lbEv1.Name = "lbEv1"
        Me.lbEv1.Size = New System.Drawing.Size(378, 300)
        Me.lbEv1.TabIndex = 3646
        Me.lbEv1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lbEv2
        '
        Me.lbEv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv2.ForeColor = System.Drawing.Color.Red
        Me.lbEv2.Location = New System.Drawing.Point(599, 302)
        Me.lbEv2.Name = "lbEv2"
        Me.lbEv2.Size = New System.Drawing.Size(378, 127)
        Me.lbEv2.TabIndex = 3645
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbEv3
        '
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Location = New System.Drawing.Point(599, 422)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(378, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5154
        Me.webpanel.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(1, 29)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer1.TabIndex = 3039
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'btCyronoStop
        '
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = True
        '
        'tbCyrono
        '
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://site.example/"
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 24)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
        '
        'naampanel
        '
        Me.naampanel.Controls.Add(Me.tijd)
        Me.naampanel.Controls.Add(Me.tempo)
        Me.naampanel.Controls.Add(Me.Label4)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5155
        '
        'tijd
        '
        Me.tijd.AutoSize = True
        Me.tijd.Location = New System.Drawing.Point(84, 678)
        Me.tijd.Name = "tijd"
        Me.tijd.Size = New System.Drawing.Size(13, 13)
        Me.tijd.TabIndex = 5128
        Me.tijd.Text = "+"
        Me.tijd.Visible = False
        '
        'tempo
        '
        Me.tempo.AutoSize = True
        Me.tempo.Location = New System.Drawing.Point(58, 678)
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(10, 13)
        Me.tempo.TabIndex = 5127
        Me.tempo.Text = "-"
        Me.tempo.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 676)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 5126
        Me.Label4.Text = "+"
        Me.Label4.Visible = False
        '
        'Panelx
        '
        Me.Panelx.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panelx.Controls.Add(Me.btOK)
        Me.Panelx.Controls.Add(Me.btSluit)
        Me.Panelx.Controls.Add(Me.Raad)
    End Sub

End Class
