' A data-entry form for an exercise with several modes, plus a module that tallies scores and
' stores results. Four counter labels (lbTel1 to lbTel4) hold the shared state: the menu handlers
' and the name check put "1+" into one label and "0" into the others, and btWissen_Click reads the
' current text of lbTel4, then lbTel2 or lbTel3, to decide which input box to clear. Other
' handlers only show or hide panels and toggle button pairs, and many of them also enable Timer80.
' Module_1 keeps running right/wrong counts that callers read through its functions, and
' resultaat_invoegen writes one row per call to a SQL Server Compact database.
Imports System.Data.SqlServerCe
Partial Public Class pv_tt_rijden
    Inherits System.Windows.Forms.Form

#Region "alle bewerkingen"


    ''' <summary>
    ''' Clears one input box, chosen by matching a counter label's exact text. lbTel4 is tested
    ''' first, so lbTel2 and lbTel3 are only consulted when lbTel4 holds none of its listed values.
    ''' Texts that match no branch, such as "0" or "1+", clear nothing.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        Timer80.Enabled = True

        ' lbTel4 values map onto tb1 to tb10 in a cycle of ten: "1" to "10" clear tb1 to tb10,
        ' then "11-" to "20" clear them again in the same order, so "14" clears tb4.
        If lbTel4.Text = "1" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Then
            tb10.Text = ""
            'reeks was niet volledig dus gewist: na een viertal opnieuw doen
        ElseIf lbTel4.Text = "11-" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "20" Then
            tb10.Text = ""

        ElseIf lbTel2.Text = "1" Or lbTel3.Text = "1" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "5" Or lbTel3.Text = "5" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "6-" Or lbTel3.Text = "6-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "7" Or lbTel3.Text = "7" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "8" Or lbTel3.Text = "8" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "9" Or lbTel3.Text = "9" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "10" Or lbTel3.Text = "10" Then
            pv1a.Text = ""
            'reeks was niet volledig dus gewist: na een vijftal opnieuw doen
        ElseIf lbTel2.Text = "11-" Or lbTel3.Text = "11-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "15" Or lbTel3.Text = "15" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "16-" Or lbTel3.Text = "16-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "17" Or lbTel3.Text = "17" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "18" Or lbTel3.Text = "18" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "19" Or lbTel3.Text = "19" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "20" Or lbTel3.Text = "20" Then
            pv1a.Text = ""
            'reeks was niet volledig dus gewist: na een vijftal opnieuw doen
        ElseIf lbTel2.Text = "21-" Or lbTel3.Text = "21-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "25" Or lbTel3.Text = "25" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "26-" Or lbTel3.Text = "26-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "27" Or lbTel3.Text = "27" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "28" Or lbTel3.Text = "28" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "29" Or lbTel3.Text = "29" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "30" Or lbTel3.Text = "30" Then
            pv1a.Text = ""
            'reeks was niet volledig dus gewist: na een vijftal opnieuw doen
        ElseIf lbTel2.Text = "31-" Or lbTel3.Text = "31-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "35" Or lbTel3.Text = "35" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "36-" Or lbTel3.Text = "36-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "37" Or lbTel3.Text = "37" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "38" Or lbTel3.Text = "38" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "39" Or lbTel3.Text = "39" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "40" Or lbTel3.Text = "40" Then
            pv1a.Text = ""
            'reeks was niet volledig dus gewist: na een vijftal opnieuw doen
        ElseIf lbTel2.Text = "41-" Or lbTel3.Text = "41-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "45" Or lbTel3.Text = "45" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "46-" Or lbTel3.Text = "46-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "47" Or lbTel3.Text = "47" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "48" Or lbTel3.Text = "48" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "49" Or lbTel3.Text = "49" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "50" Or lbTel3.Text = "50" Then
            pv1a.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Opens the author and info panels, but only while the name panel or Panel1 is showing. In any
    ''' other screen the click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This is a text comparison, not a numeric one. Either branch hides the same three
        ' controls.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Accepts the entry only when the first name is non-empty, is not on a fixed list of rejected
    ''' words and the family name is non-empty. The list is matched exactly, with most words given
    ''' in both a lowercase and a capitalized form, so other casings get through.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" _
     And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" _
     And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" _
     And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" _
     And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" _
     And tbNaam.Text <> "geit" And tbNaam.Text <> "Geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = True
            ' Puts the counters into the same state mn1_Click sets, so the first mode starts as
            ' soon as a name is accepted.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            ' Greets the user by first name only. The family name is checked above but not shown
            ' here.
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' On rejection the form stays put and only the hint (Raad) and its OK button appear.
            ' btOK_Click hides them again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' If the first name was filled in, rejection came from the family-name check or the word
        ' list, so focus moves to the family-name box.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub Webstek_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Webstek.Click
        ' The address is whatever text tbCyrono holds when the click happens. Both this handler
        ' and mnWebstek_Click read it.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Repeats the three steps of Webstek_Click_1, so the menu item and the button behave the same
    ''' and should change together.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit are a pair with exactly one visible, and so are aan and uit. Pressing btAan
    ''' shows uit and hides aan; btUit_Click does the reverse.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' The explanation and the author panel are shown together here and hidden together in
    ''' btgesloten_Click.
    ''' </summary>
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub


    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts the process described by the ProcessRapport component's own settings. Nothing
        ' about what runs is set in this call.
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' mn1 to mn4 each select one mode by giving its counter "1+" and resetting the other three to
    ''' "0". Because "1+" matches no branch in btWissen_Click, clearing has no effect until the
    ''' counter moves on.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub
    ''' <summary>
    ''' End stops the application at once, so form closing events do not run and pending Finally
    ''' blocks are skipped. btStop_Click does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    Private Sub tb1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1.TextChanged

    End Sub

