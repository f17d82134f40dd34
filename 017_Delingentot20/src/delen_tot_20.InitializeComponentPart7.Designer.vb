Partial Class delen_tot_20
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(delen_tot_20))
        '
        'oef32
        '
        Me.oef32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef32.ForeColor = System.Drawing.Color.Black
        Me.oef32.Location = New System.Drawing.Point(638, 57)
        Me.oef32.Name = "oef32"
        Me.oef32.Size = New System.Drawing.Size(120, 30)
        Me.oef32.TabIndex = 2051
        Me.oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef31
        '
        Me.oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef31.ForeColor = System.Drawing.Color.Black
        Me.oef31.Location = New System.Drawing.Point(638, 22)
        Me.oef31.Name = "oef31"
        Me.oef31.Size = New System.Drawing.Size(120, 30)
        Me.oef31.TabIndex = 2050
        Me.oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef30
        '
        Me.oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef30.ForeColor = System.Drawing.Color.Black
        Me.oef30.Location = New System.Drawing.Point(435, 371)
        Me.oef30.Name = "oef30"
        Me.oef30.Size = New System.Drawing.Size(120, 30)
        Me.oef30.TabIndex = 2049
        Me.oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef29
        '
        Me.oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef29.ForeColor = System.Drawing.Color.Black
        Me.oef29.Location = New System.Drawing.Point(435, 335)
        Me.oef29.Name = "oef29"
        Me.oef29.Size = New System.Drawing.Size(120, 30)
        Me.oef29.TabIndex = 2048
        Me.oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef28
        '
        Me.oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef28.ForeColor = System.Drawing.Color.Black
        Me.oef28.Location = New System.Drawing.Point(435, 299)
        Me.oef28.Name = "oef28"
        Me.oef28.Size = New System.Drawing.Size(120, 30)
        Me.oef28.TabIndex = 2047
        Me.oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef27
        '
        Me.oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef27.ForeColor = System.Drawing.Color.Black
        Me.oef27.Location = New System.Drawing.Point(435, 263)
        Me.oef27.Name = "oef27"
        Me.oef27.Size = New System.Drawing.Size(120, 30)
        Me.oef27.TabIndex = 2046
        Me.oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef26
        '
        Me.oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef26.ForeColor = System.Drawing.Color.Black
        Me.oef26.Location = New System.Drawing.Point(435, 227)
        Me.oef26.Name = "oef26"
        Me.oef26.Size = New System.Drawing.Size(120, 30)
        Me.oef26.TabIndex = 2045
        Me.oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef25
        '
        Me.oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef25.ForeColor = System.Drawing.Color.Black
        Me.oef25.Location = New System.Drawing.Point(435, 165)
        Me.oef25.Name = "oef25"
        Me.oef25.Size = New System.Drawing.Size(120, 30)
        Me.oef25.TabIndex = 2044
        Me.oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef24
        '
        Me.oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef24.ForeColor = System.Drawing.Color.Black
        Me.oef24.Location = New System.Drawing.Point(435, 129)
        Me.oef24.Name = "oef24"
        Me.oef24.Size = New System.Drawing.Size(120, 30)
        Me.oef24.TabIndex = 2043
        Me.oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef23
        '
        Me.oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef23.ForeColor = System.Drawing.Color.Black
        Me.oef23.Location = New System.Drawing.Point(435, 93)
        Me.oef23.Name = "oef23"
        Me.oef23.Size = New System.Drawing.Size(120, 30)
        Me.oef23.TabIndex = 2042
        Me.oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef22
        '
        Me.oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef22.ForeColor = System.Drawing.Color.Black
        Me.oef22.Location = New System.Drawing.Point(435, 57)
        Me.oef22.Name = "oef22"
        Me.oef22.Size = New System.Drawing.Size(120, 30)
        Me.oef22.TabIndex = 2041
        Me.oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef21
        '
        Me.oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef21.ForeColor = System.Drawing.Color.Black
        Me.oef21.Location = New System.Drawing.Point(435, 22)
        Me.oef21.Name = "oef21"
        Me.oef21.Size = New System.Drawing.Size(120, 30)
        Me.oef21.TabIndex = 2040
        Me.oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef11
        '
        Me.oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef11.ForeColor = System.Drawing.Color.Black
        Me.oef11.Location = New System.Drawing.Point(231, 22)
        Me.oef11.Name = "oef11"
        Me.oef11.Size = New System.Drawing.Size(120, 30)
        Me.oef11.TabIndex = 2039
        Me.oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef12
        '
        Me.oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef12.ForeColor = System.Drawing.Color.Black
        Me.oef12.Location = New System.Drawing.Point(231, 57)
        Me.oef12.Name = "oef12"
        Me.oef12.Size = New System.Drawing.Size(120, 30)
        Me.oef12.TabIndex = 2038
        Me.oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef13
        '
        Me.oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef13.ForeColor = System.Drawing.Color.Black
        Me.oef13.Location = New System.Drawing.Point(231, 93)
        Me.oef13.Name = "oef13"
        Me.oef13.Size = New System.Drawing.Size(120, 30)
        Me.oef13.TabIndex = 2037
        Me.oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef14
        '
        Me.oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef14.ForeColor = System.Drawing.Color.Black
        Me.oef14.Location = New System.Drawing.Point(231, 129)
        Me.oef14.Name = "oef14"
        Me.oef14.Size = New System.Drawing.Size(120, 30)
        Me.oef14.TabIndex = 2036
        Me.oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef15
        '
        Me.oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef15.ForeColor = System.Drawing.Color.Black
        Me.oef15.Location = New System.Drawing.Point(231, 165)
        Me.oef15.Name = "oef15"
        Me.oef15.Size = New System.Drawing.Size(120, 30)
        Me.oef15.TabIndex = 2035
        Me.oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef20
        '
        Me.oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef20.ForeColor = System.Drawing.Color.Black
        Me.oef20.Location = New System.Drawing.Point(230, 371)
        Me.oef20.Name = "oef20"
        Me.oef20.Size = New System.Drawing.Size(120, 30)
        Me.oef20.TabIndex = 2034
        Me.oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef19
        '
        Me.oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef19.ForeColor = System.Drawing.Color.Black
        Me.oef19.Location = New System.Drawing.Point(230, 335)
        Me.oef19.Name = "oef19"
        Me.oef19.Size = New System.Drawing.Size(120, 30)
        Me.oef19.TabIndex = 2033
        Me.oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef18
        '
        Me.oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef18.ForeColor = System.Drawing.Color.Black
        Me.oef18.Location = New System.Drawing.Point(230, 299)
        Me.oef18.Name = "oef18"
        Me.oef18.Size = New System.Drawing.Size(120, 30)
        Me.oef18.TabIndex = 2032
        Me.oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef17
        '
        Me.oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef17.ForeColor = System.Drawing.Color.Black
        Me.oef17.Location = New System.Drawing.Point(230, 263)
        Me.oef17.Name = "oef17"
        Me.oef17.Size = New System.Drawing.Size(120, 30)
        Me.oef17.TabIndex = 2031
        Me.oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef16
        '
        Me.oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef16.ForeColor = System.Drawing.Color.Black
        Me.oef16.Location = New System.Drawing.Point(231, 227)
        Me.oef16.Name = "oef16"
        Me.oef16.Size = New System.Drawing.Size(120, 30)
        Me.oef16.TabIndex = 2030
        Me.oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef10
        '
        Me.oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef10.ForeColor = System.Drawing.Color.Black
        Me.oef10.Location = New System.Drawing.Point(30, 371)
        Me.oef10.Name = "oef10"
        Me.oef10.Size = New System.Drawing.Size(120, 30)
        Me.oef10.TabIndex = 2029
        Me.oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef9
        '
        Me.oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef9.ForeColor = System.Drawing.Color.Black
        Me.oef9.Location = New System.Drawing.Point(30, 335)
        Me.oef9.Name = "oef9"
        Me.oef9.Size = New System.Drawing.Size(120, 30)
        Me.oef9.TabIndex = 2028
        Me.oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef8
        '
        Me.oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef8.ForeColor = System.Drawing.Color.Black
        Me.oef8.Location = New System.Drawing.Point(30, 299)
        Me.oef8.Name = "oef8"
        Me.oef8.Size = New System.Drawing.Size(120, 30)
        Me.oef8.TabIndex = 2027
        Me.oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef7
        '
        Me.oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef7.ForeColor = System.Drawing.Color.Black
        Me.oef7.Location = New System.Drawing.Point(30, 263)
        Me.oef7.Name = "oef7"
        Me.oef7.Size = New System.Drawing.Size(120, 30)
        Me.oef7.TabIndex = 2026
        Me.oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef6
        '
        Me.oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef6.ForeColor = System.Drawing.Color.Black
        Me.oef6.Location = New System.Drawing.Point(30, 227)
        Me.oef6.Name = "oef6"
        Me.oef6.Size = New System.Drawing.Size(120, 30)
        Me.oef6.TabIndex = 2025
        Me.oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef5
        '
        Me.oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef5.ForeColor = System.Drawing.Color.Black
        Me.oef5.Location = New System.Drawing.Point(30, 165)
        Me.oef5.Name = "oef5"
        Me.oef5.Size = New System.Drawing.Size(120, 30)
        Me.oef5.TabIndex = 2024
        Me.oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef4
        '
        Me.oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef4.ForeColor = System.Drawing.Color.Black
        Me.oef4.Location = New System.Drawing.Point(30, 129)
        Me.oef4.Name = "oef4"
        Me.oef4.Size = New System.Drawing.Size(120, 30)
        Me.oef4.TabIndex = 2023
        Me.oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef3
        '
        Me.oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef3.ForeColor = System.Drawing.Color.Black
        Me.oef3.Location = New System.Drawing.Point(30, 93)
        Me.oef3.Name = "oef3"
        Me.oef3.Size = New System.Drawing.Size(120, 30)
        Me.oef3.TabIndex = 2022
        Me.oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef2
        '
        Me.oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef2.ForeColor = System.Drawing.Color.Black
        Me.oef2.Location = New System.Drawing.Point(30, 57)
        Me.oef2.Name = "oef2"
        Me.oef2.Size = New System.Drawing.Size(120, 30)
        Me.oef2.TabIndex = 2021
        Me.oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef1
        '
        Me.oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef1.ForeColor = System.Drawing.Color.Black
        Me.oef1.Location = New System.Drawing.Point(30, 22)
        Me.oef1.Name = "oef1"
        Me.oef1.Size = New System.Drawing.Size(120, 30)
        Me.oef1.TabIndex = 2020
        Me.oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.btUit.TabIndex = 4611
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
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
        Me.btAan.TabIndex = 4610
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
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(18, 582)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(34, 34)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 4435
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(18, 582)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(34, 34)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4434
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(18, 582)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(34, 34)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4433
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(18, 582)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(34, 34)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4432
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(924, 647)
        Me.goedx.Name = "goedx"
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goedx.TabIndex = 4312
        Me.goedx.TabStop = False
        Me.goedx.Visible = False
        '
        'foutx
        '
        Me.foutx.BackColor = System.Drawing.SystemColors.Control
        Me.foutx.Image = CType(resources.GetObject("foutx.Image"), System.Drawing.Image)
        Me.foutx.Location = New System.Drawing.Point(945, 647)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.TabIndex = 4311
        Me.foutx.TabStop = False
        Me.foutx.Visible = False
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
        Me.punten.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(878, 41)
        Me.punten.TabIndex = 4613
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
        Me.Label54.Location = New System.Drawing.Point(272, 2)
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
        Me.lbOp.Location = New System.Drawing.Point(802, 2)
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
        Me.Label52.Location = New System.Drawing.Point(754, 2)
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
        Me.lbTot.Location = New System.Drawing.Point(685, 2)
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
        Me.lbGoed.Location = New System.Drawing.Point(126, 2)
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
        Me.Label53.Location = New System.Drawing.Point(536, 2)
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
        Me.lbFout.Location = New System.Drawing.Point(385, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.uit.TabIndex = 5155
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
        Me.aan.TabIndex = 5154
        Me.aan.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.Panel00)
        Me.Panel6.Location = New System.Drawing.Point(13, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(978, 65)
        Me.Panel6.TabIndex = 5156
        '
        'Panel00
        '
        Me.Panel00.BackColor = System.Drawing.Color.Moccasin
        Me.Panel00.Controls.Add(Me.titel)
        Me.Panel00.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel00.Location = New System.Drawing.Point(3, 3)
        Me.Panel00.Name = "Panel00"
        Me.Panel00.Size = New System.Drawing.Size(972, 62)
        Me.Panel00.TabIndex = 5130
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.No
        Me.titel.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(139, 10)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(692, 42)
        Me.titel.TabIndex = 4402
        Me.titel.Text = "G e d e e l d    en    m a a l    bij elkaar doen passen"
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4a
        '
        Me.Panel4a.BackColor = System.Drawing.Color.Black
        Me.Panel4a.Controls.Add(Me.l16)
        Me.Panel4a.Controls.Add(Me.info)
        Me.Panel4a.Controls.Add(Me.l7)
        Me.Panel4a.Controls.Add(Me.l14)
        Me.Panel4a.Controls.Add(Me.l6)
        Me.Panel4a.Controls.Add(Me.l8)
        Me.Panel4a.Controls.Add(Me.l9)
        Me.Panel4a.Controls.Add(Me.l15)
        Me.Panel4a.Controls.Add(Me.l2)
        Me.Panel4a.Controls.Add(Me.l10)
        Me.Panel4a.Controls.Add(Me.l11)
        Me.Panel4a.Controls.Add(Me.l3)
        Me.Panel4a.Controls.Add(Me.l4)
        Me.Panel4a.Controls.Add(Me.l5)
        Me.Panel4a.Controls.Add(Me.l12)
        Me.Panel4a.Controls.Add(Me.l13)
        Me.Panel4a.Controls.Add(Me.l1)
        Me.Panel4a.Location = New System.Drawing.Point(669, 97)
        Me.Panel4a.Name = "Panel4a"
        Me.Panel4a.Size = New System.Drawing.Size(322, 462)
        Me.Panel4a.TabIndex = 5157
        Me.Panel4a.Visible = False
        '
        'l16
        '
        Me.l16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l16.ForeColor = System.Drawing.Color.Red
        Me.l16.Location = New System.Drawing.Point(160, 413)
        Me.l16.Name = "l16"
        Me.l16.Size = New System.Drawing.Size(160, 47)
        Me.l16.TabIndex = 4529
        Me.l16.Text = "16"
        Me.l16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info
        '
        Me.info.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.ForeColor = System.Drawing.Color.Blue
        Me.info.Location = New System.Drawing.Point(1, 1)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(319, 90)
        Me.info.TabIndex = 4528
        Me.info.Text = "Klik    op    de    passende oefening   ----      8 :  4 = 2,   w  a  n t           8 = 4 x" & _
            " 2"
        Me.info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l7
        '
        Me.l7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l7.ForeColor = System.Drawing.Color.Red
        Me.l7.Location = New System.Drawing.Point(1, 367)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(160, 47)
        Me.l7.TabIndex = 4527
        Me.l7.Text = "7"
        Me.l7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l14
        '
        Me.l14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l14.ForeColor = System.Drawing.Color.Red
        Me.l14.Location = New System.Drawing.Point(160, 321)
        Me.l14.Name = "l14"
        Me.l14.Size = New System.Drawing.Size(160, 47)
        Me.l14.TabIndex = 4526
        Me.l14.Text = "14"
        Me.l14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l6
        '
        Me.l6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l6.ForeColor = System.Drawing.Color.Red
        Me.l6.Location = New System.Drawing.Point(1, 321)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(160, 47)
        Me.l6.TabIndex = 4525
        Me.l6.Text = "6"
        Me.l6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l8
        '
        Me.l8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l8.ForeColor = System.Drawing.Color.Red
        Me.l8.Location = New System.Drawing.Point(1, 413)
        Me.l8.Name = "l8"
        Me.l8.Size = New System.Drawing.Size(160, 47)
        Me.l8.TabIndex = 4524
        Me.l8.Text = "8"
        Me.l8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l9
        '
        Me.l9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l9.ForeColor = System.Drawing.Color.Red
        Me.l9.Location = New System.Drawing.Point(160, 91)
        Me.l9.Name = "l9"
        Me.l9.Size = New System.Drawing.Size(160, 47)
        Me.l9.TabIndex = 4523
        Me.l9.Text = "9"
        Me.l9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l15
        '
        Me.l15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l15.ForeColor = System.Drawing.Color.Red
        Me.l15.Location = New System.Drawing.Point(160, 367)
        Me.l15.Name = "l15"
        Me.l15.Size = New System.Drawing.Size(160, 47)
        Me.l15.TabIndex = 4522
        Me.l15.Text = "15"
        Me.l15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l2
        '
        Me.l2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l2.ForeColor = System.Drawing.Color.Red
        Me.l2.Location = New System.Drawing.Point(1, 137)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(160, 47)
        Me.l2.TabIndex = 4521
        Me.l2.Text = "2"
        Me.l2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l10
        '
        Me.l10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l10.ForeColor = System.Drawing.Color.Red
        Me.l10.Location = New System.Drawing.Point(160, 137)
        Me.l10.Name = "l10"
        Me.l10.Size = New System.Drawing.Size(160, 47)
        Me.l10.TabIndex = 4520
        Me.l10.Text = "10"
        Me.l10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l11
        '
        Me.l11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l11.ForeColor = System.Drawing.Color.Red
        Me.l11.Location = New System.Drawing.Point(160, 183)
        Me.l11.Name = "l11"
        Me.l11.Size = New System.Drawing.Size(160, 47)
        Me.l11.TabIndex = 4519
        Me.l11.Text = "11"
        Me.l11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l3
        '
        Me.l3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l3.ForeColor = System.Drawing.Color.Red
        Me.l3.Location = New System.Drawing.Point(1, 183)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(160, 47)
        Me.l3.TabIndex = 4518
        Me.l3.Text = "3"
        Me.l3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l4
        '
        Me.l4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l4.ForeColor = System.Drawing.Color.Red
        Me.l4.Location = New System.Drawing.Point(1, 229)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(160, 47)
        Me.l4.TabIndex = 4517
        Me.l4.Text = "4"
        Me.l4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l5
        '
        Me.l5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l5.ForeColor = System.Drawing.Color.Red
        Me.l5.Location = New System.Drawing.Point(1, 275)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(160, 47)
        Me.l5.TabIndex = 4516
        Me.l5.Text = "5"
        Me.l5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l12
        '
        Me.l12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l12.ForeColor = System.Drawing.Color.Red
        Me.l12.Location = New System.Drawing.Point(160, 229)
        Me.l12.Name = "l12"
        Me.l12.Size = New System.Drawing.Size(160, 47)
        Me.l12.TabIndex = 4515
        Me.l12.Text = "12"
        Me.l12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l13
        '
        Me.l13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l13.ForeColor = System.Drawing.Color.Red
        Me.l13.Location = New System.Drawing.Point(160, 275)
        Me.l13.Name = "l13"
        Me.l13.Size = New System.Drawing.Size(160, 47)
        Me.l13.TabIndex = 4514
        Me.l13.Text = "13"
        Me.l13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
