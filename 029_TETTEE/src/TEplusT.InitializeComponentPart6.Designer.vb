Partial Class TEplusT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It is used to initialize components
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusT))
        'Naam0
        '
        Naam0.ForeColor = System.Drawing.Color.Black
        Naam0.Location = New System.Drawing.Point(2, 532)
        Naam0.Name = "Naam0"
        Naam0.Size = New System.Drawing.Size(180, 40)
        Naam0.TabIndex = 3710
        Naam0.Text = "roepnaam :"
        Naam0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbNaam
        '
        tbNaam.BackColor = System.Drawing.Color.Silver
        tbNaam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbNaam.ForeColor = System.Drawing.Color.Blue
        tbNaam.Location = New System.Drawing.Point(2, 573)
        tbNaam.Name = "tbNaam"
        tbNaam.Size = New System.Drawing.Size(180, 35)
        tbNaam.TabIndex = 3711
        tbNaam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(183, 532)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(179, 40)
        Label5.TabIndex = 3718
        Label5.Text = "familienaam :"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam3
        '
        Naam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Naam3.ForeColor = System.Drawing.Color.Red
        Naam3.Location = New System.Drawing.Point(2, 213)
        Naam3.Name = "Naam3"
        Naam3.Size = New System.Drawing.Size(360, 160)
        Naam3.TabIndex = 3712
        Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor kni" & _
            "ppert  je  familienaam."
        Naam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbFam
        '
        tbFam.BackColor = System.Drawing.Color.Silver
        tbFam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbFam.ForeColor = System.Drawing.Color.Blue
        tbFam.Location = New System.Drawing.Point(183, 573)
        tbFam.Name = "tbFam"
        tbFam.Size = New System.Drawing.Size(180, 35)
        tbFam.TabIndex = 3717
        '
        'Naam5
        '
        Naam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Naam5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Naam5.ForeColor = System.Drawing.Color.Blue
        Naam5.Location = New System.Drawing.Point(2, 452)
        Naam5.Name = "Naam5"
        Naam5.Size = New System.Drawing.Size(360, 79)
        Naam5.TabIndex = 3713
        Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam2
        '
        Naam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Naam2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Naam2.ForeColor = System.Drawing.Color.Blue
        Naam2.Location = New System.Drawing.Point(2, 111)
        Naam2.Name = "Naam2"
        Naam2.Size = New System.Drawing.Size(360, 102)
        Naam2.TabIndex = 3714
        Naam2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -"
        Naam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panely
        '
        Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Panely.Controls.Add(Me.pic)
        Panely.Location = New System.Drawing.Point(24, 48)
        Panely.Name = "Panely"
        Panely.Size = New System.Drawing.Size(595, 610)
        Panely.TabIndex = 0
        '
        'pic
        '
        pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        pic.Location = New System.Drawing.Point(2, 2)
        pic.Name = "pic"
        pic.Size = New System.Drawing.Size(590, 606)
        pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic.TabIndex = 3667
        pic.TabStop = False
        '
        'voldoende
        '
        voldoende.AutoSize = True
        voldoende.Location = New System.Drawing.Point(47, 489)
        voldoende.Name = "voldoende"
        voldoende.Size = New System.Drawing.Size(13, 13)
        voldoende.TabIndex = 3735
        voldoende.Text = "+"
        voldoende.Visible = False
        '
        'webpanel
        '
        webpanel.Controls.Add(btCyronoStop)
        webpanel.Controls.Add(tbCyrono)
        webpanel.Controls.Add(Cyrono)
        webpanel.Location = New System.Drawing.Point(-930, 500)
        webpanel.Name = "webpanel"
        webpanel.Size = New System.Drawing.Size(1000, 708)
        webpanel.TabIndex = 5156
        webpanel.Visible = False
        '
        'btCyronoStop
        '
        btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btCyronoStop.Location = New System.Drawing.Point(409, 1)
        btCyronoStop.Name = "btCyronoStop"
        btCyronoStop.Size = New System.Drawing.Size(75, 23)
        btCyronoStop.TabIndex = 3037
        btCyronoStop.Text = "Sluiten"
        btCyronoStop.UseVisualStyleBackColor = True
        '
        'tbCyrono
        '
        tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbCyrono.Location = New System.Drawing.Point(1, 1)
        tbCyrono.Name = "tbCyrono"
        tbCyrono.Size = New System.Drawing.Size(408, 22)
        tbCyrono.TabIndex = 3036
        tbCyrono.Text = "http://users.leerprogramma.example/oefeningen/"
        '
        'Cyrono
        '
        Cyrono.Location = New System.Drawing.Point(0, 25)
        Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Cyrono.Name = "Cyrono"
        Cyrono.Size = New System.Drawing.Size(984, 708)
        Cyrono.TabIndex = 3035
        '
        'evaluatiepanel
        '
        evaluatiepanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        evaluatiepanel.Controls.Add(Me.picBlij)
        evaluatiepanel.Controls.Add(Me.picFier)
        evaluatiepanel.Controls.Add(Me.picSip)
        evaluatiepanel.Controls.Add(Me.PictureBox1)
        evaluatiepanel.Controls.Add(Me.lbEv1)
        evaluatiepanel.Controls.Add(Me.lbEv2)
        evaluatiepanel.Controls.Add(Me.lbEv3)
        evaluatiepanel.Location = New System.Drawing.Point(-950, 450)
        evaluatiepanel.Name = "evaluatiepanel"
        evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        evaluatiepanel.TabIndex = 5155
        evaluatiepanel.Visible = False
        '
        'picBlij
        '
        picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        picBlij.Image = CType(resources.GetObject("picBlij.Image"), System.Drawing.Image)
        picBlij.Location = New System.Drawing.Point(2, 2)
        picBlij.Name = "picBlij"
        picBlij.Size = New System.Drawing.Size(596, 596)
        picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picBlij.TabIndex = 3658
        picBlij.TabStop = False
        picBlij.Visible = False
        '
        'picFier
        '
        picFier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        picFier.Image = CType(resources.GetObject("picFier.Image"), System.Drawing.Image)
        picFier.Location = New System.Drawing.Point(2, 2)
        picFier.Name = "picFier"
        picFier.Size = New System.Drawing.Size(596, 596)
        picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picFier.TabIndex = 3657
        picFier.TabStop = False
        picFier.Visible = False
        '
        'picSip
        '
        picSip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        picSip.Image = CType(resources.GetObject("picSip.Image"), System.Drawing.Image)
        picSip.Location = New System.Drawing.Point(2, 2)
        picSip.Name = "picSip"
        picSip.Size = New System.Drawing.Size(596, 596)
        picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picSip.TabIndex = 3656
        picSip.TabStop = False
        picSip.Visible = False
        '
        'PictureBox1
        '
        PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PictureBox1.Location = New System.Drawing.Point(2, 2)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(532, 596)
        PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 3655
        PictureBox1.TabStop = False
        '
        'lbEv1
        '
        lbEv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        lbEv1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbEv1.ForeColor = System.Drawing.Color.Red
        lbEv1.Location = New System.Drawing.Point(578, 3)
        lbEv1.Name = "lbEv1"
        lbEv1.Size = New System.Drawing.Size(378, 300)
        lbEv1.TabIndex = 3646
        lbEv1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lbEv2
        '
        lbEv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        lbEv2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbEv2.ForeColor = System.Drawing.Color.Red
        lbEv2.Location = New System.Drawing.Point(599, 302)
        lbEv2.Name = "lbEv2"
        lbEv2.Size = New System.Drawing.Size(378, 127)
        lbEv2.TabIndex = 3645
        lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbEv3
        '
        lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbEv3.ForeColor = System.Drawing.Color.Blue
        lbEv3.Location = New System.Drawing.Point(599, 422)
        lbEv3.Name = "lbEv3"
        lbEv3.Size = New System.Drawing.Size(378, 175)
        lbEv3.TabIndex = 3644
        lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEplusT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.titel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.raad4)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Klik)
        Me.Controls.Add(Me.lbKlik)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TEplusT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sommen zoals  45 + 30  in confrontatie met sommen zoals 45 + 3"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Klik.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2a.ResumeLayout(False)
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2a6.ResumeLayout(False)
        Me.Panel2a5.ResumeLayout(False)
        Me.Panel2a4.ResumeLayout(False)
        Me.Panel2a3.ResumeLayout(False)
        Me.Panel2a2.ResumeLayout(False)
        Me.Panel2a1.ResumeLayout(False)
        Me.Panel2c.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        CType(Me.fout1d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3d, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel2b.ResumeLayout(False)
        Me.Panel1b1.ResumeLayout(False)
        Me.Panel1a2.ResumeLayout(False)
        Me.Panel1a1.ResumeLayout(False)
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1b.ResumeLayout(False)
        Me.Panel1c.ResumeLayout(False)
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel03.ResumeLayout(False)
        Me.Panel3c4.ResumeLayout(False)
        Me.Panel3c3.ResumeLayout(False)
        Me.Panel3c2.ResumeLayout(False)
        Me.Panel3c1.ResumeLayout(False)
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3a.ResumeLayout(False)
        Me.auteurspanel.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
