Partial Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lb72
        '
        Me.lb72.TabIndex = 614
        Me.lb72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb72.UseWaitCursor = True
        '
        'lb71
        '
        Me.lb71.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb71.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb71.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb71.ForeColor = System.Drawing.Color.Red
        Me.lb71.Location = New System.Drawing.Point(5, 353)
        Me.lb71.Name = "lb71"
        Me.lb71.Size = New System.Drawing.Size(40, 40)
        Me.lb71.TabIndex = 613
        Me.lb71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb71.UseWaitCursor = True
        '
        'lb70
        '
        Me.lb70.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb70.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb70.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb70.ForeColor = System.Drawing.Color.Red
        Me.lb70.Location = New System.Drawing.Point(397, 310)
        Me.lb70.Name = "lb70"
        Me.lb70.Size = New System.Drawing.Size(40, 40)
        Me.lb70.TabIndex = 612
        Me.lb70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb70.UseWaitCursor = True
        '
        'lb69
        '
        Me.lb69.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb69.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb69.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb69.ForeColor = System.Drawing.Color.Red
        Me.lb69.Location = New System.Drawing.Point(354, 310)
        Me.lb69.Name = "lb69"
        Me.lb69.Size = New System.Drawing.Size(40, 40)
        Me.lb69.TabIndex = 611
        Me.lb69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb69.UseWaitCursor = True
        '
        'lb68
        '
        Me.lb68.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb68.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb68.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb68.ForeColor = System.Drawing.Color.Red
        Me.lb68.Location = New System.Drawing.Point(311, 310)
        Me.lb68.Name = "lb68"
        Me.lb68.Size = New System.Drawing.Size(40, 40)
        Me.lb68.TabIndex = 610
        Me.lb68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb68.UseWaitCursor = True
        '
        'lb67
        '
        Me.lb67.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb67.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb67.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb67.ForeColor = System.Drawing.Color.Red
        Me.lb67.Location = New System.Drawing.Point(268, 310)
        Me.lb67.Name = "lb67"
        Me.lb67.Size = New System.Drawing.Size(40, 40)
        Me.lb67.TabIndex = 609
        Me.lb67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb67.UseWaitCursor = True
        '
        'lb66
        '
        Me.lb66.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb66.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb66.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb66.ForeColor = System.Drawing.Color.Red
        Me.lb66.Location = New System.Drawing.Point(225, 310)
        Me.lb66.Name = "lb66"
        Me.lb66.Size = New System.Drawing.Size(40, 40)
        Me.lb66.TabIndex = 608
        Me.lb66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb66.UseWaitCursor = True
        '
        'lb65
        '
        Me.lb65.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb65.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb65.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb65.ForeColor = System.Drawing.Color.Red
        Me.lb65.Location = New System.Drawing.Point(177, 310)
        Me.lb65.Name = "lb65"
        Me.lb65.Size = New System.Drawing.Size(40, 40)
        Me.lb65.TabIndex = 607
        Me.lb65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb65.UseWaitCursor = True
        '
        'lb64
        '
        Me.lb64.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb64.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb64.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb64.ForeColor = System.Drawing.Color.Red
        Me.lb64.Location = New System.Drawing.Point(134, 310)
        Me.lb64.Name = "lb64"
        Me.lb64.Size = New System.Drawing.Size(40, 40)
        Me.lb64.TabIndex = 606
        Me.lb64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb64.UseWaitCursor = True
        '
        'lb63
        '
        Me.lb63.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb63.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb63.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb63.ForeColor = System.Drawing.Color.Red
        Me.lb63.Location = New System.Drawing.Point(91, 310)
        Me.lb63.Name = "lb63"
        Me.lb63.Size = New System.Drawing.Size(40, 40)
        Me.lb63.TabIndex = 605
        Me.lb63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb63.UseWaitCursor = True
        '
        'lb62
        '
        Me.lb62.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb62.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb62.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb62.ForeColor = System.Drawing.Color.Red
        Me.lb62.Location = New System.Drawing.Point(48, 310)
        Me.lb62.Name = "lb62"
        Me.lb62.Size = New System.Drawing.Size(40, 40)
        Me.lb62.TabIndex = 604
        Me.lb62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb62.UseWaitCursor = True
        '
        'lb61
        '
        Me.lb61.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb61.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb61.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb61.ForeColor = System.Drawing.Color.Red
        Me.lb61.Location = New System.Drawing.Point(5, 310)
        Me.lb61.Name = "lb61"
        Me.lb61.Size = New System.Drawing.Size(40, 40)
        Me.lb61.TabIndex = 603
        Me.lb61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb61.UseWaitCursor = True
        '
        'lb60
        '
        Me.lb60.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb60.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb60.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb60.ForeColor = System.Drawing.Color.Red
        Me.lb60.Location = New System.Drawing.Point(397, 267)
        Me.lb60.Name = "lb60"
        Me.lb60.Size = New System.Drawing.Size(40, 40)
        Me.lb60.TabIndex = 602
        Me.lb60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb60.UseWaitCursor = True
        '
        'lb59
        '
        Me.lb59.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb59.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb59.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb59.ForeColor = System.Drawing.Color.Red
        Me.lb59.Location = New System.Drawing.Point(354, 267)
        Me.lb59.Name = "lb59"
        Me.lb59.Size = New System.Drawing.Size(40, 40)
        Me.lb59.TabIndex = 601
        Me.lb59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb59.UseWaitCursor = True
        '
        'lb58
        '
        Me.lb58.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb58.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb58.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb58.ForeColor = System.Drawing.Color.Red
        Me.lb58.Location = New System.Drawing.Point(311, 267)
        Me.lb58.Name = "lb58"
        Me.lb58.Size = New System.Drawing.Size(40, 40)
        Me.lb58.TabIndex = 600
        Me.lb58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb58.UseWaitCursor = True
        '
        'lb57
        '
        Me.lb57.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb57.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb57.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb57.ForeColor = System.Drawing.Color.Red
        Me.lb57.Location = New System.Drawing.Point(268, 267)
        Me.lb57.Name = "lb57"
        Me.lb57.Size = New System.Drawing.Size(40, 40)
        Me.lb57.TabIndex = 599
        Me.lb57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb57.UseWaitCursor = True
        '
        'lb56
        '
        Me.lb56.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb56.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb56.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb56.ForeColor = System.Drawing.Color.Red
        Me.lb56.Location = New System.Drawing.Point(225, 267)
        Me.lb56.Name = "lb56"
        Me.lb56.Size = New System.Drawing.Size(40, 40)
        Me.lb56.TabIndex = 598
        Me.lb56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb56.UseWaitCursor = True
        '
        'lb55
        '
        Me.lb55.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb55.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb55.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb55.ForeColor = System.Drawing.Color.Red
        Me.lb55.Location = New System.Drawing.Point(177, 267)
        Me.lb55.Name = "lb55"
        Me.lb55.Size = New System.Drawing.Size(40, 40)
        Me.lb55.TabIndex = 597
        Me.lb55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb55.UseWaitCursor = True
        '
        'lb54
        '
        Me.lb54.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb54.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb54.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb54.ForeColor = System.Drawing.Color.Red
        Me.lb54.Location = New System.Drawing.Point(134, 267)
        Me.lb54.Name = "lb54"
        Me.lb54.Size = New System.Drawing.Size(40, 40)
        Me.lb54.TabIndex = 596
        Me.lb54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb54.UseWaitCursor = True
        '
        'lb53
        '
        Me.lb53.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb53.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb53.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb53.ForeColor = System.Drawing.Color.Red
        Me.lb53.Location = New System.Drawing.Point(91, 267)
        Me.lb53.Name = "lb53"
        Me.lb53.Size = New System.Drawing.Size(40, 40)
        Me.lb53.TabIndex = 595
        Me.lb53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb53.UseWaitCursor = True
        '
        'lb52
        '
        Me.lb52.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb52.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb52.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb52.ForeColor = System.Drawing.Color.Red
        Me.lb52.Location = New System.Drawing.Point(48, 267)
        Me.lb52.Name = "lb52"
        Me.lb52.Size = New System.Drawing.Size(40, 40)
        Me.lb52.TabIndex = 594
        Me.lb52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb52.UseWaitCursor = True
        '
        'lb51
        '
        Me.lb51.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb51.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb51.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb51.ForeColor = System.Drawing.Color.Red
        Me.lb51.Location = New System.Drawing.Point(5, 267)
        Me.lb51.Name = "lb51"
        Me.lb51.Size = New System.Drawing.Size(40, 40)
        Me.lb51.TabIndex = 593
        Me.lb51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb51.UseWaitCursor = True
        '
        'lb50
        '
        Me.lb50.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb50.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb50.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb50.ForeColor = System.Drawing.Color.Red
        Me.lb50.Location = New System.Drawing.Point(397, 219)
        Me.lb50.Name = "lb50"
        Me.lb50.Size = New System.Drawing.Size(40, 40)
        Me.lb50.TabIndex = 592
        Me.lb50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb50.UseWaitCursor = True
        '
        'lb49
        '
        Me.lb49.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb49.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb49.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb49.ForeColor = System.Drawing.Color.Red
        Me.lb49.Location = New System.Drawing.Point(354, 219)
        Me.lb49.Name = "lb49"
        Me.lb49.Size = New System.Drawing.Size(40, 40)
        Me.lb49.TabIndex = 591
        Me.lb49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb49.UseWaitCursor = True
        '
        'lb48
        '
        Me.lb48.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb48.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb48.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb48.ForeColor = System.Drawing.Color.Red
        Me.lb48.Location = New System.Drawing.Point(311, 219)
        Me.lb48.Name = "lb48"
        Me.lb48.Size = New System.Drawing.Size(40, 40)
        Me.lb48.TabIndex = 590
        Me.lb48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb48.UseWaitCursor = True
        '
        'lb47
        '
        Me.lb47.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb47.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb47.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb47.ForeColor = System.Drawing.Color.Red
        Me.lb47.Location = New System.Drawing.Point(268, 219)
        Me.lb47.Name = "lb47"
        Me.lb47.Size = New System.Drawing.Size(40, 40)
        Me.lb47.TabIndex = 589
        Me.lb47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb47.UseWaitCursor = True
        '
        'lb46
        '
        Me.lb46.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb46.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb46.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb46.ForeColor = System.Drawing.Color.Red
        Me.lb46.Location = New System.Drawing.Point(225, 219)
        Me.lb46.Name = "lb46"
        Me.lb46.Size = New System.Drawing.Size(40, 40)
        Me.lb46.TabIndex = 588
        Me.lb46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb46.UseWaitCursor = True
        '
        'lb45
        '
        Me.lb45.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb45.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb45.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb45.ForeColor = System.Drawing.Color.Red
        Me.lb45.Location = New System.Drawing.Point(177, 219)
        Me.lb45.Name = "lb45"
        Me.lb45.Size = New System.Drawing.Size(40, 40)
        Me.lb45.TabIndex = 587
        Me.lb45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb45.UseWaitCursor = True
        '
        'lb44
        '
        Me.lb44.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb44.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb44.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb44.ForeColor = System.Drawing.Color.Red
        Me.lb44.Location = New System.Drawing.Point(134, 219)
        Me.lb44.Name = "lb44"
        Me.lb44.Size = New System.Drawing.Size(40, 40)
        Me.lb44.TabIndex = 586
        Me.lb44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb44.UseWaitCursor = True
        '
        'lb43
        '
        Me.lb43.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb43.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb43.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb43.ForeColor = System.Drawing.Color.Red
        Me.lb43.Location = New System.Drawing.Point(91, 219)
        Me.lb43.Name = "lb43"
        Me.lb43.Size = New System.Drawing.Size(40, 40)
        Me.lb43.TabIndex = 585
        Me.lb43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb43.UseWaitCursor = True
        '
        'lb42
        '
        Me.lb42.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb42.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb42.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb42.ForeColor = System.Drawing.Color.Red
        Me.lb42.Location = New System.Drawing.Point(48, 219)
        Me.lb42.Name = "lb42"
        Me.lb42.Size = New System.Drawing.Size(40, 40)
        Me.lb42.TabIndex = 584
        Me.lb42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb42.UseWaitCursor = True
        '
        'lb41
        '
        Me.lb41.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb41.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb41.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb41.ForeColor = System.Drawing.Color.Red
        Me.lb41.Location = New System.Drawing.Point(5, 219)
        Me.lb41.Name = "lb41"
        Me.lb41.Size = New System.Drawing.Size(40, 40)
        Me.lb41.TabIndex = 583
        Me.lb41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb41.UseWaitCursor = True
        '
        'lb39
        '
        Me.lb39.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb39.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb39.ForeColor = System.Drawing.Color.Red
        Me.lb39.Location = New System.Drawing.Point(354, 176)
        Me.lb39.Name = "lb39"
        Me.lb39.Size = New System.Drawing.Size(40, 40)
        Me.lb39.TabIndex = 582
        Me.lb39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb39.UseWaitCursor = True
        '
        'lb38
        '
        Me.lb38.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb38.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb38.ForeColor = System.Drawing.Color.Red
        Me.lb38.Location = New System.Drawing.Point(311, 176)
        Me.lb38.Name = "lb38"
        Me.lb38.Size = New System.Drawing.Size(40, 40)
        Me.lb38.TabIndex = 581
        Me.lb38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb38.UseWaitCursor = True
        '
        'lb37
        '
        Me.lb37.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb37.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb37.ForeColor = System.Drawing.Color.Red
        Me.lb37.Location = New System.Drawing.Point(268, 176)
        Me.lb37.Name = "lb37"
        Me.lb37.Size = New System.Drawing.Size(40, 40)
        Me.lb37.TabIndex = 580
        Me.lb37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb37.UseWaitCursor = True
        '
        'lb36
        '
        Me.lb36.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb36.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb36.ForeColor = System.Drawing.Color.Red
        Me.lb36.Location = New System.Drawing.Point(225, 176)
        Me.lb36.Name = "lb36"
        Me.lb36.Size = New System.Drawing.Size(40, 40)
        Me.lb36.TabIndex = 579
        Me.lb36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb36.UseWaitCursor = True
        '
        'lb35
        '
        Me.lb35.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb35.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb35.ForeColor = System.Drawing.Color.Red
        Me.lb35.Location = New System.Drawing.Point(177, 176)
        Me.lb35.Name = "lb35"
        Me.lb35.Size = New System.Drawing.Size(40, 40)
        Me.lb35.TabIndex = 578
        Me.lb35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb35.UseWaitCursor = True
        '
        'lb34
        '
        Me.lb34.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb34.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb34.ForeColor = System.Drawing.Color.Red
        Me.lb34.Location = New System.Drawing.Point(134, 176)
        Me.lb34.Name = "lb34"
        Me.lb34.Size = New System.Drawing.Size(40, 40)
        Me.lb34.TabIndex = 577
        Me.lb34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb34.UseWaitCursor = True
        '
        'lb33
        '
        Me.lb33.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb33.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb33.ForeColor = System.Drawing.Color.Red
        Me.lb33.Location = New System.Drawing.Point(91, 176)
        Me.lb33.Name = "lb33"
        Me.lb33.Size = New System.Drawing.Size(40, 40)
        Me.lb33.TabIndex = 576
        Me.lb33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb33.UseWaitCursor = True
        '
        'lb32
        '
        Me.lb32.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb32.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb32.ForeColor = System.Drawing.Color.Red
        Me.lb32.Location = New System.Drawing.Point(48, 176)
        Me.lb32.Name = "lb32"
        Me.lb32.Size = New System.Drawing.Size(40, 40)
        Me.lb32.TabIndex = 575
        Me.lb32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb32.UseWaitCursor = True
        '
        'lb31
        '
        Me.lb31.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb31.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb31.ForeColor = System.Drawing.Color.Red
        Me.lb31.Location = New System.Drawing.Point(5, 176)
        Me.lb31.Name = "lb31"
        Me.lb31.Size = New System.Drawing.Size(40, 40)
        Me.lb31.TabIndex = 574
        Me.lb31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb31.UseWaitCursor = True
        '
        'lb30
        '
        Me.lb30.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb30.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb30.ForeColor = System.Drawing.Color.Red
        Me.lb30.Location = New System.Drawing.Point(397, 133)
        Me.lb30.Name = "lb30"
        Me.lb30.Size = New System.Drawing.Size(40, 40)
        Me.lb30.TabIndex = 573
        Me.lb30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb30.UseWaitCursor = True
        '
        'lb29
        '
        Me.lb29.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb29.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb29.ForeColor = System.Drawing.Color.Red
        Me.lb29.Location = New System.Drawing.Point(354, 133)
        Me.lb29.Name = "lb29"
        Me.lb29.Size = New System.Drawing.Size(40, 40)
        Me.lb29.TabIndex = 572
        Me.lb29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb29.UseWaitCursor = True
        '
        'lb28
        '
        Me.lb28.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb28.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb28.ForeColor = System.Drawing.Color.Red
        Me.lb28.Location = New System.Drawing.Point(311, 133)
        Me.lb28.Name = "lb28"
        Me.lb28.Size = New System.Drawing.Size(40, 40)
        Me.lb28.TabIndex = 571
        Me.lb28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb28.UseWaitCursor = True
        '
        'lb27
        '
        Me.lb27.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb27.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb27.ForeColor = System.Drawing.Color.Red
        Me.lb27.Location = New System.Drawing.Point(268, 133)
        Me.lb27.Name = "lb27"
        Me.lb27.Size = New System.Drawing.Size(40, 40)
        Me.lb27.TabIndex = 570
        Me.lb27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb27.UseWaitCursor = True
        '
        'lb26
        '
        Me.lb26.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb26.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb26.ForeColor = System.Drawing.Color.Red
        Me.lb26.Location = New System.Drawing.Point(225, 133)
        Me.lb26.Name = "lb26"
        Me.lb26.Size = New System.Drawing.Size(40, 40)
        Me.lb26.TabIndex = 569
        Me.lb26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb26.UseWaitCursor = True
        '
        'lb25
        '
        Me.lb25.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb25.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb25.ForeColor = System.Drawing.Color.Red
        Me.lb25.Location = New System.Drawing.Point(177, 133)
        Me.lb25.Name = "lb25"
        Me.lb25.Size = New System.Drawing.Size(40, 40)
        Me.lb25.TabIndex = 568
        Me.lb25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb25.UseWaitCursor = True
        '
        'lb24
        '
        Me.lb24.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb24.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb24.ForeColor = System.Drawing.Color.Red
        Me.lb24.Location = New System.Drawing.Point(134, 133)
        Me.lb24.Name = "lb24"
        Me.lb24.Size = New System.Drawing.Size(40, 40)
        Me.lb24.TabIndex = 567
        Me.lb24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb24.UseWaitCursor = True
        '
        'lb23
        '
        Me.lb23.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb23.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb23.ForeColor = System.Drawing.Color.Red
        Me.lb23.Location = New System.Drawing.Point(91, 133)
        Me.lb23.Name = "lb23"
        Me.lb23.Size = New System.Drawing.Size(40, 40)
        Me.lb23.TabIndex = 566
        Me.lb23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb23.UseWaitCursor = True
        '
        'lb22
        '
        Me.lb22.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb22.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb22.ForeColor = System.Drawing.Color.Red
        Me.lb22.Location = New System.Drawing.Point(48, 133)
        Me.lb22.Name = "lb22"
        Me.lb22.Size = New System.Drawing.Size(40, 40)
        Me.lb22.TabIndex = 565
        Me.lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb22.UseWaitCursor = True
        '
        'lb21
        '
        Me.lb21.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb21.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb21.ForeColor = System.Drawing.Color.Red
        Me.lb21.Location = New System.Drawing.Point(5, 133)
        Me.lb21.Name = "lb21"
        Me.lb21.Size = New System.Drawing.Size(40, 40)
        Me.lb21.TabIndex = 564
        Me.lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb21.UseWaitCursor = True
        '
        'lb20
        '
        Me.lb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb20.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Red
        Me.lb20.Location = New System.Drawing.Point(397, 90)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(40, 40)
        Me.lb20.TabIndex = 563
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb20.UseWaitCursor = True
        '
        'lb19
        '
        Me.lb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb19.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Red
        Me.lb19.Location = New System.Drawing.Point(354, 90)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(40, 40)
        Me.lb19.TabIndex = 562
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb19.UseWaitCursor = True
        '
        'lb18
        '
        Me.lb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb18.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Red
        Me.lb18.Location = New System.Drawing.Point(311, 90)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(40, 40)
        Me.lb18.TabIndex = 561
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb18.UseWaitCursor = True
        '
        'lb17
        '
        Me.lb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb17.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Red
        Me.lb17.Location = New System.Drawing.Point(268, 90)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(40, 40)
        Me.lb17.TabIndex = 560
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb17.UseWaitCursor = True
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Red
        Me.lb16.Location = New System.Drawing.Point(225, 90)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(40, 40)
        Me.lb16.TabIndex = 559
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb16.UseWaitCursor = True
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Red
        Me.lb15.Location = New System.Drawing.Point(177, 90)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(40, 40)
        Me.lb15.TabIndex = 558
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb15.UseWaitCursor = True
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Red
        Me.lb14.Location = New System.Drawing.Point(134, 90)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(40, 40)
        Me.lb14.TabIndex = 557
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb14.UseWaitCursor = True
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Red
        Me.lb13.Location = New System.Drawing.Point(91, 90)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(40, 40)
        Me.lb13.TabIndex = 556
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb13.UseWaitCursor = True
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Red
        Me.lb12.Location = New System.Drawing.Point(48, 90)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(40, 40)
        Me.lb12.TabIndex = 555
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb12.UseWaitCursor = True
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Red
        Me.lb11.Location = New System.Drawing.Point(5, 90)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(40, 40)
        Me.lb11.TabIndex = 554
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11.UseWaitCursor = True
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(397, 47)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(40, 40)
        Me.lb10.TabIndex = 553
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10.UseWaitCursor = True
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(354, 47)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(40, 40)
        Me.lb9.TabIndex = 552
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9.UseWaitCursor = True
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(311, 47)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(40, 40)
        Me.lb8.TabIndex = 551
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8.UseWaitCursor = True
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(268, 47)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(40, 40)
        Me.lb7.TabIndex = 550
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7.UseWaitCursor = True
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(225, 47)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(40, 40)
        Me.lb6.TabIndex = 549
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6.UseWaitCursor = True
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(177, 47)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(40, 40)
        Me.lb5.TabIndex = 548
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5.UseWaitCursor = True
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(134, 47)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(40, 40)
        Me.lb4.TabIndex = 547
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4.UseWaitCursor = True
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(91, 47)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(40, 40)
        Me.lb3.TabIndex = 546
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3.UseWaitCursor = True
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(48, 47)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(40, 40)
        Me.lb2.TabIndex = 545
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2.UseWaitCursor = True
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(5, 47)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(40, 40)
        Me.lb1.TabIndex = 544
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1.UseWaitCursor = True
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(225, 15)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(523, 45)
        Me.titel.TabIndex = 5129
        Me.titel.Text = "De deeltafel van 6 plus de omkeringen"
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.titel.UseWaitCursor = True
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(580, 156)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(200, 81)
        Me.raad4.TabIndex = 4334
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.UseWaitCursor = True
        Me.raad4.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(580, 78)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(200, 81)
        Me.raad3.TabIndex = 4333
        Me.raad3.Text = "Fout, Tom."
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.UseWaitCursor = True
        Me.raad3.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(580, 78)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(200, 82)
        Me.raad1.TabIndex = 4332
        Me.raad1.Text = "Fantastisch, Tom !"
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.UseWaitCursor = True
        Me.raad1.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Purple
    End Sub

End Class
