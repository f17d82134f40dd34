Partial Class delen_tot_20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(delen_tot_20))
        Me.is7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is7.ForeColor = System.Drawing.Color.Black
        Me.is7.Location = New System.Drawing.Point(69, 2)
        Me.is7.Name = "is7"
        Me.is7.Size = New System.Drawing.Size(18, 26)
        Me.is7.TabIndex = 4128
        Me.is7.Text = "="
        Me.is7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal7e
        '
        Me.deeltal7e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal7e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal7e.ForeColor = System.Drawing.Color.Red
        Me.deeltal7e.Location = New System.Drawing.Point(20, 2)
        Me.deeltal7e.Name = "deeltal7e"
        Me.deeltal7e.Size = New System.Drawing.Size(18, 26)
        Me.deeltal7e.TabIndex = 4127
        Me.deeltal7e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal7t
        '
        Me.deeltal7t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal7t.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal7t.ForeColor = System.Drawing.Color.Red
        Me.deeltal7t.Location = New System.Drawing.Point(2, 2)
        Me.deeltal7t.Name = "deeltal7t"
        Me.deeltal7t.Size = New System.Drawing.Size(18, 26)
        Me.deeltal7t.TabIndex = 4126
        Me.deeltal7t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot7
        '
        Me.quot7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot7.ForeColor = System.Drawing.Color.Magenta
        Me.quot7.Location = New System.Drawing.Point(87, 2)
        Me.quot7.Name = "quot7"
        Me.quot7.Size = New System.Drawing.Size(18, 26)
        Me.quot7.TabIndex = 4125
        Me.quot7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler7
        '
        Me.deler7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler7.ForeColor = System.Drawing.Color.Blue
        Me.deler7.Location = New System.Drawing.Point(51, 2)
        Me.deler7.Name = "deler7"
        Me.deler7.Size = New System.Drawing.Size(18, 26)
        Me.deler7.TabIndex = 4124
        Me.deler7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel7
        '
        Me.deel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel7.ForeColor = System.Drawing.Color.Black
        Me.deel7.Location = New System.Drawing.Point(38, 2)
        Me.deel7.Name = "deel7"
        Me.deel7.Size = New System.Drawing.Size(18, 26)
        Me.deel7.TabIndex = 4123
        Me.deel7.Text = ":"
        Me.deel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a6
        '
        Me.Panel1a6.BackColor = System.Drawing.Color.Blue
        Me.Panel1a6.Controls.Add(Me.is6)
        Me.Panel1a6.Controls.Add(Me.deeltal6e)
        Me.Panel1a6.Controls.Add(Me.deeltal6t)
        Me.Panel1a6.Controls.Add(Me.quot6)
        Me.Panel1a6.Controls.Add(Me.deler6)
        Me.Panel1a6.Controls.Add(Me.deel6)
        Me.Panel1a6.Location = New System.Drawing.Point(590, 352)
        Me.Panel1a6.Name = "Panel1a6"
        Me.Panel1a6.Size = New System.Drawing.Size(107, 30)
        Me.Panel1a6.TabIndex = 4243
        Me.Panel1a6.Visible = False
        '
        'is6
        '
        Me.is6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is6.ForeColor = System.Drawing.Color.Black
        Me.is6.Location = New System.Drawing.Point(69, 2)
        Me.is6.Name = "is6"
        Me.is6.Size = New System.Drawing.Size(18, 26)
        Me.is6.TabIndex = 4161
        Me.is6.Text = "="
        Me.is6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal6e
        '
        Me.deeltal6e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal6e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal6e.ForeColor = System.Drawing.Color.Red
        Me.deeltal6e.Location = New System.Drawing.Point(20, 2)
        Me.deeltal6e.Name = "deeltal6e"
        Me.deeltal6e.Size = New System.Drawing.Size(18, 26)
        Me.deeltal6e.TabIndex = 4160
        Me.deeltal6e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal6t
        '
        Me.deeltal6t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal6t.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal6t.ForeColor = System.Drawing.Color.Red
        Me.deeltal6t.Location = New System.Drawing.Point(2, 2)
        Me.deeltal6t.Name = "deeltal6t"
        Me.deeltal6t.Size = New System.Drawing.Size(18, 26)
        Me.deeltal6t.TabIndex = 4159
        Me.deeltal6t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot6
        '
        Me.quot6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot6.ForeColor = System.Drawing.Color.Magenta
        Me.quot6.Location = New System.Drawing.Point(87, 2)
        Me.quot6.Name = "quot6"
        Me.quot6.Size = New System.Drawing.Size(18, 26)
        Me.quot6.TabIndex = 4158
        Me.quot6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler6
        '
        Me.deler6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler6.ForeColor = System.Drawing.Color.Blue
        Me.deler6.Location = New System.Drawing.Point(51, 2)
        Me.deler6.Name = "deler6"
        Me.deler6.Size = New System.Drawing.Size(18, 26)
        Me.deler6.TabIndex = 4157
        Me.deler6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel6
        '
        Me.deel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel6.ForeColor = System.Drawing.Color.Black
        Me.deel6.Location = New System.Drawing.Point(38, 2)
        Me.deel6.Name = "deel6"
        Me.deel6.Size = New System.Drawing.Size(18, 26)
        Me.deel6.TabIndex = 4156
        Me.deel6.Text = ":"
        Me.deel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a5
        '
        Me.Panel1a5.BackColor = System.Drawing.Color.Blue
        Me.Panel1a5.Controls.Add(Me.is5)
        Me.Panel1a5.Controls.Add(Me.deeltal5e)
        Me.Panel1a5.Controls.Add(Me.deeltal5t)
        Me.Panel1a5.Controls.Add(Me.quot5)
        Me.Panel1a5.Controls.Add(Me.deler5)
        Me.Panel1a5.Controls.Add(Me.deel5)
        Me.Panel1a5.Location = New System.Drawing.Point(475, 352)
        Me.Panel1a5.Name = "Panel1a5"
        Me.Panel1a5.Size = New System.Drawing.Size(107, 30)
        Me.Panel1a5.TabIndex = 4241
        Me.Panel1a5.Visible = False
        '
        'is5
        '
        Me.is5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is5.ForeColor = System.Drawing.Color.Black
        Me.is5.Location = New System.Drawing.Point(69, 2)
        Me.is5.Name = "is5"
        Me.is5.Size = New System.Drawing.Size(18, 26)
        Me.is5.TabIndex = 4117
        Me.is5.Text = "="
        Me.is5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal5e
        '
        Me.deeltal5e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal5e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal5e.ForeColor = System.Drawing.Color.Red
        Me.deeltal5e.Location = New System.Drawing.Point(20, 2)
        Me.deeltal5e.Name = "deeltal5e"
        Me.deeltal5e.Size = New System.Drawing.Size(18, 26)
        Me.deeltal5e.TabIndex = 4116
        Me.deeltal5e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal5t
        '
        Me.deeltal5t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal5t.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal5t.ForeColor = System.Drawing.Color.Red
        Me.deeltal5t.Location = New System.Drawing.Point(2, 2)
        Me.deeltal5t.Name = "deeltal5t"
        Me.deeltal5t.Size = New System.Drawing.Size(18, 26)
        Me.deeltal5t.TabIndex = 4115
        Me.deeltal5t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot5
        '
        Me.quot5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot5.ForeColor = System.Drawing.Color.Magenta
        Me.quot5.Location = New System.Drawing.Point(87, 2)
        Me.quot5.Name = "quot5"
        Me.quot5.Size = New System.Drawing.Size(18, 26)
        Me.quot5.TabIndex = 4114
        Me.quot5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler5
        '
        Me.deler5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler5.ForeColor = System.Drawing.Color.Blue
        Me.deler5.Location = New System.Drawing.Point(51, 2)
        Me.deler5.Name = "deler5"
        Me.deler5.Size = New System.Drawing.Size(18, 26)
        Me.deler5.TabIndex = 4113
        Me.deler5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel5
        '
        Me.deel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel5.ForeColor = System.Drawing.Color.Black
        Me.deel5.Location = New System.Drawing.Point(38, 2)
        Me.deel5.Name = "deel5"
        Me.deel5.Size = New System.Drawing.Size(18, 26)
        Me.deel5.TabIndex = 4112
        Me.deel5.Text = ":"
        Me.deel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a4
        '
        Me.Panel1a4.BackColor = System.Drawing.Color.Blue
        Me.Panel1a4.Controls.Add(Me.is4)
        Me.Panel1a4.Controls.Add(Me.deeltal4e)
        Me.Panel1a4.Controls.Add(Me.deeltal4t)
        Me.Panel1a4.Controls.Add(Me.quot4)
        Me.Panel1a4.Controls.Add(Me.deler4)
        Me.Panel1a4.Controls.Add(Me.deel4)
        Me.Panel1a4.Location = New System.Drawing.Point(358, 352)
        Me.Panel1a4.Name = "Panel1a4"
        Me.Panel1a4.Size = New System.Drawing.Size(107, 30)
        Me.Panel1a4.TabIndex = 4240
        Me.Panel1a4.Visible = False
        '
        'is4
        '
        Me.is4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is4.ForeColor = System.Drawing.Color.Black
        Me.is4.Location = New System.Drawing.Point(69, 2)
        Me.is4.Name = "is4"
        Me.is4.Size = New System.Drawing.Size(18, 26)
        Me.is4.TabIndex = 4150
        Me.is4.Text = "="
        Me.is4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal4e
        '
        Me.deeltal4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal4e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal4e.ForeColor = System.Drawing.Color.Red
        Me.deeltal4e.Location = New System.Drawing.Point(20, 2)
        Me.deeltal4e.Name = "deeltal4e"
        Me.deeltal4e.Size = New System.Drawing.Size(18, 26)
        Me.deeltal4e.TabIndex = 4149
        Me.deeltal4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal4t
        '
        Me.deeltal4t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal4t.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal4t.ForeColor = System.Drawing.Color.Red
        Me.deeltal4t.Location = New System.Drawing.Point(2, 2)
        Me.deeltal4t.Name = "deeltal4t"
        Me.deeltal4t.Size = New System.Drawing.Size(18, 26)
        Me.deeltal4t.TabIndex = 4148
        Me.deeltal4t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot4
        '
        Me.quot4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot4.ForeColor = System.Drawing.Color.Magenta
        Me.quot4.Location = New System.Drawing.Point(87, 2)
        Me.quot4.Name = "quot4"
        Me.quot4.Size = New System.Drawing.Size(18, 26)
        Me.quot4.TabIndex = 4147
        Me.quot4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler4
        '
        Me.deler4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler4.ForeColor = System.Drawing.Color.Blue
        Me.deler4.Location = New System.Drawing.Point(51, 2)
        Me.deler4.Name = "deler4"
        Me.deler4.Size = New System.Drawing.Size(18, 26)
        Me.deler4.TabIndex = 4146
        Me.deler4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel4
        '
        Me.deel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel4.ForeColor = System.Drawing.Color.Black
        Me.deel4.Location = New System.Drawing.Point(38, 2)
        Me.deel4.Name = "deel4"
        Me.deel4.Size = New System.Drawing.Size(18, 26)
        Me.deel4.TabIndex = 4145
        Me.deel4.Text = ":"
        Me.deel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a3
        '
        Me.Panel1a3.BackColor = System.Drawing.Color.Blue
        Me.Panel1a3.Controls.Add(Me.is3)
        Me.Panel1a3.Controls.Add(Me.deeltal3e)
        Me.Panel1a3.Controls.Add(Me.deeltal3t)
        Me.Panel1a3.Controls.Add(Me.quot3)
        Me.Panel1a3.Controls.Add(Me.deler3)
        Me.Panel1a3.Controls.Add(Me.deel3)
        Me.Panel1a3.Location = New System.Drawing.Point(237, 352)
        Me.Panel1a3.Name = "Panel1a3"
        Me.Panel1a3.Size = New System.Drawing.Size(107, 30)
        Me.Panel1a3.TabIndex = 4239
        Me.Panel1a3.Visible = False
        '
        'is3
        '
        Me.is3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3.ForeColor = System.Drawing.Color.Black
        Me.is3.Location = New System.Drawing.Point(69, 2)
        Me.is3.Name = "is3"
        Me.is3.Size = New System.Drawing.Size(18, 26)
        Me.is3.TabIndex = 4106
        Me.is3.Text = "="
        Me.is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal3e
        '
        Me.deeltal3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal3e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3e.ForeColor = System.Drawing.Color.Red
        Me.deeltal3e.Location = New System.Drawing.Point(20, 2)
        Me.deeltal3e.Name = "deeltal3e"
        Me.deeltal3e.Size = New System.Drawing.Size(18, 26)
        Me.deeltal3e.TabIndex = 4105
        Me.deeltal3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal3t
        '
        Me.deeltal3t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal3t.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3t.ForeColor = System.Drawing.Color.Red
        Me.deeltal3t.Location = New System.Drawing.Point(2, 2)
        Me.deeltal3t.Name = "deeltal3t"
        Me.deeltal3t.Size = New System.Drawing.Size(18, 26)
        Me.deeltal3t.TabIndex = 4104
        Me.deeltal3t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot3
        '
        Me.quot3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot3.ForeColor = System.Drawing.Color.Magenta
        Me.quot3.Location = New System.Drawing.Point(87, 2)
        Me.quot3.Name = "quot3"
        Me.quot3.Size = New System.Drawing.Size(18, 26)
        Me.quot3.TabIndex = 4103
        Me.quot3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler3
        '
        Me.deler3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler3.ForeColor = System.Drawing.Color.Blue
        Me.deler3.Location = New System.Drawing.Point(51, 2)
        Me.deler3.Name = "deler3"
        Me.deler3.Size = New System.Drawing.Size(18, 26)
        Me.deler3.TabIndex = 4102
        Me.deler3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel3
        '
        Me.deel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel3.ForeColor = System.Drawing.Color.Black
        Me.deel3.Location = New System.Drawing.Point(38, 2)
        Me.deel3.Name = "deel3"
        Me.deel3.Size = New System.Drawing.Size(18, 26)
        Me.deel3.TabIndex = 4101
        Me.deel3.Text = ":"
        Me.deel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Blue
        Me.Panel1a2.Controls.Add(Me.is2)
        Me.Panel1a2.Controls.Add(Me.deeltal2e)
        Me.Panel1a2.Controls.Add(Me.deeltal2t)
        Me.Panel1a2.Controls.Add(Me.quot2)
        Me.Panel1a2.Controls.Add(Me.deler2)
        Me.Panel1a2.Controls.Add(Me.deel2)
        Me.Panel1a2.Location = New System.Drawing.Point(122, 352)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(107, 30)
        Me.Panel1a2.TabIndex = 4238
        Me.Panel1a2.Visible = False
        '
        'is2
        '
        Me.is2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Black
        Me.is2.Location = New System.Drawing.Point(69, 2)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(18, 26)
        Me.is2.TabIndex = 4139
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal2e
        '
        Me.deeltal2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2e.ForeColor = System.Drawing.Color.Red
        Me.deeltal2e.Location = New System.Drawing.Point(20, 2)
        Me.deeltal2e.Name = "deeltal2e"
        Me.deeltal2e.Size = New System.Drawing.Size(18, 26)
        Me.deeltal2e.TabIndex = 4138
        Me.deeltal2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal2t
        '
        Me.deeltal2t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2t.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2t.ForeColor = System.Drawing.Color.Red
        Me.deeltal2t.Location = New System.Drawing.Point(2, 2)
        Me.deeltal2t.Name = "deeltal2t"
        Me.deeltal2t.Size = New System.Drawing.Size(18, 26)
        Me.deeltal2t.TabIndex = 4137
        Me.deeltal2t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot2
        '
        Me.quot2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2.ForeColor = System.Drawing.Color.Magenta
        Me.quot2.Location = New System.Drawing.Point(87, 2)
        Me.quot2.Name = "quot2"
        Me.quot2.Size = New System.Drawing.Size(18, 26)
        Me.quot2.TabIndex = 4136
        Me.quot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler2
        '
        Me.deler2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.deler2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2.ForeColor = System.Drawing.Color.Blue
        Me.deler2.Location = New System.Drawing.Point(51, 2)
        Me.deler2.Name = "deler2"
        Me.deler2.Size = New System.Drawing.Size(18, 26)
        Me.deler2.TabIndex = 4135
        Me.deler2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel2
        '
        Me.deel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel2.ForeColor = System.Drawing.Color.Black
        Me.deel2.Location = New System.Drawing.Point(38, 2)
        Me.deel2.Name = "deel2"
        Me.deel2.Size = New System.Drawing.Size(18, 26)
        Me.deel2.TabIndex = 4134
        Me.deel2.Text = ":"
        Me.deel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'r6
        '
        Me.r6.BackColor = System.Drawing.Color.Red
        Me.r6.ForeColor = System.Drawing.Color.Black
        Me.r6.Location = New System.Drawing.Point(768, 338)
        Me.r6.Name = "r6"
        Me.r6.Size = New System.Drawing.Size(4, 56)
        Me.r6.TabIndex = 4236
        Me.r6.Visible = False
        '
        'r5
        '
        Me.r5.BackColor = System.Drawing.Color.Red
        Me.r5.ForeColor = System.Drawing.Color.Black
        Me.r5.Location = New System.Drawing.Point(34, 338)
        Me.r5.Name = "r5"
        Me.r5.Size = New System.Drawing.Size(4, 56)
        Me.r5.TabIndex = 4235
        '
        'b6a0
        '
        Me.b6a0.BackColor = System.Drawing.Color.Blue
        Me.b6a0.ForeColor = System.Drawing.Color.Black
        Me.b6a0.Location = New System.Drawing.Point(645, 319)
        Me.b6a0.Name = "b6a0"
        Me.b6a0.Size = New System.Drawing.Size(2, 35)
        Me.b6a0.TabIndex = 4230
        Me.b6a0.Visible = False
        '
        'b4a0
        '
        Me.b4a0.BackColor = System.Drawing.Color.Blue
        Me.b4a0.ForeColor = System.Drawing.Color.Black
        Me.b4a0.Location = New System.Drawing.Point(410, 319)
        Me.b4a0.Name = "b4a0"
        Me.b4a0.Size = New System.Drawing.Size(2, 35)
        Me.b4a0.TabIndex = 4229
        Me.b4a0.Visible = False
        '
        'b2a0
        '
        Me.b2a0.BackColor = System.Drawing.Color.Blue
        Me.b2a0.ForeColor = System.Drawing.Color.Black
        Me.b2a0.Location = New System.Drawing.Point(175, 319)
        Me.b2a0.Name = "b2a0"
        Me.b2a0.Size = New System.Drawing.Size(2, 35)
        Me.b2a0.TabIndex = 4228
        Me.b2a0.Visible = False
        '
        'b7a0
        '
        Me.b7a0.BackColor = System.Drawing.Color.Blue
        Me.b7a0.ForeColor = System.Drawing.Color.Black
        Me.b7a0.Location = New System.Drawing.Point(761, 320)
        Me.b7a0.Name = "b7a0"
        Me.b7a0.Size = New System.Drawing.Size(2, 35)
        Me.b7a0.TabIndex = 4227
        Me.b7a0.Visible = False
        '
        'b5a0
        '
        Me.b5a0.BackColor = System.Drawing.Color.Blue
        Me.b5a0.ForeColor = System.Drawing.Color.Black
        Me.b5a0.Location = New System.Drawing.Point(527, 319)
        Me.b5a0.Name = "b5a0"
        Me.b5a0.Size = New System.Drawing.Size(2, 35)
        Me.b5a0.TabIndex = 4226
        Me.b5a0.Visible = False
        '
        'b3a0
        '
        Me.b3a0.BackColor = System.Drawing.Color.Blue
        Me.b3a0.ForeColor = System.Drawing.Color.Black
        Me.b3a0.Location = New System.Drawing.Point(292, 320)
        Me.b3a0.Name = "b3a0"
        Me.b3a0.Size = New System.Drawing.Size(2, 35)
        Me.b3a0.TabIndex = 4225
        Me.b3a0.Visible = False
        '
        'b1a0
        '
        Me.b1a0.BackColor = System.Drawing.Color.Blue
        Me.b1a0.ForeColor = System.Drawing.Color.Black
        Me.b1a0.Location = New System.Drawing.Point(60, 320)
        Me.b1a0.Name = "b1a0"
        Me.b1a0.Size = New System.Drawing.Size(2, 35)
        Me.b1a0.TabIndex = 4224
        Me.b1a0.Visible = False
        '
        'clown35
        '
        Me.clown35.BackColor = System.Drawing.Color.LightGreen
        Me.clown35.Image = CType(resources.GetObject("clown35.Image"), System.Drawing.Image)
        Me.clown35.Location = New System.Drawing.Point(740, 260)
        Me.clown35.Name = "clown35"
        Me.clown35.Size = New System.Drawing.Size(45, 45)
        Me.clown35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown35.TabIndex = 4223
        Me.clown35.TabStop = False
        Me.clown35.Visible = False
        '
        'clown34
        '
        Me.clown34.BackColor = System.Drawing.Color.LightGreen
        Me.clown34.Image = CType(resources.GetObject("clown34.Image"), System.Drawing.Image)
        Me.clown34.Location = New System.Drawing.Point(740, 207)
        Me.clown34.Name = "clown34"
        Me.clown34.Size = New System.Drawing.Size(45, 45)
        Me.clown34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown34.TabIndex = 4222
        Me.clown34.TabStop = False
        '
        'clown33
        '
        Me.clown33.BackColor = System.Drawing.Color.LightGreen
        Me.clown33.Image = CType(resources.GetObject("clown33.Image"), System.Drawing.Image)
        Me.clown33.Location = New System.Drawing.Point(740, 153)
        Me.clown33.Name = "clown33"
        Me.clown33.Size = New System.Drawing.Size(45, 45)
        Me.clown33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown33.TabIndex = 4221
        Me.clown33.TabStop = False
        Me.clown33.Visible = False
        '
        'clown32
        '
        Me.clown32.BackColor = System.Drawing.Color.LightGreen
        Me.clown32.Image = CType(resources.GetObject("clown32.Image"), System.Drawing.Image)
        Me.clown32.Location = New System.Drawing.Point(740, 99)
        Me.clown32.Name = "clown32"
        Me.clown32.Size = New System.Drawing.Size(45, 45)
        Me.clown32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown32.TabIndex = 4220
        Me.clown32.TabStop = False
        '
        'clown31
        '
        Me.clown31.BackColor = System.Drawing.Color.LightGreen
        Me.clown31.Image = CType(resources.GetObject("clown31.Image"), System.Drawing.Image)
        Me.clown31.Location = New System.Drawing.Point(738, 45)
        Me.clown31.Name = "clown31"
        Me.clown31.Size = New System.Drawing.Size(45, 45)
        Me.clown31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown31.TabIndex = 4219
        Me.clown31.TabStop = False
        Me.clown31.Visible = False
        '
        'clown30
        '
        Me.clown30.BackColor = System.Drawing.Color.LightGreen
        Me.clown30.Image = CType(resources.GetObject("clown30.Image"), System.Drawing.Image)
        Me.clown30.Location = New System.Drawing.Point(621, 260)
        Me.clown30.Name = "clown30"
        Me.clown30.Size = New System.Drawing.Size(45, 45)
        Me.clown30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown30.TabIndex = 4218
        Me.clown30.TabStop = False
        Me.clown30.Visible = False
        '
        'clown29
        '
        Me.clown29.BackColor = System.Drawing.Color.LightGreen
        Me.clown29.Image = CType(resources.GetObject("clown29.Image"), System.Drawing.Image)
        Me.clown29.Location = New System.Drawing.Point(621, 207)
        Me.clown29.Name = "clown29"
        Me.clown29.Size = New System.Drawing.Size(45, 45)
        Me.clown29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown29.TabIndex = 4217
        Me.clown29.TabStop = False
        '
        'clown28
        '
        Me.clown28.BackColor = System.Drawing.Color.LightGreen
        Me.clown28.Image = CType(resources.GetObject("clown28.Image"), System.Drawing.Image)
        Me.clown28.Location = New System.Drawing.Point(621, 153)
        Me.clown28.Name = "clown28"
        Me.clown28.Size = New System.Drawing.Size(45, 45)
        Me.clown28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown28.TabIndex = 4216
        Me.clown28.TabStop = False
        Me.clown28.Visible = False
        '
        'clown27
        '
        Me.clown27.BackColor = System.Drawing.Color.LightGreen
        Me.clown27.Image = CType(resources.GetObject("clown27.Image"), System.Drawing.Image)
        Me.clown27.Location = New System.Drawing.Point(621, 99)
        Me.clown27.Name = "clown27"
        Me.clown27.Size = New System.Drawing.Size(45, 45)
        Me.clown27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown27.TabIndex = 4215
        Me.clown27.TabStop = False
        '
        'clown26
        '
        Me.clown26.BackColor = System.Drawing.Color.LightGreen
        Me.clown26.Image = CType(resources.GetObject("clown26.Image"), System.Drawing.Image)
        Me.clown26.Location = New System.Drawing.Point(621, 45)
        Me.clown26.Name = "clown26"
        Me.clown26.Size = New System.Drawing.Size(45, 45)
        Me.clown26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown26.TabIndex = 4214
        Me.clown26.TabStop = False
        Me.clown26.Visible = False
        '
        'clown25
        '
        Me.clown25.BackColor = System.Drawing.Color.LightGreen
        Me.clown25.Image = CType(resources.GetObject("clown25.Image"), System.Drawing.Image)
        Me.clown25.Location = New System.Drawing.Point(508, 260)
        Me.clown25.Name = "clown25"
        Me.clown25.Size = New System.Drawing.Size(45, 45)
        Me.clown25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown25.TabIndex = 4213
        Me.clown25.TabStop = False
        Me.clown25.Visible = False
        '
        'clown24
        '
        Me.clown24.BackColor = System.Drawing.Color.LightGreen
        Me.clown24.Image = CType(resources.GetObject("clown24.Image"), System.Drawing.Image)
        Me.clown24.Location = New System.Drawing.Point(508, 207)
        Me.clown24.Name = "clown24"
        Me.clown24.Size = New System.Drawing.Size(45, 45)
        Me.clown24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown24.TabIndex = 4212
        Me.clown24.TabStop = False
        '
        'clown23
        '
        Me.clown23.BackColor = System.Drawing.Color.LightGreen
        Me.clown23.Image = CType(resources.GetObject("clown23.Image"), System.Drawing.Image)
        Me.clown23.Location = New System.Drawing.Point(508, 153)
        Me.clown23.Name = "clown23"
        Me.clown23.Size = New System.Drawing.Size(45, 45)
        Me.clown23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown23.TabIndex = 4211
        Me.clown23.TabStop = False
        Me.clown23.Visible = False
        '
        'clown22
        '
        Me.clown22.BackColor = System.Drawing.Color.LightGreen
        Me.clown22.Image = CType(resources.GetObject("clown22.Image"), System.Drawing.Image)
        Me.clown22.Location = New System.Drawing.Point(508, 99)
        Me.clown22.Name = "clown22"
        Me.clown22.Size = New System.Drawing.Size(45, 45)
        Me.clown22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown22.TabIndex = 4210
        Me.clown22.TabStop = False
        '
        'clown21
        '
        Me.clown21.BackColor = System.Drawing.Color.LightGreen
        Me.clown21.Image = CType(resources.GetObject("clown21.Image"), System.Drawing.Image)
        Me.clown21.Location = New System.Drawing.Point(508, 45)
        Me.clown21.Name = "clown21"
        Me.clown21.Size = New System.Drawing.Size(45, 45)
        Me.clown21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown21.TabIndex = 4209
        Me.clown21.TabStop = False
        Me.clown21.Visible = False
        '
        'clown20
        '
        Me.clown20.BackColor = System.Drawing.Color.LightGreen
        Me.clown20.Image = CType(resources.GetObject("clown20.Image"), System.Drawing.Image)
        Me.clown20.Location = New System.Drawing.Point(388, 260)
        Me.clown20.Name = "clown20"
        Me.clown20.Size = New System.Drawing.Size(45, 45)
        Me.clown20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown20.TabIndex = 4208
        Me.clown20.TabStop = False
        Me.clown20.Visible = False
        '
        'clown19
        '
        Me.clown19.BackColor = System.Drawing.Color.LightGreen
        Me.clown19.Image = CType(resources.GetObject("clown19.Image"), System.Drawing.Image)
        Me.clown19.Location = New System.Drawing.Point(388, 207)
        Me.clown19.Name = "clown19"
        Me.clown19.Size = New System.Drawing.Size(45, 45)
        Me.clown19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown19.TabIndex = 4207
        Me.clown19.TabStop = False
        '
        'clown18
        '
        Me.clown18.BackColor = System.Drawing.Color.LightGreen
        Me.clown18.Image = CType(resources.GetObject("clown18.Image"), System.Drawing.Image)
        Me.clown18.Location = New System.Drawing.Point(388, 153)
        Me.clown18.Name = "clown18"
        Me.clown18.Size = New System.Drawing.Size(45, 45)
        Me.clown18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown18.TabIndex = 4206
        Me.clown18.TabStop = False
        Me.clown18.Visible = False
        '
        'clown17
        '
        Me.clown17.BackColor = System.Drawing.Color.LightGreen
        Me.clown17.Image = CType(resources.GetObject("clown17.Image"), System.Drawing.Image)
        Me.clown17.Location = New System.Drawing.Point(388, 99)
        Me.clown17.Name = "clown17"
        Me.clown17.Size = New System.Drawing.Size(45, 45)
        Me.clown17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown17.TabIndex = 4205
        Me.clown17.TabStop = False
        '
        'clown16
        '
        Me.clown16.BackColor = System.Drawing.Color.LightGreen
        Me.clown16.Image = CType(resources.GetObject("clown16.Image"), System.Drawing.Image)
        Me.clown16.Location = New System.Drawing.Point(387, 45)
        Me.clown16.Name = "clown16"
        Me.clown16.Size = New System.Drawing.Size(45, 45)
        Me.clown16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown16.TabIndex = 4204
        Me.clown16.TabStop = False
        Me.clown16.Visible = False
        '
        'clown15
        '
        Me.clown15.BackColor = System.Drawing.Color.LightGreen
        Me.clown15.Image = CType(resources.GetObject("clown15.Image"), System.Drawing.Image)
        Me.clown15.Location = New System.Drawing.Point(272, 260)
        Me.clown15.Name = "clown15"
        Me.clown15.Size = New System.Drawing.Size(45, 45)
        Me.clown15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown15.TabIndex = 4203
        Me.clown15.TabStop = False
        Me.clown15.Visible = False
        '
        'clown14
        '
        Me.clown14.BackColor = System.Drawing.Color.LightGreen
        Me.clown14.Image = CType(resources.GetObject("clown14.Image"), System.Drawing.Image)
        Me.clown14.Location = New System.Drawing.Point(272, 207)
        Me.clown14.Name = "clown14"
        Me.clown14.Size = New System.Drawing.Size(45, 45)
        Me.clown14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown14.TabIndex = 4202
        Me.clown14.TabStop = False
        '
        'clown13
        '
        Me.clown13.BackColor = System.Drawing.Color.LightGreen
        Me.clown13.Image = CType(resources.GetObject("clown13.Image"), System.Drawing.Image)
        Me.clown13.Location = New System.Drawing.Point(272, 153)
        Me.clown13.Name = "clown13"
        Me.clown13.Size = New System.Drawing.Size(45, 45)
        Me.clown13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown13.TabIndex = 4201
        Me.clown13.TabStop = False
        Me.clown13.Visible = False
        '
        'clown12
        '
        Me.clown12.BackColor = System.Drawing.Color.LightGreen
        Me.clown12.Image = CType(resources.GetObject("clown12.Image"), System.Drawing.Image)
        Me.clown12.Location = New System.Drawing.Point(272, 99)
        Me.clown12.Name = "clown12"
        Me.clown12.Size = New System.Drawing.Size(45, 45)
        Me.clown12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown12.TabIndex = 4200
        Me.clown12.TabStop = False
        '
        'clown11
        '
        Me.clown11.BackColor = System.Drawing.Color.LightGreen
        Me.clown11.Image = CType(resources.GetObject("clown11.Image"), System.Drawing.Image)
        Me.clown11.Location = New System.Drawing.Point(272, 45)
        Me.clown11.Name = "clown11"
        Me.clown11.Size = New System.Drawing.Size(45, 45)
        Me.clown11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown11.TabIndex = 4199
        Me.clown11.TabStop = False
        Me.clown11.Visible = False
        '
        'clown10
        '
        Me.clown10.BackColor = System.Drawing.Color.LightGreen
        Me.clown10.Image = CType(resources.GetObject("clown10.Image"), System.Drawing.Image)
        Me.clown10.Location = New System.Drawing.Point(155, 260)
        Me.clown10.Name = "clown10"
        Me.clown10.Size = New System.Drawing.Size(45, 45)
        Me.clown10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown10.TabIndex = 4198
        Me.clown10.TabStop = False
        Me.clown10.Visible = False
        '
        'clown9
        '
        Me.clown9.BackColor = System.Drawing.Color.LightGreen
        Me.clown9.Image = CType(resources.GetObject("clown9.Image"), System.Drawing.Image)
        Me.clown9.Location = New System.Drawing.Point(155, 207)
        Me.clown9.Name = "clown9"
        Me.clown9.Size = New System.Drawing.Size(45, 45)
        Me.clown9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown9.TabIndex = 4197
        Me.clown9.TabStop = False
        '
        'clown8
        '
        Me.clown8.BackColor = System.Drawing.Color.LightGreen
        Me.clown8.Image = CType(resources.GetObject("clown8.Image"), System.Drawing.Image)
        Me.clown8.Location = New System.Drawing.Point(155, 153)
        Me.clown8.Name = "clown8"
        Me.clown8.Size = New System.Drawing.Size(45, 45)
        Me.clown8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown8.TabIndex = 4196
        Me.clown8.TabStop = False
        Me.clown8.Visible = False
        '
        'clown7
        '
        Me.clown7.BackColor = System.Drawing.Color.LightGreen
        Me.clown7.Image = CType(resources.GetObject("clown7.Image"), System.Drawing.Image)
        Me.clown7.Location = New System.Drawing.Point(155, 99)
        Me.clown7.Name = "clown7"
        Me.clown7.Size = New System.Drawing.Size(45, 45)
        Me.clown7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown7.TabIndex = 4195
        Me.clown7.TabStop = False
        '
        'clown6
        '
        Me.clown6.BackColor = System.Drawing.Color.LightGreen
        Me.clown6.Image = CType(resources.GetObject("clown6.Image"), System.Drawing.Image)
        Me.clown6.Location = New System.Drawing.Point(155, 45)
        Me.clown6.Name = "clown6"
        Me.clown6.Size = New System.Drawing.Size(45, 45)
        Me.clown6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown6.TabIndex = 4194
        Me.clown6.TabStop = False
        Me.clown6.Visible = False
        '
        'clown5
        '
        Me.clown5.BackColor = System.Drawing.Color.LightGreen
        Me.clown5.Image = CType(resources.GetObject("clown5.Image"), System.Drawing.Image)
        Me.clown5.Location = New System.Drawing.Point(40, 260)
        Me.clown5.Name = "clown5"
        Me.clown5.Size = New System.Drawing.Size(45, 45)
        Me.clown5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown5.TabIndex = 4193
        Me.clown5.TabStop = False
        Me.clown5.Visible = False
        '
        'clown4
        '
        Me.clown4.BackColor = System.Drawing.Color.LightGreen
        Me.clown4.Image = CType(resources.GetObject("clown4.Image"), System.Drawing.Image)
        Me.clown4.Location = New System.Drawing.Point(40, 207)
        Me.clown4.Name = "clown4"
        Me.clown4.Size = New System.Drawing.Size(45, 45)
        Me.clown4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown4.TabIndex = 4192
        Me.clown4.TabStop = False
        '
        'clown3
        '
        Me.clown3.BackColor = System.Drawing.Color.LightGreen
        Me.clown3.Image = CType(resources.GetObject("clown3.Image"), System.Drawing.Image)
        Me.clown3.Location = New System.Drawing.Point(40, 153)
        Me.clown3.Name = "clown3"
        Me.clown3.Size = New System.Drawing.Size(45, 45)
        Me.clown3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown3.TabIndex = 4191
        Me.clown3.TabStop = False
        Me.clown3.Visible = False
        '
        'clown2
        '
        Me.clown2.BackColor = System.Drawing.Color.LightGreen
        Me.clown2.Image = CType(resources.GetObject("clown2.Image"), System.Drawing.Image)
        Me.clown2.Location = New System.Drawing.Point(40, 99)
        Me.clown2.Name = "clown2"
        Me.clown2.Size = New System.Drawing.Size(45, 45)
        Me.clown2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown2.TabIndex = 4190
        Me.clown2.TabStop = False
        '
        'clown1
        '
        Me.clown1.BackColor = System.Drawing.Color.LightGreen
        Me.clown1.Image = CType(resources.GetObject("clown1.Image"), System.Drawing.Image)
        Me.clown1.Location = New System.Drawing.Point(40, 45)
        Me.clown1.Name = "clown1"
        Me.clown1.Size = New System.Drawing.Size(45, 45)
        Me.clown1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown1.TabIndex = 4189
        Me.clown1.TabStop = False
        Me.clown1.Visible = False
        '
        'b7c
        '
        Me.b7c.BackColor = System.Drawing.Color.Blue
        Me.b7c.ForeColor = System.Drawing.Color.Black
        Me.b7c.Location = New System.Drawing.Point(799, 30)
        Me.b7c.Name = "b7c"
        Me.b7c.Size = New System.Drawing.Size(2, 290)
        Me.b7c.TabIndex = 4188
        Me.b7c.Visible = False
        '
        'b7a
        '
        Me.b7a.BackColor = System.Drawing.Color.Blue
        Me.b7a.ForeColor = System.Drawing.Color.Black
        Me.b7a.Location = New System.Drawing.Point(724, 30)
        Me.b7a.Name = "b7a"
        Me.b7a.Size = New System.Drawing.Size(2, 290)
        Me.b7a.TabIndex = 4187
        Me.b7a.Visible = False
        '
        'b7b
        '
        Me.b7b.BackColor = System.Drawing.Color.Blue
        Me.b7b.ForeColor = System.Drawing.Color.Black
        Me.b7b.Location = New System.Drawing.Point(726, 30)
        Me.b7b.Name = "b7b"
        Me.b7b.Size = New System.Drawing.Size(75, 2)
        Me.b7b.TabIndex = 4186
        Me.b7b.Visible = False
        '
        'b7d
        '
        Me.b7d.BackColor = System.Drawing.Color.Blue
        Me.b7d.ForeColor = System.Drawing.Color.Black
        Me.b7d.Location = New System.Drawing.Point(724, 318)
        Me.b7d.Name = "b7d"
        Me.b7d.Size = New System.Drawing.Size(75, 2)
        Me.b7d.TabIndex = 4185
        Me.b7d.Visible = False
        '
        'b6c
        '
        Me.b6c.BackColor = System.Drawing.Color.Blue
        Me.b6c.ForeColor = System.Drawing.Color.Black
        Me.b6c.Location = New System.Drawing.Point(681, 30)
        Me.b6c.Name = "b6c"
        Me.b6c.Size = New System.Drawing.Size(2, 290)
        Me.b6c.TabIndex = 4184
        Me.b6c.Visible = False
        '
        'b6a
        '
        Me.b6a.BackColor = System.Drawing.Color.Blue
        Me.b6a.ForeColor = System.Drawing.Color.Black
        Me.b6a.Location = New System.Drawing.Point(607, 30)
        Me.b6a.Name = "b6a"
        Me.b6a.Size = New System.Drawing.Size(2, 290)
        Me.b6a.TabIndex = 4183
        Me.b6a.Visible = False
        '
        'b6b
        '
        Me.b6b.BackColor = System.Drawing.Color.Blue
        Me.b6b.ForeColor = System.Drawing.Color.Black
        Me.b6b.Location = New System.Drawing.Point(608, 30)
        Me.b6b.Name = "b6b"
        Me.b6b.Size = New System.Drawing.Size(75, 2)
        Me.b6b.TabIndex = 4182
        Me.b6b.Visible = False
        '
        'b6d
        '
        Me.b6d.BackColor = System.Drawing.Color.Blue
        Me.b6d.ForeColor = System.Drawing.Color.Black
        Me.b6d.Location = New System.Drawing.Point(608, 318)
        Me.b6d.Name = "b6d"
        Me.b6d.Size = New System.Drawing.Size(75, 2)
        Me.b6d.TabIndex = 4181
        Me.b6d.Visible = False
        '
        'b5c
        '
        Me.b5c.BackColor = System.Drawing.Color.Blue
        Me.b5c.ForeColor = System.Drawing.Color.Black
        Me.b5c.Location = New System.Drawing.Point(568, 30)
        Me.b5c.Name = "b5c"
        Me.b5c.Size = New System.Drawing.Size(2, 290)
        Me.b5c.TabIndex = 4180
        Me.b5c.Visible = False
        '
        'b5a
        '
        Me.b5a.BackColor = System.Drawing.Color.Blue
        Me.b5a.ForeColor = System.Drawing.Color.Black
        Me.b5a.Location = New System.Drawing.Point(493, 30)
        Me.b5a.Name = "b5a"
        Me.b5a.Size = New System.Drawing.Size(2, 290)
        Me.b5a.TabIndex = 4179
        Me.b5a.Visible = False
        '
        'b5b
        '
        Me.b5b.BackColor = System.Drawing.Color.Blue
        Me.b5b.ForeColor = System.Drawing.Color.Black
        Me.b5b.Location = New System.Drawing.Point(493, 30)
        Me.b5b.Name = "b5b"
        Me.b5b.Size = New System.Drawing.Size(75, 2)
        Me.b5b.TabIndex = 4178
        Me.b5b.Visible = False
        '
        'b5d
        '
        Me.b5d.BackColor = System.Drawing.Color.Blue
        Me.b5d.ForeColor = System.Drawing.Color.Black
        Me.b5d.Location = New System.Drawing.Point(493, 318)
        Me.b5d.Name = "b5d"
        Me.b5d.Size = New System.Drawing.Size(75, 2)
        Me.b5d.TabIndex = 4177
        Me.b5d.Visible = False
        '
        'b3c
        '
        Me.b3c.BackColor = System.Drawing.Color.Blue
        Me.b3c.ForeColor = System.Drawing.Color.Black
        Me.b3c.Location = New System.Drawing.Point(330, 30)
        Me.b3c.Name = "b3c"
        Me.b3c.Size = New System.Drawing.Size(2, 290)
        Me.b3c.TabIndex = 4176
        Me.b3c.Visible = False
        '
        'b3a
        '
        Me.b3a.BackColor = System.Drawing.Color.Blue
        Me.b3a.ForeColor = System.Drawing.Color.Black
        Me.b3a.Location = New System.Drawing.Point(256, 30)
        Me.b3a.Name = "b3a"
        Me.b3a.Size = New System.Drawing.Size(2, 290)
        Me.b3a.TabIndex = 4175
        Me.b3a.Visible = False
        '
        'b3b
        '
        Me.b3b.BackColor = System.Drawing.Color.Blue
        Me.b3b.ForeColor = System.Drawing.Color.Black
        Me.b3b.Location = New System.Drawing.Point(256, 30)
        Me.b3b.Name = "b3b"
        Me.b3b.Size = New System.Drawing.Size(75, 2)
        Me.b3b.TabIndex = 4174
        Me.b3b.Visible = False
        '
        'b3d
        '
        Me.b3d.BackColor = System.Drawing.Color.Blue
        Me.b3d.ForeColor = System.Drawing.Color.Black
        Me.b3d.Location = New System.Drawing.Point(257, 318)
        Me.b3d.Name = "b3d"
        Me.b3d.Size = New System.Drawing.Size(75, 2)
        Me.b3d.TabIndex = 4173
        Me.b3d.Visible = False
        '
        'b4c
        '
        Me.b4c.BackColor = System.Drawing.Color.Blue
        Me.b4c.ForeColor = System.Drawing.Color.Black
        Me.b4c.Location = New System.Drawing.Point(448, 30)
        Me.b4c.Name = "b4c"
        Me.b4c.Size = New System.Drawing.Size(2, 290)
        Me.b4c.TabIndex = 4172
        Me.b4c.Visible = False
        '
        'b4a
        '
        Me.b4a.BackColor = System.Drawing.Color.Blue
        Me.b4a.ForeColor = System.Drawing.Color.Black
        Me.b4a.Location = New System.Drawing.Point(372, 30)
        Me.b4a.Name = "b4a"
        Me.b4a.Size = New System.Drawing.Size(2, 290)
        Me.b4a.TabIndex = 4171
    End Sub

End Class
