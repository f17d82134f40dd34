Partial Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_20_mb))
        Me.T19.Location = New System.Drawing.Point(1, 313)
        Me.T19.Name = "T19"
        Me.T19.Size = New System.Drawing.Size(20, 30)
        Me.T19.TabIndex = 1136
        Me.T19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E18.BackColor = System.Drawing.Color.LemonChiffon
        Me.E18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E18.ForeColor = System.Drawing.Color.Blue
        Me.E18.Location = New System.Drawing.Point(19, 276)
        Me.E18.Name = "E18"
        Me.E18.Size = New System.Drawing.Size(20, 30)
        Me.E18.TabIndex = 1135
        Me.E18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T18.BackColor = System.Drawing.Color.LemonChiffon
        Me.T18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T18.ForeColor = System.Drawing.Color.Blue
        Me.T18.Location = New System.Drawing.Point(1, 276)
        Me.T18.Name = "T18"
        Me.T18.Size = New System.Drawing.Size(20, 30)
        Me.T18.TabIndex = 1134
        Me.T18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E17.BackColor = System.Drawing.Color.LemonChiffon
        Me.E17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E17.ForeColor = System.Drawing.Color.Blue
        Me.E17.Location = New System.Drawing.Point(19, 239)
        Me.E17.Name = "E17"
        Me.E17.Size = New System.Drawing.Size(20, 30)
        Me.E17.TabIndex = 1133
        Me.E17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T17.BackColor = System.Drawing.Color.LemonChiffon
        Me.T17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T17.ForeColor = System.Drawing.Color.Blue
        Me.T17.Location = New System.Drawing.Point(1, 239)
        Me.T17.Name = "T17"
        Me.T17.Size = New System.Drawing.Size(20, 30)
        Me.T17.TabIndex = 1132
        Me.T17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E16.BackColor = System.Drawing.Color.LemonChiffon
        Me.E16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E16.ForeColor = System.Drawing.Color.Blue
        Me.E16.Location = New System.Drawing.Point(19, 202)
        Me.E16.Name = "E16"
        Me.E16.Size = New System.Drawing.Size(20, 30)
        Me.E16.TabIndex = 1131
        Me.E16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T16.BackColor = System.Drawing.Color.LemonChiffon
        Me.T16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T16.ForeColor = System.Drawing.Color.Blue
        Me.T16.Location = New System.Drawing.Point(1, 202)
        Me.T16.Name = "T16"
        Me.T16.Size = New System.Drawing.Size(20, 30)
        Me.T16.TabIndex = 1130
        Me.T16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E15.BackColor = System.Drawing.Color.LemonChiffon
        Me.E15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E15.ForeColor = System.Drawing.Color.Blue
        Me.E15.Location = New System.Drawing.Point(19, 148)
        Me.E15.Name = "E15"
        Me.E15.Size = New System.Drawing.Size(20, 30)
        Me.E15.TabIndex = 1129
        Me.E15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T15.BackColor = System.Drawing.Color.LemonChiffon
        Me.T15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T15.ForeColor = System.Drawing.Color.Blue
        Me.T15.Location = New System.Drawing.Point(1, 148)
        Me.T15.Name = "T15"
        Me.T15.Size = New System.Drawing.Size(20, 30)
        Me.T15.TabIndex = 1128
        Me.T15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E14.BackColor = System.Drawing.Color.LemonChiffon
        Me.E14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E14.ForeColor = System.Drawing.Color.Blue
        Me.E14.Location = New System.Drawing.Point(19, 111)
        Me.E14.Name = "E14"
        Me.E14.Size = New System.Drawing.Size(20, 30)
        Me.E14.TabIndex = 1127
        Me.E14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T14.BackColor = System.Drawing.Color.LemonChiffon
        Me.T14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T14.ForeColor = System.Drawing.Color.Blue
        Me.T14.Location = New System.Drawing.Point(1, 111)
        Me.T14.Name = "T14"
        Me.T14.Size = New System.Drawing.Size(20, 30)
        Me.T14.TabIndex = 1126
        Me.T14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E13.BackColor = System.Drawing.Color.LemonChiffon
        Me.E13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E13.ForeColor = System.Drawing.Color.Blue
        Me.E13.Location = New System.Drawing.Point(19, 74)
        Me.E13.Name = "E13"
        Me.E13.Size = New System.Drawing.Size(20, 30)
        Me.E13.TabIndex = 1125
        Me.E13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T13.BackColor = System.Drawing.Color.LemonChiffon
        Me.T13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T13.ForeColor = System.Drawing.Color.Blue
        Me.T13.Location = New System.Drawing.Point(1, 74)
        Me.T13.Name = "T13"
        Me.T13.Size = New System.Drawing.Size(20, 30)
        Me.T13.TabIndex = 1124
        Me.T13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E12.BackColor = System.Drawing.Color.LemonChiffon
        Me.E12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E12.ForeColor = System.Drawing.Color.Blue
        Me.E12.Location = New System.Drawing.Point(19, 37)
        Me.E12.Name = "E12"
        Me.E12.Size = New System.Drawing.Size(20, 30)
        Me.E12.TabIndex = 1123
        Me.E12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T12.BackColor = System.Drawing.Color.LemonChiffon
        Me.T12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T12.ForeColor = System.Drawing.Color.Blue
        Me.T12.Location = New System.Drawing.Point(1, 37)
        Me.T12.Name = "T12"
        Me.T12.Size = New System.Drawing.Size(20, 30)
        Me.T12.TabIndex = 1122
        Me.T12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E11.BackColor = System.Drawing.Color.LemonChiffon
        Me.E11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E11.ForeColor = System.Drawing.Color.Blue
        Me.E11.Location = New System.Drawing.Point(19, 0)
        Me.E11.Name = "E11"
        Me.E11.Size = New System.Drawing.Size(20, 30)
        Me.E11.TabIndex = 1121
        Me.E11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T11.BackColor = System.Drawing.Color.LemonChiffon
        Me.T11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T11.ForeColor = System.Drawing.Color.Blue
        Me.T11.Location = New System.Drawing.Point(0, 0)
        Me.T11.Name = "T11"
        Me.T11.Size = New System.Drawing.Size(20, 30)
        Me.T11.TabIndex = 1120
        Me.T11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3b1
        '
        Me.Panel3b1.Controls.Add(Me.E10)
        Me.Panel3b1.Controls.Add(Me.T10)
        Me.Panel3b1.Controls.Add(Me.E9)
        Me.Panel3b1.Controls.Add(Me.T9)
        Me.Panel3b1.Controls.Add(Me.E8)
        Me.Panel3b1.Controls.Add(Me.T8)
        Me.Panel3b1.Controls.Add(Me.E7)
        Me.Panel3b1.Controls.Add(Me.T7)
        Me.Panel3b1.Controls.Add(Me.E6)
        Me.Panel3b1.Controls.Add(Me.T6)
        Me.Panel3b1.Controls.Add(Me.E5)
        Me.Panel3b1.Controls.Add(Me.T5)
        Me.Panel3b1.Controls.Add(Me.E4)
        Me.Panel3b1.Controls.Add(Me.T4)
        Me.Panel3b1.Controls.Add(Me.E3)
        Me.Panel3b1.Controls.Add(Me.T3)
        Me.Panel3b1.Controls.Add(Me.E2)
        Me.Panel3b1.Controls.Add(Me.T2)
        Me.Panel3b1.Controls.Add(Me.E1)
        Me.Panel3b1.Controls.Add(Me.T1)
        Me.Panel3b1.Location = New System.Drawing.Point(132, 77)
        Me.Panel3b1.Name = "Panel3b1"
        Me.Panel3b1.Size = New System.Drawing.Size(42, 385)
        Me.Panel3b1.TabIndex = 4541
        '
        'E10
        '
        Me.E10.BackColor = System.Drawing.Color.LemonChiffon
        Me.E10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E10.ForeColor = System.Drawing.Color.Blue
        Me.E10.Location = New System.Drawing.Point(18, 350)
        Me.E10.Name = "E10"
        Me.E10.Size = New System.Drawing.Size(20, 30)
        Me.E10.TabIndex = 1127
        Me.E10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T10
        '
        Me.T10.BackColor = System.Drawing.Color.LemonChiffon
        Me.T10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T10.ForeColor = System.Drawing.Color.Blue
        Me.T10.Location = New System.Drawing.Point(0, 350)
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(20, 30)
        Me.T10.TabIndex = 1126
        Me.T10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E9
        '
        Me.E9.BackColor = System.Drawing.Color.LemonChiffon
        Me.E9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E9.ForeColor = System.Drawing.Color.Blue
        Me.E9.Location = New System.Drawing.Point(19, 313)
        Me.E9.Name = "E9"
        Me.E9.Size = New System.Drawing.Size(20, 30)
        Me.E9.TabIndex = 1125
        Me.E9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T9
        '
        Me.T9.BackColor = System.Drawing.Color.LemonChiffon
        Me.T9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T9.ForeColor = System.Drawing.Color.Blue
        Me.T9.Location = New System.Drawing.Point(0, 313)
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(20, 30)
        Me.T9.TabIndex = 1124
        Me.T9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E8
        '
        Me.E8.BackColor = System.Drawing.Color.LemonChiffon
        Me.E8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E8.ForeColor = System.Drawing.Color.Blue
        Me.E8.Location = New System.Drawing.Point(19, 276)
        Me.E8.Name = "E8"
        Me.E8.Size = New System.Drawing.Size(20, 30)
        Me.E8.TabIndex = 1123
        Me.E8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T8
        '
        Me.T8.BackColor = System.Drawing.Color.LemonChiffon
        Me.T8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T8.ForeColor = System.Drawing.Color.Blue
        Me.T8.Location = New System.Drawing.Point(0, 276)
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(20, 30)
        Me.T8.TabIndex = 1122
        Me.T8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E7
        '
        Me.E7.BackColor = System.Drawing.Color.LemonChiffon
        Me.E7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E7.ForeColor = System.Drawing.Color.Blue
        Me.E7.Location = New System.Drawing.Point(19, 239)
        Me.E7.Name = "E7"
        Me.E7.Size = New System.Drawing.Size(20, 30)
        Me.E7.TabIndex = 1121
        Me.E7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T7
        '
        Me.T7.BackColor = System.Drawing.Color.LemonChiffon
        Me.T7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T7.ForeColor = System.Drawing.Color.Blue
        Me.T7.Location = New System.Drawing.Point(0, 239)
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(20, 30)
        Me.T7.TabIndex = 1120
        Me.T7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E6
        '
        Me.E6.BackColor = System.Drawing.Color.LemonChiffon
        Me.E6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E6.ForeColor = System.Drawing.Color.Blue
        Me.E6.Location = New System.Drawing.Point(19, 202)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(20, 30)
        Me.E6.TabIndex = 1119
        Me.E6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T6
        '
        Me.T6.BackColor = System.Drawing.Color.LemonChiffon
        Me.T6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T6.ForeColor = System.Drawing.Color.Blue
        Me.T6.Location = New System.Drawing.Point(0, 202)
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(20, 30)
        Me.T6.TabIndex = 1118
        Me.T6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E5
        '
        Me.E5.BackColor = System.Drawing.Color.LemonChiffon
        Me.E5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E5.ForeColor = System.Drawing.Color.Blue
        Me.E5.Location = New System.Drawing.Point(20, 148)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(20, 30)
        Me.E5.TabIndex = 1117
        Me.E5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T5
        '
        Me.T5.BackColor = System.Drawing.Color.LemonChiffon
        Me.T5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T5.ForeColor = System.Drawing.Color.Blue
        Me.T5.Location = New System.Drawing.Point(0, 148)
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(20, 30)
        Me.T5.TabIndex = 1116
        Me.T5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E4
        '
        Me.E4.BackColor = System.Drawing.Color.LemonChiffon
        Me.E4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4.ForeColor = System.Drawing.Color.Blue
        Me.E4.Location = New System.Drawing.Point(20, 111)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(20, 30)
        Me.E4.TabIndex = 1115
        Me.E4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.LemonChiffon
        Me.T4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4.ForeColor = System.Drawing.Color.Blue
        Me.T4.Location = New System.Drawing.Point(0, 111)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(20, 30)
        Me.T4.TabIndex = 1114
        Me.T4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E3
        '
        Me.E3.BackColor = System.Drawing.Color.LemonChiffon
        Me.E3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3.ForeColor = System.Drawing.Color.Blue
        Me.E3.Location = New System.Drawing.Point(20, 74)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(20, 30)
        Me.E3.TabIndex = 1113
        Me.E3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.LemonChiffon
        Me.T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.ForeColor = System.Drawing.Color.Blue
        Me.T3.Location = New System.Drawing.Point(0, 74)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(20, 30)
        Me.T3.TabIndex = 1112
        Me.T3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E2
        '
        Me.E2.BackColor = System.Drawing.Color.LemonChiffon
        Me.E2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.ForeColor = System.Drawing.Color.Blue
        Me.E2.Location = New System.Drawing.Point(20, 37)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(20, 30)
        Me.E2.TabIndex = 1111
        Me.E2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T2
        '
        Me.T2.BackColor = System.Drawing.Color.LemonChiffon
        Me.T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2.ForeColor = System.Drawing.Color.Blue
        Me.T2.Location = New System.Drawing.Point(0, 37)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(20, 30)
        Me.T2.TabIndex = 1110
        Me.T2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E1
        '
        Me.E1.BackColor = System.Drawing.Color.LemonChiffon
        Me.E1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1.ForeColor = System.Drawing.Color.Blue
        Me.E1.Location = New System.Drawing.Point(22, 0)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(20, 30)
        Me.E1.TabIndex = 1109
        Me.E1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T1
        '
        Me.T1.BackColor = System.Drawing.Color.LemonChiffon
        Me.T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.ForeColor = System.Drawing.Color.Blue
        Me.T1.Location = New System.Drawing.Point(0, 0)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(20, 30)
        Me.T1.TabIndex = 1108
        Me.T1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef40
        '
        Me.Oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef40.ForeColor = System.Drawing.Color.Black
        Me.Oef40.Location = New System.Drawing.Point(532, 427)
        Me.Oef40.Name = "Oef40"
        Me.Oef40.Size = New System.Drawing.Size(120, 30)
        Me.Oef40.TabIndex = 4500
        Me.Oef40.Text = "5 + 8  ="
        Me.Oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef39
        '
        Me.Oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef39.ForeColor = System.Drawing.Color.Black
        Me.Oef39.Location = New System.Drawing.Point(532, 390)
        Me.Oef39.Name = "Oef39"
        Me.Oef39.Size = New System.Drawing.Size(120, 30)
        Me.Oef39.TabIndex = 4499
        Me.Oef39.Text = "6 + 7  ="
        Me.Oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef38
        '
        Me.Oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef38.ForeColor = System.Drawing.Color.Black
        Me.Oef38.Location = New System.Drawing.Point(532, 353)
        Me.Oef38.Name = "Oef38"
        Me.Oef38.Size = New System.Drawing.Size(120, 30)
        Me.Oef38.TabIndex = 4498
        Me.Oef38.Text = "8 + 4  ="
        Me.Oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef37
        '
        Me.Oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef37.ForeColor = System.Drawing.Color.Black
        Me.Oef37.Location = New System.Drawing.Point(532, 316)
        Me.Oef37.Name = "Oef37"
        Me.Oef37.Size = New System.Drawing.Size(120, 30)
        Me.Oef37.TabIndex = 4497
        Me.Oef37.Text = "9 + 3  ="
        Me.Oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef30
        '
        Me.Oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef30.ForeColor = System.Drawing.Color.Black
        Me.Oef30.Location = New System.Drawing.Point(359, 427)
        Me.Oef30.Name = "Oef30"
        Me.Oef30.Size = New System.Drawing.Size(120, 30)
        Me.Oef30.TabIndex = 4496
        Me.Oef30.Text = "7 + 5  ="
        Me.Oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef29
        '
        Me.Oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef29.ForeColor = System.Drawing.Color.Black
        Me.Oef29.Location = New System.Drawing.Point(359, 390)
        Me.Oef29.Name = "Oef29"
        Me.Oef29.Size = New System.Drawing.Size(120, 30)
        Me.Oef29.TabIndex = 4495
        Me.Oef29.Text = "8 + 9  ="
        Me.Oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef28
        '
        Me.Oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef28.ForeColor = System.Drawing.Color.Black
        Me.Oef28.Location = New System.Drawing.Point(359, 353)
        Me.Oef28.Name = "Oef28"
        Me.Oef28.Size = New System.Drawing.Size(120, 30)
        Me.Oef28.TabIndex = 4494
        Me.Oef28.Text = "6 + 5  ="
        Me.Oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef27
        '
        Me.Oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef27.ForeColor = System.Drawing.Color.Black
        Me.Oef27.Location = New System.Drawing.Point(359, 316)
        Me.Oef27.Name = "Oef27"
        Me.Oef27.Size = New System.Drawing.Size(120, 30)
        Me.Oef27.TabIndex = 4493
        Me.Oef27.Text = "4 + 7  ="
        Me.Oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef20
        '
        Me.Oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef20.ForeColor = System.Drawing.Color.Black
        Me.Oef20.Location = New System.Drawing.Point(187, 427)
        Me.Oef20.Name = "Oef20"
        Me.Oef20.Size = New System.Drawing.Size(120, 30)
        Me.Oef20.TabIndex = 4492
        Me.Oef20.Text = "9 + 8  ="
        Me.Oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef19
        '
        Me.Oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef19.ForeColor = System.Drawing.Color.Black
        Me.Oef19.Location = New System.Drawing.Point(187, 390)
        Me.Oef19.Name = "Oef19"
        Me.Oef19.Size = New System.Drawing.Size(120, 30)
        Me.Oef19.TabIndex = 4491
        Me.Oef19.Text = "3 + 8  ="
        Me.Oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef18
        '
        Me.Oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef18.ForeColor = System.Drawing.Color.Black
        Me.Oef18.Location = New System.Drawing.Point(187, 353)
        Me.Oef18.Name = "Oef18"
        Me.Oef18.Size = New System.Drawing.Size(120, 30)
        Me.Oef18.TabIndex = 4490
        Me.Oef18.Text = "4 + 9  ="
        Me.Oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef17
        '
        Me.Oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef17.ForeColor = System.Drawing.Color.Black
        Me.Oef17.Location = New System.Drawing.Point(187, 316)
        Me.Oef17.Name = "Oef17"
        Me.Oef17.Size = New System.Drawing.Size(120, 30)
        Me.Oef17.TabIndex = 4489
        Me.Oef17.Text = "8 + 8  ="
        Me.Oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef10
        '
        Me.Oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef10.ForeColor = System.Drawing.Color.Black
        Me.Oef10.Location = New System.Drawing.Point(15, 427)
        Me.Oef10.Name = "Oef10"
        Me.Oef10.Size = New System.Drawing.Size(120, 30)
        Me.Oef10.TabIndex = 4488
        Me.Oef10.Text = "7 + 4  ="
        Me.Oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef9
        '
        Me.Oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef9.ForeColor = System.Drawing.Color.Black
        Me.Oef9.Location = New System.Drawing.Point(15, 390)
        Me.Oef9.Name = "Oef9"
        Me.Oef9.Size = New System.Drawing.Size(120, 30)
        Me.Oef9.TabIndex = 4487
        Me.Oef9.Text = "8 + 3  ="
        Me.Oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef8
        '
        Me.Oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef8.ForeColor = System.Drawing.Color.Black
        Me.Oef8.Location = New System.Drawing.Point(15, 353)
        Me.Oef8.Name = "Oef8"
        Me.Oef8.Size = New System.Drawing.Size(120, 30)
        Me.Oef8.TabIndex = 4486
        Me.Oef8.Text = "8 + 7  ="
        Me.Oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef7
        '
        Me.Oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef7.ForeColor = System.Drawing.Color.Black
        Me.Oef7.Location = New System.Drawing.Point(15, 316)
        Me.Oef7.Name = "Oef7"
        Me.Oef7.Size = New System.Drawing.Size(120, 30)
        Me.Oef7.TabIndex = 4485
        Me.Oef7.Text = "9 + 2  ="
        Me.Oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef36
        '
        Me.Oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef36.ForeColor = System.Drawing.Color.Black
        Me.Oef36.Location = New System.Drawing.Point(532, 279)
        Me.Oef36.Name = "Oef36"
        Me.Oef36.Size = New System.Drawing.Size(120, 30)
        Me.Oef36.TabIndex = 4484
        Me.Oef36.Text = "5 + 9  ="
        Me.Oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef35
        '
        Me.Oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef35.ForeColor = System.Drawing.Color.Black
        Me.Oef35.Location = New System.Drawing.Point(532, 225)
        Me.Oef35.Name = "Oef35"
        Me.Oef35.Size = New System.Drawing.Size(120, 30)
        Me.Oef35.TabIndex = 4483
        Me.Oef35.Text = "7 + 9  ="
        Me.Oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef34
        '
        Me.Oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef34.ForeColor = System.Drawing.Color.Black
        Me.Oef34.Location = New System.Drawing.Point(532, 188)
        Me.Oef34.Name = "Oef34"
        Me.Oef34.Size = New System.Drawing.Size(120, 30)
        Me.Oef34.TabIndex = 4482
        Me.Oef34.Text = "8 + 5  ="
        Me.Oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef33
        '
        Me.Oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef33.ForeColor = System.Drawing.Color.Black
        Me.Oef33.Location = New System.Drawing.Point(532, 151)
        Me.Oef33.Name = "Oef33"
        Me.Oef33.Size = New System.Drawing.Size(120, 30)
        Me.Oef33.TabIndex = 4481
        Me.Oef33.Text = "5 + 7  ="
        Me.Oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef32
        '
        Me.Oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef32.ForeColor = System.Drawing.Color.Black
        Me.Oef32.Location = New System.Drawing.Point(532, 114)
        Me.Oef32.Name = "Oef32"
        Me.Oef32.Size = New System.Drawing.Size(120, 30)
        Me.Oef32.TabIndex = 4480
        Me.Oef32.Text = "6 + 9  ="
        Me.Oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef26
        '
        Me.Oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef26.ForeColor = System.Drawing.Color.Black
        Me.Oef26.Location = New System.Drawing.Point(359, 279)
        Me.Oef26.Name = "Oef26"
        Me.Oef26.Size = New System.Drawing.Size(120, 30)
        Me.Oef26.TabIndex = 4479
        Me.Oef26.Text = "3 + 9  ="
        Me.Oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef25
        '
        Me.Oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef25.ForeColor = System.Drawing.Color.Black
        Me.Oef25.Location = New System.Drawing.Point(359, 225)
        Me.Oef25.Name = "Oef25"
        Me.Oef25.Size = New System.Drawing.Size(120, 30)
        Me.Oef25.TabIndex = 4478
        Me.Oef25.Text = "5 + 6  ="
        Me.Oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef24
        '
        Me.Oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef24.ForeColor = System.Drawing.Color.Black
        Me.Oef24.Location = New System.Drawing.Point(359, 188)
        Me.Oef24.Name = "Oef24"
        Me.Oef24.Size = New System.Drawing.Size(120, 30)
        Me.Oef24.TabIndex = 4477
        Me.Oef24.Text = "6 + 7  ="
        Me.Oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef23
        '
        Me.Oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef23.ForeColor = System.Drawing.Color.Black
        Me.Oef23.Location = New System.Drawing.Point(359, 151)
        Me.Oef23.Name = "Oef23"
        Me.Oef23.Size = New System.Drawing.Size(120, 30)
        Me.Oef23.TabIndex = 4476
        Me.Oef23.Text = "7 + 8  ="
        Me.Oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef22
        '
        Me.Oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef22.ForeColor = System.Drawing.Color.Black
        Me.Oef22.Location = New System.Drawing.Point(359, 114)
        Me.Oef22.Name = "Oef22"
        Me.Oef22.Size = New System.Drawing.Size(120, 30)
        Me.Oef22.TabIndex = 4475
        Me.Oef22.Text = "8 + 6  ="
        Me.Oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef16
        '
        Me.Oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef16.ForeColor = System.Drawing.Color.Black
        Me.Oef16.Location = New System.Drawing.Point(187, 279)
        Me.Oef16.Name = "Oef16"
        Me.Oef16.Size = New System.Drawing.Size(120, 30)
        Me.Oef16.TabIndex = 4474
        Me.Oef16.Text = "9 + 6  ="
        Me.Oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info2a
        '
        Me.info2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.info2a.Cursor = System.Windows.Forms.Cursors.No
        Me.info2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2a.ForeColor = System.Drawing.Color.Blue
        Me.info2a.Location = New System.Drawing.Point(5, 542)
        Me.info2a.Name = "info2a"
        Me.info2a.Size = New System.Drawing.Size(868, 44)
        Me.info2a.TabIndex = 4356
        Me.info2a.Text = "Probeer juist en vlug te werken."
        Me.info2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info2a.Visible = False
        '
        'Oef15
        '
        Me.Oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef15.ForeColor = System.Drawing.Color.Black
        Me.Oef15.Location = New System.Drawing.Point(187, 225)
        Me.Oef15.Name = "Oef15"
        Me.Oef15.Size = New System.Drawing.Size(120, 30)
        Me.Oef15.TabIndex = 4473
        Me.Oef15.Text = "4 + 8  ="
        Me.Oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info1a
        '
        Me.info1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.info1a.Cursor = System.Windows.Forms.Cursors.No
        Me.info1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1a.ForeColor = System.Drawing.Color.Red
        Me.info1a.Location = New System.Drawing.Point(5, 463)
        Me.info1a.Name = "info1a"
        Me.info1a.Size = New System.Drawing.Size(868, 83)
        Me.info1a.TabIndex = 4355
        Me.info1a.Text = "Als de eerste oefening ingevuld is, verschijnt rechts onderaan een chronometer."
        Me.info1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info1a.Visible = False
        '
        'Oef14
        '
        Me.Oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef14.ForeColor = System.Drawing.Color.Black
        Me.Oef14.Location = New System.Drawing.Point(187, 188)
        Me.Oef14.Name = "Oef14"
        Me.Oef14.Size = New System.Drawing.Size(120, 30)
        Me.Oef14.TabIndex = 4472
        Me.Oef14.Text = "2 + 9  ="
        Me.Oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef13
        '
        Me.Oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef13.ForeColor = System.Drawing.Color.Black
        Me.Oef13.Location = New System.Drawing.Point(187, 151)
        Me.Oef13.Name = "Oef13"
        Me.Oef13.Size = New System.Drawing.Size(120, 30)
        Me.Oef13.TabIndex = 4471
        Me.Oef13.Text = "8 + 4  ="
        Me.Oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef12
        '
        Me.Oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef12.ForeColor = System.Drawing.Color.Black
        Me.Oef12.Location = New System.Drawing.Point(187, 114)
        Me.Oef12.Name = "Oef12"
        Me.Oef12.Size = New System.Drawing.Size(120, 30)
        Me.Oef12.TabIndex = 4470
        Me.Oef12.Text = "6 + 6  ="
        Me.Oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef6
        '
        Me.Oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef6.ForeColor = System.Drawing.Color.Black
        Me.Oef6.Location = New System.Drawing.Point(15, 279)
        Me.Oef6.Name = "Oef6"
        Me.Oef6.Size = New System.Drawing.Size(120, 30)
        Me.Oef6.TabIndex = 4469
        Me.Oef6.Text = "9 + 5  ="
        Me.Oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef5
        '
        Me.Oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef5.ForeColor = System.Drawing.Color.Black
        Me.Oef5.Location = New System.Drawing.Point(15, 225)
        Me.Oef5.Name = "Oef5"
        Me.Oef5.Size = New System.Drawing.Size(120, 30)
        Me.Oef5.TabIndex = 4468
        Me.Oef5.Text = "5 + 8  ="
        Me.Oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef4
        '
        Me.Oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef4.ForeColor = System.Drawing.Color.Black
        Me.Oef4.Location = New System.Drawing.Point(15, 188)
        Me.Oef4.Name = "Oef4"
        Me.Oef4.Size = New System.Drawing.Size(120, 30)
        Me.Oef4.TabIndex = 4467
        Me.Oef4.Text = "7 + 6  ="
        Me.Oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef3
        '
        Me.Oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef3.ForeColor = System.Drawing.Color.Black
        Me.Oef3.Location = New System.Drawing.Point(15, 151)
        Me.Oef3.Name = "Oef3"
        Me.Oef3.Size = New System.Drawing.Size(120, 30)
        Me.Oef3.TabIndex = 4466
        Me.Oef3.Text = "9 + 7  ="
        Me.Oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef2
        '
        Me.Oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef2.ForeColor = System.Drawing.Color.Black
        Me.Oef2.Location = New System.Drawing.Point(15, 114)
        Me.Oef2.Name = "Oef2"
        Me.Oef2.Size = New System.Drawing.Size(120, 30)
        Me.Oef2.TabIndex = 4465
        Me.Oef2.Text = "9 + 4  ="
        Me.Oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef31
        '
        Me.Oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef31.ForeColor = System.Drawing.Color.Black
        Me.Oef31.Location = New System.Drawing.Point(532, 77)
        Me.Oef31.Name = "Oef31"
        Me.Oef31.Size = New System.Drawing.Size(120, 30)
        Me.Oef31.TabIndex = 4464
        Me.Oef31.Text = "7 + 7  ="
        Me.Oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef21
        '
        Me.Oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef21.ForeColor = System.Drawing.Color.Black
        Me.Oef21.Location = New System.Drawing.Point(359, 77)
        Me.Oef21.Name = "Oef21"
        Me.Oef21.Size = New System.Drawing.Size(120, 30)
        Me.Oef21.TabIndex = 4463
        Me.Oef21.Text = "9 + 3  ="
        Me.Oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef11
        '
        Me.Oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef11.ForeColor = System.Drawing.Color.Black
        Me.Oef11.Location = New System.Drawing.Point(187, 77)
        Me.Oef11.Name = "Oef11"
        Me.Oef11.Size = New System.Drawing.Size(120, 30)
        Me.Oef11.TabIndex = 4462
        Me.Oef11.Text = "9 + 9  ="
        Me.Oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef1
        '
        Me.Oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef1.ForeColor = System.Drawing.Color.Black
        Me.Oef1.Location = New System.Drawing.Point(15, 77)
        Me.Oef1.Name = "Oef1"
        Me.Oef1.Size = New System.Drawing.Size(120, 30)
        Me.Oef1.TabIndex = 4461
        Me.Oef1.Text = "6 + 8  ="
        Me.Oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1c
        '
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(762, 135)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(42, 42)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 4379
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.hulp4)
        Me.Panel10.Controls.Add(Me.hulp3)
        Me.Panel10.Controls.Add(Me.hulp2)
        Me.Panel10.Controls.Add(Me.hulp1)
        Me.Panel10.Location = New System.Drawing.Point(5, 464)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(363, 122)
        Me.Panel10.TabIndex = 2130
        '
        'hulp4
        '
        Me.hulp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
