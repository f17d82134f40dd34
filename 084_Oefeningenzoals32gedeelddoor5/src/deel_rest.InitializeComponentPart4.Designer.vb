Partial Class deel_rest
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'deler18
        '
        Me.deler18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler18.ForeColor = System.Drawing.Color.Blue
        Me.deler18.Location = New System.Drawing.Point(47, 1)
        Me.deler18.Name = "deler18"
        Me.deler18.Size = New System.Drawing.Size(24, 30)
        Me.deler18.TabIndex = 3000
        Me.deler18.Text = "5"
        Me.deler18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal18
        '
        Me.deeltal18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal18.ForeColor = System.Drawing.Color.Black
        Me.deeltal18.Location = New System.Drawing.Point(1, 1)
        Me.deeltal18.Name = "deeltal18"
        Me.deeltal18.Size = New System.Drawing.Size(34, 30)
        Me.deeltal18.TabIndex = 2999
        Me.deeltal18.Text = "32"
        Me.deeltal18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Black
        Me.Panel42.Controls.Add(Me.deel17)
        Me.Panel42.Controls.Add(Me.deler17)
        Me.Panel42.Controls.Add(Me.deeltal17)
        Me.Panel42.Location = New System.Drawing.Point(610, 205)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(72, 32)
        Me.Panel42.TabIndex = 3048
        '
        'deel17
        '
        Me.deel17.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel17.ForeColor = System.Drawing.Color.Magenta
        Me.deel17.Location = New System.Drawing.Point(35, 1)
        Me.deel17.Name = "deel17"
        Me.deel17.Size = New System.Drawing.Size(12, 30)
        Me.deel17.TabIndex = 3008
        Me.deel17.Text = ":"
        Me.deel17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler17
        '
        Me.deler17.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler17.ForeColor = System.Drawing.Color.Blue
        Me.deler17.Location = New System.Drawing.Point(47, 1)
        Me.deler17.Name = "deler17"
        Me.deler17.Size = New System.Drawing.Size(24, 30)
        Me.deler17.TabIndex = 3007
        Me.deler17.Text = "5"
        Me.deler17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal17
        '
        Me.deeltal17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal17.ForeColor = System.Drawing.Color.Black
        Me.deeltal17.Location = New System.Drawing.Point(1, 1)
        Me.deeltal17.Name = "deeltal17"
        Me.deeltal17.Size = New System.Drawing.Size(34, 30)
        Me.deeltal17.TabIndex = 3006
        Me.deeltal17.Text = "32"
        Me.deeltal17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Black
        Me.Panel41.Controls.Add(Me.deel16)
        Me.Panel41.Controls.Add(Me.deler16)
        Me.Panel41.Controls.Add(Me.deeltal16)
        Me.Panel41.Location = New System.Drawing.Point(610, 163)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(72, 32)
        Me.Panel41.TabIndex = 3047
        '
        'deel16
        '
        Me.deel16.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel16.ForeColor = System.Drawing.Color.Magenta
        Me.deel16.Location = New System.Drawing.Point(35, 1)
        Me.deel16.Name = "deel16"
        Me.deel16.Size = New System.Drawing.Size(12, 30)
        Me.deel16.TabIndex = 3015
        Me.deel16.Text = ":"
        Me.deel16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler16
        '
        Me.deler16.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler16.ForeColor = System.Drawing.Color.Blue
        Me.deler16.Location = New System.Drawing.Point(47, 1)
        Me.deler16.Name = "deler16"
        Me.deler16.Size = New System.Drawing.Size(24, 30)
        Me.deler16.TabIndex = 3014
        Me.deler16.Text = "5"
        Me.deler16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal16
        '
        Me.deeltal16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal16.ForeColor = System.Drawing.Color.Black
        Me.deeltal16.Location = New System.Drawing.Point(1, 1)
        Me.deeltal16.Name = "deeltal16"
        Me.deeltal16.Size = New System.Drawing.Size(34, 30)
        Me.deeltal16.TabIndex = 3013
        Me.deeltal16.Text = "32"
        Me.deeltal16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Black
        Me.Panel40.Controls.Add(Me.deel15)
        Me.Panel40.Controls.Add(Me.deler15)
        Me.Panel40.Controls.Add(Me.deeltal15)
        Me.Panel40.Location = New System.Drawing.Point(610, 121)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(72, 32)
        Me.Panel40.TabIndex = 3046
        '
        'deel15
        '
        Me.deel15.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel15.ForeColor = System.Drawing.Color.Magenta
        Me.deel15.Location = New System.Drawing.Point(35, 1)
        Me.deel15.Name = "deel15"
        Me.deel15.Size = New System.Drawing.Size(12, 30)
        Me.deel15.TabIndex = 2980
        Me.deel15.Text = ":"
        Me.deel15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler15
        '
        Me.deler15.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler15.ForeColor = System.Drawing.Color.Blue
        Me.deler15.Location = New System.Drawing.Point(47, 1)
        Me.deler15.Name = "deler15"
        Me.deler15.Size = New System.Drawing.Size(24, 30)
        Me.deler15.TabIndex = 2979
        Me.deler15.Text = "5"
        Me.deler15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal15
        '
        Me.deeltal15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal15.ForeColor = System.Drawing.Color.Black
        Me.deeltal15.Location = New System.Drawing.Point(1, 1)
        Me.deeltal15.Name = "deeltal15"
        Me.deeltal15.Size = New System.Drawing.Size(34, 30)
        Me.deeltal15.TabIndex = 2978
        Me.deeltal15.Text = "32"
        Me.deeltal15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Black
        Me.Panel39.Controls.Add(Me.deel14)
        Me.Panel39.Controls.Add(Me.deler14)
        Me.Panel39.Controls.Add(Me.deeltal14)
        Me.Panel39.Location = New System.Drawing.Point(610, 80)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(72, 32)
        Me.Panel39.TabIndex = 3045
        '
        'deel14
        '
        Me.deel14.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel14.ForeColor = System.Drawing.Color.Magenta
        Me.deel14.Location = New System.Drawing.Point(35, 1)
        Me.deel14.Name = "deel14"
        Me.deel14.Size = New System.Drawing.Size(12, 30)
        Me.deel14.TabIndex = 2973
        Me.deel14.Text = ":"
        Me.deel14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler14
        '
        Me.deler14.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler14.ForeColor = System.Drawing.Color.Blue
        Me.deler14.Location = New System.Drawing.Point(47, 1)
        Me.deler14.Name = "deler14"
        Me.deler14.Size = New System.Drawing.Size(24, 30)
        Me.deler14.TabIndex = 2972
        Me.deler14.Text = "5"
        Me.deler14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal14
        '
        Me.deeltal14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal14.ForeColor = System.Drawing.Color.Black
        Me.deeltal14.Location = New System.Drawing.Point(1, 1)
        Me.deeltal14.Name = "deeltal14"
        Me.deeltal14.Size = New System.Drawing.Size(34, 30)
        Me.deeltal14.TabIndex = 2971
        Me.deeltal14.Text = "32"
        Me.deeltal14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Black
        Me.Panel38.Controls.Add(Me.rest13b)
        Me.Panel38.Controls.Add(Me.quot13)
        Me.Panel38.Controls.Add(Me.rest13a)
        Me.Panel38.Location = New System.Drawing.Point(453, 330)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(100, 32)
        Me.Panel38.TabIndex = 3044
        '
        'rest13b
        '
        Me.rest13b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest13b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest13b.ForeColor = System.Drawing.Color.Red
        Me.rest13b.Location = New System.Drawing.Point(75, 1)
        Me.rest13b.Name = "rest13b"
        Me.rest13b.Size = New System.Drawing.Size(24, 30)
        Me.rest13b.TabIndex = 2969
        Me.rest13b.Text = "2"
        Me.rest13b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot13
        '
        Me.quot13.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot13.ForeColor = System.Drawing.Color.Red
        Me.quot13.Location = New System.Drawing.Point(0, 0)
        Me.quot13.Name = "quot13"
        Me.quot13.Size = New System.Drawing.Size(28, 32)
        Me.quot13.TabIndex = 2968
        Me.quot13.Text = "6"
        Me.quot13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest13a
        '
        Me.rest13a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest13a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest13a.ForeColor = System.Drawing.Color.Blue
        Me.rest13a.Location = New System.Drawing.Point(27, 1)
        Me.rest13a.Name = "rest13a"
        Me.rest13a.Size = New System.Drawing.Size(47, 30)
        Me.rest13a.TabIndex = 2967
        Me.rest13a.Text = "rest"
        Me.rest13a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Black
        Me.Panel37.Controls.Add(Me.rest12b)
        Me.Panel37.Controls.Add(Me.quot12)
        Me.Panel37.Controls.Add(Me.rest12a)
        Me.Panel37.Location = New System.Drawing.Point(453, 289)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(100, 32)
        Me.Panel37.TabIndex = 3043
        '
        'rest12b
        '
        Me.rest12b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest12b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest12b.ForeColor = System.Drawing.Color.Red
        Me.rest12b.Location = New System.Drawing.Point(75, 1)
        Me.rest12b.Name = "rest12b"
        Me.rest12b.Size = New System.Drawing.Size(24, 30)
        Me.rest12b.TabIndex = 2962
        Me.rest12b.Text = "2"
        Me.rest12b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot12
        '
        Me.quot12.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot12.ForeColor = System.Drawing.Color.Red
        Me.quot12.Location = New System.Drawing.Point(0, 0)
        Me.quot12.Name = "quot12"
        Me.quot12.Size = New System.Drawing.Size(28, 32)
        Me.quot12.TabIndex = 2961
        Me.quot12.Text = "6"
        Me.quot12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest12a
        '
        Me.rest12a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest12a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest12a.ForeColor = System.Drawing.Color.Blue
        Me.rest12a.Location = New System.Drawing.Point(27, 1)
        Me.rest12a.Name = "rest12a"
        Me.rest12a.Size = New System.Drawing.Size(47, 30)
        Me.rest12a.TabIndex = 2960
        Me.rest12a.Text = "rest"
        Me.rest12a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Black
        Me.Panel36.Controls.Add(Me.rest11b)
        Me.Panel36.Controls.Add(Me.quot11)
        Me.Panel36.Controls.Add(Me.rest11a)
        Me.Panel36.Location = New System.Drawing.Point(453, 247)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(100, 32)
        Me.Panel36.TabIndex = 3042
        '
        'rest11b
        '
        Me.rest11b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest11b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest11b.ForeColor = System.Drawing.Color.Red
        Me.rest11b.Location = New System.Drawing.Point(75, 1)
        Me.rest11b.Name = "rest11b"
        Me.rest11b.Size = New System.Drawing.Size(24, 30)
        Me.rest11b.TabIndex = 2955
        Me.rest11b.Text = "2"
        Me.rest11b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot11
        '
        Me.quot11.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot11.ForeColor = System.Drawing.Color.Red
        Me.quot11.Location = New System.Drawing.Point(0, 0)
        Me.quot11.Name = "quot11"
        Me.quot11.Size = New System.Drawing.Size(28, 32)
        Me.quot11.TabIndex = 2954
        Me.quot11.Text = "6"
        Me.quot11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest11a
        '
        Me.rest11a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest11a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest11a.ForeColor = System.Drawing.Color.Blue
        Me.rest11a.Location = New System.Drawing.Point(27, 1)
        Me.rest11a.Name = "rest11a"
        Me.rest11a.Size = New System.Drawing.Size(47, 30)
        Me.rest11a.TabIndex = 2953
        Me.rest11a.Text = "rest"
        Me.rest11a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Black
        Me.Panel35.Controls.Add(Me.rest10b)
        Me.Panel35.Controls.Add(Me.quot10)
        Me.Panel35.Controls.Add(Me.rest10a)
        Me.Panel35.Location = New System.Drawing.Point(453, 163)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(100, 32)
        Me.Panel35.TabIndex = 3041
        '
        'rest10b
        '
        Me.rest10b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest10b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest10b.ForeColor = System.Drawing.Color.Red
        Me.rest10b.Location = New System.Drawing.Point(75, 1)
        Me.rest10b.Name = "rest10b"
        Me.rest10b.Size = New System.Drawing.Size(24, 30)
        Me.rest10b.TabIndex = 2934
        Me.rest10b.Text = "2"
        Me.rest10b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot10
        '
        Me.quot10.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot10.ForeColor = System.Drawing.Color.Red
        Me.quot10.Location = New System.Drawing.Point(0, 0)
        Me.quot10.Name = "quot10"
        Me.quot10.Size = New System.Drawing.Size(28, 32)
        Me.quot10.TabIndex = 2933
        Me.quot10.Text = "6"
        Me.quot10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest10a
        '
        Me.rest10a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest10a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest10a.ForeColor = System.Drawing.Color.Blue
        Me.rest10a.Location = New System.Drawing.Point(27, 1)
        Me.rest10a.Name = "rest10a"
        Me.rest10a.Size = New System.Drawing.Size(47, 30)
        Me.rest10a.TabIndex = 2932
        Me.rest10a.Text = "rest"
        Me.rest10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Black
        Me.Panel34.Controls.Add(Me.rest9b)
        Me.Panel34.Controls.Add(Me.quot9)
        Me.Panel34.Controls.Add(Me.rest9a)
        Me.Panel34.Location = New System.Drawing.Point(453, 121)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(100, 32)
        Me.Panel34.TabIndex = 3040
        '
        'rest9b
        '
        Me.rest9b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest9b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest9b.ForeColor = System.Drawing.Color.Red
        Me.rest9b.Location = New System.Drawing.Point(75, 1)
        Me.rest9b.Name = "rest9b"
        Me.rest9b.Size = New System.Drawing.Size(24, 30)
        Me.rest9b.TabIndex = 2941
        Me.rest9b.Text = "2"
        Me.rest9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot9
        '
        Me.quot9.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot9.ForeColor = System.Drawing.Color.Red
        Me.quot9.Location = New System.Drawing.Point(0, 0)
        Me.quot9.Name = "quot9"
        Me.quot9.Size = New System.Drawing.Size(28, 32)
        Me.quot9.TabIndex = 2940
        Me.quot9.Text = "6"
        Me.quot9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest9a
        '
        Me.rest9a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest9a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest9a.ForeColor = System.Drawing.Color.Blue
        Me.rest9a.Location = New System.Drawing.Point(27, 1)
        Me.rest9a.Name = "rest9a"
        Me.rest9a.Size = New System.Drawing.Size(47, 30)
        Me.rest9a.TabIndex = 2939
        Me.rest9a.Text = "rest"
        Me.rest9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Black
        Me.Panel33.Controls.Add(Me.rest8b)
        Me.Panel33.Controls.Add(Me.quot8)
        Me.Panel33.Controls.Add(Me.rest8a)
        Me.Panel33.Location = New System.Drawing.Point(453, 80)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(100, 32)
        Me.Panel33.TabIndex = 3039
        '
        'rest8b
        '
        Me.rest8b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest8b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest8b.ForeColor = System.Drawing.Color.Red
        Me.rest8b.Location = New System.Drawing.Point(75, 1)
        Me.rest8b.Name = "rest8b"
        Me.rest8b.Size = New System.Drawing.Size(24, 30)
        Me.rest8b.TabIndex = 2948
        Me.rest8b.Text = "2"
        Me.rest8b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot8
        '
        Me.quot8.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot8.ForeColor = System.Drawing.Color.Red
        Me.quot8.Location = New System.Drawing.Point(0, 0)
        Me.quot8.Name = "quot8"
        Me.quot8.Size = New System.Drawing.Size(28, 32)
        Me.quot8.TabIndex = 2947
        Me.quot8.Text = "6"
        Me.quot8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest8a
        '
        Me.rest8a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest8a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest8a.ForeColor = System.Drawing.Color.Blue
        Me.rest8a.Location = New System.Drawing.Point(27, 1)
        Me.rest8a.Name = "rest8a"
        Me.rest8a.Size = New System.Drawing.Size(47, 30)
        Me.rest8a.TabIndex = 2946
        Me.rest8a.Text = "rest"
        Me.rest8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Black
        Me.Panel32.Controls.Add(Me.deel13)
        Me.Panel32.Controls.Add(Me.deler13)
        Me.Panel32.Controls.Add(Me.deeltal13)
        Me.Panel32.Location = New System.Drawing.Point(320, 330)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(72, 32)
        Me.Panel32.TabIndex = 3038
        '
        'deel13
        '
        Me.deel13.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel13.ForeColor = System.Drawing.Color.Magenta
        Me.deel13.Location = New System.Drawing.Point(35, 1)
        Me.deel13.Name = "deel13"
        Me.deel13.Size = New System.Drawing.Size(12, 30)
        Me.deel13.TabIndex = 2966
        Me.deel13.Text = ":"
        Me.deel13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler13
        '
        Me.deler13.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler13.ForeColor = System.Drawing.Color.Blue
        Me.deler13.Location = New System.Drawing.Point(47, 1)
        Me.deler13.Name = "deler13"
        Me.deler13.Size = New System.Drawing.Size(24, 30)
        Me.deler13.TabIndex = 2965
        Me.deler13.Text = "5"
        Me.deler13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal13
        '
        Me.deeltal13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal13.ForeColor = System.Drawing.Color.Black
        Me.deeltal13.Location = New System.Drawing.Point(1, 1)
        Me.deeltal13.Name = "deeltal13"
        Me.deeltal13.Size = New System.Drawing.Size(34, 30)
        Me.deeltal13.TabIndex = 2964
        Me.deeltal13.Text = "32"
        Me.deeltal13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Black
        Me.Panel31.Controls.Add(Me.deel12)
        Me.Panel31.Controls.Add(Me.deler12)
        Me.Panel31.Controls.Add(Me.deeltal12)
        Me.Panel31.Location = New System.Drawing.Point(320, 289)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(72, 32)
        Me.Panel31.TabIndex = 3037
        '
        'deel12
        '
        Me.deel12.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel12.ForeColor = System.Drawing.Color.Magenta
        Me.deel12.Location = New System.Drawing.Point(35, 1)
        Me.deel12.Name = "deel12"
        Me.deel12.Size = New System.Drawing.Size(12, 30)
        Me.deel12.TabIndex = 2959
        Me.deel12.Text = ":"
        Me.deel12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler12
        '
        Me.deler12.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler12.ForeColor = System.Drawing.Color.Blue
        Me.deler12.Location = New System.Drawing.Point(47, 1)
        Me.deler12.Name = "deler12"
        Me.deler12.Size = New System.Drawing.Size(24, 30)
        Me.deler12.TabIndex = 2958
        Me.deler12.Text = "5"
        Me.deler12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal12
        '
        Me.deeltal12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal12.ForeColor = System.Drawing.Color.Black
        Me.deeltal12.Location = New System.Drawing.Point(1, 1)
        Me.deeltal12.Name = "deeltal12"
        Me.deeltal12.Size = New System.Drawing.Size(34, 30)
        Me.deeltal12.TabIndex = 2957
        Me.deeltal12.Text = "32"
        Me.deeltal12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Black
        Me.Panel30.Controls.Add(Me.deel11)
        Me.Panel30.Controls.Add(Me.deler11)
        Me.Panel30.Controls.Add(Me.deeltal11)
        Me.Panel30.Location = New System.Drawing.Point(320, 247)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(72, 32)
        Me.Panel30.TabIndex = 3036
        '
        'deel11
        '
        Me.deel11.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel11.ForeColor = System.Drawing.Color.Magenta
        Me.deel11.Location = New System.Drawing.Point(35, 1)
        Me.deel11.Name = "deel11"
        Me.deel11.Size = New System.Drawing.Size(12, 30)
        Me.deel11.TabIndex = 2952
        Me.deel11.Text = ":"
        Me.deel11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler11
        '
        Me.deler11.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler11.ForeColor = System.Drawing.Color.Blue
        Me.deler11.Location = New System.Drawing.Point(47, 1)
        Me.deler11.Name = "deler11"
        Me.deler11.Size = New System.Drawing.Size(24, 30)
        Me.deler11.TabIndex = 2951
        Me.deler11.Text = "5"
        Me.deler11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal11
        '
        Me.deeltal11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal11.ForeColor = System.Drawing.Color.Black
        Me.deeltal11.Location = New System.Drawing.Point(1, 1)
        Me.deeltal11.Name = "deeltal11"
        Me.deeltal11.Size = New System.Drawing.Size(34, 30)
        Me.deeltal11.TabIndex = 2950
        Me.deeltal11.Text = "32"
        Me.deeltal11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Black
        Me.Panel29.Controls.Add(Me.deel10)
        Me.Panel29.Controls.Add(Me.deler10)
        Me.Panel29.Controls.Add(Me.deeltal10)
        Me.Panel29.Location = New System.Drawing.Point(320, 163)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(72, 32)
        Me.Panel29.TabIndex = 3035
        '
        'deel10
        '
        Me.deel10.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel10.ForeColor = System.Drawing.Color.Magenta
        Me.deel10.Location = New System.Drawing.Point(35, 1)
        Me.deel10.Name = "deel10"
        Me.deel10.Size = New System.Drawing.Size(12, 30)
        Me.deel10.TabIndex = 2931
        Me.deel10.Text = ":"
        Me.deel10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler10
        '
        Me.deler10.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler10.ForeColor = System.Drawing.Color.Blue
        Me.deler10.Location = New System.Drawing.Point(47, 1)
        Me.deler10.Name = "deler10"
        Me.deler10.Size = New System.Drawing.Size(24, 30)
        Me.deler10.TabIndex = 2930
        Me.deler10.Text = "5"
        Me.deler10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal10
        '
        Me.deeltal10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal10.ForeColor = System.Drawing.Color.Black
        Me.deeltal10.Location = New System.Drawing.Point(1, 1)
        Me.deeltal10.Name = "deeltal10"
        Me.deeltal10.Size = New System.Drawing.Size(34, 30)
        Me.deeltal10.TabIndex = 2929
        Me.deeltal10.Text = "32"
        Me.deeltal10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Black
        Me.Panel28.Controls.Add(Me.deel9)
        Me.Panel28.Controls.Add(Me.deler9)
        Me.Panel28.Controls.Add(Me.deeltal9)
        Me.Panel28.Location = New System.Drawing.Point(320, 121)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(72, 32)
        Me.Panel28.TabIndex = 3034
        '
        'deel9
        '
        Me.deel9.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel9.ForeColor = System.Drawing.Color.Magenta
        Me.deel9.Location = New System.Drawing.Point(35, 1)
        Me.deel9.Name = "deel9"
        Me.deel9.Size = New System.Drawing.Size(12, 30)
        Me.deel9.TabIndex = 2938
        Me.deel9.Text = ":"
        Me.deel9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler9
        '
        Me.deler9.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler9.ForeColor = System.Drawing.Color.Blue
        Me.deler9.Location = New System.Drawing.Point(47, 1)
        Me.deler9.Name = "deler9"
        Me.deler9.Size = New System.Drawing.Size(24, 30)
        Me.deler9.TabIndex = 2937
        Me.deler9.Text = "5"
        Me.deler9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal9
        '
        Me.deeltal9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal9.ForeColor = System.Drawing.Color.Black
        Me.deeltal9.Location = New System.Drawing.Point(1, 1)
        Me.deeltal9.Name = "deeltal9"
        Me.deeltal9.Size = New System.Drawing.Size(34, 30)
        Me.deeltal9.TabIndex = 2936
        Me.deeltal9.Text = "32"
        Me.deeltal9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Black
        Me.Panel27.Controls.Add(Me.deel8)
        Me.Panel27.Controls.Add(Me.deler8)
        Me.Panel27.Controls.Add(Me.deeltal8)
        Me.Panel27.Location = New System.Drawing.Point(320, 80)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(72, 32)
        Me.Panel27.TabIndex = 3033
        '
        'deel8
        '
        Me.deel8.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel8.ForeColor = System.Drawing.Color.Magenta
        Me.deel8.Location = New System.Drawing.Point(35, 1)
        Me.deel8.Name = "deel8"
        Me.deel8.Size = New System.Drawing.Size(12, 30)
        Me.deel8.TabIndex = 2945
        Me.deel8.Text = ":"
        Me.deel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler8
        '
        Me.deler8.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler8.ForeColor = System.Drawing.Color.Blue
        Me.deler8.Location = New System.Drawing.Point(47, 1)
        Me.deler8.Name = "deler8"
        Me.deler8.Size = New System.Drawing.Size(24, 30)
        Me.deler8.TabIndex = 2944
        Me.deler8.Text = "5"
        Me.deler8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal8
        '
        Me.deeltal8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal8.ForeColor = System.Drawing.Color.Black
        Me.deeltal8.Location = New System.Drawing.Point(1, 1)
        Me.deeltal8.Name = "deeltal8"
        Me.deeltal8.Size = New System.Drawing.Size(34, 30)
        Me.deeltal8.TabIndex = 2943
        Me.deeltal8.Text = "32"
        Me.deeltal8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Black
        Me.Panel26.Controls.Add(Me.rest7b)
        Me.Panel26.Controls.Add(Me.quot7)
        Me.Panel26.Controls.Add(Me.rest7a)
        Me.Panel26.Location = New System.Drawing.Point(163, 330)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(100, 32)
        Me.Panel26.TabIndex = 3032
        '
        'rest7b
        '
        Me.rest7b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest7b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest7b.ForeColor = System.Drawing.Color.Red
        Me.rest7b.Location = New System.Drawing.Point(75, 1)
        Me.rest7b.Name = "rest7b"
        Me.rest7b.Size = New System.Drawing.Size(24, 30)
        Me.rest7b.TabIndex = 2920
        Me.rest7b.Text = "2"
        Me.rest7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot7
        '
        Me.quot7.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot7.ForeColor = System.Drawing.Color.Red
        Me.quot7.Location = New System.Drawing.Point(0, 0)
        Me.quot7.Name = "quot7"
        Me.quot7.Size = New System.Drawing.Size(28, 32)
        Me.quot7.TabIndex = 2919
        Me.quot7.Text = "6"
        Me.quot7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest7a
        '
        Me.rest7a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest7a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest7a.ForeColor = System.Drawing.Color.Blue
        Me.rest7a.Location = New System.Drawing.Point(27, 1)
        Me.rest7a.Name = "rest7a"
        Me.rest7a.Size = New System.Drawing.Size(47, 30)
        Me.rest7a.TabIndex = 2918
        Me.rest7a.Text = "rest"
        Me.rest7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Black
        Me.Panel25.Controls.Add(Me.rest6b)
        Me.Panel25.Controls.Add(Me.quot6)
        Me.Panel25.Controls.Add(Me.rest6a)
        Me.Panel25.Location = New System.Drawing.Point(163, 289)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(100, 32)
        Me.Panel25.TabIndex = 3031
        '
        'rest6b
        '
        Me.rest6b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest6b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest6b.ForeColor = System.Drawing.Color.Red
        Me.rest6b.Location = New System.Drawing.Point(75, 1)
        Me.rest6b.Name = "rest6b"
        Me.rest6b.Size = New System.Drawing.Size(24, 30)
        Me.rest6b.TabIndex = 2927
        Me.rest6b.Text = "2"
        Me.rest6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot6
        '
        Me.quot6.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot6.ForeColor = System.Drawing.Color.Red
        Me.quot6.Location = New System.Drawing.Point(0, 0)
        Me.quot6.Name = "quot6"
        Me.quot6.Size = New System.Drawing.Size(28, 32)
        Me.quot6.TabIndex = 2926
        Me.quot6.Text = "6"
        Me.quot6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest6a
        '
        Me.rest6a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest6a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest6a.ForeColor = System.Drawing.Color.Blue
        Me.rest6a.Location = New System.Drawing.Point(27, 1)
        Me.rest6a.Name = "rest6a"
        Me.rest6a.Size = New System.Drawing.Size(47, 30)
        Me.rest6a.TabIndex = 2925
        Me.rest6a.Text = "rest"
        Me.rest6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Black
        Me.Panel24.Controls.Add(Me.rest5b)
        Me.Panel24.Controls.Add(Me.quot5)
        Me.Panel24.Controls.Add(Me.rest5a)
        Me.Panel24.Location = New System.Drawing.Point(163, 247)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(100, 32)
        Me.Panel24.TabIndex = 3030
        '
        'rest5b
        '
        Me.rest5b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest5b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest5b.ForeColor = System.Drawing.Color.Red
        Me.rest5b.Location = New System.Drawing.Point(75, 1)
        Me.rest5b.Name = "rest5b"
        Me.rest5b.Size = New System.Drawing.Size(24, 30)
        Me.rest5b.TabIndex = 2902
        Me.rest5b.Text = "2"
        Me.rest5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot5
        '
        Me.quot5.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot5.ForeColor = System.Drawing.Color.Red
        Me.quot5.Location = New System.Drawing.Point(0, 0)
        Me.quot5.Name = "quot5"
        Me.quot5.Size = New System.Drawing.Size(28, 32)
        Me.quot5.TabIndex = 2901
        Me.quot5.Text = "6"
        Me.quot5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest5a
        '
        Me.rest5a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest5a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest5a.ForeColor = System.Drawing.Color.Blue
        Me.rest5a.Location = New System.Drawing.Point(27, 1)
        Me.rest5a.Name = "rest5a"
        Me.rest5a.Size = New System.Drawing.Size(47, 30)
        Me.rest5a.TabIndex = 2900
        Me.rest5a.Text = "rest"
        Me.rest5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Black
        Me.Panel23.Controls.Add(Me.rest4b)
        Me.Panel23.Controls.Add(Me.quot4)
        Me.Panel23.Controls.Add(Me.rest4a)
        Me.Panel23.Location = New System.Drawing.Point(163, 205)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(100, 32)
        Me.Panel23.TabIndex = 3029
        '
        'rest4b
        '
        Me.rest4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest4b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest4b.ForeColor = System.Drawing.Color.Red
        Me.rest4b.Location = New System.Drawing.Point(75, 1)
        Me.rest4b.Name = "rest4b"
        Me.rest4b.Size = New System.Drawing.Size(24, 30)
        Me.rest4b.TabIndex = 2895
        Me.rest4b.Text = "2"
        Me.rest4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot4
        '
        Me.quot4.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot4.ForeColor = System.Drawing.Color.Red
        Me.quot4.Location = New System.Drawing.Point(0, 0)
        Me.quot4.Name = "quot4"
        Me.quot4.Size = New System.Drawing.Size(28, 32)
        Me.quot4.TabIndex = 2894
        Me.quot4.Text = "6"
        Me.quot4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest4a
        '
        Me.rest4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest4a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest4a.ForeColor = System.Drawing.Color.Blue
        Me.rest4a.Location = New System.Drawing.Point(27, 1)
        Me.rest4a.Name = "rest4a"
        Me.rest4a.Size = New System.Drawing.Size(47, 30)
        Me.rest4a.TabIndex = 2893
        Me.rest4a.Text = "rest"
        Me.rest4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Controls.Add(Me.rest3b)
        Me.Panel22.Controls.Add(Me.quot3)
        Me.Panel22.Controls.Add(Me.rest3a)
        Me.Panel22.Location = New System.Drawing.Point(163, 163)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(100, 32)
        Me.Panel22.TabIndex = 3028
        '
        'rest3b
        '
        Me.rest3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest3b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest3b.ForeColor = System.Drawing.Color.Red
        Me.rest3b.Location = New System.Drawing.Point(75, 1)
        Me.rest3b.Name = "rest3b"
        Me.rest3b.Size = New System.Drawing.Size(24, 30)
        Me.rest3b.TabIndex = 2888
        Me.rest3b.Text = "2"
        Me.rest3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot3
        '
        Me.quot3.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot3.ForeColor = System.Drawing.Color.Red
        Me.quot3.Location = New System.Drawing.Point(0, 0)
        Me.quot3.Name = "quot3"
        Me.quot3.Size = New System.Drawing.Size(28, 32)
        Me.quot3.TabIndex = 2887
        Me.quot3.Text = "6"
        Me.quot3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest3a
        '
        Me.rest3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest3a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest3a.ForeColor = System.Drawing.Color.Blue
        Me.rest3a.Location = New System.Drawing.Point(27, 1)
        Me.rest3a.Name = "rest3a"
        Me.rest3a.Size = New System.Drawing.Size(47, 30)
        Me.rest3a.TabIndex = 2886
        Me.rest3a.Text = "rest"
        Me.rest3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Black
        Me.Panel21.Controls.Add(Me.rest2b)
        Me.Panel21.Controls.Add(Me.quot2)
        Me.Panel21.Controls.Add(Me.rest2a)
        Me.Panel21.Location = New System.Drawing.Point(163, 121)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(100, 32)
        Me.Panel21.TabIndex = 3027
        '
        'rest2b
        '
        Me.rest2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest2b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest2b.ForeColor = System.Drawing.Color.Red
        Me.rest2b.Location = New System.Drawing.Point(75, 1)
        Me.rest2b.Name = "rest2b"
        Me.rest2b.Size = New System.Drawing.Size(24, 30)
        Me.rest2b.TabIndex = 2881
        Me.rest2b.Text = "2"
        Me.rest2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot2
        '
        Me.quot2.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2.ForeColor = System.Drawing.Color.Red
        Me.quot2.Location = New System.Drawing.Point(0, 0)
        Me.quot2.Name = "quot2"
        Me.quot2.Size = New System.Drawing.Size(28, 32)
        Me.quot2.TabIndex = 2880
        Me.quot2.Text = "6"
        Me.quot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest2a
        '
        Me.rest2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest2a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest2a.ForeColor = System.Drawing.Color.Blue
        Me.rest2a.Location = New System.Drawing.Point(27, 1)
        Me.rest2a.Name = "rest2a"
        Me.rest2a.Size = New System.Drawing.Size(47, 30)
        Me.rest2a.TabIndex = 2879
        Me.rest2a.Text = "rest"
        Me.rest2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Controls.Add(Me.deel7)
        Me.Panel20.Controls.Add(Me.deler7)
        Me.Panel20.Controls.Add(Me.deeltal7)
        Me.Panel20.Location = New System.Drawing.Point(30, 330)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(72, 32)
        Me.Panel20.TabIndex = 3026
        '
        'deel7
        '
        Me.deel7.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
