Partial Public Class TEplusTEzb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusTEzb))
        '
        'Is2
        '
        Me.Is2.Size = New System.Drawing.Size(40, 30)
        Me.Is2.TabIndex = 4527
        Me.Is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is01
        '
        Me.Is01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is01.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is01.ForeColor = System.Drawing.Color.Blue
        Me.Is01.Location = New System.Drawing.Point(0, 2)
        Me.Is01.Name = "Is01"
        Me.Is01.Size = New System.Drawing.Size(40, 30)
        Me.Is01.TabIndex = 4526
        Me.Is01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef40
        '
        Me.Oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef40.ForeColor = System.Drawing.Color.Black
        Me.Oef40.Location = New System.Drawing.Point(517, 419)
        Me.Oef40.Name = "Oef40"
        Me.Oef40.Size = New System.Drawing.Size(120, 30)
        Me.Oef40.TabIndex = 4588
        Me.Oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef39
        '
        Me.Oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef39.ForeColor = System.Drawing.Color.Black
        Me.Oef39.Location = New System.Drawing.Point(517, 384)
        Me.Oef39.Name = "Oef39"
        Me.Oef39.Size = New System.Drawing.Size(120, 30)
        Me.Oef39.TabIndex = 4587
        Me.Oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef38
        '
        Me.Oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef38.ForeColor = System.Drawing.Color.Black
        Me.Oef38.Location = New System.Drawing.Point(517, 349)
        Me.Oef38.Name = "Oef38"
        Me.Oef38.Size = New System.Drawing.Size(120, 30)
        Me.Oef38.TabIndex = 4586
        Me.Oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef37
        '
        Me.Oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef37.ForeColor = System.Drawing.Color.Black
        Me.Oef37.Location = New System.Drawing.Point(518, 314)
        Me.Oef37.Name = "Oef37"
        Me.Oef37.Size = New System.Drawing.Size(120, 30)
        Me.Oef37.TabIndex = 4585
        Me.Oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef30
        '
        Me.Oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef30.ForeColor = System.Drawing.Color.Black
        Me.Oef30.Location = New System.Drawing.Point(350, 419)
        Me.Oef30.Name = "Oef30"
        Me.Oef30.Size = New System.Drawing.Size(120, 30)
        Me.Oef30.TabIndex = 4584
        Me.Oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef29
        '
        Me.Oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef29.ForeColor = System.Drawing.Color.Black
        Me.Oef29.Location = New System.Drawing.Point(350, 384)
        Me.Oef29.Name = "Oef29"
        Me.Oef29.Size = New System.Drawing.Size(120, 30)
        Me.Oef29.TabIndex = 4583
        Me.Oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef28
        '
        Me.Oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef28.ForeColor = System.Drawing.Color.Black
        Me.Oef28.Location = New System.Drawing.Point(350, 349)
        Me.Oef28.Name = "Oef28"
        Me.Oef28.Size = New System.Drawing.Size(120, 30)
        Me.Oef28.TabIndex = 4582
        Me.Oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef27
        '
        Me.Oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef27.ForeColor = System.Drawing.Color.Black
        Me.Oef27.Location = New System.Drawing.Point(348, 314)
        Me.Oef27.Name = "Oef27"
        Me.Oef27.Size = New System.Drawing.Size(120, 30)
        Me.Oef27.TabIndex = 4581
        Me.Oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef20
        '
        Me.Oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef20.ForeColor = System.Drawing.Color.Black
        Me.Oef20.Location = New System.Drawing.Point(179, 419)
        Me.Oef20.Name = "Oef20"
        Me.Oef20.Size = New System.Drawing.Size(120, 30)
        Me.Oef20.TabIndex = 4580
        Me.Oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef19
        '
        Me.Oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef19.ForeColor = System.Drawing.Color.Black
        Me.Oef19.Location = New System.Drawing.Point(179, 384)
        Me.Oef19.Name = "Oef19"
        Me.Oef19.Size = New System.Drawing.Size(120, 30)
        Me.Oef19.TabIndex = 4579
        Me.Oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef18
        '
        Me.Oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef18.ForeColor = System.Drawing.Color.Black
        Me.Oef18.Location = New System.Drawing.Point(179, 349)
        Me.Oef18.Name = "Oef18"
        Me.Oef18.Size = New System.Drawing.Size(120, 30)
        Me.Oef18.TabIndex = 4578
        Me.Oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef17
        '
        Me.Oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef17.ForeColor = System.Drawing.Color.Black
        Me.Oef17.Location = New System.Drawing.Point(179, 314)
        Me.Oef17.Name = "Oef17"
        Me.Oef17.Size = New System.Drawing.Size(120, 30)
        Me.Oef17.TabIndex = 4577
        Me.Oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef10
        '
        Me.Oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef10.ForeColor = System.Drawing.Color.Black
        Me.Oef10.Location = New System.Drawing.Point(8, 419)
        Me.Oef10.Name = "Oef10"
        Me.Oef10.Size = New System.Drawing.Size(120, 30)
        Me.Oef10.TabIndex = 4576
        Me.Oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef9
        '
        Me.Oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef9.ForeColor = System.Drawing.Color.Black
        Me.Oef9.Location = New System.Drawing.Point(8, 384)
        Me.Oef9.Name = "Oef9"
        Me.Oef9.Size = New System.Drawing.Size(120, 30)
        Me.Oef9.TabIndex = 4575
        Me.Oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef8
        '
        Me.Oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef8.ForeColor = System.Drawing.Color.Black
        Me.Oef8.Location = New System.Drawing.Point(8, 349)
        Me.Oef8.Name = "Oef8"
        Me.Oef8.Size = New System.Drawing.Size(120, 30)
        Me.Oef8.TabIndex = 4574
        Me.Oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef7
        '
        Me.Oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef7.ForeColor = System.Drawing.Color.Black
        Me.Oef7.Location = New System.Drawing.Point(8, 314)
        Me.Oef7.Name = "Oef7"
        Me.Oef7.Size = New System.Drawing.Size(120, 30)
        Me.Oef7.TabIndex = 4573
        Me.Oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef36
        '
        Me.Oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef36.ForeColor = System.Drawing.Color.Black
        Me.Oef36.Location = New System.Drawing.Point(517, 279)
        Me.Oef36.Name = "Oef36"
        Me.Oef36.Size = New System.Drawing.Size(120, 30)
        Me.Oef36.TabIndex = 4572
        Me.Oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef35
        '
        Me.Oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef35.ForeColor = System.Drawing.Color.Black
        Me.Oef35.Location = New System.Drawing.Point(519, 224)
        Me.Oef35.Name = "Oef35"
        Me.Oef35.Size = New System.Drawing.Size(120, 30)
        Me.Oef35.TabIndex = 4571
        Me.Oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef34
        '
        Me.Oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef34.ForeColor = System.Drawing.Color.Black
        Me.Oef34.Location = New System.Drawing.Point(520, 189)
        Me.Oef34.Name = "Oef34"
        Me.Oef34.Size = New System.Drawing.Size(120, 30)
        Me.Oef34.TabIndex = 4570
        Me.Oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef33
        '
        Me.Oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef33.ForeColor = System.Drawing.Color.Black
        Me.Oef33.Location = New System.Drawing.Point(519, 154)
        Me.Oef33.Name = "Oef33"
        Me.Oef33.Size = New System.Drawing.Size(120, 30)
        Me.Oef33.TabIndex = 4569
        Me.Oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef32
        '
        Me.Oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef32.ForeColor = System.Drawing.Color.Black
        Me.Oef32.Location = New System.Drawing.Point(519, 119)
        Me.Oef32.Name = "Oef32"
        Me.Oef32.Size = New System.Drawing.Size(120, 30)
        Me.Oef32.TabIndex = 4568
        Me.Oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef26
        '
        Me.Oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef26.ForeColor = System.Drawing.Color.Black
        Me.Oef26.Location = New System.Drawing.Point(348, 279)
        Me.Oef26.Name = "Oef26"
        Me.Oef26.Size = New System.Drawing.Size(120, 30)
        Me.Oef26.TabIndex = 4567
        Me.Oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef25
        '
        Me.Oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef25.ForeColor = System.Drawing.Color.Black
        Me.Oef25.Location = New System.Drawing.Point(349, 224)
        Me.Oef25.Name = "Oef25"
        Me.Oef25.Size = New System.Drawing.Size(120, 30)
        Me.Oef25.TabIndex = 4566
        Me.Oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef24
        '
        Me.Oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef24.ForeColor = System.Drawing.Color.Black
        Me.Oef24.Location = New System.Drawing.Point(349, 189)
        Me.Oef24.Name = "Oef24"
        Me.Oef24.Size = New System.Drawing.Size(120, 30)
        Me.Oef24.TabIndex = 4565
        Me.Oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef23
        '
        Me.Oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef23.ForeColor = System.Drawing.Color.Black
        Me.Oef23.Location = New System.Drawing.Point(349, 154)
        Me.Oef23.Name = "Oef23"
        Me.Oef23.Size = New System.Drawing.Size(120, 30)
        Me.Oef23.TabIndex = 4564
        Me.Oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef22
        '
        Me.Oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef22.ForeColor = System.Drawing.Color.Black
        Me.Oef22.Location = New System.Drawing.Point(349, 119)
        Me.Oef22.Name = "Oef22"
        Me.Oef22.Size = New System.Drawing.Size(120, 30)
        Me.Oef22.TabIndex = 4563
        Me.Oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef16
        '
        Me.Oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef16.ForeColor = System.Drawing.Color.Black
        Me.Oef16.Location = New System.Drawing.Point(179, 279)
        Me.Oef16.Name = "Oef16"
        Me.Oef16.Size = New System.Drawing.Size(120, 30)
        Me.Oef16.TabIndex = 4562
        Me.Oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef15
        '
        Me.Oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef15.ForeColor = System.Drawing.Color.Black
        Me.Oef15.Location = New System.Drawing.Point(180, 224)
        Me.Oef15.Name = "Oef15"
        Me.Oef15.Size = New System.Drawing.Size(120, 30)
        Me.Oef15.TabIndex = 4561
        Me.Oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef14
        '
        Me.Oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef14.ForeColor = System.Drawing.Color.Black
        Me.Oef14.Location = New System.Drawing.Point(180, 189)
        Me.Oef14.Name = "Oef14"
        Me.Oef14.Size = New System.Drawing.Size(120, 30)
        Me.Oef14.TabIndex = 4560
        Me.Oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef13
        '
        Me.Oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef13.ForeColor = System.Drawing.Color.Black
        Me.Oef13.Location = New System.Drawing.Point(180, 154)
        Me.Oef13.Name = "Oef13"
        Me.Oef13.Size = New System.Drawing.Size(120, 30)
        Me.Oef13.TabIndex = 4559
        Me.Oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef12
        '
        Me.Oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef12.ForeColor = System.Drawing.Color.Black
        Me.Oef12.Location = New System.Drawing.Point(180, 119)
        Me.Oef12.Name = "Oef12"
        Me.Oef12.Size = New System.Drawing.Size(120, 30)
        Me.Oef12.TabIndex = 4558
        Me.Oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef6
        '
        Me.Oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef6.ForeColor = System.Drawing.Color.Black
        Me.Oef6.Location = New System.Drawing.Point(8, 279)
        Me.Oef6.Name = "Oef6"
        Me.Oef6.Size = New System.Drawing.Size(120, 30)
        Me.Oef6.TabIndex = 4557
        Me.Oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef5
        '
        Me.Oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef5.ForeColor = System.Drawing.Color.Black
        Me.Oef5.Location = New System.Drawing.Point(8, 224)
        Me.Oef5.Name = "Oef5"
        Me.Oef5.Size = New System.Drawing.Size(120, 30)
        Me.Oef5.TabIndex = 4556
        Me.Oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef4
        '
        Me.Oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef4.ForeColor = System.Drawing.Color.Black
        Me.Oef4.Location = New System.Drawing.Point(8, 189)
        Me.Oef4.Name = "Oef4"
        Me.Oef4.Size = New System.Drawing.Size(120, 30)
        Me.Oef4.TabIndex = 4555
        Me.Oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef3
        '
        Me.Oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef3.ForeColor = System.Drawing.Color.Black
        Me.Oef3.Location = New System.Drawing.Point(8, 154)
        Me.Oef3.Name = "Oef3"
        Me.Oef3.Size = New System.Drawing.Size(120, 30)
        Me.Oef3.TabIndex = 4554
        Me.Oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef2
        '
        Me.Oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef2.ForeColor = System.Drawing.Color.Black
        Me.Oef2.Location = New System.Drawing.Point(8, 119)
        Me.Oef2.Name = "Oef2"
        Me.Oef2.Size = New System.Drawing.Size(120, 30)
        Me.Oef2.TabIndex = 4553
        Me.Oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef31
        '
        Me.Oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef31.ForeColor = System.Drawing.Color.Black
        Me.Oef31.Location = New System.Drawing.Point(519, 84)
        Me.Oef31.Name = "Oef31"
        Me.Oef31.Size = New System.Drawing.Size(120, 30)
        Me.Oef31.TabIndex = 4552
        Me.Oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef21
        '
        Me.Oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef21.ForeColor = System.Drawing.Color.Black
        Me.Oef21.Location = New System.Drawing.Point(349, 84)
        Me.Oef21.Name = "Oef21"
        Me.Oef21.Size = New System.Drawing.Size(120, 30)
        Me.Oef21.TabIndex = 4551
        Me.Oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef11
        '
        Me.Oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef11.ForeColor = System.Drawing.Color.Black
        Me.Oef11.Location = New System.Drawing.Point(180, 84)
        Me.Oef11.Name = "Oef11"
        Me.Oef11.Size = New System.Drawing.Size(120, 30)
        Me.Oef11.TabIndex = 4550
        Me.Oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef1
        '
        Me.Oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef1.ForeColor = System.Drawing.Color.Black
        Me.Oef1.Location = New System.Drawing.Point(8, 84)
        Me.Oef1.Name = "Oef1"
        Me.Oef1.Size = New System.Drawing.Size(120, 30)
        Me.Oef1.TabIndex = 4549
        Me.Oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1c
        '
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(751, 175)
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
        Me.Panel10.Location = New System.Drawing.Point(2, 458)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(363, 122)
        Me.Panel10.TabIndex = 2130
        '
        'hulp4
        '
        Me.hulp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp4.ForeColor = System.Drawing.Color.Blue
        Me.hulp4.Location = New System.Drawing.Point(0, 7)
        Me.hulp4.Name = "hulp4"
        Me.hulp4.Size = New System.Drawing.Size(106, 114)
        Me.hulp4.TabIndex = 2107
        Me.hulp4.Text = "VOOR-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BEELD"
        Me.hulp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp3
        '
        Me.hulp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp3.ForeColor = System.Drawing.Color.Magenta
        Me.hulp3.Location = New System.Drawing.Point(106, 83)
        Me.hulp3.Name = "hulp3"
        Me.hulp3.Size = New System.Drawing.Size(256, 38)
        Me.hulp3.TabIndex = 2106
        Me.hulp3.Text = "  45 + 34    =    79"
        Me.hulp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp2
        '
        Me.hulp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2.ForeColor = System.Drawing.Color.Magenta
        Me.hulp2.Location = New System.Drawing.Point(106, 45)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(256, 38)
        Me.hulp2.TabIndex = 2105
        Me.hulp2.Text = "  75 +   4    =    79"
        Me.hulp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp1
        '
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1.ForeColor = System.Drawing.Color.Red
        Me.hulp1.Location = New System.Drawing.Point(106, 7)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(256, 38)
        Me.hulp1.TabIndex = 2104
        Me.hulp1.Text = "  45 + 30    =    75"
        Me.hulp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed1c
        '
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(738, 165)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 2129
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        '
        'goed2c
        '
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(738, 165)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 2128
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        '
        'goed3c
        '
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(698, 123)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(140, 140)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 2127
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        '
        'Panel3a
        '
        Me.Panel3a.Controls.Add(Me.hon)
        Me.Panel3a.Controls.Add(Me.een)
        Me.Panel3a.Controls.Add(Me.tien)
        Me.Panel3a.Controls.Add(Me.som1b)
        Me.Panel3a.Controls.Add(Me.som1a)
        Me.Panel3a.Location = New System.Drawing.Point(688, 303)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(159, 149)
        Me.Panel3a.TabIndex = 2126
        '
        'hon
        '
        Me.hon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hon.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hon.ForeColor = System.Drawing.Color.Blue
        Me.hon.Location = New System.Drawing.Point(99, 105)
        Me.hon.Name = "hon"
        Me.hon.Size = New System.Drawing.Size(26, 40)
        Me.hon.TabIndex = 4552
        Me.hon.Text = "8"
        Me.hon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hon.Visible = False
        '
        'een
        '
        Me.een.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.een.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een.ForeColor = System.Drawing.Color.Blue
        Me.een.Location = New System.Drawing.Point(77, 105)
        Me.een.Name = "een"
        Me.een.Size = New System.Drawing.Size(26, 40)
        Me.een.TabIndex = 4551
        Me.een.Text = "8"
        Me.een.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.een.Visible = False
        '
        'tien
        '
        Me.tien.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tien.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien.ForeColor = System.Drawing.Color.Red
        Me.tien.Location = New System.Drawing.Point(52, 105)
        Me.tien.Name = "tien"
        Me.tien.Size = New System.Drawing.Size(34, 40)
        Me.tien.TabIndex = 4549
        Me.tien.Text = "8"
        Me.tien.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tien.Visible = False
        '
        'som1b
        '
        Me.som1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1b.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1b.ForeColor = System.Drawing.Color.Red
        Me.som1b.Location = New System.Drawing.Point(11, 54)
        Me.som1b.Name = "som1b"
        Me.som1b.Size = New System.Drawing.Size(136, 40)
        Me.som1b.TabIndex = 4547
        Me.som1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som1b.Visible = False
        '
        'som1a
        '
        Me.som1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1a.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1a.ForeColor = System.Drawing.Color.Blue
        Me.som1a.Location = New System.Drawing.Point(11, 4)
        Me.som1a.Name = "som1a"
        Me.som1a.Size = New System.Drawing.Size(136, 40)
        Me.som1a.TabIndex = 4546
        Me.som1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3a
        '
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Black
        Me.raad3a.Location = New System.Drawing.Point(367, 466)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(494, 115)
        Me.raad3a.TabIndex = 2108
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        '
        'raad2a
        '
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.Blue
        Me.raad2a.Location = New System.Drawing.Point(367, 507)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(494, 70)
        Me.raad2a.TabIndex = 2106
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.Visible = False
        '
        'raad1a
        '
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.Red
        Me.raad1a.Location = New System.Drawing.Point(367, 507)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(494, 70)
        Me.raad1a.TabIndex = 2105
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.Visible = False
        '
        'info1
        '
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Red
        Me.info1.Location = New System.Drawing.Point(367, 466)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(494, 115)
        Me.info1.TabIndex = 2104
        Me.info1.Text = "Vul in bij het vraagteken."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel03a
        '
        Me.Panel03a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel03a.Controls.Add(Me.e20e)
        Me.Panel03a.Controls.Add(Me.e19e)
        Me.Panel03a.Controls.Add(Me.e18e)
        Me.Panel03a.Controls.Add(Me.e17e)
        Me.Panel03a.Controls.Add(Me.e16e)
        Me.Panel03a.Controls.Add(Me.e15e)
        Me.Panel03a.Controls.Add(Me.e14e)
        Me.Panel03a.Controls.Add(Me.e13e)
        Me.Panel03a.Controls.Add(Me.e12e)
        Me.Panel03a.Controls.Add(Me.e11e)
        Me.Panel03a.Controls.Add(Me.e20d)
        Me.Panel03a.Controls.Add(Me.e19d)
        Me.Panel03a.Controls.Add(Me.e18d)
        Me.Panel03a.Controls.Add(Me.e17d)
        Me.Panel03a.Controls.Add(Me.e16d)
        Me.Panel03a.Controls.Add(Me.e15d)
        Me.Panel03a.Controls.Add(Me.e14d)
        Me.Panel03a.Controls.Add(Me.e13d)
        Me.Panel03a.Controls.Add(Me.e12d)
        Me.Panel03a.Controls.Add(Me.e11d)
        Me.Panel03a.Controls.Add(Me.e10e)
        Me.Panel03a.Controls.Add(Me.e9e)
        Me.Panel03a.Controls.Add(Me.e8e)
        Me.Panel03a.Controls.Add(Me.e7e)
        Me.Panel03a.Controls.Add(Me.e6e)
        Me.Panel03a.Controls.Add(Me.e5e)
        Me.Panel03a.Controls.Add(Me.e4e)
        Me.Panel03a.Controls.Add(Me.e3e)
        Me.Panel03a.Controls.Add(Me.e2e)
        Me.Panel03a.Controls.Add(Me.e1e)
        Me.Panel03a.Controls.Add(Me.e10d)
        Me.Panel03a.Controls.Add(Me.e9d)
        Me.Panel03a.Controls.Add(Me.e8d)
        Me.Panel03a.Controls.Add(Me.e7d)
        Me.Panel03a.Controls.Add(Me.e6d)
        Me.Panel03a.Controls.Add(Me.e5d)
        Me.Panel03a.Controls.Add(Me.e4d)
        Me.Panel03a.Controls.Add(Me.e3d)
        Me.Panel03a.Controls.Add(Me.e2d)
        Me.Panel03a.Controls.Add(Me.e1d)
        Me.Panel03a.Controls.Add(Me.t20e)
        Me.Panel03a.Controls.Add(Me.t17e)
        Me.Panel03a.Controls.Add(Me.t19e)
        Me.Panel03a.Controls.Add(Me.t18e)
        Me.Panel03a.Controls.Add(Me.t16e)
        Me.Panel03a.Controls.Add(Me.t15e)
        Me.Panel03a.Controls.Add(Me.t14e)
        Me.Panel03a.Controls.Add(Me.t13e)
        Me.Panel03a.Controls.Add(Me.t12e)
        Me.Panel03a.Controls.Add(Me.t11e)
        Me.Panel03a.Controls.Add(Me.oef18x)
        Me.Panel03a.Controls.Add(Me.oef17x)
        Me.Panel03a.Controls.Add(Me.oef16x)
        Me.Panel03a.Controls.Add(Me.oef15x)
        Me.Panel03a.Controls.Add(Me.oef14x)
        Me.Panel03a.Controls.Add(Me.oef19x)
        Me.Panel03a.Controls.Add(Me.oef20x)
        Me.Panel03a.Controls.Add(Me.t20d)
        Me.Panel03a.Controls.Add(Me.t17d)
        Me.Panel03a.Controls.Add(Me.oef13x)
        Me.Panel03a.Controls.Add(Me.t19d)
        Me.Panel03a.Controls.Add(Me.oef12x)
        Me.Panel03a.Controls.Add(Me.t18d)
        Me.Panel03a.Controls.Add(Me.oef11x)
        Me.Panel03a.Controls.Add(Me.t16d)
        Me.Panel03a.Controls.Add(Me.t15d)
        Me.Panel03a.Controls.Add(Me.t14d)
        Me.Panel03a.Controls.Add(Me.t13d)
        Me.Panel03a.Controls.Add(Me.t12d)
        Me.Panel03a.Controls.Add(Me.t11d)
        Me.Panel03a.Controls.Add(Me.t10e)
        Me.Panel03a.Controls.Add(Me.t7e)
        Me.Panel03a.Controls.Add(Me.t9e)
        Me.Panel03a.Controls.Add(Me.t8e)
        Me.Panel03a.Controls.Add(Me.t6e)
        Me.Panel03a.Controls.Add(Me.t5e)
        Me.Panel03a.Controls.Add(Me.t4e)
        Me.Panel03a.Controls.Add(Me.t3e)
        Me.Panel03a.Controls.Add(Me.t2e)
        Me.Panel03a.Controls.Add(Me.t1e)
        Me.Panel03a.Controls.Add(Me.oef8x)
        Me.Panel03a.Controls.Add(Me.oef7x)
        Me.Panel03a.Controls.Add(Me.oef6x)
        Me.Panel03a.Controls.Add(Me.oef5x)
        Me.Panel03a.Controls.Add(Me.oef4x)
        Me.Panel03a.Controls.Add(Me.oef9x)
        Me.Panel03a.Controls.Add(Me.oef10x)
        Me.Panel03a.Controls.Add(Me.t10d)
        Me.Panel03a.Controls.Add(Me.t7d)
        Me.Panel03a.Controls.Add(Me.oef3x)
        Me.Panel03a.Controls.Add(Me.t9d)
        Me.Panel03a.Controls.Add(Me.oef2x)
        Me.Panel03a.Controls.Add(Me.t8d)
        Me.Panel03a.Controls.Add(Me.oef1x)
        Me.Panel03a.Controls.Add(Me.t6d)
        Me.Panel03a.Controls.Add(Me.t5d)
        Me.Panel03a.Controls.Add(Me.t4d)
        Me.Panel03a.Controls.Add(Me.t3d)
        Me.Panel03a.Controls.Add(Me.t2d)
        Me.Panel03a.Controls.Add(Me.t1d)
        Me.Panel03a.Controls.Add(Me.Panel13)
        Me.Panel03a.Controls.Add(Me.goed3d)
        Me.Panel03a.Controls.Add(Me.goed1d)
        Me.Panel03a.Controls.Add(Me.goed2d)
        Me.Panel03a.Controls.Add(Me.fout1d)
        Me.Panel03a.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel03a.Location = New System.Drawing.Point(3, 3)
        Me.Panel03a.Name = "Panel03a"
        Me.Panel03a.Size = New System.Drawing.Size(864, 523)
        Me.Panel03a.TabIndex = 4377
        Me.Panel03a.Visible = False
        '
        'e20e
        '
        Me.e20e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e20e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e20e.Cursor = System.Windows.Forms.Cursors.No
        Me.e20e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e20e.ForeColor = System.Drawing.Color.Red
        Me.e20e.Location = New System.Drawing.Point(800, 487)
        Me.e20e.Name = "e20e"
        Me.e20e.Size = New System.Drawing.Size(30, 28)
        Me.e20e.TabIndex = 4635
        Me.e20e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e19e
        '
        Me.e19e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e19e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e19e.Cursor = System.Windows.Forms.Cursors.No
        Me.e19e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e19e.ForeColor = System.Drawing.Color.Red
        Me.e19e.Location = New System.Drawing.Point(800, 454)
        Me.e19e.Name = "e19e"
        Me.e19e.Size = New System.Drawing.Size(30, 28)
        Me.e19e.TabIndex = 4634
        Me.e19e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e18e
        '
        Me.e18e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e18e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e18e.Cursor = System.Windows.Forms.Cursors.No
        Me.e18e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e18e.ForeColor = System.Drawing.Color.Red
        Me.e18e.Location = New System.Drawing.Point(800, 421)
        Me.e18e.Name = "e18e"
        Me.e18e.Size = New System.Drawing.Size(30, 28)
        Me.e18e.TabIndex = 4633
        Me.e18e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e17e
        '
        Me.e17e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e17e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e17e.Cursor = System.Windows.Forms.Cursors.No
        Me.e17e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e17e.ForeColor = System.Drawing.Color.Red
        Me.e17e.Location = New System.Drawing.Point(800, 388)
        Me.e17e.Name = "e17e"
        Me.e17e.Size = New System.Drawing.Size(30, 28)
        Me.e17e.TabIndex = 4632
        Me.e17e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e16e
        '
        Me.e16e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e16e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e16e.Cursor = System.Windows.Forms.Cursors.No
        Me.e16e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e16e.ForeColor = System.Drawing.Color.Red
        Me.e16e.Location = New System.Drawing.Point(800, 355)
        Me.e16e.Name = "e16e"
        Me.e16e.Size = New System.Drawing.Size(30, 28)
        Me.e16e.TabIndex = 4631
        Me.e16e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e15e
        '
        Me.e15e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e15e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e15e.Cursor = System.Windows.Forms.Cursors.No
        Me.e15e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e15e.ForeColor = System.Drawing.Color.Red
        Me.e15e.Location = New System.Drawing.Point(800, 312)
        Me.e15e.Name = "e15e"
        Me.e15e.Size = New System.Drawing.Size(30, 28)
        Me.e15e.TabIndex = 4630
        Me.e15e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e14e
        '
        Me.e14e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e14e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e14e.Cursor = System.Windows.Forms.Cursors.No
        Me.e14e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e14e.ForeColor = System.Drawing.Color.Red
        Me.e14e.Location = New System.Drawing.Point(800, 279)
        Me.e14e.Name = "e14e"
        Me.e14e.Size = New System.Drawing.Size(30, 28)
        Me.e14e.TabIndex = 4629
        Me.e14e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e13e
        '
        Me.e13e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e13e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e13e.Cursor = System.Windows.Forms.Cursors.No
        Me.e13e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e13e.ForeColor = System.Drawing.Color.Red
        Me.e13e.Location = New System.Drawing.Point(800, 246)
        Me.e13e.Name = "e13e"
        Me.e13e.Size = New System.Drawing.Size(30, 28)
        Me.e13e.TabIndex = 4628
        Me.e13e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e12e
        '
        Me.e12e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e12e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e12e.Cursor = System.Windows.Forms.Cursors.No
        Me.e12e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e12e.ForeColor = System.Drawing.Color.Red
        Me.e12e.Location = New System.Drawing.Point(800, 213)
        Me.e12e.Name = "e12e"
        Me.e12e.Size = New System.Drawing.Size(30, 28)
        Me.e12e.TabIndex = 4627
        Me.e12e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e11e
        '
        Me.e11e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e11e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e11e.Cursor = System.Windows.Forms.Cursors.No
        Me.e11e.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e11e.ForeColor = System.Drawing.Color.Red
        Me.e11e.Location = New System.Drawing.Point(800, 180)
        Me.e11e.Name = "e11e"
        Me.e11e.Size = New System.Drawing.Size(30, 28)
        Me.e11e.TabIndex = 4626
        Me.e11e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e20d
        '
        Me.e20d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e20d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e20d.Cursor = System.Windows.Forms.Cursors.No
        Me.e20d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e20d.ForeColor = System.Drawing.Color.Blue
        Me.e20d.Location = New System.Drawing.Point(690, 487)
        Me.e20d.Name = "e20d"
        Me.e20d.Size = New System.Drawing.Size(30, 28)
        Me.e20d.TabIndex = 4625
        Me.e20d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e19d
        '
        Me.e19d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e19d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e19d.Cursor = System.Windows.Forms.Cursors.No
        Me.e19d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e19d.ForeColor = System.Drawing.Color.Blue
        Me.e19d.Location = New System.Drawing.Point(690, 454)
        Me.e19d.Name = "e19d"
        Me.e19d.Size = New System.Drawing.Size(30, 28)
        Me.e19d.TabIndex = 4624
        Me.e19d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e18d
        '
        Me.e18d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub
End Class
