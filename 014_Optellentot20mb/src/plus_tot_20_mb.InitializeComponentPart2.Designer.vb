Partial Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    'Noodzakelijk voor de Windows Form-Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        'Init label Is32
        Is32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is32.ForeColor = System.Drawing.Color.Blue
        Is32.Location = New System.Drawing.Point(0, 39)
        Is32.Name = "Is32"
        Is32.Size = New System.Drawing.Size(40, 30)
        Is32.TabIndex = 4542
        Is32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is31
        '
        Is31.BackColor = System.Drawing.Color.LemonChiffon
        Is31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is31.ForeColor = System.Drawing.Color.Blue
        Is31.Location = New System.Drawing.Point(0, 2)
        Is31.Name = "Is31"
        Is31.Size = New System.Drawing.Size(40, 30)
        Is31.TabIndex = 4541
        Is31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3c3
        '
        Panel3c3.Controls.Add(Is30)
        Panel3c3.Controls.Add(Is29)
        Panel3c3.Controls.Add(Is28)
        Panel3c3.Controls.Add(Is27)
        Panel3c3.Controls.Add(Is26)
        Panel3c3.Controls.Add(Is25)
        Panel3c3.Controls.Add(Is24)
        Panel3c3.Controls.Add(Is23)
        Panel3c3.Controls.Add(Is22)
        Panel3c3.Controls.Add(Is21)
        Panel3c3.Location = New System.Drawing.Point(478, 76)
        Panel3c3.Name = "Panel3c3"
        Panel3c3.Size = New System.Drawing.Size(42, 385)
        Panel3c3.TabIndex = 4547
        '
        'Init label Is30
        '
        Is30.BackColor = System.Drawing.Color.LemonChiffon
        Is30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is30.ForeColor = System.Drawing.Color.Blue
        Is30.Location = New System.Drawing.Point(0, 352)
        Is30.Name = "Is30"
        Is30.Size = New System.Drawing.Size(40, 30)
        Is30.TabIndex = 4545
        Is30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is29
        '
        Is29.BackColor = System.Drawing.Color.LemonChiffon
        Is29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is29.ForeColor = System.Drawing.Color.Blue
        Is29.Location = New System.Drawing.Point(0, 315)
        Is29.Name = "Is29"
        Is29.Size = New System.Drawing.Size(40, 30)
        Is29.TabIndex = 4544
        Is29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is28
        '
        Is28.BackColor = System.Drawing.Color.LemonChiffon
        Is28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is28.ForeColor = System.Drawing.Color.Blue
        Is28.Location = New System.Drawing.Point(0, 278)
        Is28.Name = "Is28"
        Is28.Size = New System.Drawing.Size(40, 30)
        Is28.TabIndex = 4543
        Is28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is27
        '
        Is27.BackColor = System.Drawing.Color.LemonChiffon
        Is27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is27.ForeColor = System.Drawing.Color.Blue
        Is27.Location = New System.Drawing.Point(0, 241)
        Is27.Name = "Is27"
        Is27.Size = New System.Drawing.Size(40, 30)
        Is27.TabIndex = 4542
        Is27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is26
        '
        Is26.BackColor = System.Drawing.Color.LemonChiffon
        Is26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is26.ForeColor = System.Drawing.Color.Blue
        Is26.Location = New System.Drawing.Point(0, 204)
        Is26.Name = "Is26"
        Is26.Size = New System.Drawing.Size(40, 30)
        Is26.TabIndex = 4541
        Is26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is25
        '
        Is25.BackColor = System.Drawing.Color.LemonChiffon
        Is25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is25.ForeColor = System.Drawing.Color.Blue
        Is25.Location = New System.Drawing.Point(0, 150)
        Is25.Name = "Is25"
        Is25.Size = New System.Drawing.Size(40, 30)
        Is25.TabIndex = 4540
        Is25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is24
        '
        Is24.BackColor = System.Drawing.Color.LemonChiffon
        Is24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is24.ForeColor = System.Drawing.Color.Blue
        Is24.Location = New System.Drawing.Point(0, 113)
        Is24.Name = "Is24"
        Is24.Size = New System.Drawing.Size(40, 30)
        Is24.TabIndex = 4539
        Is24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is23
        '
        Is23.BackColor = System.Drawing.Color.LemonChiffon
        Is23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is23.ForeColor = System.Drawing.Color.Blue
        Is23.Location = New System.Drawing.Point(0, 76)
        Is23.Name = "Is23"
        Is23.Size = New System.Drawing.Size(40, 30)
        Is23.TabIndex = 4538
        Is23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is22
        '
        Is22.BackColor = System.Drawing.Color.LemonChiffon
        Is22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is22.ForeColor = System.Drawing.Color.Blue
        Is22.Location = New System.Drawing.Point(0, 39)
        Is22.Name = "Is22"
        Is22.Size = New System.Drawing.Size(40, 30)
        Is22.TabIndex = 4537
        Is22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is21
        '
        Is21.BackColor = System.Drawing.Color.LemonChiffon
        Is21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is21.ForeColor = System.Drawing.Color.Blue
        Is21.Location = New System.Drawing.Point(0, 2)
        Is21.Name = "Is21"
        Is21.Size = New System.Drawing.Size(40, 30)
        Is21.TabIndex = 4536
        Is21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3c2
        '
        Panel3c2.Controls.Add(Is20)
        Panel3c2.Controls.Add(Is19)
        Panel3c2.Controls.Add(Is18)
        Panel3c2.Controls.Add(Is17)
        Panel3c2.Controls.Add(Is16)
        Panel3c2.Controls.Add(Is15)
        Panel3c2.Controls.Add(Is14)
        Panel3c2.Controls.Add(Is13)
        Panel3c2.Controls.Add(Is12)
        Panel3c2.Controls.Add(Is11)
        Panel3c2.Location = New System.Drawing.Point(306, 77)
        Panel3c2.Name = "Panel3c2"
        Panel3c2.Size = New System.Drawing.Size(42, 385)
        Panel3c2.TabIndex = 4546
        '
        'Init label Is20
        '
        Is20.BackColor = System.Drawing.Color.LemonChiffon
        Is20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is20.ForeColor = System.Drawing.Color.Blue
        Is20.Location = New System.Drawing.Point(0, 350)
        Is20.Name = "Is20"
        Is20.Size = New System.Drawing.Size(40, 30)
        Is20.TabIndex = 4540
        Is20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is19
        '
        Is19.BackColor = System.Drawing.Color.LemonChiffon
        Is19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is19.ForeColor = System.Drawing.Color.Blue
        Is19.Location = New System.Drawing.Point(0, 313)
        Is19.Name = "Is19"
        Is19.Size = New System.Drawing.Size(40, 30)
        Is19.TabIndex = 4539
        Is19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is18
        '
        Is18.BackColor = System.Drawing.Color.LemonChiffon
        Is18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is18.ForeColor = System.Drawing.Color.Blue
        Is18.Location = New System.Drawing.Point(0, 276)
        Is18.Name = "Is18"
        Is18.Size = New System.Drawing.Size(40, 30)
        Is18.TabIndex = 4538
        Is18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is17
        '
        Is17.BackColor = System.Drawing.Color.LemonChiffon
        Is17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is17.ForeColor = System.Drawing.Color.Blue
        Is17.Location = New System.Drawing.Point(0, 239)
        Is17.Name = "Is17"
        Is17.Size = New System.Drawing.Size(40, 30)
        Is17.TabIndex = 4537
        Is17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is16
        '
        Is16.BackColor = System.Drawing.Color.LemonChiffon
        Is16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is16.ForeColor = System.Drawing.Color.Blue
        Is16.Location = New System.Drawing.Point(0, 202)
        Is16.Name = "Is16"
        Is16.Size = New System.Drawing.Size(40, 30)
        Is16.TabIndex = 4536
        Is16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is15
        '
        Is15.BackColor = System.Drawing.Color.LemonChiffon
        Is15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is15.ForeColor = System.Drawing.Color.Blue
        Is15.Location = New System.Drawing.Point(0, 148)
        Is15.Name = "Is15"
        Is15.Size = New System.Drawing.Size(40, 30)
        Is15.TabIndex = 4535
        Is15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is14
        '
        Is14.BackColor = System.Drawing.Color.LemonChiffon
        Is14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is14.ForeColor = System.Drawing.Color.Blue
        Is14.Location = New System.Drawing.Point(0, 111)
        Is14.Name = "Is14"
        Is14.Size = New System.Drawing.Size(40, 30)
        Is14.TabIndex = 4534
        Is14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is13
        '
        Is13.BackColor = System.Drawing.Color.LemonChiffon
        Is13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is13.ForeColor = System.Drawing.Color.Blue
        Is13.Location = New System.Drawing.Point(0, 74)
        Is13.Name = "Is13"
        Is13.Size = New System.Drawing.Size(40, 30)
        Is13.TabIndex = 4533
        Is13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is12
        '
        Is12.BackColor = System.Drawing.Color.LemonChiffon
        Is12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is12.ForeColor = System.Drawing.Color.Blue
        Is12.Location = New System.Drawing.Point(0, 37)
        Is12.Name = "Is12"
        Is12.Size = New System.Drawing.Size(40, 30)
        Is12.TabIndex = 4532
        Is12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is11
        '
        Is11.BackColor = System.Drawing.Color.LemonChiffon
        Is11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is11.ForeColor = System.Drawing.Color.Blue
        Is11.Location = New System.Drawing.Point(0, 0)
        Is11.Name = "Is11"
        Is11.Size = New System.Drawing.Size(40, 30)
        Is11.TabIndex = 4531
        Is11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3c1
        '
        Panel3c1.Controls.Add(Is10)
        Panel3c1.Controls.Add(Is9)
        Panel3c1.Controls.Add(Is8)
        Panel3c1.Controls.Add(Is7)
        Panel3c1.Controls.Add(Is6)
        Panel3c1.Controls.Add(Is5)
        Panel3c1.Controls.Add(Is4)
        Panel3c1.Controls.Add(Is3)
        Panel3c1.Controls.Add(Is2)
        Panel3c1.Controls.Add(Is01)
        Panel3c1.Location = New System.Drawing.Point(133, 77)
        Panel3c1.Name = "Panel3c1"
        Panel3c1.Size = New System.Drawing.Size(42, 385)
        Panel3c1.TabIndex = 4545
        '
        'Init label Is10
        '
        Is10.BackColor = System.Drawing.Color.LemonChiffon
        Is10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is10.ForeColor = System.Drawing.Color.Blue
        Is10.Location = New System.Drawing.Point(0, 350)
        Is10.Name = "Is10"
        Is10.Size = New System.Drawing.Size(40, 30)
        Is10.TabIndex = 4535
        Is10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is9
        '
        Is9.BackColor = System.Drawing.Color.LemonChiffon
        Is9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is9.ForeColor = System.Drawing.Color.Blue
        Is9.Location = New System.Drawing.Point(0, 313)
        Is9.Name = "Is9"
        Is9.Size = New System.Drawing.Size(40, 30)
        Is9.TabIndex = 4534
        Is9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is8
        '
        Is8.BackColor = System.Drawing.Color.LemonChiffon
        Is8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is8.ForeColor = System.Drawing.Color.Blue
        Is8.Location = New System.Drawing.Point(0, 276)
        Is8.Name = "Is8"
        Is8.Size = New System.Drawing.Size(40, 30)
        Is8.TabIndex = 4533
        Is8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is7
        '
        Is7.BackColor = System.Drawing.Color.LemonChiffon
        Is7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is7.ForeColor = System.Drawing.Color.Blue
        Is7.Location = New System.Drawing.Point(0, 239)
        Is7.Name = "Is7"
        Is7.Size = New System.Drawing.Size(40, 30)
        Is7.TabIndex = 4532
        Is7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is6
        '
        Is6.BackColor = System.Drawing.Color.LemonChiffon
        Is6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is6.ForeColor = System.Drawing.Color.Blue
        Is6.Location = New System.Drawing.Point(0, 202)
        Is6.Name = "Is6"
        Is6.Size = New System.Drawing.Size(40, 30)
        Is6.TabIndex = 4531
        Is6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is5
        '
        Is5.BackColor = System.Drawing.Color.LemonChiffon
        Is5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is5.ForeColor = System.Drawing.Color.Blue
        Is5.Location = New System.Drawing.Point(0, 148)
        Is5.Name = "Is5"
        Is5.Size = New System.Drawing.Size(40, 30)
        Is5.TabIndex = 4530
        Is5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is4
        '
        Is4.BackColor = System.Drawing.Color.LemonChiffon
        Is4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is4.ForeColor = System.Drawing.Color.Blue
        Is4.Location = New System.Drawing.Point(0, 111)
        Is4.Name = "Is4"
        Is4.Size = New System.Drawing.Size(40, 30)
        Is4.TabIndex = 4529
        Is4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is3
        '
        Is3.BackColor = System.Drawing.Color.LemonChiffon
        Is3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is3.ForeColor = System.Drawing.Color.Blue
        Is3.Location = New System.Drawing.Point(0, 74)
        Is3.Name = "Is3"
        Is3.Size = New System.Drawing.Size(40, 30)
        Is3.TabIndex = 4528
        Is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is2
        '
        Is2.BackColor = System.Drawing.Color.LemonChiffon
        Is2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is2.ForeColor = System.Drawing.Color.Blue
        Is2.Location = New System.Drawing.Point(0, 37)
        Is2.Name = "Is2"
        Is2.Size = New System.Drawing.Size(40, 30)
        Is2.TabIndex = 4527
        Is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label Is01
        '
        Is01.BackColor = System.Drawing.Color.LemonChiffon
        Is01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Is01.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Is01.ForeColor = System.Drawing.Color.Blue
        Is01.Location = New System.Drawing.Point(0, 0)
        Is01.Name = "Is01"
        Is01.Size = New System.Drawing.Size(40, 30)
        Is01.TabIndex = 4526
        Is01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3b4
        '
        Panel3b4.Controls.Add(E40)
        Panel3b4.Controls.Add(T40)
        Panel3b4.Controls.Add(E39)
        Panel3b4.Controls.Add(T39)
        Panel3b4.Controls.Add(E38)
        Panel3b4.Controls.Add(T38)
        Panel3b4.Controls.Add(E37)
        Panel3b4.Controls.Add(T37)
        Panel3b4.Controls.Add(E36)
        Panel3b4.Controls.Add(T36)
        Panel3b4.Controls.Add(E35)
        Panel3b4.Controls.Add(T35)
        Panel3b4.Controls.Add(E34)
        Panel3b4.Controls.Add(T34)
        Panel3b4.Controls.Add(E33)
        Panel3b4.Controls.Add(T33)
        Panel3b4.Controls.Add(E32)
        Panel3b4.Controls.Add(T32)
        Panel3b4.Controls.Add(E31)
        Panel3b4.Controls.Add(T31)
        Panel3b4.Location = New System.Drawing.Point(650, 76)
        Panel3b4.Name = "Panel3b4"
        Panel3b4.Size = New System.Drawing.Size(42, 385)
        Panel3b4.TabIndex = 4544
        '
        'Init label E40
        '
        E40.BackColor = System.Drawing.Color.LemonChiffon
        E40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E40.ForeColor = System.Drawing.Color.Blue
        E40.Location = New System.Drawing.Point(21, 351)
        E40.Name = "E40"
        E40.Size = New System.Drawing.Size(20, 30)
        E40.TabIndex = 1163
        E40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T40
        '
        T40.BackColor = System.Drawing.Color.LemonChiffon
        T40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T40.ForeColor = System.Drawing.Color.Blue
        T40.Location = New System.Drawing.Point(1, 351)
        T40.Name = "T40"
        T40.Size = New System.Drawing.Size(20, 30)
        T40.TabIndex = 1162
        T40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E39
        '
        E39.BackColor = System.Drawing.Color.LemonChiffon
        E39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E39.ForeColor = System.Drawing.Color.Blue
        E39.Location = New System.Drawing.Point(21, 314)
        E39.Name = "E39"
        E39.Size = New System.Drawing.Size(20, 30)
        E39.TabIndex = 1161
        E39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T39
        '
        T39.BackColor = System.Drawing.Color.LemonChiffon
        T39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T39.ForeColor = System.Drawing.Color.Blue
        T39.Location = New System.Drawing.Point(1, 314)
        T39.Name = "T39"
        T39.Size = New System.Drawing.Size(20, 30)
        T39.TabIndex = 1160
        T39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E38
        '
        E38.BackColor = System.Drawing.Color.LemonChiffon
        E38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E38.ForeColor = System.Drawing.Color.Blue
        E38.Location = New System.Drawing.Point(21, 277)
        E38.Name = "E38"
        E38.Size = New System.Drawing.Size(20, 30)
        E38.TabIndex = 1159
        E38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T38
        '
        T38.BackColor = System.Drawing.Color.LemonChiffon
        T38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T38.ForeColor = System.Drawing.Color.Blue
        T38.Location = New System.Drawing.Point(1, 277)
        T38.Name = "T38"
        T38.Size = New System.Drawing.Size(20, 30)
        T38.TabIndex = 1158
        T38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E37
        '
        E37.BackColor = System.Drawing.Color.LemonChiffon
        E37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E37.ForeColor = System.Drawing.Color.Blue
        E37.Location = New System.Drawing.Point(20, 240)
        E37.Name = "E37"
        E37.Size = New System.Drawing.Size(20, 30)
        E37.TabIndex = 1157
        E37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T37
        '
        T37.BackColor = System.Drawing.Color.LemonChiffon
        T37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T37.ForeColor = System.Drawing.Color.Blue
        T37.Location = New System.Drawing.Point(0, 240)
        T37.Name = "T37"
        T37.Size = New System.Drawing.Size(20, 30)
        T37.TabIndex = 1156
        T37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E36
        '
        E36.BackColor = System.Drawing.Color.LemonChiffon
        E36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E36.ForeColor = System.Drawing.Color.Blue
        E36.Location = New System.Drawing.Point(20, 203)
        E36.Name = "E36"
        E36.Size = New System.Drawing.Size(20, 30)
        E36.TabIndex = 1155
        E36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T36
        '
        T36.BackColor = System.Drawing.Color.LemonChiffon
        T36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T36.ForeColor = System.Drawing.Color.Blue
        T36.Location = New System.Drawing.Point(0, 203)
        T36.Name = "T36"
        T36.Size = New System.Drawing.Size(20, 30)
        T36.TabIndex = 1154
        T36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E35
        '
        E35.BackColor = System.Drawing.Color.LemonChiffon
        E35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E35.ForeColor = System.Drawing.Color.Blue
        E35.Location = New System.Drawing.Point(20, 149)
        E35.Name = "E35"
        E35.Size = New System.Drawing.Size(20, 30)
        E35.TabIndex = 1153
        E35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T35
        '
        T35.BackColor = System.Drawing.Color.LemonChiffon
        T35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T35.ForeColor = System.Drawing.Color.Blue
        T35.Location = New System.Drawing.Point(0, 149)
        T35.Name = "T35"
        T35.Size = New System.Drawing.Size(20, 30)
        T35.TabIndex = 1152
        T35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E34
        '
        E34.BackColor = System.Drawing.Color.LemonChiffon
        E34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E34.ForeColor = System.Drawing.Color.Blue
        E34.Location = New System.Drawing.Point(20, 112)
        E34.Name = "E34"
        E34.Size = New System.Drawing.Size(20, 30)
        E34.TabIndex = 1151
        E34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T34
        '
        T34.BackColor = System.Drawing.Color.LemonChiffon
        T34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T34.ForeColor = System.Drawing.Color.Blue
        T34.Location = New System.Drawing.Point(0, 112)
        T34.Name = "T34"
        T34.Size = New System.Drawing.Size(20, 30)
        T34.TabIndex = 1150
        T34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E33
        '
        E33.BackColor = System.Drawing.Color.LemonChiffon
        E33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E33.ForeColor = System.Drawing.Color.Blue
        E33.Location = New System.Drawing.Point(20, 75)
        E33.Name = "E33"
        E33.Size = New System.Drawing.Size(20, 30)
        E33.TabIndex = 1149
        E33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T33
        '
        T33.BackColor = System.Drawing.Color.LemonChiffon
        T33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T33.ForeColor = System.Drawing.Color.Blue
        T33.Location = New System.Drawing.Point(0, 75)
        T33.Name = "T33"
        T33.Size = New System.Drawing.Size(20, 30)
        T33.TabIndex = 1148
        T33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E32
        '
        E32.BackColor = System.Drawing.Color.LemonChiffon
        E32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E32.ForeColor = System.Drawing.Color.Blue
        E32.Location = New System.Drawing.Point(20, 38)
        E32.Name = "E32"
        E32.Size = New System.Drawing.Size(20, 30)
        E32.TabIndex = 1147
        E32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T32
        '
        T32.BackColor = System.Drawing.Color.LemonChiffon
        T32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T32.ForeColor = System.Drawing.Color.Blue
        T32.Location = New System.Drawing.Point(0, 38)
        T32.Name = "T32"
        T32.Size = New System.Drawing.Size(20, 30)
        T32.TabIndex = 1146
        T32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E31
        '
        E31.BackColor = System.Drawing.Color.LemonChiffon
        E31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E31.ForeColor = System.Drawing.Color.Blue
        E31.Location = New System.Drawing.Point(19, 1)
        E31.Name = "E31"
        E31.Size = New System.Drawing.Size(20, 30)
        E31.TabIndex = 1145
        E31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T31
        '
        T31.BackColor = System.Drawing.Color.LemonChiffon
        T31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T31.ForeColor = System.Drawing.Color.Blue
        T31.Location = New System.Drawing.Point(0, 1)
        T31.Name = "T31"
        T31.Size = New System.Drawing.Size(20, 30)
        T31.TabIndex = 1144
        T31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3b3
        '
        Panel3b3.Controls.Add(E30)
        Panel3b3.Controls.Add(T30)
        Panel3b3.Controls.Add(E29)
        Panel3b3.Controls.Add(T29)
        Panel3b3.Controls.Add(E28)
        Panel3b3.Controls.Add(T28)
        Panel3b3.Controls.Add(E27)
        Panel3b3.Controls.Add(T27)
        Panel3b3.Controls.Add(E26)
        Panel3b3.Controls.Add(T26)
        Panel3b3.Controls.Add(E25)
        Panel3b3.Controls.Add(T25)
        Panel3b3.Controls.Add(E24)
        Panel3b3.Controls.Add(T24)
        Panel3b3.Controls.Add(E23)
        Panel3b3.Controls.Add(T23)
        Panel3b3.Controls.Add(E22)
        Panel3b3.Controls.Add(T22)
        Panel3b3.Controls.Add(E21)
        Panel3b3.Controls.Add(T21)
        Panel3b3.Location = New System.Drawing.Point(477, 75)
        Panel3b3.Name = "Panel3b3"
        Panel3b3.Size = New System.Drawing.Size(42, 385)
        Panel3b3.TabIndex = 4543
        '
        'Init label E30
        '
        E30.BackColor = System.Drawing.Color.LemonChiffon
        E30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E30.ForeColor = System.Drawing.Color.Blue
        E30.Location = New System.Drawing.Point(19, 352)
        E30.Name = "E30"
        E30.Size = New System.Drawing.Size(20, 30)
        E30.TabIndex = 1151
        E30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T30
        '
        T30.BackColor = System.Drawing.Color.LemonChiffon
        T30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T30.ForeColor = System.Drawing.Color.Blue
        T30.Location = New System.Drawing.Point(0, 352)
        T30.Name = "T30"
        T30.Size = New System.Drawing.Size(20, 30)
        T30.TabIndex = 1150
        T30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E29
        '
        E29.BackColor = System.Drawing.Color.LemonChiffon
        E29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E29.ForeColor = System.Drawing.Color.Blue
        E29.Location = New System.Drawing.Point(19, 315)
        E29.Name = "E29"
        E29.Size = New System.Drawing.Size(20, 30)
        E29.TabIndex = 1149
        E29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T29
        '
        T29.BackColor = System.Drawing.Color.LemonChiffon
        T29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T29.ForeColor = System.Drawing.Color.Blue
        T29.Location = New System.Drawing.Point(0, 315)
        T29.Name = "T29"
        T29.Size = New System.Drawing.Size(20, 30)
        T29.TabIndex = 1148
        T29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E28
        '
        E28.BackColor = System.Drawing.Color.LemonChiffon
        E28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E28.ForeColor = System.Drawing.Color.Blue
        E28.Location = New System.Drawing.Point(19, 278)
        E28.Name = "E28"
        E28.Size = New System.Drawing.Size(20, 30)
        E28.TabIndex = 1147
        E28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T28
        '
        T28.BackColor = System.Drawing.Color.LemonChiffon
        T28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T28.ForeColor = System.Drawing.Color.Blue
        T28.Location = New System.Drawing.Point(0, 278)
        T28.Name = "T28"
        T28.Size = New System.Drawing.Size(20, 30)
        T28.TabIndex = 1146
        T28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E27
        '
        E27.BackColor = System.Drawing.Color.LemonChiffon
        E27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E27.ForeColor = System.Drawing.Color.Blue
        E27.Location = New System.Drawing.Point(19, 241)
        E27.Name = "E27"
        E27.Size = New System.Drawing.Size(20, 30)
        E27.TabIndex = 1145
        E27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T27
        '
        T27.BackColor = System.Drawing.Color.LemonChiffon
        T27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T27.ForeColor = System.Drawing.Color.Blue
        T27.Location = New System.Drawing.Point(0, 241)
        T27.Name = "T27"
        T27.Size = New System.Drawing.Size(20, 30)
        T27.TabIndex = 1144
        T27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E26
        '
        E26.BackColor = System.Drawing.Color.LemonChiffon
        E26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E26.ForeColor = System.Drawing.Color.Blue
        E26.Location = New System.Drawing.Point(19, 204)
        E26.Name = "E26"
        E26.Size = New System.Drawing.Size(20, 30)
        E26.TabIndex = 1143
        E26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T26
        '
        T26.BackColor = System.Drawing.Color.LemonChiffon
        T26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T26.ForeColor = System.Drawing.Color.Blue
        T26.Location = New System.Drawing.Point(0, 204)
        T26.Name = "T26"
        T26.Size = New System.Drawing.Size(20, 30)
        T26.TabIndex = 1142
        T26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E25
        '
        E25.BackColor = System.Drawing.Color.LemonChiffon
        E25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E25.ForeColor = System.Drawing.Color.Blue
        E25.Location = New System.Drawing.Point(19, 150)
        E25.Name = "E25"
        E25.Size = New System.Drawing.Size(20, 30)
        E25.TabIndex = 1141
        E25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T25
        '
        T25.BackColor = System.Drawing.Color.LemonChiffon
        T25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T25.ForeColor = System.Drawing.Color.Blue
        T25.Location = New System.Drawing.Point(0, 150)
        T25.Name = "T25"
        T25.Size = New System.Drawing.Size(20, 30)
        T25.TabIndex = 1140
        T25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E24
        '
        E24.BackColor = System.Drawing.Color.LemonChiffon
        E24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E24.ForeColor = System.Drawing.Color.Blue
        E24.Location = New System.Drawing.Point(19, 113)
        E24.Name = "E24"
        E24.Size = New System.Drawing.Size(20, 30)
        E24.TabIndex = 1139
        E24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T24
        '
        T24.BackColor = System.Drawing.Color.LemonChiffon
        T24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T24.ForeColor = System.Drawing.Color.Blue
        T24.Location = New System.Drawing.Point(0, 113)
        T24.Name = "T24"
        T24.Size = New System.Drawing.Size(20, 30)
        T24.TabIndex = 1138
        T24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E23
        '
        E23.BackColor = System.Drawing.Color.LemonChiffon
        E23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E23.ForeColor = System.Drawing.Color.Blue
        E23.Location = New System.Drawing.Point(19, 76)
        E23.Name = "E23"
        E23.Size = New System.Drawing.Size(20, 30)
        E23.TabIndex = 1137
        E23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T23
        '
        T23.BackColor = System.Drawing.Color.LemonChiffon
        T23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T23.ForeColor = System.Drawing.Color.Blue
        T23.Location = New System.Drawing.Point(0, 76)
        T23.Name = "T23"
        T23.Size = New System.Drawing.Size(20, 30)
        T23.TabIndex = 1136
        T23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E22
        '
        E22.BackColor = System.Drawing.Color.LemonChiffon
        E22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E22.ForeColor = System.Drawing.Color.Blue
        E22.Location = New System.Drawing.Point(19, 39)
        E22.Name = "E22"
        E22.Size = New System.Drawing.Size(20, 30)
        E22.TabIndex = 1135
        E22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T22
        '
        T22.BackColor = System.Drawing.Color.LemonChiffon
        T22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T22.ForeColor = System.Drawing.Color.Blue
        T22.Location = New System.Drawing.Point(0, 39)
        T22.Name = "T22"
        T22.Size = New System.Drawing.Size(20, 30)
        T22.TabIndex = 1134
        T22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E21
        '
        E21.BackColor = System.Drawing.Color.LemonChiffon
        E21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E21.ForeColor = System.Drawing.Color.Blue
        E21.Location = New System.Drawing.Point(19, 2)
        E21.Name = "E21"
        E21.Size = New System.Drawing.Size(20, 30)
        E21.TabIndex = 1133
        E21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T21
        '
        T21.BackColor = System.Drawing.Color.LemonChiffon
        T21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T21.ForeColor = System.Drawing.Color.Blue
        T21.Location = New System.Drawing.Point(0, 2)
        T21.Name = "T21"
        T21.Size = New System.Drawing.Size(20, 30)
        T21.TabIndex = 1132
        T21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3b2
        '
        Panel3b2.Controls.Add(E20)
        Panel3b2.Controls.Add(T20)
        Panel3b2.Controls.Add(E19)
        Panel3b2.Controls.Add(T19)
        Panel3b2.Controls.Add(E18)
        Panel3b2.Controls.Add(T18)
        Panel3b2.Controls.Add(E17)
        Panel3b2.Controls.Add(T17)
        Panel3b2.Controls.Add(E16)
        Panel3b2.Controls.Add(T16)
        Panel3b2.Controls.Add(E15)
        Panel3b2.Controls.Add(T15)
        Panel3b2.Controls.Add(E14)
        Panel3b2.Controls.Add(T14)
        Panel3b2.Controls.Add(E13)
        Panel3b2.Controls.Add(T13)
        Panel3b2.Controls.Add(E12)
        Panel3b2.Controls.Add(T12)
        Panel3b2.Controls.Add(E11)
        Panel3b2.Controls.Add(T11)
        Panel3b2.Location = New System.Drawing.Point(305, 77)
        Panel3b2.Name = "Panel3b2"
        Panel3b2.Size = New System.Drawing.Size(42, 385)
        Panel3b2.TabIndex = 4542
        '
        'Init label E20
        '
        E20.BackColor = System.Drawing.Color.LemonChiffon
        E20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E20.ForeColor = System.Drawing.Color.Blue
        E20.Location = New System.Drawing.Point(19, 350)
        E20.Name = "E20"
        E20.Size = New System.Drawing.Size(20, 30)
        E20.TabIndex = 1139
        E20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T20
        '
        T20.BackColor = System.Drawing.Color.LemonChiffon
        T20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T20.ForeColor = System.Drawing.Color.Blue
        T20.Location = New System.Drawing.Point(1, 350)
        T20.Name = "T20"
        T20.Size = New System.Drawing.Size(20, 30)
        T20.TabIndex = 1138
        T20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label E19
        '
        E19.BackColor = System.Drawing.Color.LemonChiffon
        E19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        E19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E19.ForeColor = System.Drawing.Color.Blue
        E19.Location = New System.Drawing.Point(19, 313)
        E19.Name = "E19"
        E19.Size = New System.Drawing.Size(20, 30)
        E19.TabIndex = 1137
        E19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Init label T19
        '
        T19.BackColor = System.Drawing.Color.LemonChiffon
        T19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        T19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T19.ForeColor = System.Drawing.Color.Blue
    End Sub

End Class
