' Runs a launcher form. A button reveals one of several panels that overlap. A picture or button
' inside a panel starts a preconfigured Process component, and a menu button on each panel hides
' it or swaps it for the next panel. The click handlers only change Visible; Timer100 moves every
' visible panel to its fixed slot, so a new panel needs entries in both places. Three panels are
' chains: taalpanel3a to 3b, wispanel1a to 1b, and wispanel2a to 2b to 2c. A web panel shows
' Cyrono at the address typed into tbCyrono, and two handlers end the application with End.
Partial Public Class educyrono
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On every tick, moves each panel that is currently visible to a fixed position and leaves
    ''' hidden panels alone. The show handlers below only set Visible, so a panel first appears at
    ''' its designer location and snaps into place on the next tick; layout depends on this timer
    ''' running. All panels except webpanel share the point (13, 32), so any two that are visible at
    ''' once sit exactly on top of each other, and their order among the form's controls decides
    ''' which one is seen.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        If lkrpanel.Visible = True Then
            ' lkrpanel uses the same (13, 32) slot as the lesson panels, so opening it while a
            ' lesson panel is open covers that panel rather than closing it.
            lkrpanel.Location = New Drawing.Point(13, 32)
        End If
        If webpanel.Visible = True Then
            ' webpanel is the one panel placed at (10, 0). Compared with the (13, 32) slot it sits
            ' 3 pixels further left and 32 pixels higher, so it overlaps the other panels' area
            ' when both are visible.
            webpanel.Location = New Drawing.Point(10, 0)
        End If

        ' Each panel gets its own check, so adding a panel to the form without adding a matching
        ' block here leaves it wherever the designer put it.
        If taalpanel1.Visible = True Then
            taalpanel1.Location = New Drawing.Point(13, 32)
        End If
        If taalpanel2.Visible = True Then
            taalpanel2.Location = New Drawing.Point(13, 32)
        End If
        ' taalpanel3a and taalpanel3b are checked separately because btMenu3ta swaps one for the
        ' other. Without the 3b block, the panel shown by that swap would stay at its designer
        ' location.
        If taalpanel3a.Visible = True Then
            taalpanel3a.Location = New Drawing.Point(13, 32)
        End If
        If taalpanel3b.Visible = True Then
            taalpanel3b.Location = New Drawing.Point(13, 32)
        End If

        If taalpanel4.Visible = True Then
            taalpanel4.Location = New Drawing.Point(13, 32)
        End If

        ' The wispanel1 pair and the wispanel2 chain follow the same rule: every step of a chain
        ' needs its own block, since any step can be the visible one.
        If wispanel1a.Visible = True Then
            wispanel1a.Location = New Drawing.Point(13, 32)
        End If
        If wispanel1b.Visible = True Then
            wispanel1b.Location = New Drawing.Point(13, 32)
        End If
        If wispanel2a.Visible = True Then
            wispanel2a.Location = New Drawing.Point(13, 32)
        End If
        If wispanel2b.Visible = True Then
            wispanel2b.Location = New Drawing.Point(13, 32)
        End If
        If wispanel2c.Visible = True Then
            wispanel2c.Location = New Drawing.Point(13, 32)
        End If

        ' wispanel3 through wispanel5 are single panels, each opened by one button and closed by
        ' one menu button.
        If wispanel3.Visible = True Then
            wispanel3.Location = New Drawing.Point(13, 32)
        End If
        If wispanel4.Visible = True Then
            wispanel4.Location = New Drawing.Point(13, 32)
        End If
        If wispanel5.Visible = True Then
            wispanel5.Location = New Drawing.Point(13, 32)
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, so FormClosing and FormClosed are not raised for this
    ''' form. Programs already launched through the Process components are separate processes and
    ''' keep running after this exits.
    ''' </summary>
    Private Sub btsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btsluiten.Click
        End
    End Sub

    ''' <summary>
    ''' Opening handlers only set their panel visible and hide nothing else. A panel opened earlier
    ''' stays open underneath until its own menu button hides it.
    ''' </summary>
    Private Sub bt1t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1t.Click
        taalpanel1.Visible = True
    End Sub
    Private Sub bt2t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2t.Click
        taalpanel2.Visible = True
    End Sub
    Private Sub bt3t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3t.Click
        ' Opens the first panel of the taalpanel3 pair; taalpanel3b can only be reached through
        ' btMenu3ta.
        taalpanel3a.Visible = True
    End Sub
    Private Sub bt4t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4t.Click
        taalpanel4.Visible = True
    End Sub

    Private Sub bt1w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1w.Click
        ' Starts the wispanel1 pair at 1a; wispanel1b is shown only by btMenu1wa.
        wispanel1a.Visible = True
    End Sub
    Private Sub bt2w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2w.Click
        ' Starts the three-step wispanel2 chain: 2a here, then 2b through btMenu2wa, then 2c
        ' through btwis2b.
        wispanel2a.Visible = True
    End Sub
    Private Sub bt3w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3w.Click
        wispanel3.Visible = True
    End Sub
    Private Sub bt4w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4w.Click
        wispanel4.Visible = True
    End Sub
    Private Sub bt5w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5w.Click
        wispanel5.Visible = True
    End Sub

    'delen taal
    Private Sub bt1td_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1td.Click
        ' Process1td is a Process component whose StartInfo is set outside these handlers. Start
        ' launches it, and the Boolean that Start returns is not used. No Try block surrounds the
        ' call, so an exception from Start propagates out of this click handler.
        Process1td.Start()
    End Sub
    Private Sub bt2td_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2td.Click
        ' The _Click_1 suffix on these names has no effect; only the Handles clause ties each
        ' method to its button.
        Process2td.Start()
    End Sub
    Private Sub bt3td_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3td.Click
        Process3td.Start()
    End Sub
    Private Sub bt4td_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4td.Click
        Process4td.Start()
    End Sub

    'deel wiskunde
    Private Sub bt1wd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1wd.Click
        ' Follows the same pattern as the td buttons: one button starts one Process component and
        ' changes no other state.
        Process1wd.Start()
    End Sub
    Private Sub bt2wd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2wd.Click
        ' This button starts Process2awd, whose name breaks the numbering used by the other wd
        ' buttons. Renaming that component means editing this line.
        Process2awd.Start()
    End Sub
    Private Sub bt3wd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3wd.Click
        Process3wd.Start()
    End Sub
    Private Sub bt4wd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4wd.Click
        Process4wd.Start()
    End Sub
    Private Sub bt5wd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5wd.Click
        Process5wd.Start()
    End Sub

    Private Sub btMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu.Click
        ' Hides lkrpanel only. The panel keeps the position Timer100 last gave it, and btlkr can
        ' show it again.
        lkrpanel.Visible = False
    End Sub
    Private Sub btlkr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btlkr.Click
        lkrpanel.Visible = True
    End Sub
    Private Sub btMenu1t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu1t.Click
        ' Closing buttons mirror the opening ones: each hides only its own panel and shows nothing
        ' else.
        taalpanel1.Visible = False
    End Sub
    Private Sub btMenu2t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu2t.Click
        taalpanel2.Visible = False
    End Sub

    Private Sub btMenu3ta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu3ta.Click
        ' 3b is shown before 3a is hidden. Until Timer100's next tick, 3b sits at its designer
        ' location; after that it fills the (13, 32) slot that 3a used.
        taalpanel3b.Visible = True
        taalpanel3a.Visible = False
    End Sub

    Private Sub btMenu3tb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu3tb.Click
        ' Hiding 3b ends the pair. 3a was already hidden by btMenu3ta, so no taalpanel3 panel
        ' stays open.
        taalpanel3b.Visible = False
    End Sub

    Private Sub btMenu4t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu4t.Click
        taalpanel4.Visible = False
    End Sub
    Private Sub btMenu1wa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu1wa.Click
        ' Hides 1a before showing 1b, the opposite order from btMenu3ta. Both handlers end in the
        ' same state: the first panel is hidden and the second is visible.
        wispanel1a.Visible = False
        wispanel1b.Visible = True
    End Sub
    Private Sub btMenu1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu1b.Click
        wispanel1b.Visible = False
    End Sub

    Private Sub btMenu2wa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu2wa.Click
        wispanel2a.Visible = False
        wispanel2b.Visible = True
    End Sub

    Private Sub btwis2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btwis2b.Click
        ' Second step of the wispanel2 chain: 2b gives way to 2c, which Timer100 then moves to
        ' (13, 32).
        wispanel2b.Visible = False
        wispanel2c.Visible = True
    End Sub

    Private Sub btwis2c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btwis2c.Click
        ' Final step: hiding 2c leaves none of the three wispanel2 panels open.
        wispanel2c.Visible = False
    End Sub

    Private Sub btMenu3w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu3w.Click
        ' wispanel3 has no follow-on panel, so its menu button just hides it.
        wispanel3.Visible = False
    End Sub
    Private Sub btMenu4w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu4w.Click
        wispanel4.Visible = False
    End Sub
    Private Sub btMenu5w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMenu5w.Click
        wispanel5.Visible = False
    End Sub

    '1ste deel Nederlands klas 3
    Private Sub pic1t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1t.Click
        ' Each picture box in this group starts the Process component with the same number, from
        ' pic1t with Process1t to pic37t with Process37t. No panel or field changes, so the
        ' picture stays on its open panel after the launch.
        Process1t.Start()
    End Sub

    Private Sub pic2t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic2t.Click
        Process2t.Start()
    End Sub

    Private Sub pic3t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic3t.Click
        Process3t.Start()
    End Sub

    Private Sub pic4t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic4t.Click
        Process4t.Start()
    End Sub

    Private Sub pic5t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic5t.Click
        Process5t.Start()
    End Sub

    Private Sub pic6t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic6t.Click
        Process6t.Start()
    End Sub

    Private Sub pic7t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic7t.Click
        Process7t.Start()
    End Sub

    Private Sub pic8t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic8t.Click
        Process8t.Start()
    End Sub

    Private Sub pic9t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic9t.Click
        Process9t.Start()
    End Sub

    Private Sub pic10t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic10t.Click
        Process10t.Start()
    End Sub

    Private Sub pic11t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic11t.Click
        Process11t.Start()
    End Sub

    Private Sub pic12t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic12t.Click
        Process12t.Start()
    End Sub

    Private Sub pic13t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic13t.Click
        Process13t.Start()
    End Sub

    Private Sub pic14t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic14t.Click
        Process14t.Start()
    End Sub

    Private Sub pic15t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic15t.Click
        Process15t.Start()
    End Sub

    Private Sub pic16t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic16t.Click
        Process16t.Start()
    End Sub

    Private Sub pic17t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic17t.Click
        Process17t.Start()
    End Sub

    Private Sub pic18t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic18t.Click
        Process18t.Start()
    End Sub

    Private Sub pic19t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic19t.Click
        Process19t.Start()
    End Sub

    Private Sub pic20t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic20t.Click
        ' Nothing stops a second click on the same picture, which calls Start again on the same
        ' component.
        Process20t.Start()
    End Sub

    Private Sub pic21t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic21t.Click
        Process21t.Start()
    End Sub

    Private Sub pic22t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic22t.Click
        Process22t.Start()
    End Sub

    Private Sub pic23t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic23t.Click
        Process23t.Start()
    End Sub

    Private Sub pic24t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic24t.Click
        Process24t.Start()
    End Sub

    Private Sub pic25t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic25t.Click
        Process25t.Start()
    End Sub

    Private Sub pic26t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic26t.Click
        Process26t.Start()
    End Sub

    Private Sub pic27t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic27t.Click
        Process27t.Start()
    End Sub

    Private Sub pic28t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic28t.Click
        Process28t.Start()
    End Sub

    Private Sub pic29t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic29t.Click
        Process29t.Start()
    End Sub

    Private Sub pic30t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic30t.Click
        Process30t.Start()
    End Sub
    Private Sub pic31t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic31t.Click
        Process31t.Start()
    End Sub

    Private Sub pic32t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic32t.Click
        Process32t.Start()
    End Sub

    Private Sub pic33t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic33t.Click
        Process33t.Start()
    End Sub

    Private Sub pic34t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic34t.Click
        Process34t.Start()
    End Sub

    Private Sub pic35t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic35t.Click
        Process35t.Start()
    End Sub

    Private Sub pic36t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic36t.Click
        Process36t.Start()
    End Sub

    Private Sub pic37t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic37t.Click
        Process37t.Start()
    End Sub
    'deel 1 wiskunde
    Private Sub pic1w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1w.Click
        ' The second group repeats the pattern for pic1w through pic61w, each tied to the Process
        ' component with the same number.
        Process1w.Start()
    End Sub

    Private Sub pic2w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic2w.Click
        Process2w.Start()
    End Sub

    Private Sub pic3w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic3w.Click
        Process3w.Start()
    End Sub

    Private Sub pic4w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic4w.Click
        Process4w.Start()
    End Sub

    Private Sub pic5w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic5w.Click
        Process5w.Start()
    End Sub

    Private Sub pic6w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic6w.Click
        Process6w.Start()
    End Sub

    Private Sub pic7w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic7w.Click
        Process7w.Start()
    End Sub

    Private Sub pic8w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic8w.Click
        Process8w.Start()
    End Sub

    Private Sub pic9w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic9w.Click
        Process9w.Start()
    End Sub

    Private Sub pic10w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic10w.Click
        Process10w.Start()
    End Sub

    Private Sub pic11w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic11w.Click
        Process11w.Start()
    End Sub

    Private Sub pic12w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic12w.Click
        Process12w.Start()
    End Sub

    Private Sub pic13w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic13w.Click
        Process13w.Start()
    End Sub

    Private Sub pic14w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic14w.Click
        Process14w.Start()
    End Sub

    Private Sub pic15w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic15w.Click
        Process15w.Start()
    End Sub

    Private Sub pic16w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic16w.Click
        Process16w.Start()
    End Sub

    Private Sub pic17w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic17w.Click
        Process17w.Start()
    End Sub

    Private Sub pic18w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic18w.Click
        Process18w.Start()
    End Sub

    Private Sub pic19w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic19w.Click
        Process19w.Start()
    End Sub

    Private Sub pic20w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic20w.Click
        Process20w.Start()
    End Sub

    Private Sub pic21w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic21w.Click
        Process21w.Start()
    End Sub

    ''' <summary>
    ''' The _Click_1 suffix makes this name differ from its neighbours, but the Handles pic22w.Click
    ''' clause does the wiring, so the method name does not affect behaviour.
    ''' </summary>
    Private Sub pic22w_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic22w.Click
        Process22w.Start()
    End Sub

    Private Sub pic23w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic23w.Click
        Process23w.Start()
    End Sub

    Private Sub pic24w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic24w.Click
        Process24w.Start()
    End Sub

    Private Sub pic25w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic25w.Click
        Process25w.Start()
    End Sub

    Private Sub pic26w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic26w.Click
        Process26w.Start()
    End Sub

    Private Sub pic27w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic27w.Click
        Process27w.Start()
    End Sub

    Private Sub pic28w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic28w.Click
        Process28w.Start()
    End Sub

    Private Sub pic29w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic29w.Click
        Process29w.Start()
    End Sub

    Private Sub pic30w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic30w.Click
        Process30w.Start()
    End Sub

    Private Sub pic31w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic31w.Click
        Process31w.Start()
    End Sub
    Private Sub pic32w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic32w.Click
        Process32w.Start()
    End Sub

    Private Sub pic33w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic33w.Click
        Process33w.Start()
    End Sub

    Private Sub pic34w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic34w.Click
        Process34w.Start()
    End Sub

    Private Sub pic35w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic35w.Click
        Process35w.Start()
    End Sub

    Private Sub pic36w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic36w.Click
        Process36w.Start()
    End Sub

    Private Sub pic37w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic37w.Click
        ' Each handler names its component directly, so renumbering pictures or components means
        ' editing each affected handler by hand.
        Process37w.Start()
    End Sub

    Private Sub pic38w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic38w.Click
        Process38w.Start()
    End Sub

    Private Sub pic39w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic39w.Click
        Process39w.Start()
    End Sub

    Private Sub pic40w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic40w.Click
        Process40w.Start()
    End Sub

    Private Sub pic41w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic41w.Click
        Process41w.Start()
    End Sub

    Private Sub pic42w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic42w.Click
        Process42w.Start()
    End Sub

    Private Sub pic43w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic43w.Click
        Process43w.Start()
    End Sub

    Private Sub pic44w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic44w.Click
        Process44w.Start()
    End Sub

    Private Sub pic45w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic45w.Click
        Process45w.Start()
    End Sub

    Private Sub pic46w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic46w.Click
        Process46w.Start()
    End Sub

    Private Sub pic47w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic47w.Click
        Process47w.Start()
    End Sub

    Private Sub pic48w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic48w.Click
        Process48w.Start()
    End Sub
    Private Sub pic49w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic49w.Click
        Process49w.Start()
    End Sub

    Private Sub pic50w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic50w.Click
        Process50w.Start()
    End Sub

    Private Sub pic51w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic51w.Click
        Process51w.Start()
    End Sub

    Private Sub pic52w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic52w.Click
        Process52w.Start()
    End Sub

    Private Sub pic53w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic53w.Click
        Process53w.Start()
    End Sub

    Private Sub pic54w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic54w.Click
        Process54w.Start()
    End Sub

    Private Sub pic55w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic55w.Click
        Process55w.Start()
    End Sub

    Private Sub pic56w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic56w.Click
        Process56w.Start()
    End Sub
    Private Sub pic57w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic57w.Click
        Process57w.Start()
    End Sub

    Private Sub pic58w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic58w.Click
        Process58w.Start()
    End Sub

    Private Sub pic59w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic59w.Click
        Process59w.Start()
    End Sub
    Private Sub pic60w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic60w.Click
        Process60w.Start()
    End Sub

    Private Sub pic61w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic61w.Click
        ' Nothing maps pictures to processes automatically, so a new picture box needs both a
        ' Process component and a handler like these.
        Process61w.Start()
    End Sub

    ''' <summary>
    ''' Navigates to whatever address is in tbCyrono at the moment of the click. The text box
    ''' becomes visible here, so the user can change the address, and a later click goes to the new
    ''' one. Navigate starts loading before the panel is shown.
    ''' </summary>
    Private Sub WebstekCYRONO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebstekCYRONO.Click
        Cyrono.Navigate(tbCyrono.Text)
        tbCyrono.Visible = True
        btCyronoStop.Visible = True
        ' webpanel becomes visible here, and Timer100's next tick moves it to (10, 0).
        webpanel.Visible = True
    End Sub
    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' Hides the three controls that the navigation handlers show, without calling Stop on
        ' Cyrono, so the loaded page stays in the hidden browser. Opening the panel again runs
        ' Navigate again with tbCyrono's current text.
        btCyronoStop.Visible = False
        tbCyrono.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Does the same steps as WebstekCYRONO_Click, so a change to one should also be made in the
    ''' other.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        tbCyrono.Visible = True
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btRapportTaal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRapportTaal.Click
        ' The report buttons use the same pattern as the lesson pictures: one click starts one
        ' designer-configured Process component.
        ProcessRapportTaal.Start()
    End Sub
    Private Sub btRapportWiskunde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRapportWiskunde.Click
        ProcessRapportWiskunde.Start()
    End Sub
    ''' <summary>
    ''' This method has no Handles clause, so it runs only if code attaches it to an event, for
    ''' example with AddHandler. A click reaches it only through such a connection.
    ''' </summary>
    Private Sub btTaalNet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ProcessTaalNet.Start()
    End Sub
    ''' <summary>
    ''' Menu item that ends the application the same abrupt way as btsluiten_Click, with no closing
    ''' events raised.
    ''' </summary>
    Private Sub mnAfsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAfsluiten.Click
        End
    End Sub
End Class
