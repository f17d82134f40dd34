Partial Public Class TEplusT
    Inherits System.Windows.Forms.Form


    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)


        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New System.Drawing.Size(379, 300)
        lbEv2.Size = New System.Drawing.Size(379, 127)
        lbEv3.Size = New System.Drawing.Size(379, 175)
        If tbNaam.Text = "" Then tbNaam.Focus()
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Then
            info1.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad3a.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
            raad4.Text = "Fout, " & tbNaam.Text & " !   Probeer opnieuw."
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            mnInfo.Visible = False
            hon.Visible = False
            tien.Visible = True
            een.Visible = True
            titel1.Visible = True
            lbKlik.Visible = True
            Klik.Visible = True
            KlikX.Visible = False

            auteurspanel.Visible = False
            Panel1.Visible = False

            Panel2.Visible = False
            Panel3.Visible = False

            Panel2a.Visible = False
            Panel2b.Visible = False
            Panel2c.Visible = False
            Panel1b.Visible = False
            Panel1c.Visible = False
            Panel1a1.Visible = False
            Panel1a2.Visible = False
            Panel1b1.Visible = False

            Panel2.Visible = False
            Panel3.Visible = False

            Panel2c.Visible = False

            want1.Visible = False
            want2.Visible = False
            stok2a.Visible = False
            en1.Visible = False
            en2.Visible = False
            gelijk1.Visible = False


            een1a.Visible = False
            een2a.Visible = False
            een3a.Visible = False
            een4a.Visible = False
            een5a.Visible = False
            een6a.Visible = False
            een7a.Visible = False
            een8a.Visible = False
            een9a.Visible = False
            een10a.Visible = False
            een1b.Visible = False
            een2b.Visible = False
            een3b.Visible = False
            een4b.Visible = False
            een5b.Visible = False
            een6b.Visible = False
            een7b.Visible = False
            een8b.Visible = False
            een9b.Visible = False
            een10b.Visible = False
            tien1a.Visible = False
            tien2a.Visible = False
            tien3a.Visible = False
            tien4a.Visible = False
            tien5a.Visible = False
            tien6a.Visible = False
            tien7a.Visible = False
            tien8a.Visible = False
            tien9a.Visible = False
            tien10a.Visible = False
            tien1b.Visible = False
            tien2b.Visible = False
            tien3b.Visible = False
            tien4b.Visible = False
            tien5b.Visible = False
            tien6b.Visible = False
            tien7b.Visible = False
            tien8b.Visible = False
            tien9b.Visible = False
            tien10b.Visible = False

            een1a.BorderStyle = BorderStyle.None
            een2a.BorderStyle = BorderStyle.None
            een3a.BorderStyle = BorderStyle.None
            een4a.BorderStyle = BorderStyle.None
            een5a.BorderStyle = BorderStyle.None
            een6a.BorderStyle = BorderStyle.None
            een7a.BorderStyle = BorderStyle.None
            een8a.BorderStyle = BorderStyle.None
            een9a.BorderStyle = BorderStyle.None
            een10a.BorderStyle = BorderStyle.None

            een1a.BackColor = Color.Red
            een2a.BackColor = Color.Red
            een3a.BackColor = Color.Red
            een4a.BackColor = Color.Red
            een5a.BackColor = Color.Red
            een6a.BackColor = Color.Red
            een7a.BackColor = Color.Red
            een8a.BackColor = Color.Red
            een9a.BackColor = Color.Red
            een10a.BackColor = Color.Red
            tien1a.BackColor = Color.Red
            tien2a.BackColor = Color.Red
            tien3a.BackColor = Color.Red
            tien4a.BackColor = Color.Red
            tien5a.BackColor = Color.Red
            tien6a.BackColor = Color.Red
            tien7a.BackColor = Color.Red
            tien8a.BackColor = Color.Red
            tien9a.BackColor = Color.Red

            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False
            tien1.Text = "?"
            een1.Text = ""
            tien2.Text = "?"
            somtien1.Text = ""
            someen1.Text = ""
            E2.Text = ""
            E3.Text = ""
            E4.Text = ""
            T1.Text = ""
            T2.Text = ""
            T3.Text = ""
            T4.Text = ""
            somT1.Text = ""
            somT2.Text = ""
            somT3.Text = ""
            somE1.Text = ""
            somE2.Text = ""
            somE3.Text = ""

            T1d.Text = ""
            T2d.Text = ""
            T3d.Text = ""
            T4d.Text = ""
            T5d.Text = ""
            T6d.Text = ""
            T7d.Text = ""
            T8d.Text = ""
            E1d.Text = ""
            E2d.Text = ""
            E3d.Text = ""
            E4d.Text = ""
            E5d.Text = ""
            E6d.Text = ""
            E7d.Text = ""
            E8d.Text = ""
            somT1d.Text = ""
            somT2d.Text = ""
            somT3d.Text = ""
            somT4d.Text = ""
            somE1d.Text = ""
            somE2d.Text = ""
            somE3d.Text = ""
            somE4d.Text = ""

            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
            lb1a1.Text = ""
            lb1a2.Text = ""
            lb1a3.Text = ""
            lb2a1.Text = ""
            lb2a2.Text = ""
            lb2a3.Text = ""
            lb3a1.Text = ""
            lb3a2.Text = ""
            lb3a3.Text = ""
            lb4a1.Text = ""
            lb4a2.Text = ""
            lb4a3.Text = ""
            lb5a1.Text = ""
            lb5a2.Text = ""
            lb5a3.Text = ""
            lb6a1.Text = ""
            lb6a2.Text = ""
            lb6a3.Text = ""
            lb7a1.Text = ""
            lb7a2.Text = ""
            lb7a3.Text = ""
            lb8a1.Text = ""
            lb8a2.Text = ""
            lb8a3.Text = ""
            lb9a1.Text = ""
            lb9a2.Text = ""
            lb9a3.Text = ""
            lb10a1.Text = ""
            lb10a2.Text = ""
            lb10a3.Text = ""
            hulp1.Text = ""
            hulp2.Text = ""
            hulp3.Text = ""
            hulp4.Text = ""

            Is01.Text = ""
            Is2.Text = ""
            Is3.Text = ""
            Is4.Text = ""
            Is5.Text = ""
            Is6.Text = ""
            Is7.Text = ""
            Is8.Text = ""
            Is9.Text = ""
            Is10.Text = ""
            Is11.Text = ""
            Is12.Text = ""
            Is13.Text = ""
            Is14.Text = ""
            Is15.Text = ""
            Is16.Text = ""
            Is17.Text = ""
            Is18.Text = ""
            Is19.Text = ""
            Is20.Text = ""
            Is21.Text = ""
            Is22.Text = ""
            Is23.Text = ""
            Is24.Text = ""
            Is25.Text = ""
            Is26.Text = ""
            Is27.Text = ""
            Is28.Text = ""
            Is29.Text = ""
            Is30.Text = ""
            Is31.Text = ""
            Is32.Text = ""
            Is33.Text = ""
            Is34.Text = ""
            Is35.Text = ""
            Is36.Text = ""
            Is37.Text = ""
            Is38.Text = ""
            Is39.Text = ""
            Is40.Text = ""
            hon.Text = ""
            tien.Text = "?"
            een.Text = ""

            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False

            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = False

            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False

            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False

            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False

            goed1c.Visible = False
            goed2c.Visible = False
            goed3c.Visible = False

            goed1d.Visible = False
            goed2d.Visible = False
            goed3d.Visible = False

            fout1.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            fout1d.Visible = False

            som1a.Visible = True
            som1b.Visible = False

            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If

        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            info.Text = tbNaam.Text & ", klik op de passende som."

            raad0.Text = "Welke sommen passen bij elkaar, " & tbNaam.Text & " ?"
            raad1.Text = "Knap, " & tbNaam.Text & " !  Lees wat je nu ziet in het groene vak.."
            raad2.Text = "Mooi, " & tbNaam.Text & " !  Lees wat je nu ziet in het groene vak."
            raad3.Text = "Bravo, " & tbNaam.Text & " !  Doe zo voort."
            mnInfo.Visible = True

            Panel1.Visible = True
            titel1.Visible = False
            lbKlik.Visible = False
            Klik.Visible = False

            lb1a.Text = "12 + 7"
            lb1.Text = "1 + 5"
            lb2.Text = "1 + 7"
            lb3.Text = "2 + 4"
            lb4.Text = "2 + 7"
            lb5.Text = "3 + 2"
            lb6.Text = "3 + 4"
            lb7.Text = "3 + 5"
            lb8.Text = "4 + 4"
            lb9.Text = "4 + 5"
            lb10.Text = "5 + 2"
            lb11.Text = "5 + 4"
            lb12.Text = "6 + 2"
            lb13.Text = "6 + 3"
            lb14.Text = "7 + 1"
            lb15.Text = "7 + 2"
            lb16.Text = "8 + 1"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Prima, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Doe zo voort."
            raad3.Text = "Prachtig, " & tbNaam.Text & " !  Doe zo voort."

            Panel2.Visible = True
            Panel2a.Visible = True


            oef.Text = "23 + 5"
            E1.Text = "3"
            E2.Text = "?"
            E3.Text = ""
            E4.Text = ""
            T1.Text = ""
            T2.Text = ""
            T3.Text = ""
            T4.Text = ""

            somT1.Text = ""
            somE1.Text = ""


            somE2.Text = ""
            somT2.Text = ""


        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "Flink zo, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Doe zo voort."
            raad3.Text = "Proficiat, " & tbNaam.Text & " !  Doe zo voort."

            Panel2.Visible = True
            Panel2b.Visible = True
            Panel1a.Visible = True
            Panel1a1.Visible = True
            Panel1c.Visible = True

            stok1a.Visible = True
            tien1a.Visible = True
            tien2a.Visible = True
            tien3a.Visible = True
            tien4a.Visible = True
            een1a.Visible = True
            een2a.Visible = True
            een3a.Visible = True
            een4a.Visible = True
            een5a.Visible = True
            een6a.Visible = True
            een7a.Visible = True


            tien1.Text = "?"


        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1.Text = "UItstekend, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !  Doe zo voort."
            raad3.Text = "Formidabel, " & tbNaam.Text & " !  Doe zo voort."

            Panel2.Visible = True
            Panel2c.Visible = True

            want1.Visible = True
            want2.Visible = True

            oef1d.Text = "12 + 7"
            oef2d.Text = "12 + 70"

            T1d.Text = "1"
            E1d.Text = "2"
            E2d.Text = "7"
            T5d.Text = "1"
            E5d.Text = "2"
            T6d.Text = "7"
            E6d.Text = "0"
            somT1d.Text = "?"
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            info.Text = tbNaam.Text & ", klik op de passende uitkomst."

            raad0.Text = "Hoeveel is dat, " & tbNaam.Text & " ?"
            raad1.Text = "Geweldig, " & tbNaam.Text & " !  Je bent goed bezig."
            raad2.Text = "Magnifiek, " & tbNaam.Text & " !  Doe zo voort."
            raad3.Text = "Fantastisch, " & tbNaam.Text & " !  Doe zo voort."
            Panel2.Visible = True
            Panel2c.Visible = True
            oef1d.Text = "23 + 5"
            oef2d.Text = "23 + 50"
            T1d.Text = "2"
            E1d.Text = "3"
            E2d.Text = "5"
            somT1d.Text = "?"

        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            raad0.Text = "Hoeveel is dat, " & tbNaam.Text & " ?"
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !  Lees wat je nu ziet in het groene vak."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !  Lees wat je nu ziet in het groene vak."
            raad3.Text = "Uitstekend, " & tbNaam.Text & " !  Doe zo voort."
            Panel1.Visible = True
            titel1.Visible = False
            lbKlik.Visible = False
            Klik.Visible = False
            lb1a.Text = "76 + 2   =   ?"
            lb1.Text = "25"
            lb2.Text = "28"
            lb3.Text = "32"
            lb4.Text = "38"
            lb5.Text = "47"
            lb6.Text = "49"
            lb7.Text = "56"
            lb8.Text = "66"
            lb9.Text = "67"
            lb10.Text = "73"
            lb11.Text = "78"
            lb12.Text = "85"
            lb13.Text = "87"
            lb14.Text = "92"
            lb15.Text = "93"
            lb16.Text = "96"
        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            raad1a.Text = "Prachtig, " & tbNaam.Text & " !"
            raad2a.Text = "Bravo, " & tbNaam.Text & " !"

            Panel3.Visible = True
            raad0.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False

            Oef1.Text = "32 + 2    ="
            Oef2.Text = "32 + 20  ="
            Oef3.Text = "55 + 4    ="
            Oef4.Text = "55 + 40  ="
            Oef5.Text = "23 + 2    ="
            Oef6.Text = "23 + 20  ="
            Oef7.Text = "65 + 2    ="
            Oef8.Text = "65 + 20  ="
            Oef9.Text = "44 + 2    ="
            Oef10.Text = "44 + 20  ="
            Oef11.Text = "45 + 4    ="
            Oef12.Text = "45 + 40  ="
            Oef13.Text = "22 + 3    ="
            Oef14.Text = "22 + 30  ="
            Oef15.Text = "63 + 3    ="
            Oef16.Text = "63 + 30  ="
            Oef17.Text = "43 + 3    ="
            Oef18.Text = "43 + 30  ="
            Oef19.Text = "54 + 4    ="
            Oef20.Text = "54 + 40  ="
            Oef21.Text = "33 + 5    ="
            Oef22.Text = "33 + 50  ="
            Oef23.Text = "46 + 2    ="
            Oef24.Text = "46 + 20  ="
            Oef25.Text = "32 + 4    ="
            Oef26.Text = "32 + 40  ="
            Oef27.Text = "26 + 3    ="
            Oef28.Text = "26 + 30  ="
            Oef29.Text = "44 + 5    ="
            Oef30.Text = "44 + 50  ="
            Oef31.Text = "23 + 6   ="
            Oef32.Text = "23 + 60  ="
            Oef33.Text = "32 + 6    ="
            Oef34.Text = "32 + 60  ="
            Oef35.Text = "27 + 2    ="
            Oef36.Text = "27 + 20  ="
            Oef37.Text = "78 + 1    ="
            Oef38.Text = "78 + 10  ="
            Oef39.Text = "22 + 7    ="
            Oef40.Text = "22 + 70  ="
            som1a.Text = "32 + 2"
        End If

        If goedx.Visible And aan.Visible Then

            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed1.wav")

        ElseIf foutx.Visible And aan.Visible Then

            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\fout1.wav")

        End If

        If goedx.Visible = True Then
            goedx.Visible = False

            fout1.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            fout1d.Visible = False

            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad1a.Visible = False
            raad2a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False

            goed1a.Visible = False
            goed2a.Visible = False
            goed3a.Visible = False

            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False

            goed1c.Visible = False
            goed2c.Visible = False
            goed3c.Visible = False

            goed1d.Visible = False
            goed2d.Visible = False
            goed3d.Visible = False

            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()


        End If

        If goed3a.Visible = True Or goed3b.Visible = True Or goed3d.Visible = True Then
            KlikX.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            raad4.Visible = False
            Timer1500.Enabled = True

        ElseIf goed1a.Visible = True Or goed1b.Visible = True Or goed1d.Visible = True Then
            KlikX.Visible = True
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            Timer1500.Enabled = True

        ElseIf goed2a.Visible = True Or goed2b.Visible = True Or goed2d.Visible = True Then
            KlikX.Visible = True
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            Timer1500.Enabled = True


        ElseIf goed1.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            Timer3000.Enabled = True
        ElseIf goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            Timer3000.Enabled = True
        ElseIf goed3.Visible = True Then
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            raad4.Visible = False

            Timer3000.Enabled = True
            Timer1500.Enabled = True
        ElseIf goed1c.Visible = True Then
            KlikX.Visible = True
            raad1a.Visible = True
            raad2a.Visible = False
            raad3a.Visible = False
            info1.Visible = False
            Timer1500.Enabled = True
            hulp1.Text = ""
            hulp2.Text = ""
            hulp3.Text = ""
            hulp4.Text = ""
        ElseIf goed2c.Visible = True Then
            KlikX.Visible = True
            raad1a.Visible = False
            raad2a.Visible = True
            raad3a.Visible = False
            info1.Visible = False
            fout1c.Visible = False
            Timer1500.Enabled = True
            hulp1.Text = ""
            hulp2.Text = ""
            hulp3.Text = ""
            hulp4.Text = ""
        ElseIf goed3c.Visible = True Then
            KlikX.Visible = True
            raad1a.Visible = False
            raad2a.Visible = True
            raad3a.Visible = False
            info1.Visible = False
            fout1c.Visible = False
            Timer1500.Enabled = True

        End If
        If fout1.Visible = True Or fout1b.Visible = True Or fout1d.Visible = True Then
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = True

        ElseIf fout1c.Visible = True And lbTel7.Text <> 0 Then
            raad1a.Visible = False
            raad2a.Visible = False
            raad3a.Visible = True
            info1.Visible = False
            hulp1.Text = "       7 +   2    =      9"
            hulp2.Text = "  37 +   2    =    39"
            hulp3.Text = "  37 + 20    =    57"
            hulp4.Text = "VOOR-BEELD 37 + 2"
        ElseIf fout1.Visible = True Or fout1a.Visible = True Or fout1b.Visible = True Then
            raad4.Visible = True
        End If


        If lbTel3.Text = "6" Then
            tien5a.Visible = True
            tien7a.Visible = True

            tien1b.Visible = False
            tien2b.Visible = False

            tien5a.BackColor = Color.Blue
            tien7a.BackColor = Color.Blue


        ElseIf lbTel3.Text = "16" Then
            een1b.Visible = False
            een2b.Visible = False

            een8a.Visible = True
            een9a.Visible = True

            een8a.BackColor = Color.Blue
            een9a.BackColor = Color.Blue

        ElseIf lbTel3.Text = "26" Then
            tien8a.Visible = True
            tien9a.Visible = True
            tien10a.Visible = True
            tien1b.Visible = False
            tien2b.Visible = False
            tien3b.Visible = False

            tien8a.BackColor = Color.Blue
            tien9a.BackColor = Color.Blue
            tien10a.BackColor = Color.Blue

        ElseIf lbTel3.Text = "36" Then
            een3a.Visible = True
            een4a.Visible = True
            een5a.Visible = True
            een1b.Visible = False
            een2b.Visible = False
            een3b.Visible = False

            een3a.BackColor = Color.Blue
            een4a.BackColor = Color.Blue
            een5a.BackColor = Color.Blue


        ElseIf lbTel3.Text = "46" Then
            tien4a.Visible = True
            tien5a.Visible = True
            tien7a.Visible = True
            tien8a.Visible = True
            tien9a.Visible = True
            tien1b.Visible = False
            tien2b.Visible = False
            tien3b.Visible = False
            tien4b.Visible = False
            tien5b.Visible = False

            tien4a.BackColor = Color.Blue
            tien5a.BackColor = Color.Blue
            tien7a.BackColor = Color.Blue
            tien8a.BackColor = Color.Blue
            tien9a.BackColor = Color.Blue

        ElseIf lbTel3.Text = "56" Then
            een5a.Visible = True
            een6a.Visible = True
            een7a.Visible = True
            een8a.Visible = True
            een9a.Visible = True

            een1b.Visible = False
            een2b.Visible = False
            een3b.Visible = False
            een4b.Visible = False
            een5b.Visible = False

            een5a.BackColor = Color.Blue
            een6a.BackColor = Color.Blue
            een7a.BackColor = Color.Blue
            een8a.BackColor = Color.Blue
            een9a.BackColor = Color.Blue


        ElseIf lbTel3.Text = "66" Then
            tien7a.Visible = True
            tien8a.Visible = True
            tien9a.Visible = True
            tien1b.Visible = False
            tien2b.Visible = False
            tien3b.Visible = False

            tien7a.BackColor = Color.Blue
            tien8a.BackColor = Color.Blue
            tien9a.BackColor = Color.Blue

        ElseIf lbTel3.Text = "76" Then

            een2a.Visible = True
            een3a.Visible = True
            een4a.Visible = True
            een1b.Visible = False
            een2b.Visible = False
            een3b.Visible = False

            een2a.BackColor = Color.Blue
            een3a.BackColor = Color.Blue
            een4a.BackColor = Color.Blue

        ElseIf lbTel3.Text = "86" Then
            tien3a.Visible = True
            tien4a.Visible = True
            tien5a.Visible = True
            tien7a.Visible = True
            tien8a.Visible = True

            tien1b.Visible = False
            tien2b.Visible = False
            tien3b.Visible = False
            tien4b.Visible = False
            tien5b.Visible = False

            tien3a.BackColor = Color.Blue
            tien4a.BackColor = Color.Blue
            tien5a.BackColor = Color.Blue
            tien7a.BackColor = Color.Blue
            tien8a.BackColor = Color.Blue

        ElseIf lbTel3.Text = "96" Then
            een4a.Visible = True
            een5a.Visible = True
            een6a.Visible = True
            een7a.Visible = True
            een8a.Visible = True

            een1b.Visible = False
            een2b.Visible = False
            een3b.Visible = False
            een4b.Visible = False
            een5b.Visible = False

            een4a.BackColor = Color.Blue
            een5a.BackColor = Color.Blue
            een6a.BackColor = Color.Blue
            een7a.BackColor = Color.Blue
            een8a.BackColor = Color.Blue

        End If

        '--- ANTWOORDEN IN HET HULPPANEEL ---
        If lbTel7.Text = "2" And goed2c.Visible = True Then
            Is01.Text = "34"

        ElseIf lbTel7.Text = "3" And goed2c.Visible = True Then
            Is2.Text = "52"
        ElseIf lbTel7.Text = "4" And goed2c.Visible = True Then
            Is3.Text = "59"
        ElseIf lbTel7.Text = "5" And goed2c.Visible = True Then
            Is4.Text = "95"
        ElseIf lbTel7.Text = "6" And goed2c.Visible = True Then
            Is5.Text = "25"
        ElseIf lbTel7.Text = "7" And goed2c.Visible = True Then
            Is6.Text = "43"
        ElseIf lbTel7.Text = "8" And goed2c.Visible = True Then
            Is7.Text = "67"
        ElseIf lbTel7.Text = "9" And goed2c.Visible = True Then
            Is8.Text = "85"
        ElseIf lbTel7.Text = "10" And goed2c.Visible = True Then
            Is9.Text = "46"
        ElseIf lbTel7.Text = "11" And goed2c.Visible = True Then
            Is10.Text = "64"
        ElseIf lbTel7.Text = "12" And goed2c.Visible = True Then
            Is11.Text = "49"
        ElseIf lbTel7.Text = "13" And goed2c.Visible = True Then
            Is12.Text = "85"
        ElseIf lbTel7.Text = "14" And goed2c.Visible = True Then
            Is13.Text = "25"
        ElseIf lbTel7.Text = "15" And goed2c.Visible = True Then
            Is14.Text = "52"
        ElseIf lbTel7.Text = "16" And goed2c.Visible = True Then
            Is15.Text = "66"
        ElseIf lbTel7.Text = "17" And goed2c.Visible = True Then
            Is16.Text = "93"
        ElseIf lbTel7.Text = "18" And goed2c.Visible = True Then
            Is17.Text = "46"
        ElseIf lbTel7.Text = "19" And goed2c.Visible = True Then
            Is18.Text = "73"
        ElseIf lbTel7.Text = "20" And goed2c.Visible = True Then
            Is19.Text = "58"
        ElseIf lbTel7.Text = "21" And goed2c.Visible = True Then
            Is20.Text = "94"
        ElseIf lbTel7.Text = "22" And goed2c.Visible = True Then
            Is21.Text = "38"
        ElseIf lbTel7.Text = "23" And goed2c.Visible = True Then
            Is22.Text = "83"
        ElseIf lbTel7.Text = "24" And goed2c.Visible = True Then
            Is23.Text = "48"
        ElseIf lbTel7.Text = "25" And goed2c.Visible = True Then
            Is24.Text = "66"
        ElseIf lbTel7.Text = "26" And goed2c.Visible = True Then
            Is25.Text = "36"
        ElseIf lbTel7.Text = "27" And goed2c.Visible = True Then
            Is26.Text = "72"
        ElseIf lbTel7.Text = "28" And goed2c.Visible = True Then
            Is27.Text = "29"
        ElseIf lbTel7.Text = "29" And goed2c.Visible = True Then
            Is28.Text = "56"
        ElseIf lbTel7.Text = "30" And goed2c.Visible = True Then
            Is29.Text = "49"
        ElseIf lbTel7.Text = "31" And goed2c.Visible = True Then
            Is30.Text = "94"
        ElseIf lbTel7.Text = "32" And goed2c.Visible = True Then
            Is31.Text = "29"
        ElseIf lbTel7.Text = "33" And goed2c.Visible = True Then
            Is32.Text = "83"
        ElseIf lbTel7.Text = "34" And goed2c.Visible = True Then
            Is33.Text = "38"
        ElseIf lbTel7.Text = "35" And goed2c.Visible = True Then
            Is34.Text = "92"
        ElseIf lbTel7.Text = "36" And goed2c.Visible = True Then
            Is35.Text = "29"
        ElseIf lbTel7.Text = "37" And goed2c.Visible = True Then
            Is36.Text = "47"
        ElseIf lbTel7.Text = "38" And goed2c.Visible = True Then
            Is37.Text = "79"
        ElseIf lbTel7.Text = "39" And goed2c.Visible = True Then
            Is38.Text = "88"
        ElseIf lbTel7.Text = "40" And goed2c.Visible = True Then
            Is39.Text = "29"
        ElseIf lbTel7.Text = "41" And goed2c.Visible = True Then
            Is40.Text = "92"
        End If

        If lbTel1.Text = "2" Then

            lb1a2.Text = "    2 + 7   =     9"
            lb1a3.Text = "  12 + 7   =   19"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel1.Text = "3" Then

            lb2a2.Text = "1   + 7     =   8"
            lb2a3.Text = "  12 + 70   =   82"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel1.Text = "4" Then

            lb3a2.Text = "    1 + 7   =     8"
            lb3a3.Text = "  21 + 7   =   28"
            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel1.Text = "5" Then

            lb4a2.Text = "2   + 7     =   9"
            lb4a3.Text = "  21 + 70   =   91"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel1.Text = "6" Then

            lb5a2.Text = "    4 + 4   =     8"
            lb5a3.Text = "  34 + 4   =   38"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel1.Text = "7" Then

            lb6a2.Text = "3   + 4     =   7"
            lb6a3.Text = "  34 + 40   =   74"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel1.Text = "8" Then

            lb7a2.Text = "    3 + 5   =     8"
            lb7a3.Text = "  43 + 5   =   48"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel1.Text = "9" Then

            lb8a2.Text = "4   + 5     =   9"
            lb8a3.Text = "  43 + 50   =   93"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel1.Text = "10" Then

            lb9a2.Text = "    7 + 2   =     9"
            lb9a3.Text = "  57 + 2   =   59"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "11-"
            lb10a2.Text = "5   + 2     =   7"
            lb10a3.Text = "  57 + 20   =   77"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel1.Text = "12" Then

            lb1a2.Text = "7   + 2     =   9"
            lb1a3.Text = "  73 + 20   =   93"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel1.Text = "13" Then

            lb2a2.Text = "    3 + 2   =     5"
            lb2a3.Text = "  73 + 2   =   75"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel1.Text = "14" Then

            lb3a2.Text = "4   + 5     =   9"
            lb3a3.Text = "  44 + 50   =   94"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel1.Text = "15" Then

            lb4a2.Text = "    4 + 5   =     9"
            lb4a3.Text = "  44 + 5   =   49"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel1.Text = "16" Then

            lb5a2.Text = "7   + 1     =   8"
            lb5a3.Text = "  78 + 10   =   88"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel1.Text = "17" Then


            lb6a2.Text = "    8 + 1   =     9"
            lb6a3.Text = "  78 + 1   =   79"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel1.Text = "18" Then

            lb7a2.Text = "3   + 4     =   7"
            lb7a3.Text = "  32 + 40   =   72"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel1.Text = "19" Then

            lb8a2.Text = "    2 + 4   =     6"
            lb8a3.Text = "  32 + 4   =   36"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel1.Text = "20" Then

            lb9a2.Text = "4   + 4     =   8"
            lb9a3.Text = "  45 + 40   =   85"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel1.Text = "21" Then


            lbTel1.Text = "100"

            lb10a2.Text = "    5 + 4   =     9"
            lb10a3.Text = "  45 + 4   =   49"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True


        End If

        If lbTel6.Text = "2" Then

            lb11.Text = ""
            lb1a2.Text = "    6 + 2    =      8"
            lb1a3.Text = "  76 + 2    =    78"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel6.Text = "3" Then

            lb16.Text = ""
            lb2a2.Text = "7   + 2      =    9"
            lb2a3.Text = "  76 + 20    =    96"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel6.Text = "4" Then

            lb8.Text = ""

            lb3a2.Text = "    3 + 3    =      6"
            lb3a3.Text = "  63 + 3    =    66"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel6.Text = "5" Then

            lb15.Text = ""

            lb4a2.Text = "6   + 3      =    9"
            lb4a3.Text = "  63 + 30    =    93"

            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel6.Text = "6" Then

            lb6.Text = ""

            lb5a2.Text = "    5 + 4    =      9"
            lb5a3.Text = "  45 + 4    =    49"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel6.Text = "7" Then

            lb12.Text = ""

            lb6a2.Text = "4   + 4      =    8"
            lb6a3.Text = "  45 + 40    =    85"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel6.Text = "8" Then

            lb4.Text = ""

            lb7a2.Text = "    2 + 6    =      8"
            lb7a3.Text = "  32 + 6    =    38"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel6.Text = "9" Then

            lb14.Text = ""

            lb8a2.Text = "3   + 6      =    9"
            lb8a3.Text = "  32 + 60    =    92"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel6.Text = "10" Then


            lb2.Text = ""

            lb9a2.Text = "    3 + 5    =      8"
            lb9a3.Text = "  23 + 5    =    28"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "11-"

            lb10.Text = ""

            lb10a2.Text = "2   + 5      =    7"
            lb10a3.Text = "  23 + 50    =    73"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        ElseIf lbTel6.Text = "12" Then

            lb7.Text = ""

            lb1a2.Text = "    2 + 3    =      5"
            lb1a3.Text = "  42 + 3    =    45"

            lb1a1.Visible = True
            lb1a2.Visible = True
            lb1a3.Visible = True

        ElseIf lbTel6.Text = "13" Then

            lb11.Text = ""

            lb2a2.Text = "4   + 3      =    7"
            lb2a3.Text = "  42 + 30    =    72"

            lb2a1.Visible = True
            lb2a2.Visible = True
            lb2a3.Visible = True

        ElseIf lbTel6.Text = "14" Then

            lb6.Text = ""

            lb3a2.Text = "    5 + 4    =      9"
            lb3a3.Text = "  35 + 4    =    39"

            lb3a1.Visible = True
            lb3a2.Visible = True
            lb3a3.Visible = True

        ElseIf lbTel6.Text = "15" Then

            lb14.Text = ""

            lb4a2.Text = "3   + 4      =    7"
            lb4a3.Text = "  35 + 40    =    75"


            lb4a1.Visible = True
            lb4a2.Visible = True
            lb4a3.Visible = True

        ElseIf lbTel6.Text = "16" Then
            lb8.Text = ""
            lb5a2.Text = "    1 + 5    =      6"
            lb5a3.Text = "  41 + 5    =    46"

            lb5a1.Visible = True
            lb5a2.Visible = True
            lb5a3.Visible = True

        ElseIf lbTel6.Text = "17" Then
            lb15.Text = ""
            lb6a2.Text = "4   + 5      =    9"
            lb6a3.Text = "  41 + 50    =    91"

            lb6a1.Visible = True
            lb6a2.Visible = True
            lb6a3.Visible = True

        ElseIf lbTel6.Text = "18" Then
            lb13.Text = ""
            lb7a2.Text = "    2 + 2    =      4"
            lb7a3.Text = "  72 + 2    =    74"

            lb7a1.Visible = True
            lb7a2.Visible = True
            lb7a3.Visible = True

        ElseIf lbTel6.Text = "19" Then
            lb16.Text = ""

            lb8a2.Text = "7   + 2      =    9"
            lb8a3.Text = "  72 + 20    =    92"

            lb8a1.Visible = True
            lb8a2.Visible = True
            lb8a3.Visible = True

        ElseIf lbTel6.Text = "20" Then
            lb2.Text = ""

            lb9a2.Text = "    3 + 6    =      9"
            lb9a3.Text = "  13 + 6    =    19"

            lb9a1.Visible = True
            lb9a2.Visible = True
            lb9a3.Visible = True

        ElseIf lbTel6.Text = "21" Then

            lbTel6.Text = "100"


            lb12.Text = ""

            lb10a2.Text = "1   + 6      =    7"
            lb10a3.Text = "  13 + 60    =    73"

            lb10a1.Visible = True
            lb10a2.Visible = True
            lb10a3.Visible = True

        End If

        If lbTel2.Text = "3" Then

            T1.Text = "23"
            T2.Text = "5"
        ElseIf lbTel2.Text = "13" Then

            T1.Text = "23"
            T2.Text = "50"
        ElseIf lbTel2.Text = "23" Then

            T1.Text = "32"
            T2.Text = "5"
        ElseIf lbTel2.Text = "33" Then

            T1.Text = "32"
            T2.Text = "50"
        ElseIf lbTel2.Text = "43" Then

            T1.Text = "45"
            T2.Text = "3"
        ElseIf lbTel2.Text = "53" Then

            T1.Text = "45"
            T2.Text = "30"
        ElseIf lbTel2.Text = "63" Then

            T1.Text = "54"
            T2.Text = "3"
        ElseIf lbTel2.Text = "73" Then

            T1.Text = "54"
            T2.Text = "30"
        ElseIf lbTel2.Text = "83" Then

            T1.Text = "67"
            T2.Text = "2"
        ElseIf lbTel2.Text = "93" Then

            T1.Text = "67"
            T2.Text = "20"
        End If

    End Sub

End Class
