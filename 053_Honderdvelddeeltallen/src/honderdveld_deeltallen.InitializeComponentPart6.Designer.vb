Partial Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(honderdveld_deeltallen))
        Me.Panely.Location = New System.Drawing.Point(24, 48)
        Me.Panely.Name = "Panely"
        Me.Panely.Size = New System.Drawing.Size(595, 610)
        Me.Panely.TabIndex = 0
        '
        'pic
        '
        Me.pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(2, 2)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(590, 606)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 3667
        Me.pic.TabStop = False
        '
        'voldoende
        '
        Me.voldoende.AutoSize = True
        Me.voldoende.Location = New System.Drawing.Point(47, 489)
        Me.voldoende.Name = "voldoende"
        Me.voldoende.Size = New System.Drawing.Size(13, 13)
        Me.voldoende.TabIndex = 3735
        Me.voldoende.Text = "+"
        Me.voldoende.Visible = False
        '
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Cursor = System.Windows.Forms.Cursors.No
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.TabIndex = 5140
        Me.auteurspanel.Visible = False
        '
        'infopanel
        '
        Me.infopanel.BackColor = System.Drawing.Color.Blue
        Me.infopanel.Controls.Add(Me.btSluiten)
        Me.infopanel.Controls.Add(Me.Label1)
        Me.infopanel.Controls.Add(Me.lbInfo3)
        Me.infopanel.Controls.Add(Me.Label2)
        Me.infopanel.Controls.Add(Me.lbInfo4)
        Me.infopanel.Cursor = System.Windows.Forms.Cursors.No
        Me.infopanel.Location = New System.Drawing.Point(197, 102)
        Me.infopanel.Name = "infopanel"
        Me.infopanel.Size = New System.Drawing.Size(603, 503)
        Me.infopanel.TabIndex = 5063
        '
        'btSluiten
        '
        Me.btSluiten.AutoSize = True
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluiten.Location = New System.Drawing.Point(261, 446)
        Me.btSluiten.Name = "btSluiten"
        Me.btSluiten.Size = New System.Drawing.Size(89, 34)
        Me.btSluiten.TabIndex = 3691
        Me.btSluiten.Text = "Sluiten"
        Me.btSluiten.UseVisualStyleBackColor = False
        Me.btSluiten.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(597, 149)
        Me.Label1.TabIndex = 3693
        Me.Label1.Text = "Deze  wiskundesoftware  werd  door Piet  Verhoeven ontworpen  met    V i s u a l    " & _
            "B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i" & _
            " c  2010 van Microsoft."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo3
        '
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Location = New System.Drawing.Point(3, 263)
        Me.lbInfo3.Name = "lbInfo3"
        Me.lbInfo3.Size = New System.Drawing.Size(597, 141)
        Me.lbInfo3.TabIndex = 3695
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via Piet.Verhoeven@mail.example"
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(3, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(597, 113)
        Me.Label2.TabIndex = 3692
        Me.Label2.Text = "Deze  wiskundesofware  mag  vrij  gebruikt worden."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo4
        '
        Me.lbInfo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo4.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo4.Location = New System.Drawing.Point(3, 404)
        Me.lbInfo4.Name = "lbInfo4"
        Me.lbInfo4.Size = New System.Drawing.Size(597, 96)
        Me.lbInfo4.TabIndex = 3694
        Me.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'honderdveld_deeltallen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 661)
        Me.ControlBox = False
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Location = New System.Drawing.Point(0, 25)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "honderdveld_deeltallen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Deeltallen  situeren  op  een  honderdveld  met  getallen."
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.Panel0.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.pic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2a.ResumeLayout(False)
        CType(Me.zon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1a.ResumeLayout(False)
        CType(Me.vraagteken, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
