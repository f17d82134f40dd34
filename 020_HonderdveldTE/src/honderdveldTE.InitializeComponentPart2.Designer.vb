Partial Class honderdveldTE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.lb98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb98.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb98.ForeColor = System.Drawing.Color.Red
        Me.lb98.Location = New System.Drawing.Point(351, 446)
        Me.lb98.Name = "lb98"
        Me.lb98.Size = New System.Drawing.Size(44, 44)
        Me.lb98.TabIndex = 640
        Me.lb98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb97
        '
        Me.lb97.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb97.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb97.ForeColor = System.Drawing.Color.Red
        Me.lb97.Location = New System.Drawing.Point(303, 446)
        Me.lb97.Name = "lb97"
        Me.lb97.Size = New System.Drawing.Size(44, 44)
        Me.lb97.TabIndex = 639
        Me.lb97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb96
        '
        Me.lb96.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb96.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb96.ForeColor = System.Drawing.Color.Red
        Me.lb96.Location = New System.Drawing.Point(255, 446)
        Me.lb96.Name = "lb96"
        Me.lb96.Size = New System.Drawing.Size(44, 44)
        Me.lb96.TabIndex = 638
        Me.lb96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb95
        '
        Me.lb95.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb95.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb95.ForeColor = System.Drawing.Color.Red
        Me.lb95.Location = New System.Drawing.Point(198, 446)
        Me.lb95.Name = "lb95"
        Me.lb95.Size = New System.Drawing.Size(44, 44)
        Me.lb95.TabIndex = 637
        Me.lb95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb94
        '
        Me.lb94.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb94.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb94.ForeColor = System.Drawing.Color.Red
        Me.lb94.Location = New System.Drawing.Point(150, 446)
        Me.lb94.Name = "lb94"
        Me.lb94.Size = New System.Drawing.Size(44, 44)
        Me.lb94.TabIndex = 636
        Me.lb94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb93
        '
        Me.lb93.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb93.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb93.ForeColor = System.Drawing.Color.Red
        Me.lb93.Location = New System.Drawing.Point(102, 446)
        Me.lb93.Name = "lb93"
        Me.lb93.Size = New System.Drawing.Size(44, 44)
        Me.lb93.TabIndex = 635
        Me.lb93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb92
        '
        Me.lb92.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb92.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb92.ForeColor = System.Drawing.Color.Red
        Me.lb92.Location = New System.Drawing.Point(54, 446)
        Me.lb92.Name = "lb92"
        Me.lb92.Size = New System.Drawing.Size(44, 44)
        Me.lb92.TabIndex = 634
        Me.lb92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb91
        '
        Me.lb91.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb91.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb91.ForeColor = System.Drawing.Color.Red
        Me.lb91.Location = New System.Drawing.Point(6, 446)
        Me.lb91.Name = "lb91"
        Me.lb91.Size = New System.Drawing.Size(44, 44)
        Me.lb91.TabIndex = 633
        Me.lb91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb90
        '
        Me.lb90.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb90.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb90.ForeColor = System.Drawing.Color.Red
        Me.lb90.Location = New System.Drawing.Point(445, 398)
        Me.lb90.Name = "lb90"
        Me.lb90.Size = New System.Drawing.Size(44, 44)
        Me.lb90.TabIndex = 632
        Me.lb90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb89
        '
        Me.lb89.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb89.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb89.ForeColor = System.Drawing.Color.Red
        Me.lb89.Location = New System.Drawing.Point(397, 398)
        Me.lb89.Name = "lb89"
        Me.lb89.Size = New System.Drawing.Size(44, 44)
        Me.lb89.TabIndex = 631
        Me.lb89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb88
        '
        Me.lb88.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb88.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb88.ForeColor = System.Drawing.Color.Red
        Me.lb88.Location = New System.Drawing.Point(349, 398)
        Me.lb88.Name = "lb88"
        Me.lb88.Size = New System.Drawing.Size(44, 44)
        Me.lb88.TabIndex = 630
        Me.lb88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb87
        '
        Me.lb87.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb87.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb87.ForeColor = System.Drawing.Color.Red
        Me.lb87.Location = New System.Drawing.Point(301, 398)
        Me.lb87.Name = "lb87"
        Me.lb87.Size = New System.Drawing.Size(44, 44)
        Me.lb87.TabIndex = 629
        Me.lb87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb86
        '
        Me.lb86.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb86.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb86.ForeColor = System.Drawing.Color.Red
        Me.lb86.Location = New System.Drawing.Point(254, 398)
        Me.lb86.Name = "lb86"
        Me.lb86.Size = New System.Drawing.Size(44, 44)
        Me.lb86.TabIndex = 628
        Me.lb86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb85
        '
        Me.lb85.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb85.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb85.ForeColor = System.Drawing.Color.Red
        Me.lb85.Location = New System.Drawing.Point(198, 398)
        Me.lb85.Name = "lb85"
        Me.lb85.Size = New System.Drawing.Size(44, 44)
        Me.lb85.TabIndex = 627
        Me.lb85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb84
        '
        Me.lb84.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb84.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb84.ForeColor = System.Drawing.Color.Red
        Me.lb84.Location = New System.Drawing.Point(150, 398)
        Me.lb84.Name = "lb84"
        Me.lb84.Size = New System.Drawing.Size(44, 44)
        Me.lb84.TabIndex = 626
        Me.lb84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb83
        '
        Me.lb83.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb83.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb83.ForeColor = System.Drawing.Color.Red
        Me.lb83.Location = New System.Drawing.Point(102, 398)
        Me.lb83.Name = "lb83"
        Me.lb83.Size = New System.Drawing.Size(44, 44)
        Me.lb83.TabIndex = 625
        Me.lb83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb82
        '
        Me.lb82.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb82.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb82.ForeColor = System.Drawing.Color.Red
        Me.lb82.Location = New System.Drawing.Point(54, 398)
        Me.lb82.Name = "lb82"
        Me.lb82.Size = New System.Drawing.Size(44, 44)
        Me.lb82.TabIndex = 624
        Me.lb82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb81
        '
        Me.lb81.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb81.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb81.ForeColor = System.Drawing.Color.Red
        Me.lb81.Location = New System.Drawing.Point(6, 398)
        Me.lb81.Name = "lb81"
        Me.lb81.Size = New System.Drawing.Size(44, 44)
        Me.lb81.TabIndex = 623
        Me.lb81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb80
        '
        Me.lb80.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb80.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb80.ForeColor = System.Drawing.Color.Red
        Me.lb80.Location = New System.Drawing.Point(445, 351)
        Me.lb80.Name = "lb80"
        Me.lb80.Size = New System.Drawing.Size(44, 44)
        Me.lb80.TabIndex = 622
        Me.lb80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb79
        '
        Me.lb79.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb79.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb79.ForeColor = System.Drawing.Color.Red
        Me.lb79.Location = New System.Drawing.Point(397, 351)
        Me.lb79.Name = "lb79"
        Me.lb79.Size = New System.Drawing.Size(44, 44)
        Me.lb79.TabIndex = 621
        Me.lb79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb78
        '
        Me.lb78.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb78.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb78.ForeColor = System.Drawing.Color.Red
        Me.lb78.Location = New System.Drawing.Point(349, 351)
        Me.lb78.Name = "lb78"
        Me.lb78.Size = New System.Drawing.Size(44, 44)
        Me.lb78.TabIndex = 620
        Me.lb78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb77
        '
        Me.lb77.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb77.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb77.ForeColor = System.Drawing.Color.Red
        Me.lb77.Location = New System.Drawing.Point(301, 351)
        Me.lb77.Name = "lb77"
        Me.lb77.Size = New System.Drawing.Size(44, 44)
        Me.lb77.TabIndex = 619
        Me.lb77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb76
        '
        Me.lb76.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb76.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb76.ForeColor = System.Drawing.Color.Red
        Me.lb76.Location = New System.Drawing.Point(254, 351)
        Me.lb76.Name = "lb76"
        Me.lb76.Size = New System.Drawing.Size(44, 44)
        Me.lb76.TabIndex = 618
        Me.lb76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb75
        '
        Me.lb75.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb75.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb75.ForeColor = System.Drawing.Color.Red
        Me.lb75.Location = New System.Drawing.Point(198, 351)
        Me.lb75.Name = "lb75"
        Me.lb75.Size = New System.Drawing.Size(44, 44)
        Me.lb75.TabIndex = 617
        Me.lb75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb74
        '
        Me.lb74.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb74.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb74.ForeColor = System.Drawing.Color.Red
        Me.lb74.Location = New System.Drawing.Point(150, 351)
        Me.lb74.Name = "lb74"
        Me.lb74.Size = New System.Drawing.Size(44, 44)
        Me.lb74.TabIndex = 616
        Me.lb74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb73
        '
        Me.lb73.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb73.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb73.ForeColor = System.Drawing.Color.Red
        Me.lb73.Location = New System.Drawing.Point(102, 351)
        Me.lb73.Name = "lb73"
        Me.lb73.Size = New System.Drawing.Size(44, 44)
        Me.lb73.TabIndex = 615
        Me.lb73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb72
        '
        Me.lb72.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb72.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb72.ForeColor = System.Drawing.Color.Red
        Me.lb72.Location = New System.Drawing.Point(54, 351)
        Me.lb72.Name = "lb72"
        Me.lb72.Size = New System.Drawing.Size(44, 44)
        Me.lb72.TabIndex = 614
        Me.lb72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb71
        '
        Me.lb71.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb71.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb71.ForeColor = System.Drawing.Color.Red
        Me.lb71.Location = New System.Drawing.Point(6, 351)
        Me.lb71.Name = "lb71"
        Me.lb71.Size = New System.Drawing.Size(44, 44)
        Me.lb71.TabIndex = 613
        Me.lb71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb70
        '
        Me.lb70.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb70.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb70.ForeColor = System.Drawing.Color.Red
        Me.lb70.Location = New System.Drawing.Point(445, 304)
        Me.lb70.Name = "lb70"
        Me.lb70.Size = New System.Drawing.Size(44, 44)
        Me.lb70.TabIndex = 612
        Me.lb70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb69
        '
        Me.lb69.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb69.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb69.ForeColor = System.Drawing.Color.Red
        Me.lb69.Location = New System.Drawing.Point(397, 304)
        Me.lb69.Name = "lb69"
        Me.lb69.Size = New System.Drawing.Size(44, 44)
        Me.lb69.TabIndex = 611
        Me.lb69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb68
        '
        Me.lb68.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb68.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb68.ForeColor = System.Drawing.Color.Red
        Me.lb68.Location = New System.Drawing.Point(349, 304)
        Me.lb68.Name = "lb68"
        Me.lb68.Size = New System.Drawing.Size(44, 44)
        Me.lb68.TabIndex = 610
        Me.lb68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb67
        '
        Me.lb67.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb67.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb67.ForeColor = System.Drawing.Color.Red
        Me.lb67.Location = New System.Drawing.Point(301, 304)
        Me.lb67.Name = "lb67"
        Me.lb67.Size = New System.Drawing.Size(44, 44)
        Me.lb67.TabIndex = 609
        Me.lb67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb66
        '
        Me.lb66.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb66.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb66.ForeColor = System.Drawing.Color.Red
        Me.lb66.Location = New System.Drawing.Point(254, 304)
        Me.lb66.Name = "lb66"
        Me.lb66.Size = New System.Drawing.Size(44, 44)
        Me.lb66.TabIndex = 608
        Me.lb66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb65
        '
        Me.lb65.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb65.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb65.ForeColor = System.Drawing.Color.Red
        Me.lb65.Location = New System.Drawing.Point(198, 304)
        Me.lb65.Name = "lb65"
        Me.lb65.Size = New System.Drawing.Size(44, 44)
        Me.lb65.TabIndex = 607
        Me.lb65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb64
        '
        Me.lb64.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb64.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb64.ForeColor = System.Drawing.Color.Red
        Me.lb64.Location = New System.Drawing.Point(150, 304)
        Me.lb64.Name = "lb64"
        Me.lb64.Size = New System.Drawing.Size(44, 44)
        Me.lb64.TabIndex = 606
        Me.lb64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb63
        '
        Me.lb63.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb63.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb63.ForeColor = System.Drawing.Color.Red
        Me.lb63.Location = New System.Drawing.Point(102, 304)
        Me.lb63.Name = "lb63"
        Me.lb63.Size = New System.Drawing.Size(44, 44)
        Me.lb63.TabIndex = 605
        Me.lb63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb62
        '
        Me.lb62.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb62.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb62.ForeColor = System.Drawing.Color.Red
        Me.lb62.Location = New System.Drawing.Point(54, 304)
        Me.lb62.Name = "lb62"
        Me.lb62.Size = New System.Drawing.Size(44, 44)
        Me.lb62.TabIndex = 604
        Me.lb62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb61
        '
        Me.lb61.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb61.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb61.ForeColor = System.Drawing.Color.Red
        Me.lb61.Location = New System.Drawing.Point(6, 304)
        Me.lb61.Name = "lb61"
        Me.lb61.Size = New System.Drawing.Size(44, 44)
        Me.lb61.TabIndex = 603
        Me.lb61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb60
        '
        Me.lb60.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb60.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb60.ForeColor = System.Drawing.Color.Red
        Me.lb60.Location = New System.Drawing.Point(445, 257)
        Me.lb60.Name = "lb60"
        Me.lb60.Size = New System.Drawing.Size(44, 44)
        Me.lb60.TabIndex = 602
        Me.lb60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb59
        '
        Me.lb59.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb59.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb59.ForeColor = System.Drawing.Color.Red
        Me.lb59.Location = New System.Drawing.Point(397, 257)
        Me.lb59.Name = "lb59"
        Me.lb59.Size = New System.Drawing.Size(44, 44)
        Me.lb59.TabIndex = 601
        Me.lb59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb58
        '
        Me.lb58.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb58.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb58.ForeColor = System.Drawing.Color.Red
        Me.lb58.Location = New System.Drawing.Point(349, 257)
        Me.lb58.Name = "lb58"
        Me.lb58.Size = New System.Drawing.Size(44, 44)
        Me.lb58.TabIndex = 600
        Me.lb58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb57
        '
        Me.lb57.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb57.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb57.ForeColor = System.Drawing.Color.Red
        Me.lb57.Location = New System.Drawing.Point(301, 257)
        Me.lb57.Name = "lb57"
        Me.lb57.Size = New System.Drawing.Size(44, 44)
        Me.lb57.TabIndex = 599
        Me.lb57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb56
        '
        Me.lb56.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb56.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb56.ForeColor = System.Drawing.Color.Red
        Me.lb56.Location = New System.Drawing.Point(254, 257)
        Me.lb56.Name = "lb56"
        Me.lb56.Size = New System.Drawing.Size(44, 44)
        Me.lb56.TabIndex = 598
        Me.lb56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb55
        '
        Me.lb55.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb55.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb55.ForeColor = System.Drawing.Color.Red
        Me.lb55.Location = New System.Drawing.Point(198, 257)
        Me.lb55.Name = "lb55"
        Me.lb55.Size = New System.Drawing.Size(44, 44)
        Me.lb55.TabIndex = 597
        Me.lb55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb54
        '
        Me.lb54.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb54.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb54.ForeColor = System.Drawing.Color.Red
        Me.lb54.Location = New System.Drawing.Point(150, 257)
        Me.lb54.Name = "lb54"
        Me.lb54.Size = New System.Drawing.Size(44, 44)
        Me.lb54.TabIndex = 596
        Me.lb54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb53
        '
        Me.lb53.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb53.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb53.ForeColor = System.Drawing.Color.Red
        Me.lb53.Location = New System.Drawing.Point(102, 257)
        Me.lb53.Name = "lb53"
        Me.lb53.Size = New System.Drawing.Size(44, 44)
        Me.lb53.TabIndex = 595
        Me.lb53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb52
        '
        Me.lb52.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb52.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb52.ForeColor = System.Drawing.Color.Red
        Me.lb52.Location = New System.Drawing.Point(54, 257)
        Me.lb52.Name = "lb52"
        Me.lb52.Size = New System.Drawing.Size(44, 44)
        Me.lb52.TabIndex = 594
        Me.lb52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb51
        '
        Me.lb51.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb51.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb51.ForeColor = System.Drawing.Color.Red
        Me.lb51.Location = New System.Drawing.Point(6, 257)
        Me.lb51.Name = "lb51"
        Me.lb51.Size = New System.Drawing.Size(44, 44)
        Me.lb51.TabIndex = 593
        Me.lb51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb50
        '
        Me.lb50.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb50.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb50.ForeColor = System.Drawing.Color.Red
        Me.lb50.Location = New System.Drawing.Point(445, 198)
        Me.lb50.Name = "lb50"
        Me.lb50.Size = New System.Drawing.Size(44, 44)
        Me.lb50.TabIndex = 592
        Me.lb50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb49
        '
        Me.lb49.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb49.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb49.ForeColor = System.Drawing.Color.Red
        Me.lb49.Location = New System.Drawing.Point(397, 198)
        Me.lb49.Name = "lb49"
        Me.lb49.Size = New System.Drawing.Size(44, 44)
        Me.lb49.TabIndex = 591
        Me.lb49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb48
        '
        Me.lb48.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb48.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb48.ForeColor = System.Drawing.Color.Red
        Me.lb48.Location = New System.Drawing.Point(349, 198)
        Me.lb48.Name = "lb48"
        Me.lb48.Size = New System.Drawing.Size(44, 44)
        Me.lb48.TabIndex = 590
        Me.lb48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb47
        '
        Me.lb47.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb47.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb47.ForeColor = System.Drawing.Color.Red
        Me.lb47.Location = New System.Drawing.Point(301, 198)
        Me.lb47.Name = "lb47"
        Me.lb47.Size = New System.Drawing.Size(44, 44)
        Me.lb47.TabIndex = 589
        Me.lb47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb46
        '
        Me.lb46.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb46.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb46.ForeColor = System.Drawing.Color.Red
        Me.lb46.Location = New System.Drawing.Point(254, 198)
        Me.lb46.Name = "lb46"
        Me.lb46.Size = New System.Drawing.Size(44, 44)
        Me.lb46.TabIndex = 588
        Me.lb46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb45
        '
        Me.lb45.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb45.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb45.ForeColor = System.Drawing.Color.Red
        Me.lb45.Location = New System.Drawing.Point(198, 198)
        Me.lb45.Name = "lb45"
        Me.lb45.Size = New System.Drawing.Size(44, 44)
        Me.lb45.TabIndex = 587
        Me.lb45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb44
        '
        Me.lb44.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb44.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb44.ForeColor = System.Drawing.Color.Red
        Me.lb44.Location = New System.Drawing.Point(150, 198)
        Me.lb44.Name = "lb44"
        Me.lb44.Size = New System.Drawing.Size(44, 44)
        Me.lb44.TabIndex = 586
        Me.lb44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb43
        '
        Me.lb43.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb43.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb43.ForeColor = System.Drawing.Color.Red
        Me.lb43.Location = New System.Drawing.Point(102, 198)
        Me.lb43.Name = "lb43"
        Me.lb43.Size = New System.Drawing.Size(44, 44)
        Me.lb43.TabIndex = 585
        Me.lb43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb42
        '
        Me.lb42.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb42.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb42.ForeColor = System.Drawing.Color.Red
        Me.lb42.Location = New System.Drawing.Point(54, 198)
        Me.lb42.Name = "lb42"
        Me.lb42.Size = New System.Drawing.Size(44, 44)
        Me.lb42.TabIndex = 584
        Me.lb42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb41
        '
        Me.lb41.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb41.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb41.ForeColor = System.Drawing.Color.Red
        Me.lb41.Location = New System.Drawing.Point(6, 198)
        Me.lb41.Name = "lb41"
        Me.lb41.Size = New System.Drawing.Size(44, 44)
        Me.lb41.TabIndex = 583
        Me.lb41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb39
        '
        Me.lb39.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb39.ForeColor = System.Drawing.Color.Red
        Me.lb39.Location = New System.Drawing.Point(397, 151)
        Me.lb39.Name = "lb39"
        Me.lb39.Size = New System.Drawing.Size(44, 44)
        Me.lb39.TabIndex = 582
        Me.lb39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb38
        '
        Me.lb38.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb38.ForeColor = System.Drawing.Color.Red
        Me.lb38.Location = New System.Drawing.Point(349, 151)
        Me.lb38.Name = "lb38"
        Me.lb38.Size = New System.Drawing.Size(44, 44)
        Me.lb38.TabIndex = 581
        Me.lb38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb37
        '
        Me.lb37.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb37.ForeColor = System.Drawing.Color.Red
        Me.lb37.Location = New System.Drawing.Point(301, 151)
        Me.lb37.Name = "lb37"
        Me.lb37.Size = New System.Drawing.Size(44, 44)
        Me.lb37.TabIndex = 580
        Me.lb37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb36
        '
        Me.lb36.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb36.ForeColor = System.Drawing.Color.Red
        Me.lb36.Location = New System.Drawing.Point(254, 151)
        Me.lb36.Name = "lb36"
        Me.lb36.Size = New System.Drawing.Size(44, 44)
        Me.lb36.TabIndex = 579
        Me.lb36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb35
        '
        Me.lb35.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb35.ForeColor = System.Drawing.Color.Red
        Me.lb35.Location = New System.Drawing.Point(198, 151)
        Me.lb35.Name = "lb35"
        Me.lb35.Size = New System.Drawing.Size(44, 44)
        Me.lb35.TabIndex = 578
        Me.lb35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb34
        '
        Me.lb34.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb34.ForeColor = System.Drawing.Color.Red
        Me.lb34.Location = New System.Drawing.Point(150, 151)
        Me.lb34.Name = "lb34"
        Me.lb34.Size = New System.Drawing.Size(44, 44)
        Me.lb34.TabIndex = 577
        Me.lb34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb33
        '
        Me.lb33.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb33.ForeColor = System.Drawing.Color.Red
        Me.lb33.Location = New System.Drawing.Point(102, 151)
        Me.lb33.Name = "lb33"
        Me.lb33.Size = New System.Drawing.Size(44, 44)
        Me.lb33.TabIndex = 576
        Me.lb33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb32
        '
        Me.lb32.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb32.ForeColor = System.Drawing.Color.Red
        Me.lb32.Location = New System.Drawing.Point(54, 151)
        Me.lb32.Name = "lb32"
        Me.lb32.Size = New System.Drawing.Size(44, 44)
        Me.lb32.TabIndex = 575
        Me.lb32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb31
        '
        Me.lb31.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb31.ForeColor = System.Drawing.Color.Red
        Me.lb31.Location = New System.Drawing.Point(6, 151)
        Me.lb31.Name = "lb31"
        Me.lb31.Size = New System.Drawing.Size(44, 44)
        Me.lb31.TabIndex = 574
        Me.lb31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb30
        '
        Me.lb30.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb30.ForeColor = System.Drawing.Color.Red
        Me.lb30.Location = New System.Drawing.Point(445, 104)
        Me.lb30.Name = "lb30"
        Me.lb30.Size = New System.Drawing.Size(44, 44)
        Me.lb30.TabIndex = 573
        Me.lb30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb29
        '
        Me.lb29.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb29.ForeColor = System.Drawing.Color.Red
        Me.lb29.Location = New System.Drawing.Point(397, 104)
        Me.lb29.Name = "lb29"
        Me.lb29.Size = New System.Drawing.Size(44, 44)
        Me.lb29.TabIndex = 572
        Me.lb29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb28
        '
        Me.lb28.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb28.ForeColor = System.Drawing.Color.Red
        Me.lb28.Location = New System.Drawing.Point(349, 104)
        Me.lb28.Name = "lb28"
        Me.lb28.Size = New System.Drawing.Size(44, 44)
        Me.lb28.TabIndex = 571
        Me.lb28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb27
        '
        Me.lb27.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb27.ForeColor = System.Drawing.Color.Red
        Me.lb27.Location = New System.Drawing.Point(301, 104)
        Me.lb27.Name = "lb27"
        Me.lb27.Size = New System.Drawing.Size(44, 44)
        Me.lb27.TabIndex = 570
        Me.lb27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb26
        '
        Me.lb26.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb26.ForeColor = System.Drawing.Color.Red
        Me.lb26.Location = New System.Drawing.Point(254, 104)
        Me.lb26.Name = "lb26"
        Me.lb26.Size = New System.Drawing.Size(44, 44)
        Me.lb26.TabIndex = 569
        Me.lb26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb25
        '
        Me.lb25.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb25.ForeColor = System.Drawing.Color.Red
        Me.lb25.Location = New System.Drawing.Point(198, 104)
        Me.lb25.Name = "lb25"
        Me.lb25.Size = New System.Drawing.Size(44, 44)
        Me.lb25.TabIndex = 568
        Me.lb25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb24
        '
        Me.lb24.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb24.ForeColor = System.Drawing.Color.Red
        Me.lb24.Location = New System.Drawing.Point(150, 104)
        Me.lb24.Name = "lb24"
        Me.lb24.Size = New System.Drawing.Size(44, 44)
        Me.lb24.TabIndex = 567
        Me.lb24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb23
        '
        Me.lb23.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb23.ForeColor = System.Drawing.Color.Red
        Me.lb23.Location = New System.Drawing.Point(102, 104)
        Me.lb23.Name = "lb23"
        Me.lb23.Size = New System.Drawing.Size(44, 44)
        Me.lb23.TabIndex = 566
        Me.lb23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb22
        '
        Me.lb22.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb22.ForeColor = System.Drawing.Color.Red
        Me.lb22.Location = New System.Drawing.Point(54, 104)
        Me.lb22.Name = "lb22"
        Me.lb22.Size = New System.Drawing.Size(44, 44)
        Me.lb22.TabIndex = 565
        Me.lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb21
        '
        Me.lb21.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb21.ForeColor = System.Drawing.Color.Red
        Me.lb21.Location = New System.Drawing.Point(6, 104)
        Me.lb21.Name = "lb21"
        Me.lb21.Size = New System.Drawing.Size(44, 44)
        Me.lb21.TabIndex = 564
        Me.lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20
        '
        Me.lb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Red
        Me.lb20.Location = New System.Drawing.Point(445, 57)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(44, 44)
        Me.lb20.TabIndex = 563
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb19
        '
        Me.lb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Red
        Me.lb19.Location = New System.Drawing.Point(397, 57)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(44, 44)
        Me.lb19.TabIndex = 562
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb18
        '
        Me.lb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb18.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
