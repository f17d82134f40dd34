' Handles clicks on the word labels lb2x to lb15x, where the pupil hears whether a word has a long
' or a short vowel. Each handler first checks whether its label already shows one of its own split
' texts, and if so it only shows raadx. Otherwise it tests lbTel2, then lbTel4, then lbTel6. The
' first one holding its expected "1" or "2" picks a branch that assigns a clip to audio.URL,
' rewrites the label as syllables plus the vowel heard, recolours it and shows goed1 or goed2 with
' goedx. lb2x to lb9x also require the label to still show the bare word. The handlers never write
' the lbTel labels; they only read them together with the label's own text, and any click that
' matches no branch shows fout1 and foutx.
Partial Public Class enkel_dubbel_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every word handler keeps the same order: the already-split check, then one branch each for
    ''' lbTel2, lbTel4 and lbTel6, then the mistake case. The split check must stay first. After a
    ''' correct click the label no longer holds the bare word, so without that check a second click
    ''' would fall through to the mistake pictures.
    ''' </summary>
    Private Sub lb2x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2x.Click

        ' These three strings must equal, space for space, the texts assigned in the branches
        ' below. If a text is changed in only one place, a second click on the solved word shows
        ' fout1 and foutx instead of raadx.
        If lb2x.Text = "   ba   - len     Ik hoor aa." Or lb2x.Text = "  knap - pe   Ik hoor a." Or lb2x.Text = "   mos - sel    Ik hoor o." Then
            ' Only raadx changes here. The label keeps its split text and colours, audio.URL is
            ' not assigned and no goed picture appears, so a solved word cannot score a second
            ' time.
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" And lb2x.Text = "balen" Then
            ' The path is absolute and fixed, so the sound clips have to sit in that folder on the
            ' machine running the exercise.
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            ' The split text separates the syllables with spaces and a hyphen and ends with the
            ' vowel heard. "aa" names a long vowel, so it goes with lng.mp3 and the Aqua on Red
            ' colouring set next.
            lb2x.Text = "   ba   - len     Ik hoor aa."
            ' Aqua on Red marks a long vowel, and the branches that assign krt.mp3 use Bisque on
            ' Purple instead. Change colour and clip together, or the two cues will disagree.
            lb2x.BackColor = Color.Aqua
            lb2x.ForeColor = Color.Red
            ' Whether goed1 or goed2 is shown is set per word, not per lbTel label. Copy the
            ' matching one when moving or editing a branch.
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" And lb2x.Text = "knappe" Then
            ' This branch is reached only when the first test failed. Example: lbTel2 "0", lbTel4
            ' "2" and a label reading "knappe" land here. With lbTel2 "1" and the label reading
            ' "knappe", the first test fails on the word, so this test is tried next.
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb2x.Text = "  knap - pe   Ik hoor a."
            lb2x.BackColor = Color.Bisque
            lb2x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "2" And lb2x.Text = "mossel" Then
            ' The mossel branch needs both lbTel6 at "2" and the bare word exactly as written. A
            ' label whose text is neither a bare word tested here nor a listed split text always
            ' ends in the mistake case.
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb2x.Text = "   mos - sel    Ik hoor o."
            lb2x.BackColor = Color.Bisque
            lb2x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' All three branches here are long vowels, and each assigns lng.mp3, Aqua on Red and goed2.
    ''' With lbTel2, lbTel4 and lbTel6 all at "0", as btSluit_Click_1 leaves them, no branch matches
    ''' and the click shows fout1 and foutx.
    ''' </summary>
    Private Sub lb3x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3x.Click

        ' Each handler's list holds exactly the three texts its own branches can write, one per
        ' lbTel label. A new branch needs its text added here too.
        If lb3x.Text = "   re   - den     Ik hoor ee." Or lb3x.Text = "  na   - men    Ik hoor aa." Or lb3x.Text = "  ver - koop   Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" And lb3x.Text = "reden" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb3x.Text = "   re   - den     Ik hoor ee."
            lb3x.BackColor = Color.Aqua
            lb3x.ForeColor = Color.Red
            ' goedx appears in every correct branch of every handler, while the choice between
            ' goed1 and goed2 varies from word to word.
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" And lb3x.Text = "namen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb3x.Text = "  na   - men    Ik hoor aa."
            lb3x.BackColor = Color.Aqua
            lb3x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" And lb3x.Text = "verkoop" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb3x.Text = "  ver - koop   Ik hoor oo."
            lb3x.BackColor = Color.Aqua
            lb3x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' spelden and bossen are short vowels with krt.mp3 and goed2, and slapen is long with goed1.
    ''' lbTel4 at "1" is not enough on its own, because the label must also still read "slapen".
    ''' </summary>
    Private Sub lb4x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4x.Click

        ' The spelden and bossen texts go with "2" and krt.mp3, while slapen goes with "1" and
        ' lng.mp3. Each branch carries its own pair, so they cannot be copied between branches
        ' unchanged.
        If lb4x.Text = "  spel - den   Ik hoor e." Or lb4x.Text = "   sla   - pen     Ik hoor aa." Or lb4x.Text = "   bos - sen    Ik hoor o." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" And lb4x.Text = "spelden" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb4x.Text = "  spel - den   Ik hoor e."
            lb4x.BackColor = Color.Bisque
            lb4x.ForeColor = Color.Purple
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" And lb4x.Text = "slapen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb4x.Text = "   sla   - pen     Ik hoor aa."
            lb4x.BackColor = Color.Aqua
            lb4x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "2" And lb4x.Text = "bossen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb4x.Text = "   bos - sen    Ik hoor o."
            lb4x.BackColor = Color.Bisque
            lb4x.ForeColor = Color.Purple
            goed2.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    Private Sub lb5x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5x.Click

        ' The voordeur text is written "voor-deur" with no spaces around the hyphen. The guard
        ' copies that spelling exactly, and one added space would stop it matching the text the
        ' lbTel6 branch writes.
        If lb5x.Text = "   ton - nen     Ik hoor o." Or lb5x.Text = "  paard - je    Ik hoor aa." Or lb5x.Text = "  voor-deur   Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" And lb5x.Text = "tonnen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb5x.Text = "   ton - nen     Ik hoor o."
            lb5x.BackColor = Color.Bisque
            lb5x.ForeColor = Color.Purple
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" And lb5x.Text = "paardje" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb5x.Text = "  paard - je    Ik hoor aa."
            lb5x.BackColor = Color.Aqua
            lb5x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" And lb5x.Text = "voordeur" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb5x.Text = "  voor-deur   Ik hoor oo."
            lb5x.BackColor = Color.Aqua
            lb5x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' poten and maanden are long vowels, and only mollen, chosen by lbTel6 at "2", plays krt.mp3.
    ''' All three branches here show goed1.
    ''' </summary>
    Private Sub lb6x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6x.Click

        ' "maan-den", like "voor-deur" in lb5x, has no spaces around its hyphen, so the guard must
        ' keep exactly that spelling.
        If lb6x.Text = "   po   - ten     Ik hoor oo." Or lb6x.Text = "  maan-den   Ik hoor aa." Or lb6x.Text = "   mol - len     Ik hoor o." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" And lb6x.Text = "poten" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb6x.Text = "   po   - ten     Ik hoor oo."
            lb6x.BackColor = Color.Aqua
            lb6x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" And lb6x.Text = "maanden" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb6x.Text = "  maan-den   Ik hoor aa."
            lb6x.BackColor = Color.Aqua
            lb6x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "2" And lb6x.Text = "mollen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb6x.Text = "   mol - len     Ik hoor o."
            lb6x.BackColor = Color.Bisque
            lb6x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Example: lbTel2 "2" with the label still reading "zakken" takes the first branch even when
    ''' lbTel6 is also "2". With lbTel2 "0" and lbTel4 "1", the label must read "huistaak", or every
    ''' test fails and the click goes to the mistake case.
    ''' </summary>
    Private Sub lb7x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7x.Click

        If lb7x.Text = "    zak - ken      Ik hoor a." Or lb7x.Text = "  huis - taak   Ik hoor aa." Or lb7x.Text = "   kop - pen    Ik hoor o." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" And lb7x.Text = "zakken" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb7x.Text = "    zak - ken      Ik hoor a."
            lb7x.BackColor = Color.Bisque
            lb7x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" And lb7x.Text = "huistaak" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb7x.Text = "  huis - taak   Ik hoor aa."
            lb7x.BackColor = Color.Aqua
            lb7x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "2" And lb7x.Text = "koppen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb7x.Text = "   kop - pen    Ik hoor o."
            lb7x.BackColor = Color.Bisque
            lb7x.ForeColor = Color.Purple
            goed2.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' zaken and molen are long vowels with lng.mp3, and kannen is short with krt.mp3. All three
    ''' branches show goed2.
    ''' </summary>
    Private Sub lb8x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8x.Click

        ' The mo-len text is identical to the first split text of lb9x. Each guard reads only its
        ' own label, so the shared string does not link the two labels.
        If lb8x.Text = "   za   - ken     Ik hoor aa." Or lb8x.Text = "   kan - nen    Ik hoor a." Or lb8x.Text = "   mo   - len    Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" And lb8x.Text = "zaken" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb8x.Text = "   za   - ken     Ik hoor aa."
            lb8x.BackColor = Color.Aqua
            lb8x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" And lb8x.Text = "kannen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb8x.Text = "   kan - nen    Ik hoor a."
            lb8x.BackColor = Color.Bisque
            lb8x.ForeColor = Color.Purple
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" And lb8x.Text = "molen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb8x.Text = "   mo   - len    Ik hoor oo."
            lb8x.BackColor = Color.Aqua
            lb8x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Every branch here is a long vowel with lng.mp3, Aqua on Red and goed1. molen is chosen by
    ''' lbTel2 at "1" here, while in lb8x the same word needs lbTel6 at "1".
    ''' </summary>
    Private Sub lb9x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9x.Click

        If lb9x.Text = "   mo   - len    Ik hoor oo." Or lb9x.Text = "   pa   - len      Ik hoor aa." Or lb9x.Text = "   bo   - ter      Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" And lb9x.Text = "molen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb9x.Text = "   mo   - len    Ik hoor oo."
            lb9x.BackColor = Color.Aqua
            lb9x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" And lb9x.Text = "palen" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb9x.Text = "   pa   - len      Ik hoor aa."
            lb9x.BackColor = Color.Aqua
            lb9x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" And lb9x.Text = "boter" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb9x.Text = "   bo   - ter      Ik hoor oo."
            lb9x.BackColor = Color.Aqua
            lb9x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Example: lbTel2 "0", lbTel4 "2" and lbTel6 "1" give the bal-len text with krt.mp3 and goed1.
    ''' lbTel4 wins because it is tested before lbTel6, and the label's current word plays no part.
    ''' </summary>
    Private Sub lb10x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10x.Click

        ' From this handler on, the branches test only the lbTel labels and not the label's
        ' current word. lbTel2 is tested first, then lbTel4, then lbTel6, and the first one
        ' holding its expected value decides which split text is written.
        If lb10x.Text = "   red - den    Ik hoor e." Or lb10x.Text = "    bal - len      Ik hoor a." Or lb10x.Text = "    lo   - per      Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            ' This branch ignores the label's word, so any unsplit text in lb10x is replaced as
            ' soon as lbTel2 reads "2".
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb10x.Text = "   red - den    Ik hoor e."
            lb10x.BackColor = Color.Bisque
            lb10x.ForeColor = Color.Purple
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb10x.Text = "    bal - len      Ik hoor a."
            lb10x.BackColor = Color.Bisque
            lb10x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb10x.Text = "    lo   - per      Ik hoor oo."
            lb10x.BackColor = Color.Aqua
            lb10x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Example: lbTel2 "2" with lbTel6 "1" writes stok-ken and plays krt.mp3, because lbTel2 is
    ''' tested first. With lbTel2 "0", lbTel4 "1" wins over lbTel6 "1" and writes da-gen.
    ''' </summary>
    Private Sub lb11x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11x.Click

        ' Only the three split texts listed here count as solved. A label showing any other text
        ' goes on to the lbTel tests.
        If lb11x.Text = "  stok - ken   Ik hoor o." Or lb11x.Text = "   da   - gen     Ik hoor aa." Or lb11x.Text = "  boom-pjes   Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb11x.Text = "  stok - ken   Ik hoor o."
            lb11x.BackColor = Color.Bisque
            lb11x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb11x.Text = "   da   - gen     Ik hoor aa."
            lb11x.BackColor = Color.Aqua
            lb11x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            ' "boom-pjes", like "maan-den", has no spaces around its hyphen and must stay
            ' identical to its copy in the guard.
            lb11x.Text = "  boom-pjes   Ik hoor oo."
            lb11x.BackColor = Color.Aqua
            lb11x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Only the lbTel2 branch is a short vowel (krt.mp3, Bisque on Purple), while ja-ren and ho-ren
    ''' are long. lbTel2 at "2" together with lbTel4 at "1" gives bal-len, because lbTel2 is tested
    ''' first.
    ''' </summary>
    Private Sub lb12x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12x.Click

        ' The bal-len text here is the same string lb10x writes. Both labels can show it, and each
        ' check only looks at its own label.
        If lb12x.Text = "    bal - len      Ik hoor a." Or lb12x.Text = "    ja   - ren      Ik hoor aa." Or lb12x.Text = "   ho   - ren      Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb12x.Text = "    bal - len      Ik hoor a."
            lb12x.BackColor = Color.Bisque
            lb12x.ForeColor = Color.Purple
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb12x.Text = "    ja   - ren      Ik hoor aa."
            lb12x.BackColor = Color.Aqua
            lb12x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb12x.Text = "   ho   - ren      Ik hoor oo."
            lb12x.BackColor = Color.Aqua
            lb12x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' spe-len is long, and jas-sen and fop-pen are short. When lbTel2 holds "2", as several other
    ''' handlers expect, the first test fails here and the choice falls to lbTel4 and then lbTel6.
    ''' </summary>
    Private Sub lb13x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13x.Click

        ' Here "1" is the first expected value, not "2". The expected value differs per word, so
        ' read each branch rather than assuming a pattern across handlers.
        If lb13x.Text = "  spe   - len    Ik hoor ee." Or lb13x.Text = "    jas - sen     Ik hoor a." Or lb13x.Text = "   fop - pen     Ik hoor o." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb13x.Text = "  spe   - len    Ik hoor ee."
            lb13x.BackColor = Color.Aqua
            lb13x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb13x.Text = "    jas - sen     Ik hoor a."
            lb13x.BackColor = Color.Bisque
            lb13x.ForeColor = Color.Purple
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb13x.Text = "   fop - pen     Ik hoor o."
            lb13x.BackColor = Color.Bisque
            lb13x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' All three branches show goed1 with goedx. ge-woon, chosen by lbTel6 at "1", is the only long
    ''' vowel here, so it alone plays lng.mp3 in Aqua on Red.
    ''' </summary>
    Private Sub lb14x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14x.Click

        ' Both the lbTel2 and lbTel4 branches write a split text naming "a" and play krt.mp3. Only
        ' the word shown and the order of the tests tell them apart.
        If lb14x.Text = "  man - nen   Ik hoor a." Or lb14x.Text = "   bak - ker     Ik hoor a." Or lb14x.Text = "  ge - woon   Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb14x.Text = "  man - nen   Ik hoor a."
            lb14x.BackColor = Color.Bisque
            lb14x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb14x.Text = "   bak - ker     Ik hoor a."
            lb14x.BackColor = Color.Bisque
            lb14x.ForeColor = Color.Purple
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            ' The ge-woon text uses single spaces around its hyphen, matching the copy in the
            ' guard character for character.
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb14x.Text = "  ge - woon   Ik hoor oo."
            lb14x.BackColor = Color.Aqua
            lb14x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Example: lbTel2 "0", lbTel4 "1" and lbTel6 "1" write aap-jes and show goed2. to-nen shows
    ''' goed1, while aap-jes and bo-ze both show goed2.
    ''' </summary>
    Private Sub lb15x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15x.Click

        ' All three branches expect "1" and play lng.mp3. Only which lbTel label holds "1" first
        ' chooses the text written.
        If lb15x.Text = "   to   - nen      Ik hoor oo." Or lb15x.Text = "  aap - jes    Ik hoor aa." Or lb15x.Text = "    bo   - ze       Ik hoor oo." Then
            ' As in every handler, a solved label changes nothing but raadx, so audio.URL is not
            ' assigned again on a repeat click.
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb15x.Text = "   to   - nen      Ik hoor oo."
            lb15x.BackColor = Color.Aqua
            lb15x.ForeColor = Color.Red
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb15x.Text = "  aap - jes    Ik hoor aa."
            lb15x.BackColor = Color.Aqua
            lb15x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb15x.Text = "    bo   - ze       Ik hoor oo."
            lb15x.BackColor = Color.Aqua
            lb15x.ForeColor = Color.Red
            goed2.Visible = True : goedx.Visible = True
        Else : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub


End Class
