Imports System.IO.File
Imports System.Runtime.InteropServices
Partial Public Class educyrono
    Inherits System.Windows.Forms.Form

#Region "EduCyrono"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.Process31w.StartInfo.StandardErrorEncoding = Nothing
        Me.Process31w.StartInfo.StandardOutputEncoding = Nothing
        Me.Process31w.StartInfo.UserName = ""
        Me.Process31w.SynchronizingObject = Me
        Me.ProcessRapportTaal.StartInfo.Domain = ""
        Me.ProcessRapportTaal.StartInfo.FileName = "C:\Cyrono-cd\Rapport-t.exe"
        Me.ProcessRapportTaal.StartInfo.LoadUserProfile = False
        Me.ProcessRapportTaal.StartInfo.Password = Nothing
        Me.ProcessRapportTaal.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapportTaal.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapportTaal.StartInfo.UserName = ""
        Me.ProcessRapportTaal.SynchronizingObject = Me
        Me.ProcessRapportWiskunde.StartInfo.Domain = ""
        Me.ProcessRapportWiskunde.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
        Me.ProcessRapportWiskunde.StartInfo.LoadUserProfile = False
        Me.ProcessRapportWiskunde.StartInfo.Password = Nothing
        Me.ProcessRapportWiskunde.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapportWiskunde.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapportWiskunde.StartInfo.UserName = ""
        Me.ProcessRapportWiskunde.SynchronizingObject = Me
        Me.ProcessTaalNet.StartInfo.Domain = ""
        Me.ProcessTaalNet.StartInfo.FileName = "C:\\COMMUNITEIT\Cyrono-cd\Databanken\Rapport-t.exe"
        Me.ProcessTaalNet.StartInfo.LoadUserProfile = False
        Me.ProcessTaalNet.StartInfo.Password = Nothing
        Me.ProcessTaalNet.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessTaalNet.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessTaalNet.StartInfo.UserName = ""
        Me.ProcessTaalNet.SynchronizingObject = Me
        Me.Process2.StartInfo.Domain = ""
        Me.Process2.StartInfo.LoadUserProfile = False
        Me.Process2.StartInfo.Password = Nothing
        Me.Process2.StartInfo.StandardErrorEncoding = Nothing
        Me.Process2.StartInfo.StandardOutputEncoding = Nothing
        Me.Process2.StartInfo.UserName = ""
        Me.Process2.SynchronizingObject = Me
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.tbGarant)
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Cursor = System.Windows.Forms.Cursors.No
        Me.webpanel.Location = New System.Drawing.Point(-960, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 684)
        Me.webpanel.TabIndex = 4354
        Me.webpanel.Visible = False
        '
        'tbGarant
        '
        Me.tbGarant.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGarant.Location = New System.Drawing.Point(-1, 3)
        Me.tbGarant.Name = "tbGarant"
        Me.tbGarant.Size = New System.Drawing.Size(408, 22)
        Me.tbGarant.TabIndex = 3038
        Me.tbGarant.Text = "http://www.microsoft.com/downloads/details.aspx?FamilyID=0856EACB-4362-4B0D-8EDD-" & _
            "AAB15C5E04F5&displaylang=en"
        Me.tbGarant.Visible = False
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
        Me.tbCyrono.Location = New System.Drawing.Point(-1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://www.edu-software.example/"
        Me.tbCyrono.Visible = False
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 25)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(990, 656)
        Me.Cyrono.TabIndex = 3035
        '
        'mnAfsluiten
        '
        Me.mnAfsluiten.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAfsluiten.Name = "mnAfsluiten"
        Me.mnAfsluiten.Size = New System.Drawing.Size(83, 23)
        Me.mnAfsluiten.Text = "Afsluiten"
        '
        'educyrono
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.wispanel2c)
        Me.Controls.Add(Me.wispanel2b)
        Me.Controls.Add(Me.wispanel1b)
        Me.Controls.Add(Me.taalpanel3b)
        Me.Controls.Add(Me.wispanel5)
        Me.Controls.Add(Me.wispanel4)
        Me.Controls.Add(Me.wispanel3)
        Me.Controls.Add(Me.wispanel2a)
        Me.Controls.Add(Me.wispanel1a)
        Me.Controls.Add(Me.taalpanel4)
        Me.Controls.Add(Me.taalpanel3a)
        Me.Controls.Add(Me.taalpanel2)
        Me.Controls.Add(Me.taalpanel1)
        Me.Controls.Add(Me.lkrpanel)
        Me.Controls.Add(Me.menupanel)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "educyrono"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EDUCATIEVE  SOFTWAREPROGRAMMA'S  VOOR  DE  BASISSCHOOL"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.menupanel.ResumeLayout(False)
        Me.menupanel.PerformLayout()
        Me.lkrpanel.ResumeLayout(False)
        Me.taalpanel1.ResumeLayout(False)
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic7t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1t, System.ComponentModel.ISupportInitialize).EndInit()
        Me.taalpanel2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic9t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic8t, System.ComponentModel.ISupportInitialize).EndInit()
        Me.taalpanel3a.ResumeLayout(False)
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic22t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic21t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic20t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic19t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic18t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic17t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic16t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic15t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13t, System.ComponentModel.ISupportInitialize).EndInit()
        Me.taalpanel4.ResumeLayout(False)
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic37t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic36t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic34t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic33t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic32t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic31t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic30t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic29t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic28t, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wispanel1a.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic9w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic8w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic7w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wispanel2a.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic25w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic23w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic22w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic21w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic20w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic19w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic18w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic17w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic16w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wispanel3.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic50w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic49w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic48w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic47w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic46w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic45w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic44w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wispanel4.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic59w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic58w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic57w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic56w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic55w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic54w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic53w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic52w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic51w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wispanel5.ResumeLayout(False)
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic61w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic60w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.taalpanel3b.ResumeLayout(False)
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic27t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic26t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic25t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic23t, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wispanel1b.ResumeLayout(False)
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic15w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic26w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic27w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic28w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic29w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic30w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic31w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic32w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic33w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic34w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wispanel2b.ResumeLayout(False)
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wispanel2c.ResumeLayout(False)
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic43w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic42w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic41w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic40w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic39w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic38w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic37w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic36w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
