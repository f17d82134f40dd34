' Sets the text of two display labels from form state that is kept in counter labels.
' btWoord_Click_2 shows the current word of a dictation set, either split into syllables or
' written whole, by matching the exact step code in lbTel3 to lbTel6. btWoord1_Click shows the
' correct spelling for whichever picture is visible, keyed on which of lbTel3 to lbTel10 differs
' from "0". Both handlers draw on the same four lists of ten words, so the words and their order
' must match in both. Neither handler changes a counter; they only read labels that other handlers
' and timers move on.
Imports System.Data.SqlServerCe
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the word for the current step of the active group, either split into syllables or
    ''' written whole. Inside this handler and btWoord1_Click, e means the EventArgs parameter,
    ''' which hides the Label field e.
    ''' </summary>
    Private Sub btWoord_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWoord.Click
        ' Once hidden, the button cannot be clicked again until other code makes it visible.
        btWoord.Visible = False
        ' The tests find woord hidden once ShowAndWrite has ticked Timer5000 and then Timer100
        ' after this click. The word set below therefore stays on screen only until those timers
        ' have run.
        Timer5000.Enabled = True
        ' When tbNaam is empty the message starts with the comma.
        raad0.Text = tbNaam.Text + ", bekijk het woord goed."


        ' Codes "1" to "10" show word n of the group in syllables. The whole word n uses the code
        ' 20 * (n - 1) + 11, except that word 1 uses "11+". For example, word 4 uses 71 and word
        ' 10 uses 191. The match is exact string comparison, so "11", "0", an empty label or any
        ' other text matches nothing, and woord keeps its earlier text and visibility.
        If lbTel3.Text = "1" Then
            ' Each branch sets Visible before Text, so the word appears even if an earlier step
            ' hid woord. Syllables are separated by single spaces. ShowAndWrite in the tests
            ' splits woord.Text on one space to fill the answer boxes, so "te le fo ne ren" gives
            ' five boxes and a doubled space would give an empty piece.
            woord.Visible = True
            woord.Text = "te le fo ne ren"
        ElseIf lbTel3.Text = "2" Then
            woord.Visible = True
            woord.Text = "ge mak ke lij ke"
        ElseIf lbTel3.Text = "3" Then
            woord.Visible = True
            woord.Text = "eer gis te ren"
        ElseIf lbTel3.Text = "4" Then
            woord.Visible = True
            woord.Text = "ge beur te nis sen"
        ElseIf lbTel3.Text = "5" Then
            woord.Visible = True
            woord.Text = "on der zoe ken"
        ElseIf lbTel3.Text = "6" Then
            woord.Visible = True
            woord.Text = "be la che lijk"
        ElseIf lbTel3.Text = "7" Then
            woord.Visible = True
            woord.Text = "on vol doen de"
        ElseIf lbTel3.Text = "8" Then
            woord.Visible = True
            woord.Text = "be lang stel ling"
        ElseIf lbTel3.Text = "9" Then
            woord.Visible = True
            woord.Text = "be han de ling"
        ElseIf lbTel3.Text = "10" Then
            woord.Visible = True
            woord.Text = "ver me nig vul di ging"
        ElseIf lbTel3.Text = "11+" Then
            ' The tests find lbTel3 at "11+" after the first ten words of the third menu set are
            ' written. This branch therefore gives the first whole word, the point at which typing
            ' moves to the letter keyboard.
            woord.Visible = True
            woord.Text = "telefoneren"
        ElseIf lbTel3.Text = "31" Then
            woord.Visible = True
            woord.Text = "gemakkelijke"
        ElseIf lbTel3.Text = "51" Then
            woord.Visible = True
            woord.Text = "eergisteren"
        ElseIf lbTel3.Text = "71" Then
            woord.Visible = True
            woord.Text = "gebeurtenissen"
        ElseIf lbTel3.Text = "91" Then
            woord.Visible = True
            woord.Text = "onderzoeken"
        ElseIf lbTel3.Text = "111" Then
            ' Whole words are typed letter by letter in the tests, with "ij" as a single key, so
            ' "belachelijk" takes ten key clicks for its eleven letters.
            woord.Visible = True
            woord.Text = "belachelijk"
        ElseIf lbTel3.Text = "131" Then
            woord.Visible = True
            woord.Text = "onvoldoende"
        ElseIf lbTel3.Text = "151" Then
            woord.Visible = True
            woord.Text = "belangstelling"
        ElseIf lbTel3.Text = "171" Then
            woord.Visible = True
            woord.Text = "behandeling"
        ElseIf lbTel3.Text = "191" Then
            woord.Visible = True
            woord.Text = "vermenigvuldiging"
        End If


        ' The four group chains are separate If blocks. If more than one label holds a matching
        ' code, the later block overwrites woord, so lbTel6 wins over lbTel5, lbTel5 over lbTel4,
        ' and so on.
        If lbTel4.Text = "1" Then
            ' The menu test shows that each menu entry sets its own counter to "1" and every other
            ' counter to "0". In that use, only one of these four blocks finds a match.
            woord.Visible = True
            woord.Text = "ver schil len de"
        ElseIf lbTel4.Text = "2" Then
            woord.Visible = True
            woord.Text = "ver schrik ke lij ke"
        ElseIf lbTel4.Text = "3" Then
            woord.Visible = True
            woord.Text = "ver ve len de"
        ElseIf lbTel4.Text = "4" Then
            woord.Visible = True
            woord.Text = "waar schijn lijk"
        ElseIf lbTel4.Text = "5" Then
            woord.Visible = True
            woord.Text = "aan slui ting"
        ElseIf lbTel4.Text = "6" Then
            woord.Visible = True
            woord.Text = "aan dach ti ge"
        ElseIf lbTel4.Text = "7" Then
            woord.Visible = True
            woord.Text = "in lich tin gen"
        ElseIf lbTel4.Text = "8" Then
            woord.Visible = True
            woord.Text = "vracht wa gen chauf feur"
        ElseIf lbTel4.Text = "9" Then
            woord.Visible = True
            woord.Text = "aard ap pe len"
        ElseIf lbTel4.Text = "10" Then
            woord.Visible = True
            woord.Text = "po li tie a gent"
        ElseIf lbTel4.Text = "11+" Then
            ' No other branch in any block makes pic1 visible. pic1 is the first picture that
            ' btWoord1_Click tests, so clicking btWoord1 after this step gives "verschillende"
            ' from the lbTel4/lbTel8 list, provided no later group also counts as active.
            pic1.Visible = True
            woord.Visible = True
            woord.Text = "verschillende"
        ElseIf lbTel4.Text = "31" Then
            ' While a whole word is being typed, the counter moves past its code. The tests find
            ' lbTel4 at "39" after the eight correct letters "verschri" of this word, which is 31
            ' + 8. "39" matches no branch, so a click at that moment leaves woord unchanged.
            woord.Visible = True
            woord.Text = "verschrikkelijke"
        ElseIf lbTel4.Text = "51" Then
            woord.Visible = True
            woord.Text = "vervelende"
        ElseIf lbTel4.Text = "71" Then
            woord.Visible = True
            woord.Text = "waarschijnlijk"
        ElseIf lbTel4.Text = "91" Then
            woord.Visible = True
            woord.Text = "aansluiting"
        ElseIf lbTel4.Text = "111" Then
            woord.Visible = True
            woord.Text = "aandachtige"
        ElseIf lbTel4.Text = "131" Then
            woord.Visible = True
            woord.Text = "inlichtingen"
        ElseIf lbTel4.Text = "151" Then
            ' At 20 letters this is the longest word in the four lists, and its length equals the
            ' gap of 20 between consecutive whole-word codes.
            woord.Visible = True
            woord.Text = "vrachtwagenchauffeur"
        ElseIf lbTel4.Text = "171" Then
            woord.Visible = True
            woord.Text = "aardappelen"
        ElseIf lbTel4.Text = "191" Then
            woord.Visible = True
            woord.Text = "politieagent"
        End If


        If lbTel5.Text = "1" Then
            ' In the menu test the ninth entry plays "geneesmiddelen", the first word of this
            ' list. This agrees with btWoord1_Click, which pairs lbTel5 with lbTel9.
            woord.Visible = True
            woord.Text = "ge nees mid de len"
        ElseIf lbTel5.Text = "2" Then
            woord.Visible = True
            woord.Text = "on scha de lij ke"
        ElseIf lbTel5.Text = "3" Then
            woord.Visible = True
            woord.Text = "blik sem af lei der"
        ElseIf lbTel5.Text = "4" Then
            woord.Visible = True
            woord.Text = "be lang rijk ste"
        ElseIf lbTel5.Text = "5" Then
            woord.Visible = True
            woord.Text = "be man nin gen"
        ElseIf lbTel5.Text = "6" Then
            woord.Visible = True
            woord.Text = "be slis sin gen"
        ElseIf lbTel5.Text = "7" Then
            woord.Visible = True
            woord.Text = "ge van ge nis straf"
        ElseIf lbTel5.Text = "8" Then
            woord.Visible = True
            woord.Text = "ver za me lin gen"
        ElseIf lbTel5.Text = "9" Then
            woord.Visible = True
            woord.Text = "ge heim zin ni ge"
        ElseIf lbTel5.Text = "10" Then
            woord.Visible = True
            woord.Text = "ach ter vol gen"
        ElseIf lbTel5.Text = "11+" Then
            woord.Visible = True
            woord.Text = "geneesmiddelen"
        ElseIf lbTel5.Text = "31" Then
            woord.Visible = True
            woord.Text = "onschadelijke"
        ElseIf lbTel5.Text = "51" Then
            woord.Visible = True
            woord.Text = "bliksemafleider"
        ElseIf lbTel5.Text = "71" Then
            woord.Visible = True
            woord.Text = "belangrijkste"
        ElseIf lbTel5.Text = "91" Then
            woord.Visible = True
            woord.Text = "bemanningen"
        ElseIf lbTel5.Text = "111" Then
            woord.Visible = True
            woord.Text = "beslissingen"
        ElseIf lbTel5.Text = "131" Then
            woord.Visible = True
            woord.Text = "gevangenisstraf"
        ElseIf lbTel5.Text = "151" Then
            woord.Visible = True
            woord.Text = "verzamelingen"
        ElseIf lbTel5.Text = "171" Then
            woord.Visible = True
            woord.Text = "geheimzinnige"
        ElseIf lbTel5.Text = "191" Then
            woord.Visible = True
            woord.Text = "achtervolgen"
        End If


        If lbTel6.Text = "1" Then
            ' btWoord1_Click pairs lbTel6 with lbTel10, and in the menu test the tenth entry plays
            ' "verbetering", the first word below.
            woord.Visible = True
            woord.Text = "ver be te ring"
        ElseIf lbTel6.Text = "2" Then
            woord.Visible = True
            woord.Text = "vluch te lin gen"
        ElseIf lbTel6.Text = "3" Then
            woord.Visible = True
            woord.Text = "voor zich ti ge"
        ElseIf lbTel6.Text = "4" Then
            woord.Visible = True
            woord.Text = "plat te gron den"
        ElseIf lbTel6.Text = "5" Then
            woord.Visible = True
            woord.Text = "za ter dag a vond"
        ElseIf lbTel6.Text = "6" Then
            woord.Visible = True
            woord.Text = "zon dag na mid dag"
        ElseIf lbTel6.Text = "7" Then
            woord.Visible = True
            woord.Text = "her in ne rin gen"
        ElseIf lbTel6.Text = "8" Then
            woord.Visible = True
            woord.Text = "te leur stel lin gen"
        ElseIf lbTel6.Text = "9" Then
            woord.Visible = True
            woord.Text = "lang za mer hand"
        ElseIf lbTel6.Text = "10" Then
            ' These six pieces are as many as any syllable entry here has, the same count as "ver
            ' me nig vul di ging". The tests fill one answer box per piece, so a row needs its
            ' sixth box for this word.
            woord.Visible = True
            woord.Text = "me de de lin gen bord"
        ElseIf lbTel6.Text = "11+" Then
            woord.Visible = True
            woord.Text = "verbetering"
        ElseIf lbTel6.Text = "31" Then
            woord.Visible = True
            woord.Text = "vluchtelingen"
        ElseIf lbTel6.Text = "51" Then
            woord.Visible = True
            woord.Text = "voorzichtige"
        ElseIf lbTel6.Text = "71" Then
            woord.Visible = True
            woord.Text = "plattegronden"
        ElseIf lbTel6.Text = "91" Then
            woord.Visible = True
            woord.Text = "zaterdagavond"
        ElseIf lbTel6.Text = "111" Then
            woord.Visible = True
            woord.Text = "zondagnamiddag"
        ElseIf lbTel6.Text = "131" Then
            woord.Visible = True
            woord.Text = "herinneringen"
        ElseIf lbTel6.Text = "151" Then
            woord.Visible = True
            woord.Text = "teleurstellingen"
        ElseIf lbTel6.Text = "171" Then
            woord.Visible = True
            woord.Text = "langzamerhand"
        ElseIf lbTel6.Text = "191" Then
            woord.Visible = True
            woord.Text = "mededelingenbord"
        End If
    End Sub

    ''' <summary>
    ''' Shows the correct spelling for the chosen picture. Picture n gives word n of the active
    ''' group. These lists must stay in step with the word order in btWoord_Click_2. For example, in
    ''' the lbTel5 group, pic4 gives "belangrijkste", which is the same word as step "4" in
    ''' syllables and step "71" written whole.
    ''' </summary>
    Private Sub btWoord1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWoord1.Click
        ' The tests reach this button after a wrong key, when raad3 reads "TOON WOORD". In the
        ' third menu set with pic1 visible, the click leaves "telefoneren" in woordy. Nothing here
        ' shows btWoord1 again.
        btWoord1.Visible = False
        fout1b.Visible = False
        ' woordy is made visible even when no chain below matches. In that case it shows whatever
        ' text it held before.
        woordy.Visible = True
        ' Panel2a is shown only when one of the lbTel7 to lbTel10 groups is active. It is never
        ' hidden here, so it keeps any earlier visibility.
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Or lbTel10.Text <> "0" Then
            Panel2a.Visible = True
        End If
        ' And binds tighter than Or, so this reads as (lbTel3 active And pic1 visible) Or (lbTel7
        ' active And pic1 visible). And and Or evaluate every operand, which has no effect here
        ' because each operand is only a property read. If several pictures are visible, the
        ' lowest-numbered one wins within a chain.
        If lbTel3.Text <> "0" And pic1.Visible = True Or lbTel7.Text <> "0" And pic1.Visible = True Then
            woordy.Text = "telefoneren"
        ElseIf lbTel3.Text <> "0" And pic2.Visible = True Or lbTel7.Text <> "0" And pic2.Visible = True Then
            woordy.Text = "gemakkelijke"
        ElseIf lbTel3.Text <> "0" And pic3.Visible = True Or lbTel7.Text <> "0" And pic3.Visible = True Then
            woordy.Text = "eergisteren"
        ElseIf lbTel3.Text <> "0" And pic4.Visible = True Or lbTel7.Text <> "0" And pic4.Visible = True Then
            woordy.Text = "gebeurtenissen"
        ElseIf lbTel3.Text <> "0" And pic5.Visible = True Or lbTel7.Text <> "0" And pic5.Visible = True Then
            woordy.Text = "onderzoeken"
        ElseIf lbTel3.Text <> "0" And pic6.Visible = True Or lbTel7.Text <> "0" And pic6.Visible = True Then
            woordy.Text = "belachelijk"
        ElseIf lbTel3.Text <> "0" And pic7.Visible = True Or lbTel7.Text <> "0" And pic7.Visible = True Then
            woordy.Text = "onvoldoende"
        ElseIf lbTel3.Text <> "0" And pic8.Visible = True Or lbTel7.Text <> "0" And pic8.Visible = True Then
            woordy.Text = "belangstelling"
        ElseIf lbTel3.Text <> "0" And pic9.Visible = True Or lbTel7.Text <> "0" And pic9.Visible = True Then
            woordy.Text = "behandeling"
        ElseIf lbTel3.Text <> "0" And pic10.Visible = True Or lbTel7.Text <> "0" And pic10.Visible = True Then
            woordy.Text = "vermenigvuldiging"
        End If

        ' Each group chain runs on its own. When two groups count as active and a picture is
        ' visible, the later chain overwrites woordy. The lbTel6/lbTel10 group therefore takes
        ' priority over all earlier groups.
        If lbTel4.Text <> "0" And pic1.Visible = True Or lbTel8.Text <> "0" And pic1.Visible = True Then
            woordy.Text = "verschillende"
        ElseIf lbTel4.Text <> "0" And pic2.Visible = True Or lbTel8.Text <> "0" And pic2.Visible = True Then
            woordy.Text = "verschrikkelijke"
        ElseIf lbTel4.Text <> "0" And pic3.Visible = True Or lbTel8.Text <> "0" And pic3.Visible = True Then
            ' Example: with lbTel4 at "0", lbTel8 at "5" and pic3 visible, the first And pair is
            ' False and the second is True, so woordy becomes "vervelende".
            woordy.Text = "vervelende"
        ElseIf lbTel4.Text <> "0" And pic4.Visible = True Or lbTel8.Text <> "0" And pic4.Visible = True Then
            woordy.Text = "waarschijnlijk"
        ElseIf lbTel4.Text <> "0" And pic5.Visible = True Or lbTel8.Text <> "0" And pic5.Visible = True Then
            woordy.Text = "aansluiting"
        ElseIf lbTel4.Text <> "0" And pic6.Visible = True Or lbTel8.Text <> "0" And pic6.Visible = True Then
            woordy.Text = "aandachtige"
        ElseIf lbTel4.Text <> "0" And pic7.Visible = True Or lbTel8.Text <> "0" And pic7.Visible = True Then
            woordy.Text = "inlichtingen"
        ElseIf lbTel4.Text <> "0" And pic8.Visible = True Or lbTel8.Text <> "0" And pic8.Visible = True Then
            woordy.Text = "vrachtwagenchauffeur"
        ElseIf lbTel4.Text <> "0" And pic9.Visible = True Or lbTel8.Text <> "0" And pic9.Visible = True Then
            woordy.Text = "aardappelen"
        ElseIf lbTel4.Text <> "0" And pic10.Visible = True Or lbTel8.Text <> "0" And pic10.Visible = True Then
            woordy.Text = "politieagent"
        End If

        If lbTel5.Text <> "0" And pic1.Visible = True Or lbTel9.Text <> "0" And pic1.Visible = True Then
            woordy.Text = "geneesmiddelen"
        ElseIf lbTel5.Text <> "0" And pic2.Visible = True Or lbTel9.Text <> "0" And pic2.Visible = True Then
            woordy.Text = "onschadelijke"
        ElseIf lbTel5.Text <> "0" And pic3.Visible = True Or lbTel9.Text <> "0" And pic3.Visible = True Then
            woordy.Text = "bliksemafleider"
        ElseIf lbTel5.Text <> "0" And pic4.Visible = True Or lbTel9.Text <> "0" And pic4.Visible = True Then
            woordy.Text = "belangrijkste"
        ElseIf lbTel5.Text <> "0" And pic5.Visible = True Or lbTel9.Text <> "0" And pic5.Visible = True Then
            woordy.Text = "bemanningen"
        ElseIf lbTel5.Text <> "0" And pic6.Visible = True Or lbTel9.Text <> "0" And pic6.Visible = True Then
            woordy.Text = "beslissingen"
        ElseIf lbTel5.Text <> "0" And pic7.Visible = True Or lbTel9.Text <> "0" And pic7.Visible = True Then
            woordy.Text = "gevangenisstraf"
        ElseIf lbTel5.Text <> "0" And pic8.Visible = True Or lbTel9.Text <> "0" And pic8.Visible = True Then
            woordy.Text = "verzamelingen"
        ElseIf lbTel5.Text <> "0" And pic9.Visible = True Or lbTel9.Text <> "0" And pic9.Visible = True Then
            woordy.Text = "geheimzinnige"
        ElseIf lbTel5.Text <> "0" And pic10.Visible = True Or lbTel9.Text <> "0" And pic10.Visible = True Then
            woordy.Text = "achtervolgen"
        End If

        ' Example: if lbTel3 and lbTel6 both differ from "0" and pic2 is visible, woordy is first
        ' set to "gemakkelijke" and then overwritten here with "vluchtelingen".
        If lbTel6.Text <> "0" And pic1.Visible = True Or lbTel10.Text <> "0" And pic1.Visible = True Then
            woordy.Text = "verbetering"
        ElseIf lbTel6.Text <> "0" And pic2.Visible = True Or lbTel10.Text <> "0" And pic2.Visible = True Then
            woordy.Text = "vluchtelingen"
        ElseIf lbTel6.Text <> "0" And pic3.Visible = True Or lbTel10.Text <> "0" And pic3.Visible = True Then
            woordy.Text = "voorzichtige"
        ElseIf lbTel6.Text <> "0" And pic4.Visible = True Or lbTel10.Text <> "0" And pic4.Visible = True Then
            woordy.Text = "plattegronden"
        ElseIf lbTel6.Text <> "0" And pic5.Visible = True Or lbTel10.Text <> "0" And pic5.Visible = True Then
            woordy.Text = "zaterdagavond"
        ElseIf lbTel6.Text <> "0" And pic6.Visible = True Or lbTel10.Text <> "0" And pic6.Visible = True Then
            woordy.Text = "zondagnamiddag"
        ElseIf lbTel6.Text <> "0" And pic7.Visible = True Or lbTel10.Text <> "0" And pic7.Visible = True Then
            woordy.Text = "herinneringen"
        ElseIf lbTel6.Text <> "0" And pic8.Visible = True Or lbTel10.Text <> "0" And pic8.Visible = True Then
            woordy.Text = "teleurstellingen"
        ElseIf lbTel6.Text <> "0" And pic9.Visible = True Or lbTel10.Text <> "0" And pic9.Visible = True Then
            woordy.Text = "langzamerhand"
        ElseIf lbTel6.Text <> "0" And pic10.Visible = True Or lbTel10.Text <> "0" And pic10.Visible = True Then
            woordy.Text = "mededelingenbord"
        End If
    End Sub

End Class
