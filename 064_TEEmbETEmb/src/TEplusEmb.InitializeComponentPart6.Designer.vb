Partial Class TEplusEmb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusEmb))
        '
        'Label9
        '
        Label9.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(183, 532)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(179, 40)
        Label9.TabIndex = 3718
        Label9.Text = "familienaam :"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Panely.Controls.Add(pic)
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
        'auteurspanel
        '
        auteurspanel.Controls.Add(Panel14)
        auteurspanel.Location = New System.Drawing.Point(-860, 600)
        auteurspanel.Name = "auteurspanel"
        auteurspanel.Size = New System.Drawing.Size(1000, 674)
        auteurspanel.TabIndex = 5170
        auteurspanel.Visible = False
        '
        'Panel14
        '
        Panel14.BackColor = System.Drawing.Color.Blue
        Panel14.Controls.Add(btSluiten)
        Panel14.Controls.Add(Label11)
        Panel14.Controls.Add(Label12)
        Panel14.Controls.Add(Label13)
        Panel14.Controls.Add(Label14)
        Panel14.Location = New System.Drawing.Point(197, 102)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(603, 503)
        Panel14.TabIndex = 5063
        '
        'btSluiten
        '
        btSluiten.AutoSize = True
        btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        btSluiten.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btSluiten.Location = New System.Drawing.Point(261, 446)
        btSluiten.Name = "btSluiten"
        btSluiten.Size = New System.Drawing.Size(97, 37)
        btSluiten.TabIndex = 3691
        btSluiten.Text = "Sluiten"
        btSluiten.UseVisualStyleBackColor = False
        btSluiten.Visible = False
        '
        'Label11
        '
        Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Blue
        Label11.Location = New System.Drawing.Point(3, 3)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(597, 149)
        Label11.TabIndex = 3693
        Label11.Text = "Deze  wiskundesoftware  werd  door Jos  Ixnerio ontworpen  met    V i s u a l    B" & _
            " a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Mic" & _
            "rosoft."
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.Blue
        Label12.Location = New System.Drawing.Point(3, 263)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(597, 141)
        Label12.TabIndex = 3695
        Label12.Text = "Meld   tekorten,   fouten,   suggesties, ...    via auteur@wiskunde.example"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.Blue
        Label13.Location = New System.Drawing.Point(3, 152)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(597, 113)
        Label13.TabIndex = 3692
        Label13.Text = "Deze  wiskundesofware  mag  vrij  gebruikt worden."
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Blue
        Label14.Location = New System.Drawing.Point(3, 404)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(597, 96)
        Label14.TabIndex = 3694
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEplusEmb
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
        Me.Controls.Add(Me.titel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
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
        Me.Name = "TEplusEmb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sommen zoals  45 + 8   en   8 + 45   in  twee stappen oplossen :   45 + 5   =  " & _
            " 50     50 + 3   =   53   ||   8 + 45   =   45 + 8 ..."
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Klik.ResumeLayout(False)
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.Panel2.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel01a.ResumeLayout(False)
        Me.Panel1a2.ResumeLayout(False)
        Me.Panel1b.ResumeLayout(False)
        Me.Panel1c.ResumeLayout(False)
        Me.vb1a.ResumeLayout(False)
        Me.vb1b.ResumeLayout(False)
        Me.Panel1b3.ResumeLayout(False)
        Me.Panel1b2.ResumeLayout(False)
        Me.Panel1b1.ResumeLayout(False)
        Me.Panel1a1.ResumeLayout(False)
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel01b.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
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
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.auteurspanel.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
