Partial Class plus_tot_10
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lbSpl1
        '
        Me.lbSpl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl1.Visible = False
        '
        'lbSpl2
        '
        Me.lbSpl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl2.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbSpl2.Location = New System.Drawing.Point(684, 9)
        Me.lbSpl2.Name = "lbSpl2"
        Me.lbSpl2.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl2.TabIndex = 1590
        Me.lbSpl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl2.Visible = False
        '
        'panel3a
        '
        Me.panel3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.panel3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel3a.Controls.Add(Me.lbIs1)
        Me.panel3a.Controls.Add(Me.lbPlus2)
        Me.panel3a.Controls.Add(Me.ook)
        Me.panel3a.Controls.Add(Me.lbIs2)
        Me.panel3a.Controls.Add(Me.lbPlus3)
        Me.panel3a.Controls.Add(Me.lbSom2)
        Me.panel3a.Controls.Add(Me.lbTerm3)
        Me.panel3a.Controls.Add(Me.lbTerm4)
        Me.panel3a.Controls.Add(Me.lbSom1)
        Me.panel3a.Controls.Add(Me.lbTerm2)
        Me.panel3a.Controls.Add(Me.lbTerm1)
        Me.panel3a.Location = New System.Drawing.Point(20, 238)
        Me.panel3a.Name = "panel3a"
        Me.panel3a.Size = New System.Drawing.Size(816, 129)
        Me.panel3a.TabIndex = 2
        '
        'lbIs1
        '
        Me.lbIs1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbIs1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs1.ForeColor = System.Drawing.Color.Blue
        Me.lbIs1.Location = New System.Drawing.Point(539, 13)
        Me.lbIs1.Name = "lbIs1"
        Me.lbIs1.Size = New System.Drawing.Size(48, 48)
        Me.lbIs1.TabIndex = 1602
        Me.lbIs1.Text = "="
        Me.lbIs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs1.Visible = False
        '
        'lbPlus2
        '
        Me.lbPlus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbPlus2.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus2.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus2.Location = New System.Drawing.Point(296, 14)
        Me.lbPlus2.Name = "lbPlus2"
        Me.lbPlus2.Size = New System.Drawing.Size(48, 48)
        Me.lbPlus2.TabIndex = 1601
        Me.lbPlus2.Text = "+"
        Me.lbPlus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus2.Visible = False
        '
        'ook
        '
        Me.ook.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ook.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ook.ForeColor = System.Drawing.Color.Red
        Me.ook.Location = New System.Drawing.Point(50, 71)
        Me.ook.Name = "ook"
        Me.ook.Size = New System.Drawing.Size(105, 48)
        Me.ook.TabIndex = 1600
        Me.ook.Text = "ook"
        Me.ook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ook.Visible = False
        '
        'lbIs2
        '
        Me.lbIs2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbIs2.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs2.ForeColor = System.Drawing.Color.Blue
        Me.lbIs2.Location = New System.Drawing.Point(539, 68)
        Me.lbIs2.Name = "lbIs2"
        Me.lbIs2.Size = New System.Drawing.Size(48, 48)
        Me.lbIs2.TabIndex = 1599
        Me.lbIs2.Text = "="
        Me.lbIs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs2.Visible = False
        '
        'lbPlus3
        '
        Me.lbPlus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbPlus3.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus3.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus3.Location = New System.Drawing.Point(296, 68)
        Me.lbPlus3.Name = "lbPlus3"
        Me.lbPlus3.Size = New System.Drawing.Size(48, 48)
        Me.lbPlus3.TabIndex = 1598
        Me.lbPlus3.Text = "+"
        Me.lbPlus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus3.Visible = False
        '
        'lbSom2
        '
        Me.lbSom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom2.ForeColor = System.Drawing.Color.Black
        Me.lbSom2.Location = New System.Drawing.Point(663, 70)
        Me.lbSom2.Name = "lbSom2"
        Me.lbSom2.Size = New System.Drawing.Size(75, 48)
        Me.lbSom2.TabIndex = 1597
        Me.lbSom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSom2.Visible = False
        '
        'lbTerm3
        '
        Me.lbTerm3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTerm3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTerm3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTerm3.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbTerm3.Location = New System.Drawing.Point(195, 70)
        Me.lbTerm3.Name = "lbTerm3"
        Me.lbTerm3.Size = New System.Drawing.Size(51, 48)
        Me.lbTerm3.TabIndex = 1596
        Me.lbTerm3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTerm3.Visible = False
        '
        'lbTerm4
        '
        Me.lbTerm4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTerm4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTerm4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTerm4.ForeColor = System.Drawing.Color.Red
        Me.lbTerm4.Location = New System.Drawing.Point(392, 70)
        Me.lbTerm4.Name = "lbTerm4"
        Me.lbTerm4.Size = New System.Drawing.Size(51, 48)
        Me.lbTerm4.TabIndex = 1595
        Me.lbTerm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTerm4.Visible = False
        '
        'lbSom1
        '
        Me.lbSom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom1.ForeColor = System.Drawing.Color.Black
        Me.lbSom1.Location = New System.Drawing.Point(663, 10)
        Me.lbSom1.Name = "lbSom1"
        Me.lbSom1.Size = New System.Drawing.Size(75, 48)
        Me.lbSom1.TabIndex = 1594
        Me.lbSom1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSom1.Visible = False
        '
        'lbTerm2
        '
        Me.lbTerm2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTerm2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTerm2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTerm2.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbTerm2.Location = New System.Drawing.Point(392, 10)
        Me.lbTerm2.Name = "lbTerm2"
        Me.lbTerm2.Size = New System.Drawing.Size(51, 48)
        Me.lbTerm2.TabIndex = 1593
        Me.lbTerm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTerm2.Visible = False
        '
        'lbTerm1
        '
        Me.lbTerm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTerm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTerm1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTerm1.ForeColor = System.Drawing.Color.Red
        Me.lbTerm1.Location = New System.Drawing.Point(195, 10)
        Me.lbTerm1.Name = "lbTerm1"
        Me.lbTerm1.Size = New System.Drawing.Size(51, 48)
        Me.lbTerm1.TabIndex = 1592
        Me.lbTerm1.Text = "?"
        Me.lbTerm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.E16)
        Me.Panel5.Controls.Add(Me.Oef16)
        Me.Panel5.Controls.Add(Me.E14)
        Me.Panel5.Controls.Add(Me.Oef14)
        Me.Panel5.Controls.Add(Me.E40)
        Me.Panel5.Controls.Add(Me.Oef40)
        Me.Panel5.Controls.Add(Me.E39)
        Me.Panel5.Controls.Add(Me.Oef39)
        Me.Panel5.Controls.Add(Me.E38)
        Me.Panel5.Controls.Add(Me.Oef38)
        Me.Panel5.Controls.Add(Me.E37)
        Me.Panel5.Controls.Add(Me.Oef37)
        Me.Panel5.Controls.Add(Me.E36)
        Me.Panel5.Controls.Add(Me.Oef36)
        Me.Panel5.Controls.Add(Me.E30)
        Me.Panel5.Controls.Add(Me.Oef30)
        Me.Panel5.Controls.Add(Me.E29)
        Me.Panel5.Controls.Add(Me.Oef29)
        Me.Panel5.Controls.Add(Me.E28)
        Me.Panel5.Controls.Add(Me.Oef28)
        Me.Panel5.Controls.Add(Me.E27)
        Me.Panel5.Controls.Add(Me.Oef27)
        Me.Panel5.Controls.Add(Me.E26)
        Me.Panel5.Controls.Add(Me.Oef26)
        Me.Panel5.Controls.Add(Me.E20)
        Me.Panel5.Controls.Add(Me.Oef20)
        Me.Panel5.Controls.Add(Me.E19)
        Me.Panel5.Controls.Add(Me.Oef19)
        Me.Panel5.Controls.Add(Me.E18)
        Me.Panel5.Controls.Add(Me.Oef18)
        Me.Panel5.Controls.Add(Me.E17)
        Me.Panel5.Controls.Add(Me.Oef17)
        Me.Panel5.Controls.Add(Me.E10)
        Me.Panel5.Controls.Add(Me.Oef10)
        Me.Panel5.Controls.Add(Me.E9)
        Me.Panel5.Controls.Add(Me.Oef9)
        Me.Panel5.Controls.Add(Me.E8)
        Me.Panel5.Controls.Add(Me.Oef8)
        Me.Panel5.Controls.Add(Me.E7)
        Me.Panel5.Controls.Add(Me.Oef7)
        Me.Panel5.Controls.Add(Me.E6)
        Me.Panel5.Controls.Add(Me.Oef6)
        Me.Panel5.Controls.Add(Me.somy)
        Me.Panel5.Controls.Add(Me.somx)
        Me.Panel5.Controls.Add(Me.E35)
        Me.Panel5.Controls.Add(Me.Oef35)
        Me.Panel5.Controls.Add(Me.E34)
        Me.Panel5.Controls.Add(Me.Oef34)
        Me.Panel5.Controls.Add(Me.E33)
        Me.Panel5.Controls.Add(Me.Oef33)
        Me.Panel5.Controls.Add(Me.E32)
        Me.Panel5.Controls.Add(Me.Oef32)
        Me.Panel5.Controls.Add(Me.E31)
        Me.Panel5.Controls.Add(Me.Oef31)
        Me.Panel5.Controls.Add(Me.E25)
        Me.Panel5.Controls.Add(Me.Oef25)
        Me.Panel5.Controls.Add(Me.E24)
        Me.Panel5.Controls.Add(Me.Oef24)
        Me.Panel5.Controls.Add(Me.E23)
        Me.Panel5.Controls.Add(Me.Oef23)
        Me.Panel5.Controls.Add(Me.E22)
        Me.Panel5.Controls.Add(Me.Oef22)
        Me.Panel5.Controls.Add(Me.E21)
        Me.Panel5.Controls.Add(Me.Oef21)
        Me.Panel5.Controls.Add(Me.E15)
        Me.Panel5.Controls.Add(Me.Oef15)
        Me.Panel5.Controls.Add(Me.E13)
        Me.Panel5.Controls.Add(Me.Oef13)
        Me.Panel5.Controls.Add(Me.E12)
        Me.Panel5.Controls.Add(Me.Oef12)
        Me.Panel5.Controls.Add(Me.E11)
        Me.Panel5.Controls.Add(Me.Oef11)
        Me.Panel5.Controls.Add(Me.E5)
        Me.Panel5.Controls.Add(Me.Oef5)
        Me.Panel5.Controls.Add(Me.E4)
        Me.Panel5.Controls.Add(Me.Oef4)
        Me.Panel5.Controls.Add(Me.E3)
        Me.Panel5.Controls.Add(Me.Oef3)
        Me.Panel5.Controls.Add(Me.E2)
        Me.Panel5.Controls.Add(Me.Oef2)
        Me.Panel5.Controls.Add(Me.E1)
        Me.Panel5.Controls.Add(Me.Oef1)
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(863, 526)
        Me.Panel5.TabIndex = 4350
        Me.Panel5.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(337, 458)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 50)
        Me.Label1.TabIndex = 1876
        Me.Label1.Text = "="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E16
        '
        Me.E16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E16.ForeColor = System.Drawing.Color.Blue
        Me.E16.Location = New System.Drawing.Point(354, 265)
        Me.E16.Name = "E16"
        Me.E16.Size = New System.Drawing.Size(40, 32)
        Me.E16.TabIndex = 1875
        Me.E16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef16
        '
        Me.Oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef16.ForeColor = System.Drawing.Color.Black
        Me.Oef16.Location = New System.Drawing.Point(235, 265)
        Me.Oef16.Name = "Oef16"
        Me.Oef16.Size = New System.Drawing.Size(120, 32)
        Me.Oef16.TabIndex = 1874
        Me.Oef16.Text = "2 + 6  ="
        Me.Oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E14
        '
        Me.E14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E14.ForeColor = System.Drawing.Color.Blue
        Me.E14.Location = New System.Drawing.Point(354, 168)
        Me.E14.Name = "E14"
        Me.E14.Size = New System.Drawing.Size(40, 32)
        Me.E14.TabIndex = 1873
        Me.E14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef14
        '
        Me.Oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef14.ForeColor = System.Drawing.Color.Black
        Me.Oef14.Location = New System.Drawing.Point(235, 168)
        Me.Oef14.Name = "Oef14"
        Me.Oef14.Size = New System.Drawing.Size(120, 32)
        Me.Oef14.TabIndex = 1872
        Me.Oef14.Text = "5 + 4  ="
        Me.Oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E40
        '
        Me.E40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E40.ForeColor = System.Drawing.Color.Blue
        Me.E40.Location = New System.Drawing.Point(805, 409)
        Me.E40.Name = "E40"
        Me.E40.Size = New System.Drawing.Size(40, 32)
        Me.E40.TabIndex = 1871
        Me.E40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef40
        '
        Me.Oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef40.ForeColor = System.Drawing.Color.Black
        Me.Oef40.Location = New System.Drawing.Point(685, 409)
        Me.Oef40.Name = "Oef40"
        Me.Oef40.Size = New System.Drawing.Size(120, 32)
        Me.Oef40.TabIndex = 1870
        Me.Oef40.Text = "7 + 1  ="
        Me.Oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E39
        '
        Me.E39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E39.ForeColor = System.Drawing.Color.Blue
        Me.E39.Location = New System.Drawing.Point(804, 373)
        Me.E39.Name = "E39"
        Me.E39.Size = New System.Drawing.Size(40, 32)
        Me.E39.TabIndex = 1869
        Me.E39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef39
        '
        Me.Oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef39.ForeColor = System.Drawing.Color.Black
        Me.Oef39.Location = New System.Drawing.Point(685, 373)
        Me.Oef39.Name = "Oef39"
        Me.Oef39.Size = New System.Drawing.Size(120, 32)
        Me.Oef39.TabIndex = 1868
        Me.Oef39.Text = "6 + 2  ="
        Me.Oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E38
        '
        Me.E38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E38.ForeColor = System.Drawing.Color.Blue
        Me.E38.Location = New System.Drawing.Point(804, 337)
        Me.E38.Name = "E38"
        Me.E38.Size = New System.Drawing.Size(40, 32)
        Me.E38.TabIndex = 1867
        Me.E38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef38
        '
        Me.Oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef38.ForeColor = System.Drawing.Color.Black
        Me.Oef38.Location = New System.Drawing.Point(685, 337)
        Me.Oef38.Name = "Oef38"
        Me.Oef38.Size = New System.Drawing.Size(120, 32)
        Me.Oef38.TabIndex = 1866
        Me.Oef38.Text = "7 + 3  ="
        Me.Oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E37
        '
        Me.E37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E37.ForeColor = System.Drawing.Color.Blue
        Me.E37.Location = New System.Drawing.Point(804, 301)
        Me.E37.Name = "E37"
        Me.E37.Size = New System.Drawing.Size(40, 32)
        Me.E37.TabIndex = 1865
        Me.E37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef37
        '
        Me.Oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef37.ForeColor = System.Drawing.Color.Black
        Me.Oef37.Location = New System.Drawing.Point(685, 301)
        Me.Oef37.Name = "Oef37"
        Me.Oef37.Size = New System.Drawing.Size(120, 32)
        Me.Oef37.TabIndex = 1864
        Me.Oef37.Text = "8 + 1  ="
        Me.Oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E36
        '
        Me.E36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E36.ForeColor = System.Drawing.Color.Blue
        Me.E36.Location = New System.Drawing.Point(804, 265)
        Me.E36.Name = "E36"
        Me.E36.Size = New System.Drawing.Size(40, 32)
        Me.E36.TabIndex = 1863
        Me.E36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef36
        '
        Me.Oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef36.ForeColor = System.Drawing.Color.Black
        Me.Oef36.Location = New System.Drawing.Point(685, 265)
        Me.Oef36.Name = "Oef36"
        Me.Oef36.Size = New System.Drawing.Size(120, 32)
        Me.Oef36.TabIndex = 1862
        Me.Oef36.Text = "6 + 3  ="
        Me.Oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E30
        '
        Me.E30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E30.ForeColor = System.Drawing.Color.Blue
        Me.E30.Location = New System.Drawing.Point(583, 409)
        Me.E30.Name = "E30"
        Me.E30.Size = New System.Drawing.Size(40, 32)
        Me.E30.TabIndex = 1861
        Me.E30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef30
        '
        Me.Oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef30.ForeColor = System.Drawing.Color.Black
        Me.Oef30.Location = New System.Drawing.Point(464, 409)
        Me.Oef30.Name = "Oef30"
        Me.Oef30.Size = New System.Drawing.Size(120, 32)
        Me.Oef30.TabIndex = 1860
        Me.Oef30.Text = "2 + 2  ="
        Me.Oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E29
        '
        Me.E29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E29.ForeColor = System.Drawing.Color.Blue
        Me.E29.Location = New System.Drawing.Point(583, 373)
        Me.E29.Name = "E29"
        Me.E29.Size = New System.Drawing.Size(40, 32)
        Me.E29.TabIndex = 1859
        Me.E29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef29
        '
        Me.Oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef29.ForeColor = System.Drawing.Color.Black
        Me.Oef29.Location = New System.Drawing.Point(464, 373)
        Me.Oef29.Name = "Oef29"
        Me.Oef29.Size = New System.Drawing.Size(120, 32)
        Me.Oef29.TabIndex = 1858
        Me.Oef29.Text = "1 + 6  ="
        Me.Oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E28
        '
        Me.E28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E28.ForeColor = System.Drawing.Color.Blue
        Me.E28.Location = New System.Drawing.Point(583, 337)
        Me.E28.Name = "E28"
        Me.E28.Size = New System.Drawing.Size(40, 32)
        Me.E28.TabIndex = 1857
        Me.E28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef28
        '
        Me.Oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef28.ForeColor = System.Drawing.Color.Black
        Me.Oef28.Location = New System.Drawing.Point(464, 337)
        Me.Oef28.Name = "Oef28"
        Me.Oef28.Size = New System.Drawing.Size(120, 32)
        Me.Oef28.TabIndex = 1856
        Me.Oef28.Text = "9 + 1  ="
        Me.Oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E27
        '
        Me.E27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E27.ForeColor = System.Drawing.Color.Blue
        Me.E27.Location = New System.Drawing.Point(583, 301)
        Me.E27.Name = "E27"
        Me.E27.Size = New System.Drawing.Size(40, 32)
        Me.E27.TabIndex = 1855
        Me.E27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef27
        '
        Me.Oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef27.ForeColor = System.Drawing.Color.Black
        Me.Oef27.Location = New System.Drawing.Point(464, 301)
        Me.Oef27.Name = "Oef27"
        Me.Oef27.Size = New System.Drawing.Size(120, 32)
        Me.Oef27.TabIndex = 1854
        Me.Oef27.Text = "7 + 2  ="
        Me.Oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E26
        '
        Me.E26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E26.ForeColor = System.Drawing.Color.Blue
        Me.E26.Location = New System.Drawing.Point(583, 265)
        Me.E26.Name = "E26"
        Me.E26.Size = New System.Drawing.Size(40, 32)
        Me.E26.TabIndex = 1853
        Me.E26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef26
        '
        Me.Oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef26.ForeColor = System.Drawing.Color.Black
        Me.Oef26.Location = New System.Drawing.Point(464, 265)
        Me.Oef26.Name = "Oef26"
        Me.Oef26.Size = New System.Drawing.Size(120, 32)
        Me.Oef26.TabIndex = 1852
        Me.Oef26.Text = "6 + 1  ="
        Me.Oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E20
        '
        Me.E20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E20.ForeColor = System.Drawing.Color.Blue
        Me.E20.Location = New System.Drawing.Point(354, 409)
        Me.E20.Name = "E20"
        Me.E20.Size = New System.Drawing.Size(40, 32)
        Me.E20.TabIndex = 1851
        Me.E20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef20
        '
        Me.Oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef20.ForeColor = System.Drawing.Color.Black
        Me.Oef20.Location = New System.Drawing.Point(235, 409)
        Me.Oef20.Name = "Oef20"
        Me.Oef20.Size = New System.Drawing.Size(120, 32)
        Me.Oef20.TabIndex = 1850
        Me.Oef20.Text = "3 + 3  ="
        Me.Oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E19
        '
        Me.E19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E19.ForeColor = System.Drawing.Color.Blue
        Me.E19.Location = New System.Drawing.Point(354, 373)
        Me.E19.Name = "E19"
        Me.E19.Size = New System.Drawing.Size(40, 32)
        Me.E19.TabIndex = 1849
        Me.E19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef19
        '
        Me.Oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef19.ForeColor = System.Drawing.Color.Black
        Me.Oef19.Location = New System.Drawing.Point(235, 373)
        Me.Oef19.Name = "Oef19"
        Me.Oef19.Size = New System.Drawing.Size(120, 32)
        Me.Oef19.TabIndex = 1848
        Me.Oef19.Text = "1 + 1  ="
        Me.Oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E18
        '
        Me.E18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E18.ForeColor = System.Drawing.Color.Blue
        Me.E18.Location = New System.Drawing.Point(354, 337)
        Me.E18.Name = "E18"
        Me.E18.Size = New System.Drawing.Size(40, 32)
        Me.E18.TabIndex = 1847
        Me.E18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef18
        '
        Me.Oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef18.ForeColor = System.Drawing.Color.Black
        Me.Oef18.Location = New System.Drawing.Point(235, 337)
        Me.Oef18.Name = "Oef18"
        Me.Oef18.Size = New System.Drawing.Size(120, 32)
        Me.Oef18.TabIndex = 1846
        Me.Oef18.Text = "5 + 0  ="
        Me.Oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E17
        '
        Me.E17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E17.ForeColor = System.Drawing.Color.Blue
        Me.E17.Location = New System.Drawing.Point(354, 301)
        Me.E17.Name = "E17"
        Me.E17.Size = New System.Drawing.Size(40, 32)
        Me.E17.TabIndex = 1845
        Me.E17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef17
        '
        Me.Oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef17.ForeColor = System.Drawing.Color.Black
        Me.Oef17.Location = New System.Drawing.Point(235, 301)
        Me.Oef17.Name = "Oef17"
        Me.Oef17.Size = New System.Drawing.Size(120, 32)
        Me.Oef17.TabIndex = 1844
        Me.Oef17.Text = "3 + 7  ="
        Me.Oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E10
        '
        Me.E10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E10.ForeColor = System.Drawing.Color.Blue
        Me.E10.Location = New System.Drawing.Point(132, 409)
        Me.E10.Name = "E10"
        Me.E10.Size = New System.Drawing.Size(40, 32)
        Me.E10.TabIndex = 1843
        Me.E10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef10
        '
        Me.Oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef10.ForeColor = System.Drawing.Color.Black
        Me.Oef10.Location = New System.Drawing.Point(13, 409)
        Me.Oef10.Name = "Oef10"
        Me.Oef10.Size = New System.Drawing.Size(120, 32)
        Me.Oef10.TabIndex = 1842
        Me.Oef10.Text = "2 + 7  ="
        Me.Oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E9
        '
        Me.E9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E9.ForeColor = System.Drawing.Color.Blue
        Me.E9.Location = New System.Drawing.Point(132, 373)
        Me.E9.Name = "E9"
        Me.E9.Size = New System.Drawing.Size(40, 32)
        Me.E9.TabIndex = 1841
        Me.E9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef9
        '
        Me.Oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef9.ForeColor = System.Drawing.Color.Black
        Me.Oef9.Location = New System.Drawing.Point(13, 373)
        Me.Oef9.Name = "Oef9"
        Me.Oef9.Size = New System.Drawing.Size(120, 32)
        Me.Oef9.TabIndex = 1840
        Me.Oef9.Text = "1 + 5  ="
        Me.Oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E8
        '
        Me.E8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E8.ForeColor = System.Drawing.Color.Blue
        Me.E8.Location = New System.Drawing.Point(132, 337)
        Me.E8.Name = "E8"
        Me.E8.Size = New System.Drawing.Size(40, 32)
        Me.E8.TabIndex = 1839
        Me.E8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef8
        '
        Me.Oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef8.ForeColor = System.Drawing.Color.Black
        Me.Oef8.Location = New System.Drawing.Point(13, 337)
        Me.Oef8.Name = "Oef8"
        Me.Oef8.Size = New System.Drawing.Size(120, 32)
        Me.Oef8.TabIndex = 1838
        Me.Oef8.Text = "4 + 4  ="
        Me.Oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E7
        '
        Me.E7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E7.ForeColor = System.Drawing.Color.Blue
        Me.E7.Location = New System.Drawing.Point(132, 301)
        Me.E7.Name = "E7"
        Me.E7.Size = New System.Drawing.Size(40, 32)
        Me.E7.TabIndex = 1837
        Me.E7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef7
        '
        Me.Oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef7.ForeColor = System.Drawing.Color.Black
        Me.Oef7.Location = New System.Drawing.Point(13, 301)
        Me.Oef7.Name = "Oef7"
        Me.Oef7.Size = New System.Drawing.Size(120, 32)
        Me.Oef7.TabIndex = 1836
        Me.Oef7.Text = "2 + 4  ="
        Me.Oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E6
        '
        Me.E6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E6.ForeColor = System.Drawing.Color.Blue
        Me.E6.Location = New System.Drawing.Point(132, 265)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(40, 32)
        Me.E6.TabIndex = 1835
        Me.E6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef6
        '
        Me.Oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef6.ForeColor = System.Drawing.Color.Black
        Me.Oef6.Location = New System.Drawing.Point(13, 265)
        Me.Oef6.Name = "Oef6"
        Me.Oef6.Size = New System.Drawing.Size(120, 32)
        Me.Oef6.TabIndex = 1834
        Me.Oef6.Text = "1 + 9  ="
        Me.Oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somy
        '
        Me.somy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.somy.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somy.ForeColor = System.Drawing.Color.Red
        Me.somy.Location = New System.Drawing.Point(438, 458)
        Me.somy.Name = "somy"
        Me.somy.Size = New System.Drawing.Size(62, 50)
        Me.somy.TabIndex = 1833
        Me.somy.Text = "10"
        Me.somy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somx
        '
        Me.somx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.somx.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somx.ForeColor = System.Drawing.Color.Blue
        Me.somx.Location = New System.Drawing.Point(236, 458)
        Me.somx.Name = "somx"
        Me.somx.Size = New System.Drawing.Size(100, 50)
        Me.somx.TabIndex = 1832
        Me.somx.Text = "2 + 3"
        Me.somx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E35
        '
        Me.E35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E35.ForeColor = System.Drawing.Color.Blue
        Me.E35.Location = New System.Drawing.Point(803, 205)
        Me.E35.Name = "E35"
        Me.E35.Size = New System.Drawing.Size(40, 32)
        Me.E35.TabIndex = 1831
        Me.E35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef35
        '
        Me.Oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef35.ForeColor = System.Drawing.Color.Black
        Me.Oef35.Location = New System.Drawing.Point(685, 204)
        Me.Oef35.Name = "Oef35"
        Me.Oef35.Size = New System.Drawing.Size(120, 32)
        Me.Oef35.TabIndex = 1830
        Me.Oef35.Text = "8 + 2  ="
        Me.Oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E34
        '
        Me.E34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E34.ForeColor = System.Drawing.Color.Blue
        Me.E34.Location = New System.Drawing.Point(803, 167)
        Me.E34.Name = "E34"
        Me.E34.Size = New System.Drawing.Size(40, 32)
        Me.E34.TabIndex = 1829
        Me.E34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef34
        '
        Me.Oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef34.ForeColor = System.Drawing.Color.Black
        Me.Oef34.Location = New System.Drawing.Point(685, 168)
        Me.Oef34.Name = "Oef34"
        Me.Oef34.Size = New System.Drawing.Size(120, 32)
        Me.Oef34.TabIndex = 1828
        Me.Oef34.Text = "4 + 2  ="
        Me.Oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E33
        '
        Me.E33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E33.ForeColor = System.Drawing.Color.Blue
        Me.E33.Location = New System.Drawing.Point(803, 132)
        Me.E33.Name = "E33"
        Me.E33.Size = New System.Drawing.Size(40, 32)
        Me.E33.TabIndex = 1827
        Me.E33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef33
        '
        Me.Oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef33.ForeColor = System.Drawing.Color.Black
        Me.Oef33.Location = New System.Drawing.Point(685, 133)
        Me.Oef33.Name = "Oef33"
        Me.Oef33.Size = New System.Drawing.Size(120, 32)
        Me.Oef33.TabIndex = 1826
        Me.Oef33.Text = "3 + 5  ="
        Me.Oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E32
        '
        Me.E32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E32.ForeColor = System.Drawing.Color.Blue
        Me.E32.Location = New System.Drawing.Point(803, 97)
        Me.E32.Name = "E32"
        Me.E32.Size = New System.Drawing.Size(40, 32)
        Me.E32.TabIndex = 1825
        Me.E32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef32
        '
        Me.Oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef32.ForeColor = System.Drawing.Color.Black
        Me.Oef32.Location = New System.Drawing.Point(685, 98)
        Me.Oef32.Name = "Oef32"
        Me.Oef32.Size = New System.Drawing.Size(120, 32)
        Me.Oef32.TabIndex = 1824
        Me.Oef32.Text = "3 + 2  ="
        Me.Oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E31
        '
        Me.E31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E31.ForeColor = System.Drawing.Color.Blue
        Me.E31.Location = New System.Drawing.Point(803, 62)
        Me.E31.Name = "E31"
        Me.E31.Size = New System.Drawing.Size(40, 32)
        Me.E31.TabIndex = 1823
        Me.E31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef31
        '
        Me.Oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef31.ForeColor = System.Drawing.Color.Black
        Me.Oef31.Location = New System.Drawing.Point(685, 63)
        Me.Oef31.Name = "Oef31"
        Me.Oef31.Size = New System.Drawing.Size(120, 32)
        Me.Oef31.TabIndex = 1822
        Me.Oef31.Text = "2 + 8  ="
        Me.Oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E25
        '
        Me.E25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E25.ForeColor = System.Drawing.Color.Blue
        Me.E25.Location = New System.Drawing.Point(583, 204)
        Me.E25.Name = "E25"
        Me.E25.Size = New System.Drawing.Size(40, 32)
        Me.E25.TabIndex = 1821
        Me.E25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef25
        '
        Me.Oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef25.ForeColor = System.Drawing.Color.Black
        Me.Oef25.Location = New System.Drawing.Point(464, 204)
        Me.Oef25.Name = "Oef25"
        Me.Oef25.Size = New System.Drawing.Size(120, 32)
        Me.Oef25.TabIndex = 1820
        Me.Oef25.Text = "5 + 3  ="
        Me.Oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E24
        '
        Me.E24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E24.ForeColor = System.Drawing.Color.Blue
        Me.E24.Location = New System.Drawing.Point(583, 168)
        Me.E24.Name = "E24"
        Me.E24.Size = New System.Drawing.Size(40, 32)
        Me.E24.TabIndex = 1819
        Me.E24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef24
        '
        Me.Oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef24.ForeColor = System.Drawing.Color.Black
        Me.Oef24.Location = New System.Drawing.Point(464, 168)
        Me.Oef24.Name = "Oef24"
        Me.Oef24.Size = New System.Drawing.Size(120, 32)
        Me.Oef24.TabIndex = 1818
        Me.Oef24.Text = "4 + 6  ="
        Me.Oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E23
        '
        Me.E23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E23.ForeColor = System.Drawing.Color.Blue
        Me.E23.Location = New System.Drawing.Point(583, 133)
        Me.E23.Name = "E23"
        Me.E23.Size = New System.Drawing.Size(40, 32)
        Me.E23.TabIndex = 1817
        Me.E23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef23
        '
        Me.Oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef23.ForeColor = System.Drawing.Color.Black
        Me.Oef23.Location = New System.Drawing.Point(464, 133)
        Me.Oef23.Name = "Oef23"
        Me.Oef23.Size = New System.Drawing.Size(120, 32)
        Me.Oef23.TabIndex = 1816
        Me.Oef23.Text = "2 + 5  ="
        Me.Oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E22
        '
        Me.E22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E22.ForeColor = System.Drawing.Color.Blue
    End Sub

End Class
