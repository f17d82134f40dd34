Partial Class maalplus
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'keer17
        '
        Me.keer17.TabIndex = 2845
        Me.keer17.Text = "x"
        Me.keer17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac17b
        '
        Me.fac17b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac17b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac17b.ForeColor = System.Drawing.Color.Blue
        Me.fac17b.Location = New System.Drawing.Point(51, 1)
        Me.fac17b.Name = "fac17b"
        Me.fac17b.Size = New System.Drawing.Size(24, 28)
        Me.fac17b.TabIndex = 2844
        Me.fac17b.Text = "9"
        Me.fac17b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac17a
        '
        Me.fac17a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac17a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac17a.ForeColor = System.Drawing.Color.Red
        Me.fac17a.Location = New System.Drawing.Point(1, 1)
        Me.fac17a.Name = "fac17a"
        Me.fac17a.Size = New System.Drawing.Size(24, 28)
        Me.fac17a.TabIndex = 2843
        Me.fac17a.Text = "8"
        Me.fac17a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Black
        Me.Panel24.Controls.Add(Me.term16)
        Me.Panel24.Controls.Add(Me.en16)
        Me.Panel24.Controls.Add(Me.keer16)
        Me.Panel24.Controls.Add(Me.fac16b)
        Me.Panel24.Controls.Add(Me.fac16a)
        Me.Panel24.Location = New System.Drawing.Point(717, 163)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(126, 30)
        Me.Panel24.TabIndex = 2882
        '
        'term16
        '
        Me.term16.BackColor = System.Drawing.Color.LemonChiffon
        Me.term16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term16.ForeColor = System.Drawing.Color.Red
        Me.term16.Location = New System.Drawing.Point(101, 1)
        Me.term16.Name = "term16"
        Me.term16.Size = New System.Drawing.Size(24, 28)
        Me.term16.TabIndex = 2861
        Me.term16.Text = "3"
        Me.term16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en16
        '
        Me.en16.BackColor = System.Drawing.Color.LemonChiffon
        Me.en16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en16.ForeColor = System.Drawing.Color.Magenta
        Me.en16.Location = New System.Drawing.Point(75, 1)
        Me.en16.Name = "en16"
        Me.en16.Size = New System.Drawing.Size(26, 28)
        Me.en16.TabIndex = 2860
        Me.en16.Text = "+"
        Me.en16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer16
        '
        Me.keer16.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer16.ForeColor = System.Drawing.Color.Magenta
        Me.keer16.Location = New System.Drawing.Point(25, 1)
        Me.keer16.Name = "keer16"
        Me.keer16.Size = New System.Drawing.Size(26, 28)
        Me.keer16.TabIndex = 2859
        Me.keer16.Text = "x"
        Me.keer16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac16b
        '
        Me.fac16b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac16b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac16b.ForeColor = System.Drawing.Color.Blue
        Me.fac16b.Location = New System.Drawing.Point(51, 1)
        Me.fac16b.Name = "fac16b"
        Me.fac16b.Size = New System.Drawing.Size(24, 28)
        Me.fac16b.TabIndex = 2858
        Me.fac16b.Text = "9"
        Me.fac16b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac16a
        '
        Me.fac16a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac16a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac16a.ForeColor = System.Drawing.Color.Red
        Me.fac16a.Location = New System.Drawing.Point(1, 1)
        Me.fac16a.Name = "fac16a"
        Me.fac16a.Size = New System.Drawing.Size(24, 28)
        Me.fac16a.TabIndex = 2857
        Me.fac16a.Text = "8"
        Me.fac16a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Black
        Me.Panel23.Controls.Add(Me.term15)
        Me.Panel23.Controls.Add(Me.en15)
        Me.Panel23.Controls.Add(Me.keer15)
        Me.Panel23.Controls.Add(Me.fac15b)
        Me.Panel23.Controls.Add(Me.fac15a)
        Me.Panel23.Location = New System.Drawing.Point(717, 121)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(126, 30)
        Me.Panel23.TabIndex = 2881
        '
        'term15
        '
        Me.term15.BackColor = System.Drawing.Color.LemonChiffon
        Me.term15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term15.ForeColor = System.Drawing.Color.Red
        Me.term15.Location = New System.Drawing.Point(101, 1)
        Me.term15.Name = "term15"
        Me.term15.Size = New System.Drawing.Size(24, 28)
        Me.term15.TabIndex = 2791
        Me.term15.Text = "3"
        Me.term15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en15
        '
        Me.en15.BackColor = System.Drawing.Color.LemonChiffon
        Me.en15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en15.ForeColor = System.Drawing.Color.Magenta
        Me.en15.Location = New System.Drawing.Point(75, 1)
        Me.en15.Name = "en15"
        Me.en15.Size = New System.Drawing.Size(26, 28)
        Me.en15.TabIndex = 2790
        Me.en15.Text = "+"
        Me.en15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer15
        '
        Me.keer15.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer15.ForeColor = System.Drawing.Color.Magenta
        Me.keer15.Location = New System.Drawing.Point(25, 1)
        Me.keer15.Name = "keer15"
        Me.keer15.Size = New System.Drawing.Size(26, 28)
        Me.keer15.TabIndex = 2789
        Me.keer15.Text = "x"
        Me.keer15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac15b
        '
        Me.fac15b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac15b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac15b.ForeColor = System.Drawing.Color.Blue
        Me.fac15b.Location = New System.Drawing.Point(51, 1)
        Me.fac15b.Name = "fac15b"
        Me.fac15b.Size = New System.Drawing.Size(24, 28)
        Me.fac15b.TabIndex = 2788
        Me.fac15b.Text = "9"
        Me.fac15b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac15a
        '
        Me.fac15a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac15a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac15a.ForeColor = System.Drawing.Color.Red
        Me.fac15a.Location = New System.Drawing.Point(1, 1)
        Me.fac15a.Name = "fac15a"
        Me.fac15a.Size = New System.Drawing.Size(24, 28)
        Me.fac15a.TabIndex = 2787
        Me.fac15a.Text = "8"
        Me.fac15a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Black
        Me.Panel26.Controls.Add(Me.term14)
        Me.Panel26.Controls.Add(Me.en14)
        Me.Panel26.Controls.Add(Me.keer14)
        Me.Panel26.Controls.Add(Me.fac14b)
        Me.Panel26.Controls.Add(Me.fac14a)
        Me.Panel26.Location = New System.Drawing.Point(717, 80)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(126, 30)
        Me.Panel26.TabIndex = 2880
        '
        'term14
        '
        Me.term14.BackColor = System.Drawing.Color.LemonChiffon
        Me.term14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term14.ForeColor = System.Drawing.Color.Red
        Me.term14.Location = New System.Drawing.Point(101, 1)
        Me.term14.Name = "term14"
        Me.term14.Size = New System.Drawing.Size(24, 28)
        Me.term14.TabIndex = 2777
        Me.term14.Text = "3"
        Me.term14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en14
        '
        Me.en14.BackColor = System.Drawing.Color.LemonChiffon
        Me.en14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en14.ForeColor = System.Drawing.Color.Magenta
        Me.en14.Location = New System.Drawing.Point(75, 1)
        Me.en14.Name = "en14"
        Me.en14.Size = New System.Drawing.Size(26, 28)
        Me.en14.TabIndex = 2776
        Me.en14.Text = "+"
        Me.en14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer14
        '
        Me.keer14.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer14.ForeColor = System.Drawing.Color.Magenta
        Me.keer14.Location = New System.Drawing.Point(25, 1)
        Me.keer14.Name = "keer14"
        Me.keer14.Size = New System.Drawing.Size(26, 28)
        Me.keer14.TabIndex = 2775
        Me.keer14.Text = "x"
        Me.keer14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac14b
        '
        Me.fac14b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac14b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac14b.ForeColor = System.Drawing.Color.Blue
        Me.fac14b.Location = New System.Drawing.Point(51, 1)
        Me.fac14b.Name = "fac14b"
        Me.fac14b.Size = New System.Drawing.Size(24, 28)
        Me.fac14b.TabIndex = 2774
        Me.fac14b.Text = "9"
        Me.fac14b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac14a
        '
        Me.fac14a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac14a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac14a.ForeColor = System.Drawing.Color.Red
        Me.fac14a.Location = New System.Drawing.Point(1, 1)
        Me.fac14a.Name = "fac14a"
        Me.fac14a.Size = New System.Drawing.Size(24, 28)
        Me.fac14a.TabIndex = 2773
        Me.fac14a.Text = "8"
        Me.fac14a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Controls.Add(Me.term12)
        Me.Panel22.Controls.Add(Me.en12)
        Me.Panel22.Controls.Add(Me.keer12)
        Me.Panel22.Controls.Add(Me.fac12b)
        Me.Panel22.Controls.Add(Me.fac12a)
        Me.Panel22.Location = New System.Drawing.Point(425, 289)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(126, 30)
        Me.Panel22.TabIndex = 2877
        '
        'term12
        '
        Me.term12.BackColor = System.Drawing.Color.LemonChiffon
        Me.term12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term12.ForeColor = System.Drawing.Color.Red
        Me.term12.Location = New System.Drawing.Point(101, 1)
        Me.term12.Name = "term12"
        Me.term12.Size = New System.Drawing.Size(24, 28)
        Me.term12.TabIndex = 2749
        Me.term12.Text = "3"
        Me.term12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en12
        '
        Me.en12.BackColor = System.Drawing.Color.LemonChiffon
        Me.en12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en12.ForeColor = System.Drawing.Color.Magenta
        Me.en12.Location = New System.Drawing.Point(75, 1)
        Me.en12.Name = "en12"
        Me.en12.Size = New System.Drawing.Size(26, 28)
        Me.en12.TabIndex = 2748
        Me.en12.Text = "+"
        Me.en12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer12
        '
        Me.keer12.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer12.ForeColor = System.Drawing.Color.Magenta
        Me.keer12.Location = New System.Drawing.Point(25, 1)
        Me.keer12.Name = "keer12"
        Me.keer12.Size = New System.Drawing.Size(26, 28)
        Me.keer12.TabIndex = 2747
        Me.keer12.Text = "x"
        Me.keer12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac12b
        '
        Me.fac12b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac12b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac12b.ForeColor = System.Drawing.Color.Blue
        Me.fac12b.Location = New System.Drawing.Point(51, 1)
        Me.fac12b.Name = "fac12b"
        Me.fac12b.Size = New System.Drawing.Size(24, 28)
        Me.fac12b.TabIndex = 2746
        Me.fac12b.Text = "9"
        Me.fac12b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac12a
        '
        Me.fac12a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac12a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac12a.ForeColor = System.Drawing.Color.Red
        Me.fac12a.Location = New System.Drawing.Point(1, 1)
        Me.fac12a.Name = "fac12a"
        Me.fac12a.Size = New System.Drawing.Size(24, 28)
        Me.fac12a.TabIndex = 2745
        Me.fac12a.Text = "8"
        Me.fac12a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Black
        Me.Panel21.Controls.Add(Me.term11)
        Me.Panel21.Controls.Add(Me.en11)
        Me.Panel21.Controls.Add(Me.keer11)
        Me.Panel21.Controls.Add(Me.fac11b)
        Me.Panel21.Controls.Add(Me.fac11a)
        Me.Panel21.Location = New System.Drawing.Point(425, 247)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(126, 30)
        Me.Panel21.TabIndex = 2876
        '
        'term11
        '
        Me.term11.BackColor = System.Drawing.Color.LemonChiffon
        Me.term11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term11.ForeColor = System.Drawing.Color.Red
        Me.term11.Location = New System.Drawing.Point(101, 1)
        Me.term11.Name = "term11"
        Me.term11.Size = New System.Drawing.Size(24, 28)
        Me.term11.TabIndex = 2735
        Me.term11.Text = "3"
        Me.term11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en11
        '
        Me.en11.BackColor = System.Drawing.Color.LemonChiffon
        Me.en11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en11.ForeColor = System.Drawing.Color.Magenta
        Me.en11.Location = New System.Drawing.Point(75, 1)
        Me.en11.Name = "en11"
        Me.en11.Size = New System.Drawing.Size(26, 28)
        Me.en11.TabIndex = 2734
        Me.en11.Text = "+"
        Me.en11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer11
        '
        Me.keer11.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer11.ForeColor = System.Drawing.Color.Magenta
        Me.keer11.Location = New System.Drawing.Point(25, 1)
        Me.keer11.Name = "keer11"
        Me.keer11.Size = New System.Drawing.Size(26, 28)
        Me.keer11.TabIndex = 2733
        Me.keer11.Text = "x"
        Me.keer11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac11b
        '
        Me.fac11b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac11b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac11b.ForeColor = System.Drawing.Color.Blue
        Me.fac11b.Location = New System.Drawing.Point(51, 1)
        Me.fac11b.Name = "fac11b"
        Me.fac11b.Size = New System.Drawing.Size(24, 28)
        Me.fac11b.TabIndex = 2732
        Me.fac11b.Text = "9"
        Me.fac11b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac11a
        '
        Me.fac11a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac11a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac11a.ForeColor = System.Drawing.Color.Red
        Me.fac11a.Location = New System.Drawing.Point(1, 1)
        Me.fac11a.Name = "fac11a"
        Me.fac11a.Size = New System.Drawing.Size(24, 28)
        Me.fac11a.TabIndex = 2731
        Me.fac11a.Text = "8"
        Me.fac11a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Controls.Add(Me.term10)
        Me.Panel20.Controls.Add(Me.en10)
        Me.Panel20.Controls.Add(Me.keer10)
        Me.Panel20.Controls.Add(Me.fac10b)
        Me.Panel20.Controls.Add(Me.fac10a)
        Me.Panel20.Location = New System.Drawing.Point(425, 163)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(126, 30)
        Me.Panel20.TabIndex = 2875
        '
        'term10
        '
        Me.term10.BackColor = System.Drawing.Color.LemonChiffon
        Me.term10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term10.ForeColor = System.Drawing.Color.Red
        Me.term10.Location = New System.Drawing.Point(101, 1)
        Me.term10.Name = "term10"
        Me.term10.Size = New System.Drawing.Size(24, 28)
        Me.term10.TabIndex = 2798
        Me.term10.Text = "3"
        Me.term10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en10
        '
        Me.en10.BackColor = System.Drawing.Color.LemonChiffon
        Me.en10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en10.ForeColor = System.Drawing.Color.Magenta
        Me.en10.Location = New System.Drawing.Point(75, 1)
        Me.en10.Name = "en10"
        Me.en10.Size = New System.Drawing.Size(26, 28)
        Me.en10.TabIndex = 2797
        Me.en10.Text = "+"
        Me.en10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer10
        '
        Me.keer10.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer10.ForeColor = System.Drawing.Color.Magenta
        Me.keer10.Location = New System.Drawing.Point(25, 1)
        Me.keer10.Name = "keer10"
        Me.keer10.Size = New System.Drawing.Size(26, 28)
        Me.keer10.TabIndex = 2796
        Me.keer10.Text = "x"
        Me.keer10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac10b
        '
        Me.fac10b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac10b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac10b.ForeColor = System.Drawing.Color.Blue
        Me.fac10b.Location = New System.Drawing.Point(51, 1)
        Me.fac10b.Name = "fac10b"
        Me.fac10b.Size = New System.Drawing.Size(24, 28)
        Me.fac10b.TabIndex = 2795
        Me.fac10b.Text = "9"
        Me.fac10b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac10a
        '
        Me.fac10a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac10a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac10a.ForeColor = System.Drawing.Color.Red
        Me.fac10a.Location = New System.Drawing.Point(1, 1)
        Me.fac10a.Name = "fac10a"
        Me.fac10a.Size = New System.Drawing.Size(24, 28)
        Me.fac10a.TabIndex = 2794
        Me.fac10a.Text = "8"
        Me.fac10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Controls.Add(Me.term9)
        Me.Panel19.Controls.Add(Me.en9)
        Me.Panel19.Controls.Add(Me.keer9)
        Me.Panel19.Controls.Add(Me.fac9b)
        Me.Panel19.Controls.Add(Me.fac9a)
        Me.Panel19.Location = New System.Drawing.Point(425, 121)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(126, 30)
        Me.Panel19.TabIndex = 2874
        '
        'term9
        '
        Me.term9.BackColor = System.Drawing.Color.LemonChiffon
        Me.term9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term9.ForeColor = System.Drawing.Color.Red
        Me.term9.Location = New System.Drawing.Point(101, 1)
        Me.term9.Name = "term9"
        Me.term9.Size = New System.Drawing.Size(24, 28)
        Me.term9.TabIndex = 2812
        Me.term9.Text = "3"
        Me.term9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en9
        '
        Me.en9.BackColor = System.Drawing.Color.LemonChiffon
        Me.en9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en9.ForeColor = System.Drawing.Color.Magenta
        Me.en9.Location = New System.Drawing.Point(75, 1)
        Me.en9.Name = "en9"
        Me.en9.Size = New System.Drawing.Size(26, 28)
        Me.en9.TabIndex = 2811
        Me.en9.Text = "+"
        Me.en9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer9
        '
        Me.keer9.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer9.ForeColor = System.Drawing.Color.Magenta
        Me.keer9.Location = New System.Drawing.Point(25, 1)
        Me.keer9.Name = "keer9"
        Me.keer9.Size = New System.Drawing.Size(26, 28)
        Me.keer9.TabIndex = 2810
        Me.keer9.Text = "x"
        Me.keer9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac9b
        '
        Me.fac9b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac9b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac9b.ForeColor = System.Drawing.Color.Blue
        Me.fac9b.Location = New System.Drawing.Point(51, 1)
        Me.fac9b.Name = "fac9b"
        Me.fac9b.Size = New System.Drawing.Size(24, 28)
        Me.fac9b.TabIndex = 2809
        Me.fac9b.Text = "9"
        Me.fac9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac9a
        '
        Me.fac9a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac9a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac9a.ForeColor = System.Drawing.Color.Red
        Me.fac9a.Location = New System.Drawing.Point(1, 1)
        Me.fac9a.Name = "fac9a"
        Me.fac9a.Size = New System.Drawing.Size(24, 28)
        Me.fac9a.TabIndex = 2808
        Me.fac9a.Text = "8"
        Me.fac9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Controls.Add(Me.term8)
        Me.Panel18.Controls.Add(Me.en8)
        Me.Panel18.Controls.Add(Me.keer8)
        Me.Panel18.Controls.Add(Me.fac8b)
        Me.Panel18.Controls.Add(Me.fac8a)
        Me.Panel18.Location = New System.Drawing.Point(425, 80)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(126, 30)
        Me.Panel18.TabIndex = 2873
        '
        'term8
        '
        Me.term8.BackColor = System.Drawing.Color.LemonChiffon
        Me.term8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term8.ForeColor = System.Drawing.Color.Red
        Me.term8.Location = New System.Drawing.Point(101, 1)
        Me.term8.Name = "term8"
        Me.term8.Size = New System.Drawing.Size(24, 28)
        Me.term8.TabIndex = 2826
        Me.term8.Text = "3"
        Me.term8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en8
        '
        Me.en8.BackColor = System.Drawing.Color.LemonChiffon
        Me.en8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en8.ForeColor = System.Drawing.Color.Magenta
        Me.en8.Location = New System.Drawing.Point(75, 1)
        Me.en8.Name = "en8"
        Me.en8.Size = New System.Drawing.Size(26, 28)
        Me.en8.TabIndex = 2825
        Me.en8.Text = "+"
        Me.en8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer8
        '
        Me.keer8.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer8.ForeColor = System.Drawing.Color.Magenta
        Me.keer8.Location = New System.Drawing.Point(25, 1)
        Me.keer8.Name = "keer8"
        Me.keer8.Size = New System.Drawing.Size(26, 28)
        Me.keer8.TabIndex = 2824
        Me.keer8.Text = "x"
        Me.keer8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac8b
        '
        Me.fac8b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac8b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac8b.ForeColor = System.Drawing.Color.Blue
        Me.fac8b.Location = New System.Drawing.Point(51, 1)
        Me.fac8b.Name = "fac8b"
        Me.fac8b.Size = New System.Drawing.Size(24, 28)
        Me.fac8b.TabIndex = 2823
        Me.fac8b.Text = "9"
        Me.fac8b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac8a
        '
        Me.fac8a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac8a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac8a.ForeColor = System.Drawing.Color.Red
        Me.fac8a.Location = New System.Drawing.Point(1, 1)
        Me.fac8a.Name = "fac8a"
        Me.fac8a.Size = New System.Drawing.Size(24, 28)
        Me.fac8a.TabIndex = 2822
        Me.fac8a.Text = "8"
        Me.fac8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Controls.Add(Me.term13)
        Me.Panel17.Controls.Add(Me.en13)
        Me.Panel17.Controls.Add(Me.keer13)
        Me.Panel17.Controls.Add(Me.fac13b)
        Me.Panel17.Controls.Add(Me.fac13a)
        Me.Panel17.Location = New System.Drawing.Point(425, 330)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(126, 30)
        Me.Panel17.TabIndex = 2872
        '
        'term13
        '
        Me.term13.BackColor = System.Drawing.Color.LemonChiffon
        Me.term13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term13.ForeColor = System.Drawing.Color.Red
        Me.term13.Location = New System.Drawing.Point(101, 1)
        Me.term13.Name = "term13"
        Me.term13.Size = New System.Drawing.Size(24, 28)
        Me.term13.TabIndex = 2763
        Me.term13.Text = "3"
        Me.term13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en13
        '
        Me.en13.BackColor = System.Drawing.Color.LemonChiffon
        Me.en13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en13.ForeColor = System.Drawing.Color.Magenta
        Me.en13.Location = New System.Drawing.Point(75, 1)
        Me.en13.Name = "en13"
        Me.en13.Size = New System.Drawing.Size(26, 28)
        Me.en13.TabIndex = 2762
        Me.en13.Text = "+"
        Me.en13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer13
        '
        Me.keer13.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer13.ForeColor = System.Drawing.Color.Magenta
        Me.keer13.Location = New System.Drawing.Point(25, 1)
        Me.keer13.Name = "keer13"
        Me.keer13.Size = New System.Drawing.Size(26, 28)
        Me.keer13.TabIndex = 2761
        Me.keer13.Text = "x"
        Me.keer13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac13b
        '
        Me.fac13b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac13b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac13b.ForeColor = System.Drawing.Color.Blue
        Me.fac13b.Location = New System.Drawing.Point(51, 1)
        Me.fac13b.Name = "fac13b"
        Me.fac13b.Size = New System.Drawing.Size(24, 28)
        Me.fac13b.TabIndex = 2760
        Me.fac13b.Text = "9"
        Me.fac13b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac13a
        '
        Me.fac13a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac13a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac13a.ForeColor = System.Drawing.Color.Red
        Me.fac13a.Location = New System.Drawing.Point(1, 1)
        Me.fac13a.Name = "fac13a"
        Me.fac13a.Size = New System.Drawing.Size(24, 28)
        Me.fac13a.TabIndex = 2759
        Me.fac13a.Text = "8"
        Me.fac13a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Controls.Add(Me.term7)
        Me.Panel16.Controls.Add(Me.en7)
        Me.Panel16.Controls.Add(Me.keer7)
        Me.Panel16.Controls.Add(Me.fac7b)
        Me.Panel16.Controls.Add(Me.fac7a)
        Me.Panel16.Location = New System.Drawing.Point(130, 330)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(126, 30)
        Me.Panel16.TabIndex = 2871
        '
        'term7
        '
        Me.term7.BackColor = System.Drawing.Color.LemonChiffon
        Me.term7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term7.ForeColor = System.Drawing.Color.Red
        Me.term7.Location = New System.Drawing.Point(101, 1)
        Me.term7.Name = "term7"
        Me.term7.Size = New System.Drawing.Size(24, 28)
        Me.term7.TabIndex = 2840
        Me.term7.Text = "3"
        Me.term7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en7
        '
        Me.en7.BackColor = System.Drawing.Color.LemonChiffon
        Me.en7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en7.ForeColor = System.Drawing.Color.Magenta
        Me.en7.Location = New System.Drawing.Point(75, 1)
        Me.en7.Name = "en7"
        Me.en7.Size = New System.Drawing.Size(26, 28)
        Me.en7.TabIndex = 2839
        Me.en7.Text = "+"
        Me.en7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer7
        '
        Me.keer7.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer7.ForeColor = System.Drawing.Color.Magenta
        Me.keer7.Location = New System.Drawing.Point(25, 1)
        Me.keer7.Name = "keer7"
        Me.keer7.Size = New System.Drawing.Size(26, 28)
        Me.keer7.TabIndex = 2838
        Me.keer7.Text = "x"
        Me.keer7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac7b
        '
        Me.fac7b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac7b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac7b.ForeColor = System.Drawing.Color.Blue
        Me.fac7b.Location = New System.Drawing.Point(51, 1)
        Me.fac7b.Name = "fac7b"
        Me.fac7b.Size = New System.Drawing.Size(24, 28)
        Me.fac7b.TabIndex = 2837
        Me.fac7b.Text = "9"
        Me.fac7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac7a
        '
        Me.fac7a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac7a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac7a.ForeColor = System.Drawing.Color.Red
        Me.fac7a.Location = New System.Drawing.Point(1, 1)
        Me.fac7a.Name = "fac7a"
        Me.fac7a.Size = New System.Drawing.Size(24, 28)
        Me.fac7a.TabIndex = 2836
        Me.fac7a.Text = "8"
        Me.fac7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Controls.Add(Me.term6)
        Me.Panel15.Controls.Add(Me.en6)
        Me.Panel15.Controls.Add(Me.keer6)
        Me.Panel15.Controls.Add(Me.fac6b)
        Me.Panel15.Controls.Add(Me.fac6a)
        Me.Panel15.Location = New System.Drawing.Point(130, 289)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(126, 30)
        Me.Panel15.TabIndex = 2870
        '
        'term6
        '
        Me.term6.BackColor = System.Drawing.Color.LemonChiffon
        Me.term6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term6.ForeColor = System.Drawing.Color.Red
        Me.term6.Location = New System.Drawing.Point(101, 1)
        Me.term6.Name = "term6"
        Me.term6.Size = New System.Drawing.Size(24, 28)
        Me.term6.TabIndex = 2854
        Me.term6.Text = "3"
        Me.term6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en6
        '
        Me.en6.BackColor = System.Drawing.Color.LemonChiffon
        Me.en6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en6.ForeColor = System.Drawing.Color.Magenta
        Me.en6.Location = New System.Drawing.Point(75, 1)
        Me.en6.Name = "en6"
        Me.en6.Size = New System.Drawing.Size(26, 28)
        Me.en6.TabIndex = 2853
        Me.en6.Text = "+"
        Me.en6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer6
        '
        Me.keer6.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer6.ForeColor = System.Drawing.Color.Magenta
        Me.keer6.Location = New System.Drawing.Point(25, 1)
        Me.keer6.Name = "keer6"
        Me.keer6.Size = New System.Drawing.Size(26, 28)
        Me.keer6.TabIndex = 2852
        Me.keer6.Text = "x"
        Me.keer6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac6b
        '
        Me.fac6b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac6b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac6b.ForeColor = System.Drawing.Color.Blue
        Me.fac6b.Location = New System.Drawing.Point(51, 1)
        Me.fac6b.Name = "fac6b"
        Me.fac6b.Size = New System.Drawing.Size(24, 28)
        Me.fac6b.TabIndex = 2851
        Me.fac6b.Text = "9"
        Me.fac6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac6a
        '
        Me.fac6a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac6a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac6a.ForeColor = System.Drawing.Color.Red
        Me.fac6a.Location = New System.Drawing.Point(1, 1)
        Me.fac6a.Name = "fac6a"
        Me.fac6a.Size = New System.Drawing.Size(24, 28)
        Me.fac6a.TabIndex = 2850
        Me.fac6a.Text = "8"
        Me.fac6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Controls.Add(Me.term5)
        Me.Panel14.Controls.Add(Me.en5)
        Me.Panel14.Controls.Add(Me.keer5)
        Me.Panel14.Controls.Add(Me.fac5b)
        Me.Panel14.Controls.Add(Me.fac5a)
        Me.Panel14.Location = New System.Drawing.Point(130, 247)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(126, 30)
        Me.Panel14.TabIndex = 2869
        '
        'term5
        '
        Me.term5.BackColor = System.Drawing.Color.LemonChiffon
        Me.term5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term5.ForeColor = System.Drawing.Color.Red
        Me.term5.Location = New System.Drawing.Point(101, 1)
        Me.term5.Name = "term5"
        Me.term5.Size = New System.Drawing.Size(24, 28)
        Me.term5.TabIndex = 2784
        Me.term5.Text = "3"
        Me.term5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en5
        '
        Me.en5.BackColor = System.Drawing.Color.LemonChiffon
        Me.en5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en5.ForeColor = System.Drawing.Color.Magenta
        Me.en5.Location = New System.Drawing.Point(75, 1)
        Me.en5.Name = "en5"
        Me.en5.Size = New System.Drawing.Size(26, 28)
        Me.en5.TabIndex = 2783
        Me.en5.Text = "+"
        Me.en5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer5
        '
        Me.keer5.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer5.ForeColor = System.Drawing.Color.Magenta
        Me.keer5.Location = New System.Drawing.Point(25, 1)
        Me.keer5.Name = "keer5"
        Me.keer5.Size = New System.Drawing.Size(26, 28)
        Me.keer5.TabIndex = 2782
        Me.keer5.Text = "x"
        Me.keer5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac5b
        '
        Me.fac5b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac5b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac5b.ForeColor = System.Drawing.Color.Blue
        Me.fac5b.Location = New System.Drawing.Point(51, 1)
        Me.fac5b.Name = "fac5b"
        Me.fac5b.Size = New System.Drawing.Size(24, 28)
        Me.fac5b.TabIndex = 2781
        Me.fac5b.Text = "9"
        Me.fac5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac5a
        '
        Me.fac5a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac5a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac5a.ForeColor = System.Drawing.Color.Red
        Me.fac5a.Location = New System.Drawing.Point(1, 1)
        Me.fac5a.Name = "fac5a"
        Me.fac5a.Size = New System.Drawing.Size(24, 28)
        Me.fac5a.TabIndex = 2780
        Me.fac5a.Text = "8"
        Me.fac5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Controls.Add(Me.term4)
        Me.Panel11.Controls.Add(Me.en4)
        Me.Panel11.Controls.Add(Me.keer4)
        Me.Panel11.Controls.Add(Me.fac4b)
        Me.Panel11.Controls.Add(Me.fac4a)
        Me.Panel11.Location = New System.Drawing.Point(130, 205)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(126, 30)
        Me.Panel11.TabIndex = 2868
        '
        'term4
        '
        Me.term4.BackColor = System.Drawing.Color.LemonChiffon
        Me.term4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term4.ForeColor = System.Drawing.Color.Red
        Me.term4.Location = New System.Drawing.Point(101, 1)
        Me.term4.Name = "term4"
        Me.term4.Size = New System.Drawing.Size(24, 28)
        Me.term4.TabIndex = 2770
        Me.term4.Text = "3"
        Me.term4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en4
        '
        Me.en4.BackColor = System.Drawing.Color.LemonChiffon
        Me.en4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en4.ForeColor = System.Drawing.Color.Magenta
        Me.en4.Location = New System.Drawing.Point(75, 1)
        Me.en4.Name = "en4"
        Me.en4.Size = New System.Drawing.Size(26, 28)
        Me.en4.TabIndex = 2769
        Me.en4.Text = "+"
        Me.en4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer4
        '
        Me.keer4.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer4.ForeColor = System.Drawing.Color.Magenta
        Me.keer4.Location = New System.Drawing.Point(25, 1)
        Me.keer4.Name = "keer4"
        Me.keer4.Size = New System.Drawing.Size(26, 28)
        Me.keer4.TabIndex = 2768
        Me.keer4.Text = "x"
        Me.keer4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac4b
        '
        Me.fac4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac4b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4b.ForeColor = System.Drawing.Color.Blue
        Me.fac4b.Location = New System.Drawing.Point(51, 1)
        Me.fac4b.Name = "fac4b"
        Me.fac4b.Size = New System.Drawing.Size(24, 28)
        Me.fac4b.TabIndex = 2767
        Me.fac4b.Text = "9"
        Me.fac4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac4a
        '
        Me.fac4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac4a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4a.ForeColor = System.Drawing.Color.Red
        Me.fac4a.Location = New System.Drawing.Point(1, 1)
        Me.fac4a.Name = "fac4a"
        Me.fac4a.Size = New System.Drawing.Size(24, 28)
        Me.fac4a.TabIndex = 2766
        Me.fac4a.Text = "8"
        Me.fac4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.term2)
        Me.Panel8.Controls.Add(Me.en2)
        Me.Panel8.Controls.Add(Me.keer2)
        Me.Panel8.Controls.Add(Me.fac2b)
        Me.Panel8.Controls.Add(Me.fac2a)
        Me.Panel8.Location = New System.Drawing.Point(130, 121)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(126, 30)
        Me.Panel8.TabIndex = 2867
        '
        'term2
        '
        Me.term2.BackColor = System.Drawing.Color.LemonChiffon
        Me.term2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2.ForeColor = System.Drawing.Color.Red
        Me.term2.Location = New System.Drawing.Point(101, 1)
        Me.term2.Name = "term2"
        Me.term2.Size = New System.Drawing.Size(24, 28)
        Me.term2.TabIndex = 2742
        Me.term2.Text = "3"
        Me.term2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en2
        '
        Me.en2.BackColor = System.Drawing.Color.LemonChiffon
        Me.en2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en2.ForeColor = System.Drawing.Color.Magenta
        Me.en2.Location = New System.Drawing.Point(75, 1)
        Me.en2.Name = "en2"
        Me.en2.Size = New System.Drawing.Size(26, 28)
        Me.en2.TabIndex = 2741
        Me.en2.Text = "+"
        Me.en2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer2
        '
        Me.keer2.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer2.ForeColor = System.Drawing.Color.Magenta
        Me.keer2.Location = New System.Drawing.Point(25, 1)
        Me.keer2.Name = "keer2"
        Me.keer2.Size = New System.Drawing.Size(26, 28)
        Me.keer2.TabIndex = 2740
        Me.keer2.Text = "x"
        Me.keer2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac2b
        '
        Me.fac2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac2b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2b.ForeColor = System.Drawing.Color.Blue
        Me.fac2b.Location = New System.Drawing.Point(51, 1)
        Me.fac2b.Name = "fac2b"
        Me.fac2b.Size = New System.Drawing.Size(24, 28)
        Me.fac2b.TabIndex = 2739
        Me.fac2b.Text = "9"
        Me.fac2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac2a
        '
        Me.fac2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac2a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2a.ForeColor = System.Drawing.Color.Red
        Me.fac2a.Location = New System.Drawing.Point(1, 1)
        Me.fac2a.Name = "fac2a"
        Me.fac2a.Size = New System.Drawing.Size(24, 28)
        Me.fac2a.TabIndex = 2738
        Me.fac2a.Text = "8"
        Me.fac2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.term3)
        Me.Panel7.Controls.Add(Me.en3)
        Me.Panel7.Controls.Add(Me.keer3)
        Me.Panel7.Controls.Add(Me.fac3b)
        Me.Panel7.Controls.Add(Me.fac3a)
        Me.Panel7.Location = New System.Drawing.Point(130, 163)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(126, 30)
        Me.Panel7.TabIndex = 2866
        '
        'term3
        '
        Me.term3.BackColor = System.Drawing.Color.LemonChiffon
        Me.term3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term3.ForeColor = System.Drawing.Color.Red
        Me.term3.Location = New System.Drawing.Point(101, 1)
        Me.term3.Name = "term3"
        Me.term3.Size = New System.Drawing.Size(24, 28)
        Me.term3.TabIndex = 2756
        Me.term3.Text = "3"
        Me.term3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en3
        '
        Me.en3.BackColor = System.Drawing.Color.LemonChiffon
        Me.en3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en3.ForeColor = System.Drawing.Color.Magenta
        Me.en3.Location = New System.Drawing.Point(75, 1)
        Me.en3.Name = "en3"
        Me.en3.Size = New System.Drawing.Size(26, 28)
        Me.en3.TabIndex = 2755
        Me.en3.Text = "+"
        Me.en3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer3
        '
        Me.keer3.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer3.ForeColor = System.Drawing.Color.Magenta
        Me.keer3.Location = New System.Drawing.Point(25, 1)
        Me.keer3.Name = "keer3"
        Me.keer3.Size = New System.Drawing.Size(26, 28)
        Me.keer3.TabIndex = 2754
        Me.keer3.Text = "x"
        Me.keer3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac3b
        '
        Me.fac3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac3b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3b.ForeColor = System.Drawing.Color.Blue
    End Sub
End Class