#End Region


End Class

Module Module_1
#Region "gegevens ophalen uit database"

    'Afhandeling van gegevens bijhouden
    Public Goed As Int16, Fout As Int16, Totaal As Int16, op As Int16
    ''' <summary>
    ''' Datum and ThisMoment are both set only by DatumScore. resultaat_invoegen takes its own
    ''' timestamp instead.
    ''' </summary>
    Public Datum As DateTime, ThisMoment As DateTime

    ''' <summary>
    ''' Reads the clock twice, so ThisMoment and Datum can differ by a few ticks. The value returned
    ''' is Datum.
    ''' </summary>
    Function DatumScore() As DateTime
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    ''' <summary>
    ''' Adds one to the shared Goed count and returns the new value. Like FoutScore, it goes past
    ''' 32767 only by raising an OverflowException, because the count is Int16 and VB arithmetic is
    ''' checked by default.
    ''' </summary>
    Function GoedScore() As Int16
        Goed = Goed + 1
        Return (Goed)
    End Function

    Function FoutScore() As Int16
        Fout = Fout + 1
        Return (Fout)
    End Function

    ''' <summary>
    ''' Copies Goed only, without Fout. With Goed = 7 and Fout = 3, TotaalScore returns 7 while
    ''' OpScore returns 10.
    ''' </summary>
    Function TotaalScore() As Int16
        'totaal aangepast en vervangen
        Totaal = Goed
        Return (Totaal)
    End Function

    ''' <summary>
    ''' Gives the number of answers given so far. It recalculates from the two counts and changes
    ''' neither of them.
    ''' </summary>
    Function OpScore() As Int16
        op = Goed + Fout
        Return (op)
    End Function

#End Region

    'Verbinding met database

#Region "Resultaten schrijven in Database"

    ''' <summary>
    ''' Writes one result row through a new connection to the fixed database file named in the
    ''' connection string. Both Using blocks dispose the command and close the connection even when
    ''' Open or ExecuteNonQuery throws, and that exception reaches the caller. The Int16 counts from
    ''' this module widen to the Integer parameters without loss.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)

        Using connectie As SqlCeConnection = _
New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            connectie.Open()

            Using insert As New SqlCeCommand( _
                "INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", _
                connectie)
            ' The parameters are added in a different order from the column list. They are matched
            ' by their @ names, so the order here does not matter.
            insert.Parameters.AddWithValue("@proef", proef)
            insert.Parameters.AddWithValue("@goed", goed)
            insert.Parameters.AddWithValue("@fout", fout)
            ' The stored date is the moment of insertion, not the Datum value kept by DatumScore.
            insert.Parameters.AddWithValue("@datum", DateTime.Now)
            insert.Parameters.AddWithValue("@achternaam", achternaam)
            insert.Parameters.AddWithValue("@voornaam", voornaam)
            insert.Parameters.AddWithValue("@voldoende", voldoende)

            insert.ExecuteNonQuery()
            End Using
        End Using
    End Sub

#End Region

End Module

Namespace My.Resources

''' <summary>
''' Gives typed access to this assembly's embedded resources through one ResourceManager, created
''' the first time it is needed. Culture starts as Nothing and holds whatever a caller assigns.
''' </summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
Friend Module Resources
    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name combines the root namespace with "Resources" and has to match the
                ' embedded resource name, or lookups through this manager find nothing.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("pv_tt_rijden.Resources", GetType(Resources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property
End Module
End Namespace

Namespace My

<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' A single shared settings instance, wrapped by Synchronized so that property access is
    ''' serialized across threads.
    ''' </summary>
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Records whether the Shutdown handler has been attached, so Default attaches it only once.
    ''' </summary>
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    ''' <summary>
    ''' Runs at application shutdown and saves settings only when the application's save-on-exit
    ''' option is on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region

    ''' <summary>
    ''' The check is done twice. The first test skips the lock on later calls, and the second,
    ''' inside the lock, stops two threads that both passed the first test from adding the handler
    ''' twice.
    ''' </summary>
    Public Shared ReadOnly Property [Default]() As MySettings
        Get

#If _MyType = "WindowsForms" Then
            If Not addedHandler Then
                SyncLock addedHandlerLockObject
                    If Not addedHandler Then
                        ' Settings are auto-saved only after something has read Default at least
                        ' once, because this is the only place the Shutdown handler is attached.
                        AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                        addedHandler = True
                    End If
                End SyncLock
            End If
#End If
            Return defaultInstance
        End Get
    End Property

End Class
End Namespace

Namespace My

<Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Module MySettingsProperty

    ''' <summary>
    ''' Every use of My.Settings goes through Default, so the first use also sets up auto-save on
    ''' shutdown.
    ''' </summary>
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
    Friend ReadOnly Property Settings() As Global.pv_tt_rijden.My.MySettings
        Get
            Return Global.pv_tt_rijden.My.MySettings.Default
        End Get
    End Property
End Module
End Namespace
