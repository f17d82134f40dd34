Partial Class plus_tot_10
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_10))
        '
        'E22
        '
        Me.E22.Location = New System.Drawing.Point(583, 98)
        Me.E22.Name = "E22"
        Me.E22.Size = New System.Drawing.Size(40, 32)
        Me.E22.TabIndex = 1815
        Me.E22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef22
        '
        Me.Oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef22.ForeColor = System.Drawing.Color.Black
        Me.Oef22.Location = New System.Drawing.Point(464, 98)
        Me.Oef22.Name = "Oef22"
        Me.Oef22.Size = New System.Drawing.Size(120, 32)
        Me.Oef22.TabIndex = 1814
        Me.Oef22.Text = "1 + 4  ="
        Me.Oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E21
        '
        Me.E21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E21.ForeColor = System.Drawing.Color.Blue
        Me.E21.Location = New System.Drawing.Point(583, 63)
        Me.E21.Name = "E21"
        Me.E21.Size = New System.Drawing.Size(40, 32)
        Me.E21.TabIndex = 1813
        Me.E21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef21
        '
        Me.Oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef21.ForeColor = System.Drawing.Color.Black
        Me.Oef21.Location = New System.Drawing.Point(464, 63)
        Me.Oef21.Name = "Oef21"
        Me.Oef21.Size = New System.Drawing.Size(120, 32)
        Me.Oef21.TabIndex = 1812
        Me.Oef21.Text = "5 + 5  ="
        Me.Oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E15
        '
        Me.E15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E15.ForeColor = System.Drawing.Color.Blue
        Me.E15.Location = New System.Drawing.Point(354, 204)
        Me.E15.Name = "E15"
        Me.E15.Size = New System.Drawing.Size(40, 32)
        Me.E15.TabIndex = 1811
        Me.E15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef15
        '
        Me.Oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef15.ForeColor = System.Drawing.Color.Black
        Me.Oef15.Location = New System.Drawing.Point(235, 204)
        Me.Oef15.Name = "Oef15"
        Me.Oef15.Size = New System.Drawing.Size(120, 32)
        Me.Oef15.TabIndex = 1810
        Me.Oef15.Text = "0 + 9  ="
        Me.Oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E13
        '
        Me.E13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E13.ForeColor = System.Drawing.Color.Blue
        Me.E13.Location = New System.Drawing.Point(354, 133)
        Me.E13.Name = "E13"
        Me.E13.Size = New System.Drawing.Size(40, 32)
        Me.E13.TabIndex = 1809
        Me.E13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef13
        '
        Me.Oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef13.ForeColor = System.Drawing.Color.Black
        Me.Oef13.Location = New System.Drawing.Point(235, 133)
        Me.Oef13.Name = "Oef13"
        Me.Oef13.Size = New System.Drawing.Size(120, 32)
        Me.Oef13.TabIndex = 1808
        Me.Oef13.Text = "4 + 3  ="
        Me.Oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E12
        '
        Me.E12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E12.ForeColor = System.Drawing.Color.Blue
        Me.E12.Location = New System.Drawing.Point(354, 98)
        Me.E12.Name = "E12"
        Me.E12.Size = New System.Drawing.Size(40, 32)
        Me.E12.TabIndex = 1807
        Me.E12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef12
        '
        Me.Oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef12.ForeColor = System.Drawing.Color.Black
        Me.Oef12.Location = New System.Drawing.Point(235, 98)
        Me.Oef12.Name = "Oef12"
        Me.Oef12.Size = New System.Drawing.Size(120, 32)
        Me.Oef12.TabIndex = 1806
        Me.Oef12.Text = "3 + 6  ="
        Me.Oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E11
        '
        Me.E11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E11.ForeColor = System.Drawing.Color.Blue
        Me.E11.Location = New System.Drawing.Point(354, 63)
        Me.E11.Name = "E11"
        Me.E11.Size = New System.Drawing.Size(40, 32)
        Me.E11.TabIndex = 1805
        Me.E11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef11
        '
        Me.Oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef11.ForeColor = System.Drawing.Color.Black
        Me.Oef11.Location = New System.Drawing.Point(235, 63)
        Me.Oef11.Name = "Oef11"
        Me.Oef11.Size = New System.Drawing.Size(120, 32)
        Me.Oef11.TabIndex = 1804
        Me.Oef11.Text = "2 + 1  ="
        Me.Oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E5
        '
        Me.E5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E5.ForeColor = System.Drawing.Color.Blue
        Me.E5.Location = New System.Drawing.Point(132, 204)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(40, 32)
        Me.E5.TabIndex = 1803
        Me.E5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef5
        '
        Me.Oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef5.ForeColor = System.Drawing.Color.Black
        Me.Oef5.Location = New System.Drawing.Point(13, 204)
        Me.Oef5.Name = "Oef5"
        Me.Oef5.Size = New System.Drawing.Size(120, 32)
        Me.Oef5.TabIndex = 1802
        Me.Oef5.Text = "6 + 4  ="
        Me.Oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E4
        '
        Me.E4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4.ForeColor = System.Drawing.Color.Blue
        Me.E4.Location = New System.Drawing.Point(132, 168)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(40, 32)
        Me.E4.TabIndex = 1801
        Me.E4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef4
        '
        Me.Oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef4.ForeColor = System.Drawing.Color.Black
        Me.Oef4.Location = New System.Drawing.Point(13, 168)
        Me.Oef4.Name = "Oef4"
        Me.Oef4.Size = New System.Drawing.Size(120, 32)
        Me.Oef4.TabIndex = 1800
        Me.Oef4.Text = "0 + 6  ="
        Me.Oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E3
        '
        Me.E3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3.ForeColor = System.Drawing.Color.Blue
        Me.E3.Location = New System.Drawing.Point(132, 133)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(40, 32)
        Me.E3.TabIndex = 1799
        Me.E3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef3
        '
        Me.Oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef3.ForeColor = System.Drawing.Color.Black
        Me.Oef3.Location = New System.Drawing.Point(13, 133)
        Me.Oef3.Name = "Oef3"
        Me.Oef3.Size = New System.Drawing.Size(120, 32)
        Me.Oef3.TabIndex = 1798
        Me.Oef3.Text = "4 + 5  ="
        Me.Oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E2
        '
        Me.E2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.ForeColor = System.Drawing.Color.Blue
        Me.E2.Location = New System.Drawing.Point(132, 98)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(40, 32)
        Me.E2.TabIndex = 1797
        Me.E2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef2
        '
        Me.Oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef2.ForeColor = System.Drawing.Color.Black
        Me.Oef2.Location = New System.Drawing.Point(13, 98)
        Me.Oef2.Name = "Oef2"
        Me.Oef2.Size = New System.Drawing.Size(120, 32)
        Me.Oef2.TabIndex = 1796
        Me.Oef2.Text = "3 + 4  ="
        Me.Oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E1
        '
        Me.E1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1.ForeColor = System.Drawing.Color.Blue
        Me.E1.Location = New System.Drawing.Point(132, 63)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(40, 32)
        Me.E1.TabIndex = 1795
        Me.E1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef1
        '
        Me.Oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef1.ForeColor = System.Drawing.Color.Black
        Me.Oef1.Location = New System.Drawing.Point(13, 63)
        Me.Oef1.Name = "Oef1"
        Me.Oef1.Size = New System.Drawing.Size(120, 32)
        Me.Oef1.TabIndex = 1794
        Me.Oef1.Text = "2 + 3  ="
        Me.Oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGreen
        Me.Panel4.Controls.Add(Me.spl2_4)
        Me.Panel4.Controls.Add(Me.spl7_3)
        Me.Panel4.Controls.Add(Me.spl5_2)
        Me.Panel4.Controls.Add(Me.spl4_6)
        Me.Panel4.Controls.Add(Me.spl2_3)
        Me.Panel4.Controls.Add(Me.spl5_4)
        Me.Panel4.Controls.Add(Me.gelijk2)
        Me.Panel4.Controls.Add(Me.gelijk1)
        Me.Panel4.Controls.Add(Me.oef)
        Me.Panel4.Controls.Add(Me.lbStap3)
        Me.Panel4.Controls.Add(Me.lbStap2)
        Me.Panel4.Controls.Add(Me.lbStap1)
        Me.Panel4.Controls.Add(Me.Panel4e)
        Me.Panel4.Controls.Add(Me.Panel4d)
        Me.Panel4.Controls.Add(Me.Panel4c)
        Me.Panel4.Controls.Add(Me.Panel4b)
        Me.Panel4.Controls.Add(Me.Panel4a)
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(863, 526)
        Me.Panel4.TabIndex = 2
        '
        'spl2_4
        '
        Me.spl2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl2_4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2_4.Image = CType(resources.GetObject("spl2_4.Image"), System.Drawing.Image)
        Me.spl2_4.Location = New System.Drawing.Point(515, 150)
        Me.spl2_4.Name = "spl2_4"
        Me.spl2_4.Size = New System.Drawing.Size(280, 105)
        Me.spl2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl2_4.TabIndex = 1681
        Me.spl2_4.TabStop = False
        Me.spl2_4.Visible = False
        '
        'spl7_3
        '
        Me.spl7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl7_3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl7_3.Image = CType(resources.GetObject("spl7_3.Image"), System.Drawing.Image)
        Me.spl7_3.Location = New System.Drawing.Point(515, 150)
        Me.spl7_3.Name = "spl7_3"
        Me.spl7_3.Size = New System.Drawing.Size(280, 105)
        Me.spl7_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl7_3.TabIndex = 1680
        Me.spl7_3.TabStop = False
        Me.spl7_3.Visible = False
        '
        'spl5_2
        '
        Me.spl5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl5_2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl5_2.Image = CType(resources.GetObject("spl5_2.Image"), System.Drawing.Image)
        Me.spl5_2.Location = New System.Drawing.Point(515, 150)
        Me.spl5_2.Name = "spl5_2"
        Me.spl5_2.Size = New System.Drawing.Size(280, 105)
        Me.spl5_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl5_2.TabIndex = 1679
        Me.spl5_2.TabStop = False
        Me.spl5_2.Visible = False
        '
        'spl4_6
        '
        Me.spl4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl4_6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl4_6.Image = CType(resources.GetObject("spl4_6.Image"), System.Drawing.Image)
        Me.spl4_6.Location = New System.Drawing.Point(515, 150)
        Me.spl4_6.Name = "spl4_6"
        Me.spl4_6.Size = New System.Drawing.Size(280, 105)
        Me.spl4_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl4_6.TabIndex = 1678
        Me.spl4_6.TabStop = False
        Me.spl4_6.Visible = False
        '
        'spl2_3
        '
        Me.spl2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl2_3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2_3.Image = CType(resources.GetObject("spl2_3.Image"), System.Drawing.Image)
        Me.spl2_3.Location = New System.Drawing.Point(515, 150)
        Me.spl2_3.Name = "spl2_3"
        Me.spl2_3.Size = New System.Drawing.Size(280, 105)
        Me.spl2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl2_3.TabIndex = 1677
        Me.spl2_3.TabStop = False
        Me.spl2_3.Visible = False
        '
        'spl5_4
        '
        Me.spl5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl5_4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl5_4.Image = CType(resources.GetObject("spl5_4.Image"), System.Drawing.Image)
        Me.spl5_4.Location = New System.Drawing.Point(515, 150)
        Me.spl5_4.Name = "spl5_4"
        Me.spl5_4.Size = New System.Drawing.Size(280, 105)
        Me.spl5_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl5_4.TabIndex = 1676
        Me.spl5_4.TabStop = False
        Me.spl5_4.Visible = False
        '
        'gelijk2
        '
        Me.gelijk2.BackColor = System.Drawing.Color.Transparent
        Me.gelijk2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk2.ForeColor = System.Drawing.Color.Magenta
        Me.gelijk2.Location = New System.Drawing.Point(456, 412)
        Me.gelijk2.Name = "gelijk2"
        Me.gelijk2.Size = New System.Drawing.Size(48, 48)
        Me.gelijk2.TabIndex = 1632
        Me.gelijk2.Text = "="
        Me.gelijk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk1
        '
        Me.gelijk1.BackColor = System.Drawing.Color.Transparent
        Me.gelijk1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk1.ForeColor = System.Drawing.Color.Magenta
        Me.gelijk1.Location = New System.Drawing.Point(456, 323)
        Me.gelijk1.Name = "gelijk1"
        Me.gelijk1.Size = New System.Drawing.Size(48, 48)
        Me.gelijk1.TabIndex = 1631
        Me.gelijk1.Text = "="
        Me.gelijk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.SystemColors.Highlight
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Location = New System.Drawing.Point(359, 80)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(150, 56)
        Me.oef.TabIndex = 1630
        Me.oef.Text = "5 + 4"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap3
        '
        Me.lbStap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap3.ForeColor = System.Drawing.Color.Blue
        Me.lbStap3.Location = New System.Drawing.Point(40, 419)
        Me.lbStap3.Name = "lbStap3"
        Me.lbStap3.Size = New System.Drawing.Size(120, 40)
        Me.lbStap3.TabIndex = 1629
        Me.lbStap3.Text = "en ook :"
        Me.lbStap3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap2
        '
        Me.lbStap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap2.ForeColor = System.Drawing.Color.Blue
        Me.lbStap2.Location = New System.Drawing.Point(40, 329)
        Me.lbStap2.Name = "lbStap2"
        Me.lbStap2.Size = New System.Drawing.Size(120, 40)
        Me.lbStap2.TabIndex = 1628
        Me.lbStap2.Text = "en dus :"
        Me.lbStap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap1
        '
        Me.lbStap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap1.ForeColor = System.Drawing.Color.Blue
        Me.lbStap1.Location = New System.Drawing.Point(40, 150)
        Me.lbStap1.Name = "lbStap1"
        Me.lbStap1.Size = New System.Drawing.Size(120, 40)
        Me.lbStap1.TabIndex = 1627
        Me.lbStap1.Text = "ik weet :"
        Me.lbStap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4e
        '
        Me.Panel4e.BackColor = System.Drawing.Color.Black
        Me.Panel4e.Controls.Add(Me.soom2)
        Me.Panel4e.Location = New System.Drawing.Point(557, 413)
        Me.Panel4e.Name = "Panel4e"
        Me.Panel4e.Size = New System.Drawing.Size(60, 50)
        Me.Panel4e.TabIndex = 7
        '
        'soom2
        '
        Me.soom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.soom2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soom2.ForeColor = System.Drawing.Color.Magenta
        Me.soom2.Location = New System.Drawing.Point(1, 1)
        Me.soom2.Name = "soom2"
        Me.soom2.Size = New System.Drawing.Size(58, 48)
        Me.soom2.TabIndex = 1637
        Me.soom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4d
        '
        Me.Panel4d.BackColor = System.Drawing.Color.Black
        Me.Panel4d.Controls.Add(Me.soom1)
        Me.Panel4d.Location = New System.Drawing.Point(557, 324)
        Me.Panel4d.Name = "Panel4d"
        Me.Panel4d.Size = New System.Drawing.Size(60, 50)
        Me.Panel4d.TabIndex = 6
        '
        'soom1
        '
        Me.soom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.soom1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soom1.ForeColor = System.Drawing.Color.Magenta
        Me.soom1.Location = New System.Drawing.Point(1, 1)
        Me.soom1.Name = "soom1"
        Me.soom1.Size = New System.Drawing.Size(58, 48)
        Me.soom1.TabIndex = 1636
        Me.soom1.Text = "10"
        Me.soom1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4c
        '
        Me.Panel4c.BackColor = System.Drawing.Color.Black
        Me.Panel4c.Controls.Add(Me.plus2)
        Me.Panel4c.Controls.Add(Me.term3)
        Me.Panel4c.Controls.Add(Me.term4)
        Me.Panel4c.Location = New System.Drawing.Point(250, 413)
        Me.Panel4c.Name = "Panel4c"
        Me.Panel4c.Size = New System.Drawing.Size(143, 50)
        Me.Panel4c.TabIndex = 5
        '
        'plus2
        '
        Me.plus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2.ForeColor = System.Drawing.Color.Magenta
        Me.plus2.Location = New System.Drawing.Point(52, 1)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(42, 48)
        Me.plus2.TabIndex = 1631
        Me.plus2.Text = "+"
        Me.plus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term3
        '
        Me.term3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term3.ForeColor = System.Drawing.Color.Blue
        Me.term3.Location = New System.Drawing.Point(1, 1)
        Me.term3.Name = "term3"
        Me.term3.Size = New System.Drawing.Size(52, 48)
        Me.term3.TabIndex = 1629
        Me.term3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term4
        '
        Me.term4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term4.ForeColor = System.Drawing.Color.Red
        Me.term4.Location = New System.Drawing.Point(94, 1)
        Me.term4.Name = "term4"
        Me.term4.Size = New System.Drawing.Size(48, 48)
        Me.term4.TabIndex = 1630
        Me.term4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4b
        '
        Me.Panel4b.BackColor = System.Drawing.Color.Black
        Me.Panel4b.Controls.Add(Me.plus1)
        Me.Panel4b.Controls.Add(Me.term2)
        Me.Panel4b.Controls.Add(Me.term1)
        Me.Panel4b.Location = New System.Drawing.Point(250, 324)
        Me.Panel4b.Name = "Panel4b"
        Me.Panel4b.Size = New System.Drawing.Size(143, 50)
        Me.Panel4b.TabIndex = 4
        '
        'plus1
        '
        Me.plus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Magenta
        Me.plus1.Location = New System.Drawing.Point(52, 1)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(42, 48)
        Me.plus1.TabIndex = 1623
        Me.plus1.Text = "+"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term2
        '
        Me.term2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2.ForeColor = System.Drawing.Color.Blue
        Me.term2.Location = New System.Drawing.Point(94, 1)
        Me.term2.Name = "term2"
        Me.term2.Size = New System.Drawing.Size(48, 48)
        Me.term2.TabIndex = 1622
        Me.term2.Text = "4"
        Me.term2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term1
        '
        Me.term1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1.ForeColor = System.Drawing.Color.Red
        Me.term1.Location = New System.Drawing.Point(1, 1)
        Me.term1.Name = "term1"
        Me.term1.Size = New System.Drawing.Size(52, 48)
        Me.term1.TabIndex = 1621
        Me.term1.Text = "5"
        Me.term1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4a
        '
        Me.Panel4a.BackColor = System.Drawing.Color.Black
        Me.Panel4a.Controls.Add(Me.Label3)
        Me.Panel4a.Controls.Add(Me.Label2)
        Me.Panel4a.Controls.Add(Me.spl4)
        Me.Panel4a.Controls.Add(Me.spl2)
        Me.Panel4a.Controls.Add(Me.kop)
        Me.Panel4a.Controls.Add(Me.spl3)
        Me.Panel4a.Controls.Add(Me.spl1)
        Me.Panel4a.Location = New System.Drawing.Point(250, 150)
        Me.Panel4a.Name = "Panel4a"
        Me.Panel4a.Size = New System.Drawing.Size(87, 123)
        Me.Panel4a.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(42, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(3, 72)
        Me.Label3.TabIndex = 2160
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(5, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 3)
        Me.Label2.TabIndex = 2159
        '
        'spl4
        '
        Me.spl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl4.ForeColor = System.Drawing.Color.Red
        Me.spl4.Location = New System.Drawing.Point(43, 89)
        Me.spl4.Name = "spl4"
        Me.spl4.Size = New System.Drawing.Size(43, 33)
        Me.spl4.TabIndex = 1672
        Me.spl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl2
        '
        Me.spl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2.ForeColor = System.Drawing.Color.Blue
        Me.spl2.Location = New System.Drawing.Point(43, 46)
        Me.spl2.Name = "spl2"
        Me.spl2.Size = New System.Drawing.Size(43, 44)
        Me.spl2.TabIndex = 1671
        Me.spl2.Text = "4"
        Me.spl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kop
        '
        Me.kop.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kop.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kop.ForeColor = System.Drawing.Color.Magenta
        Me.kop.Location = New System.Drawing.Point(1, 1)
        Me.kop.Name = "kop"
        Me.kop.Size = New System.Drawing.Size(85, 45)
        Me.kop.TabIndex = 1670
        Me.kop.Text = "?"
        Me.kop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl3
        '
        Me.spl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl3.ForeColor = System.Drawing.Color.Blue
        Me.spl3.Location = New System.Drawing.Point(1, 89)
        Me.spl3.Name = "spl3"
        Me.spl3.Size = New System.Drawing.Size(42, 33)
        Me.spl3.TabIndex = 1669
        Me.spl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl1
        '
        Me.spl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl1.ForeColor = System.Drawing.Color.Red
        Me.spl1.Location = New System.Drawing.Point(1, 46)
        Me.spl1.Name = "spl1"
        Me.spl1.Size = New System.Drawing.Size(42, 44)
        Me.spl1.TabIndex = 1668
        Me.spl1.Text = "5"
        Me.spl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed0
        '
        Me.goed0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed0.Image = CType(resources.GetObject("goed0.Image"), System.Drawing.Image)
        Me.goed0.Location = New System.Drawing.Point(538, 485)
        Me.goed0.Name = "goed0"
        Me.goed0.Size = New System.Drawing.Size(64, 64)
        Me.goed0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed0.TabIndex = 1876
        Me.goed0.TabStop = False
        Me.goed0.Visible = False
        '
        'Timer1500
        '
        Me.Timer1500.Enabled = True
        Me.Timer1500.Interval = 1500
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
        Me.uit.TabIndex = 4360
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
        Me.aan.TabIndex = 4359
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
        Me.btUit.TabIndex = 4358
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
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
        Me.btAan.TabIndex = 4357
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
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
        'lbTel
        '
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel.Location = New System.Drawing.Point(710, 9)
        Me.lbTel.Name = "lbTel"
        Me.lbTel.Size = New System.Drawing.Size(15, 16)
        Me.lbTel.TabIndex = 4361
        Me.lbTel.Text = "0"
        Me.lbTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel.Visible = False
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
        Me.punten.TabIndex = 4362
        '
        'lbTel8
        '
        Me.lbTel8.AutoSize = True
        Me.lbTel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel8.Location = New System.Drawing.Point(448, 9)
        Me.lbTel8.Name = "lbTel8"
        Me.lbTel8.Size = New System.Drawing.Size(15, 16)
        Me.lbTel8.TabIndex = 3702
        Me.lbTel8.Text = "0"
        Me.lbTel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel8.Visible = False
        '
        'lbTel5
        '
        Me.lbTel5.AutoSize = True
        Me.lbTel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel5.Location = New System.Drawing.Point(246, 9)
        Me.lbTel5.Name = "lbTel5"
        Me.lbTel5.Size = New System.Drawing.Size(15, 16)
        Me.lbTel5.TabIndex = 3701
        Me.lbTel5.Text = "0"
        Me.lbTel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel5.Visible = False
        '
        'lbTel6
        '
        Me.lbTel6.AutoSize = True
        Me.lbTel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel6.Location = New System.Drawing.Point(348, 9)
        Me.lbTel6.Name = "lbTel6"
        Me.lbTel6.Size = New System.Drawing.Size(15, 16)
        Me.lbTel6.TabIndex = 3700
        Me.lbTel6.Text = "0"
        Me.lbTel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel6.Visible = False
        '
        'lbTel7
        '
        Me.lbTel7.AutoSize = True
        Me.lbTel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel7.Location = New System.Drawing.Point(398, 9)
        Me.lbTel7.Name = "lbTel7"
        Me.lbTel7.Size = New System.Drawing.Size(15, 16)
        Me.lbTel7.TabIndex = 3699
        Me.lbTel7.Text = "0"
        Me.lbTel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel7.Visible = False
        '
        'lbTel4
        '
        Me.lbTel4.AutoSize = True
        Me.lbTel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel4.Location = New System.Drawing.Point(196, 9)
        Me.lbTel4.Name = "lbTel4"
        Me.lbTel4.Size = New System.Drawing.Size(15, 16)
        Me.lbTel4.TabIndex = 3698
        Me.lbTel4.Text = "0"
        Me.lbTel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel4.Visible = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(257, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbOp
        '
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Location = New System.Drawing.Point(776, 2)
        Me.lbOp.Name = "lbOp"
        Me.lbOp.Size = New System.Drawing.Size(69, 34)
        Me.lbOp.TabIndex = 3694
        Me.lbOp.Text = "100"
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel1
        '
        Me.lbTel1.AutoSize = True
        Me.lbTel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel1.Location = New System.Drawing.Point(0, 9)
        Me.lbTel1.Name = "lbTel1"
        Me.lbTel1.Size = New System.Drawing.Size(15, 16)
        Me.lbTel1.TabIndex = 3697
        Me.lbTel1.Text = "0"
        Me.lbTel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel1.Visible = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(729, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel2
        '
        Me.lbTel2.AutoSize = True
        Me.lbTel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel2.Location = New System.Drawing.Point(50, 9)
        Me.lbTel2.Name = "lbTel2"
        Me.lbTel2.Size = New System.Drawing.Size(15, 16)
        Me.lbTel2.TabIndex = 3696
        Me.lbTel2.Text = "0"
        Me.lbTel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel2.Visible = False
        '
        'lbTel3
        '
        Me.lbTel3.AutoSize = True
        Me.lbTel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel3.Location = New System.Drawing.Point(146, 9)
        Me.lbTel3.Name = "lbTel3"
        Me.lbTel3.Size = New System.Drawing.Size(15, 16)
        Me.lbTel3.TabIndex = 3695
        Me.lbTel3.Text = "0"
        Me.lbTel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel3.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(123, 34)
        Me.Label55.TabIndex = 3687
        Me.Label55.Text = "G o e d :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTot
        '
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Location = New System.Drawing.Point(662, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbGoed
        '
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbGoed.Location = New System.Drawing.Point(125, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(514, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 34)
        Me.Label53.TabIndex = 3691
        Me.Label53.Text = "T o t a a l :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbFout
        '
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Location = New System.Drawing.Point(369, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titel
        '
        Me.Titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Titel.Cursor = System.Windows.Forms.Cursors.No
        Me.Titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titel.ForeColor = System.Drawing.Color.White
        Me.Titel.Location = New System.Drawing.Point(261, 41)
        Me.Titel.Name = "Titel"
        Me.Titel.Size = New System.Drawing.Size(368, 45)
        Me.Titel.TabIndex = 5127
        Me.Titel.Text = "ik denk aan de split-sin-gen."
        Me.Titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btHier2
        '
        Me.btHier2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHier2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier2.ForeColor = System.Drawing.Color.Blue
        Me.btHier2.Location = New System.Drawing.Point(626, 631)
        Me.btHier2.Name = "btHier2"
        Me.btHier2.Size = New System.Drawing.Size(70, 40)
        Me.btHier2.TabIndex = 5134
        Me.btHier2.Text = "hier"
        Me.btHier2.UseVisualStyleBackColor = False
        Me.btHier2.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Blue
        Me.raad3.Location = New System.Drawing.Point(10, 626)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(855, 50)
        Me.raad3.TabIndex = 5133
        Me.raad3.Text = "als je het nog eens wil zien, klik dan          ."
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'btHier1
        '
        Me.btHier1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHier1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier1.ForeColor = System.Drawing.Color.Blue
        Me.btHier1.Location = New System.Drawing.Point(618, 632)
        Me.btHier1.Name = "btHier1"
        Me.btHier1.Size = New System.Drawing.Size(70, 40)
        Me.btHier1.TabIndex = 5136
        Me.btHier1.Text = "hier"
        Me.btHier1.UseVisualStyleBackColor = False
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Blue
        Me.raad4.Location = New System.Drawing.Point(10, 626)
        Me.raad4.Name = "raad4"
    End Sub
End Class
