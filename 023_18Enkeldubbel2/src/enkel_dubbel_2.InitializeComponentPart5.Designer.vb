Partial Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lbEv2
        '
        Me.lbEv2.Size = New System.Drawing.Size(379, 127)
        Me.lbEv2.TabIndex = 3645
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbEv3
        '
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Location = New System.Drawing.Point(599, 422)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(379, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-978, 534)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5140
        Me.webpanel.Visible = False
        '
        'btCyronoStop
        '
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = True
        '
        'tbCyrono
        '
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://www.taaloefeningen.example/"
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 24)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
        '
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.uitleg)
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 624)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1016, 674)
        Me.auteurspanel.TabIndex = 5141
        Me.auteurspanel.Visible = False
        '
        'uitleg
        '
        Me.uitleg.BackColor = System.Drawing.Color.Black
        Me.uitleg.Controls.Add(Me.btgesloten)
        Me.uitleg.Controls.Add(Me.uit8)
        Me.uitleg.Controls.Add(Me.uit5)
        Me.uitleg.Controls.Add(Me.uit4)
        Me.uitleg.Controls.Add(Me.uit2)
        Me.uitleg.Controls.Add(Me.uit3)
        Me.uitleg.Controls.Add(Me.uit1)
        Me.uitleg.Location = New System.Drawing.Point(105, 73)
        Me.uitleg.Name = "uitleg"
        Me.uitleg.Size = New System.Drawing.Size(775, 537)
        Me.uitleg.TabIndex = 5064
        Me.uitleg.Visible = False
        '
        'btgesloten
        '
        Me.btgesloten.AutoSize = True
        Me.btgesloten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btgesloten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btgesloten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btgesloten.ForeColor = System.Drawing.Color.Black
        Me.btgesloten.Location = New System.Drawing.Point(345, 492)
        Me.btgesloten.Name = "btgesloten"
        Me.btgesloten.Size = New System.Drawing.Size(83, 34)
        Me.btgesloten.TabIndex = 5006
        Me.btgesloten.Text = "Sluiten"
        Me.btgesloten.UseVisualStyleBackColor = False
        '
        'uit8
        '
        Me.uit8.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit8.ForeColor = System.Drawing.Color.Black
        Me.uit8.Location = New System.Drawing.Point(2, 469)
        Me.uit8.Name = "uit8"
        Me.uit8.Size = New System.Drawing.Size(771, 66)
        Me.uit8.TabIndex = 5005
        Me.uit8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit5
        '
        Me.uit5.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit5.ForeColor = System.Drawing.Color.Black
        Me.uit5.Location = New System.Drawing.Point(2, 414)
        Me.uit5.Name = "uit5"
        Me.uit5.Size = New System.Drawing.Size(771, 60)
        Me.uit5.TabIndex = 5004
        Me.uit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit4
        '
        Me.uit4.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit4.ForeColor = System.Drawing.Color.Red
        Me.uit4.Location = New System.Drawing.Point(2, 297)
        Me.uit4.Name = "uit4"
        Me.uit4.Size = New System.Drawing.Size(771, 117)
        Me.uit4.TabIndex = 5001
        Me.uit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit2
        '
        Me.uit2.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit2.ForeColor = System.Drawing.Color.Red
        Me.uit2.Location = New System.Drawing.Point(2, 118)
        Me.uit2.Name = "uit2"
        Me.uit2.Size = New System.Drawing.Size(771, 93)
        Me.uit2.TabIndex = 5000
        Me.uit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit3
        '
        Me.uit3.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit3.ForeColor = System.Drawing.Color.Blue
        Me.uit3.Location = New System.Drawing.Point(2, 211)
        Me.uit3.Name = "uit3"
        Me.uit3.Size = New System.Drawing.Size(771, 87)
        Me.uit3.TabIndex = 4999
        Me.uit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit1
        '
        Me.uit1.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit1.ForeColor = System.Drawing.Color.Blue
        Me.uit1.Location = New System.Drawing.Point(2, 2)
        Me.uit1.Name = "uit1"
        Me.uit1.Size = New System.Drawing.Size(771, 116)
        Me.uit1.TabIndex = 4998
        Me.uit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'infopanel
        '
        Me.infopanel.BackColor = System.Drawing.Color.Blue
        Me.infopanel.Controls.Add(Me.btSluiten)
        Me.infopanel.Controls.Add(Me.lbInfo1)
        Me.infopanel.Controls.Add(Me.lbInfo3)
        Me.infopanel.Controls.Add(Me.lbInfo2)
        Me.infopanel.Controls.Add(Me.lbInfo4)
        Me.infopanel.Location = New System.Drawing.Point(197, 102)
        Me.infopanel.Name = "infopanel"
        Me.infopanel.Size = New System.Drawing.Size(603, 503)
        Me.infopanel.TabIndex = 5063
        Me.infopanel.Visible = False
        '
        'btSluiten
        '
        Me.btSluiten.AutoSize = True
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluiten.Location = New System.Drawing.Point(257, 446)
        Me.btSluiten.Name = "btSluiten"
        Me.btSluiten.Size = New System.Drawing.Size(89, 34)
        Me.btSluiten.TabIndex = 3691
        Me.btSluiten.Text = "Sluiten"
        Me.btSluiten.UseVisualStyleBackColor = False
        Me.btSluiten.Visible = False
        '
        'lbInfo1
        '
        Me.lbInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo1.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo1.Location = New System.Drawing.Point(3, 3)
        Me.lbInfo1.Name = "lbInfo1"
        Me.lbInfo1.Size = New System.Drawing.Size(597, 149)
        Me.lbInfo1.TabIndex = 3693
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Piet  Voorbeeld ontworpen  met  V i s u a l   B a s i " & _
    "c  2005  en  geconverteerd naar  V i s u a l   B a s i c  2010 van Microsoft."
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via info@taaloefeningen.example"
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo2
        '
        Me.lbInfo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo2.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo2.Location = New System.Drawing.Point(3, 152)
        Me.lbInfo2.Name = "lbInfo2"
        Me.lbInfo2.Size = New System.Drawing.Size(597, 113)
        Me.lbInfo2.TabIndex = 3692
        Me.lbInfo2.Text = "Dit  taalsofwareprogramma  mag  vrij  gebruikt worden."
        Me.lbInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'enkel_dubbel_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.tbx)
        Me.Controls.Add(Me.fout1)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "enkel_dubbel_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enkel  of  dubbel ?"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.spelgroep4.ResumeLayout(False)
        Me.spelgroep4.PerformLayout()
        Me.spelgroep3.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.spelgroep2.ResumeLayout(False)
        Me.hulp2.ResumeLayout(False)
        Me.hulp2.PerformLayout()
        Me.hulp1.ResumeLayout(False)
        Me.hulp1.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.spelgroep1.ResumeLayout(False)
        Me.uitleggroep1.ResumeLayout(False)
        Me.foutgroep1.ResumeLayout(False)
        Me.groep3a.ResumeLayout(False)
        Me.groep3a.PerformLayout()
        Me.groep2a.ResumeLayout(False)
        Me.groep2a.PerformLayout()
        Me.groep1a.ResumeLayout(False)
        Me.groep1a.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.auteurspanel.ResumeLayout(False)
        Me.uitleg.ResumeLayout(False)
        Me.uitleg.PerformLayout()
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
