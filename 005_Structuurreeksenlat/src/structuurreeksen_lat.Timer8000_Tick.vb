' Runs one step of a letter-and-rhyme exercise each time Timer8000 fires. It updates the prompt in
' raad0, shows the current three-letter word and, in the listening series, plays that word's
' sound. It then fills the letter choices lb1 to lb8 and the endings r1 to r8. All progress lives
' in form controls and fields shared with other handlers: the counters lbTel1 to lbTel10 pick the
' series and item, while Totaal, op, Goed and Fout carry the score. The steps run in a fixed
' order, and at 101 the tick closes the series: it sets a verdict sign and sound, calls
' resultaat_invoegen and writes the feedback, with later steps reading what earlier ones set.
Partial Public Class structuurreeksen_lat
  Inherits Form

  ''' <summary>
  ''' The timer turns itself off first, so it does not tick again until something re-enables it.
  ''' Each run sets up the next word, its sound and the rhyme choices. When a counter reaches 101,
  ''' it also judges the series, records the result and shows feedback.
  ''' </summary>
  Private Sub Timer8000_Tick(sender As Object, e As EventArgs) Handles Timer8000.Tick
    ' Without this the timer would keep firing at its interval. While a counter sits at 101, each
    ' extra tick would call resultaat_invoegen again and replay the clap or warning. While a
    ' counter sits on an item, each extra tick would assign audio.URL again. Because this is the
    ' very first step, an exception later in the method also leaves the timer off.
    Me.Timer8000.Enabled = False


    ' Only one of goed3 and goed4 is handled per tick. goed3 is checked first, so if both were
    ' visible, goed4 would stay up until a later tick. goed3 leads to the looking prompt; goed4
    ' shows the player and asks the child to click its white triangle.
    If goed3.Visible = True Then
      ' Hiding goed3 is what keeps the next tick from repeating this prompt. Nothing in this
      ' method sets goed3 or goed4 visible again.
      goed3.Visible = False
      ' tbNaam.Text is joined in as is, so an empty name leaves the prompt ending in a bare " !".
      raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
    ElseIf goed4.Visible = True Then
      ' audio is made visible only in this branch and is never hidden in this method. Once a goed4
      ' tick has run, the player stays on screen for later items.
      goed4.Visible = False
      audio.Visible = True
      ' With an empty tbNaam.Text this prompt starts with ", ".
      raad0.Text = tbNaam.Text & ", klik  op  de  wit-te  drie-hoek."
    End If

    ' Series N and series N+5 share one word list, so lbTel1 and lbTel6 select the same five
    ' words, and so on. A counter at 11, 21, 31, 41 or 51 picks the first to fifth word. The chain
    ' stops at the first match, so if two counters held an item value at once, the lower series
    ' would win. At 101 no branch matches and woord keeps the last word shown.
    If lbTel1.Text = "11" Or lbTel6.Text = "11" Then
      ' The word is stored with a space between its letters, and its last three characters are
      ' exactly the ending placed in r1 to r4 below, for example "b a m" and "a m". The word,
      ' sound and rhyme chains test the same conditions in the same order, so the word, its file
      ' and its endings always belong to one item.
      woord.Text = "b a m"
    ElseIf lbTel1.Text = "21" Or lbTel6.Text = "21" Then
      woord.Text = "b e k"
    ElseIf lbTel1.Text = "31" Or lbTel6.Text = "31" Then
      woord.Text = "b e l"
    ElseIf lbTel1.Text = "41" Or lbTel6.Text = "41" Then
      woord.Text = "b i l"
    ElseIf lbTel1.Text = "51" Or lbTel6.Text = "51" Then
      woord.Text = "b i s"

    ElseIf lbTel2.Text = "11" Or lbTel7.Text = "11" Then
      ' Second list, shared by series 2 and 7. Unlike the first list, not every word starts with
      ' b: "d u s" and "d o t" start with d.
      woord.Text = "b o l"
    ElseIf lbTel2.Text = "21" Or lbTel7.Text = "21" Then
      woord.Text = "d u s"
    ElseIf lbTel2.Text = "31" Or lbTel7.Text = "31" Then
      woord.Text = "b e n"
    ElseIf lbTel2.Text = "41" Or lbTel7.Text = "41" Then
      woord.Text = "b o n"
    ElseIf lbTel2.Text = "51" Or lbTel7.Text = "51" Then
      woord.Text = "d o t"

    ElseIf lbTel3.Text = "11" Or lbTel8.Text = "11" Then
      ' Third list, shared by series 3 and 8.
      woord.Text = "g a t"
    ElseIf lbTel3.Text = "21" Or lbTel8.Text = "21" Then
      woord.Text = "d i k"
    ElseIf lbTel3.Text = "31" Or lbTel8.Text = "31" Then
      woord.Text = "d o p"
    ElseIf lbTel3.Text = "41" Or lbTel8.Text = "41" Then
      woord.Text = "k a p"
    ElseIf lbTel3.Text = "51" Or lbTel8.Text = "51" Then
      woord.Text = "f i n"

    ElseIf lbTel4.Text = "11" Or lbTel9.Text = "11" Then
      ' Fourth list, shared by series 4 and 9. Only its last word, "b e s", gets the split endings
      ' in the rhyme block.
      woord.Text = "n o k"
    ElseIf lbTel4.Text = "21" Or lbTel9.Text = "21" Then
      woord.Text = "d u l"
    ElseIf lbTel4.Text = "31" Or lbTel9.Text = "31" Then
      woord.Text = "g a s"
    ElseIf lbTel4.Text = "41" Or lbTel9.Text = "41" Then
      woord.Text = "h a k"
    ElseIf lbTel4.Text = "51" Or lbTel9.Text = "51" Then
      woord.Text = "b e s"

    ElseIf lbTel5.Text = "11" Or lbTel10.Text = "11" Then
      ' Fifth list, shared by series 5 and 10. Every word in it gets split endings in the rhyme
      ' block.
      woord.Text = "b o m"
    ElseIf lbTel5.Text = "21" Or lbTel10.Text = "21" Then
      woord.Text = "t u k"
    ElseIf lbTel5.Text = "31" Or lbTel10.Text = "31" Then
      woord.Text = "g a f"
    ElseIf lbTel5.Text = "41" Or lbTel10.Text = "41" Then
      woord.Text = "h e m"
    ElseIf lbTel5.Text = "51" Or lbTel10.Text = "51" Then
      woord.Text = "p i t"
    End If

    ' Only lbTel6 to lbTel10 set a sound, so series 1 to 5 are looked at only, and audio.URL keeps
    ' whatever it held before. With the player's default autoStart, assigning URL starts playback
    ' at once. The files are read from a fixed absolute path on drive C, one file per word in the
    ' list above.
    If lbTel6.Text = "11" Then
      ' Each file name is the word with its spaces removed, so "b a m" plays bam.mp3. All 25 words
      ' in the lists are different, so each file here belongs to exactly one item. A new word
      ' needs its own file in this folder, named the same way.
      audio.URL = "C:\Cyrono-cd\Geluiden\bam.mp3"
    ElseIf lbTel6.Text = "21" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\bek.mp3"
    ElseIf lbTel6.Text = "31" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\bel.mp3"
    ElseIf lbTel6.Text = "41" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\bil.mp3"
    ElseIf lbTel6.Text = "51" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\bis.mp3"

    ElseIf lbTel7.Text = "11" Then
      ' Series 7 plays the words of list two, the list that series 2 shows without sound.
      audio.URL = "C:\Cyrono-cd\Geluiden\bol.mp3"
    ElseIf lbTel7.Text = "21" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\dus.mp3"
    ElseIf lbTel7.Text = "31" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\ben.mp3"
    ElseIf lbTel7.Text = "41" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\bon.mp3"
    ElseIf lbTel7.Text = "51" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\dot.mp3"

    ElseIf lbTel8.Text = "11" Then
      ' Series 8 plays list three.
      audio.URL = "C:\Cyrono-cd\Geluiden\gat.mp3"
    ElseIf lbTel8.Text = "21" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\dik.mp3"
    ElseIf lbTel8.Text = "31" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\dop.mp3"
    ElseIf lbTel8.Text = "41" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\kap.mp3"
    ElseIf lbTel8.Text = "51" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\fin.mp3"

    ElseIf lbTel9.Text = "11" Then
      ' Series 9 plays list four.
      audio.URL = "C:\Cyrono-cd\Geluiden\nok.mp3"
    ElseIf lbTel9.Text = "21" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\dul.mp3"
    ElseIf lbTel9.Text = "31" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\gas.mp3"
    ElseIf lbTel9.Text = "41" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\hak.mp3"
    ElseIf lbTel9.Text = "51" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\bes.mp3"

    ElseIf lbTel10.Text = "11" Then
      ' Series 10 plays list five.
      audio.URL = "C:\Cyrono-cd\Geluiden\bom.mp3"
    ElseIf lbTel10.Text = "21" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\tuk.mp3"
    ElseIf lbTel10.Text = "31" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\gaf.mp3"
    ElseIf lbTel10.Text = "41" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\hem.mp3"
    ElseIf lbTel10.Text = "51" Then
      audio.URL = "C:\Cyrono-cd\Geluiden\pit.mp3"
    End If

    ' This tests the same item values as the word chain. Whenever any counter is on an item, b1 to
    ' b8 are emptied for the new round; at 101 they keep their text.
    If lbTel1.Text = "11" Or lbTel1.Text = "21" Or lbTel1.Text = "31" Or
      lbTel1.Text = "41" Or lbTel1.Text = "51" Or
      lbTel2.Text = "11" Or lbTel2.Text = "21" Or lbTel2.Text = "31" Or
      lbTel2.Text = "41" Or lbTel2.Text = "51" Or
      lbTel3.Text = "11" Or lbTel3.Text = "21" Or lbTel3.Text = "31" Or
      lbTel3.Text = "41" Or lbTel3.Text = "51" Or
      lbTel4.Text = "11" Or lbTel4.Text = "21" Or lbTel4.Text = "31" Or
      lbTel4.Text = "41" Or lbTel4.Text = "51" Or
      lbTel5.Text = "11" Or lbTel5.Text = "21" Or lbTel5.Text = "31" Or
      lbTel5.Text = "41" Or lbTel5.Text = "51" Or
      lbTel6.Text = "11" Or lbTel6.Text = "21" Or lbTel6.Text = "31" Or
      lbTel6.Text = "41" Or lbTel6.Text = "51" Or
      lbTel7.Text = "11" Or lbTel7.Text = "21" Or lbTel7.Text = "31" Or
      lbTel7.Text = "41" Or lbTel7.Text = "51" Or
      lbTel8.Text = "11" Or lbTel8.Text = "21" Or lbTel8.Text = "31" Or
      lbTel8.Text = "41" Or lbTel8.Text = "51" Or
      lbTel9.Text = "11" Or lbTel9.Text = "21" Or lbTel9.Text = "31" Or
      lbTel9.Text = "41" Or lbTel9.Text = "51" Or
      lbTel10.Text = "11" Or lbTel10.Text = "21" Or lbTel10.Text = "31" Or
      lbTel10.Text = "41" Or lbTel10.Text = "51" Then
      ' Nothing later in this method writes text into b1 to b8, so they stay empty for the rest of
      ' this tick.
      b1.Text = ""
      b2.Text = ""
      b3.Text = ""
      b4.Text = ""
      b5.Text = ""
      b6.Text = ""
      b7.Text = ""
      b8.Text = ""
    End If


    '=========================== rijm klankspel
    If lbTel1.Text = "11" Or lbTel6.Text = "11" Then

      ' Each item fills lb1 to lb8 with eight letters and r1 to r8 with endings, paired by index.
      ' For most items all eight endings are the rhyme of the current word, for example "a m" for
      ' "b a m".
      lb1.Text = "t"
      ' Every item's eight letters include the first letter of its own word, at an index that
      ' varies from item to item. Here lb3 holds "b" for "b a m".
      lb2.Text = "r"
      lb3.Text = "b"
      lb4.Text = "l"
      lb5.Text = "k"
      lb6.Text = "d"
      lb7.Text = "n"
      lb8.Text = "h"

      ' All eight endings are the same in this item, so each of the eight letters is paired with
      ' the word's own rhyme.
      r1.Text = "a m"
      r2.Text = "a m"
      r3.Text = "a m"
      r4.Text = "a m"
      r5.Text = "a m"
      r6.Text = "a m"
      r7.Text = "a m"
      r8.Text = "a m"

    ElseIf lbTel1.Text = "21" Or lbTel6.Text = "21" Then
      ' For "b e k" the word's letter "b" is at lb6.
      lb1.Text = "d"
      lb2.Text = "g"
      lb3.Text = "l"
      lb4.Text = "h"
      lb5.Text = "w"
      lb6.Text = "b"
      lb7.Text = "p"
      lb8.Text = "n"

      r1.Text = "e k"
      r2.Text = "e k"
      r3.Text = "e k"
      r4.Text = "e k"
      r5.Text = "e k"
      r6.Text = "e k"
      r7.Text = "e k"
      r8.Text = "e k"


    ElseIf lbTel1.Text = "31" Or lbTel6.Text = "31" Then
      ' For "b e l" the "b" is again at lb6. lb3 to lb7 match the item before, and only lb1, lb2
      ' and lb8 change.
      lb1.Text = "f"
      lb2.Text = "v"
      lb3.Text = "l"
      lb4.Text = "h"
      lb5.Text = "w"
      lb6.Text = "b"
      lb7.Text = "p"
      lb8.Text = "t"

      r1.Text = "e l"
      r2.Text = "e l"
      r3.Text = "e l"
      r4.Text = "e l"
      r5.Text = "e l"
      r6.Text = "e l"
      r7.Text = "e l"
      r8.Text = "e l"

    ElseIf lbTel1.Text = "41" Or lbTel6.Text = "41" Then
      ' For "b i l" the "b" is at lb8.
      lb1.Text = "g"
      lb2.Text = "r"
      lb3.Text = "w"
      lb4.Text = "v"
      lb5.Text = "d"
      lb6.Text = "t"
      lb7.Text = "p"
      lb8.Text = "b"

      r1.Text = "i l"
      r2.Text = "i l"
      r3.Text = "i l"
      r4.Text = "i l"
      r5.Text = "i l"
      r6.Text = "i l"
      r7.Text = "i l"
      r8.Text = "i l"


    ElseIf lbTel1.Text = "51" Or lbTel6.Text = "51" Then
      ' For "b i s" the "b" stays at lb8.
      lb1.Text = "s"
      lb2.Text = "n"
      lb3.Text = "w"
      lb4.Text = "v"
      lb5.Text = "d"
      lb6.Text = "m"
      lb7.Text = "l"
      lb8.Text = "b"

      r1.Text = "i s"
      r2.Text = "i s"
      r3.Text = "i s"
      r4.Text = "i s"
      r5.Text = "i s"
      r6.Text = "i s"
      r7.Text = "i s"
      r8.Text = "i s"


    ElseIf lbTel2.Text = "11" Or lbTel7.Text = "11" Then
      ' For "b o l" the "b" is at lb7.
      lb1.Text = "m"
      lb2.Text = "w"
      lb3.Text = "v"
      lb4.Text = "d"
      lb5.Text = "l"
      lb6.Text = "h"
      lb7.Text = "b"
      lb8.Text = "r"

      r1.Text = "o l"
      r2.Text = "o l"
      r3.Text = "o l"
      r4.Text = "o l"
      r5.Text = "o l"
      r6.Text = "o l"
      r7.Text = "o l"
      r8.Text = "o l"

    ElseIf lbTel2.Text = "21" Or lbTel7.Text = "21" Then
      ' For "d u s" the word's letter is "d", at lb7.
      lb1.Text = "z"
      lb2.Text = "m"
      lb3.Text = "s"
      lb4.Text = "k"
      lb5.Text = "l"
      lb6.Text = "r"
      lb7.Text = "d"
      lb8.Text = "b"

      r1.Text = "u s"
      r2.Text = "u s"
      r3.Text = "u s"
      r4.Text = "u s"
      r5.Text = "u s"
      r6.Text = "u s"
      r7.Text = "u s"
      r8.Text = "u s"


    ElseIf lbTel2.Text = "31" Or lbTel7.Text = "31" Then
      ' For "b e n" the "b" is at lb6.
      lb1.Text = "k"
      lb2.Text = "v"
      lb3.Text = "m"
      lb4.Text = "d"
      lb5.Text = "w"
      lb6.Text = "b"
      lb7.Text = "p"
      lb8.Text = "r"

      r1.Text = "e n"
      r2.Text = "e n"
      r3.Text = "e n"
      r4.Text = "e n"
      r5.Text = "e n"
      r6.Text = "e n"
      r7.Text = "e n"
      r8.Text = "e n"


    ElseIf lbTel2.Text = "41" Or lbTel7.Text = "41" Then
      ' For "b o n" the "b" is at lb7.
      lb1.Text = "n"
      lb2.Text = "w"
      lb3.Text = "p"
      lb4.Text = "t"
      lb5.Text = "k"
      lb6.Text = "z"
      lb7.Text = "b"
      lb8.Text = "r"

      r1.Text = "o n"
      r2.Text = "o n"
      r3.Text = "o n"
      r4.Text = "o n"
      r5.Text = "o n"
      r6.Text = "o n"
      r7.Text = "o n"
      r8.Text = "o n"


    ElseIf lbTel2.Text = "51" Or lbTel7.Text = "51" Then
      ' For "d o t" the "d" is at lb7.
      lb1.Text = "z"
      lb2.Text = "m"
      lb3.Text = "p"
      lb4.Text = "t"
      lb5.Text = "l"
      lb6.Text = "b"
      lb7.Text = "d"
      lb8.Text = "r"

      r1.Text = "o t"
      r2.Text = "o t"
      r3.Text = "o t"
      r4.Text = "o t"
      r5.Text = "o t"
      r6.Text = "o t"
      r7.Text = "o t"
      r8.Text = "o t"


    ElseIf lbTel3.Text = "11" Or lbTel8.Text = "11" Then
      ' For "g a t" the "g" is at lb4.
      lb1.Text = "m"
      lb2.Text = "d"
      lb3.Text = "l"
      lb4.Text = "g"
      lb5.Text = "w"
      lb6.Text = "k"
      lb7.Text = "r"
      lb8.Text = "n"

      r1.Text = "a t"
      r2.Text = "a t"
      r3.Text = "a t"
      r4.Text = "a t"
      r5.Text = "a t"
      r6.Text = "a t"
      r7.Text = "a t"
      r8.Text = "a t"

    ElseIf lbTel3.Text = "21" Or lbTel8.Text = "21" Then
      ' For "d i k" the "d" is at lb5.
      lb1.Text = "l"
      lb2.Text = "r"
      lb3.Text = "m"
      lb4.Text = "s"
      lb5.Text = "d"
      lb6.Text = "t"
      lb7.Text = "p"
      lb8.Text = "h"

      r1.Text = "i k"
      r2.Text = "i k"
      r3.Text = "i k"
      r4.Text = "i k"
      r5.Text = "i k"
      r6.Text = "i k"
      r7.Text = "i k"
      r8.Text = "i k"

    ElseIf lbTel3.Text = "31" Or lbTel8.Text = "31" Then
      ' For "d o p" the "d" is at lb7.
      lb1.Text = "s"
      lb2.Text = "m"
      lb3.Text = "p"
      lb4.Text = "t"
      lb5.Text = "k"
      lb6.Text = "h"
      lb7.Text = "d"
      lb8.Text = "f"

      r1.Text = "o p"
      r2.Text = "o p"
      r3.Text = "o p"
      r4.Text = "o p"
      r5.Text = "o p"
      r6.Text = "o p"
      r7.Text = "o p"
      r8.Text = "o p"

    ElseIf lbTel3.Text = "41" Or lbTel8.Text = "41" Then
      ' For "k a p" the "k" is at lb5.
      lb1.Text = "t"
      lb2.Text = "p"
      lb3.Text = "l"
      lb4.Text = "h"
      lb5.Text = "k"
      lb6.Text = "m"
      lb7.Text = "r"
      lb8.Text = "s"

      r1.Text = "a p"
      r2.Text = "a p"
      r3.Text = "a p"
      r4.Text = "a p"
      r5.Text = "a p"
      r6.Text = "a p"
      r7.Text = "a p"
      r8.Text = "a p"

    ElseIf lbTel3.Text = "51" Or lbTel8.Text = "51" Then
      ' For "f i n" the "f" is at lb4.
      lb1.Text = "k"
      lb2.Text = "v"
      lb3.Text = "m"
      lb4.Text = "f"
      lb5.Text = "w"
      lb6.Text = "t"
      lb7.Text = "p"
      lb8.Text = "z"

      r1.Text = "i n"
      r2.Text = "i n"
      r3.Text = "i n"
      r4.Text = "i n"
      r5.Text = "i n"
      r6.Text = "i n"
      r7.Text = "i n"
      r8.Text = "i n"


    ElseIf lbTel4.Text = "11" Or lbTel9.Text = "11" Then
      ' For "n o k" the "n" is at lb7.
      lb1.Text = "g"
      lb2.Text = "k"
      lb3.Text = "f"
      lb4.Text = "t"
      lb5.Text = "j"
      lb6.Text = "s"
      lb7.Text = "n"
      lb8.Text = "r"

      r1.Text = "o k"
      r2.Text = "o k"
      r3.Text = "o k"
      r4.Text = "o k"
      r5.Text = "o k"
      r6.Text = "o k"
      r7.Text = "o k"
      r8.Text = "o k"


    ElseIf lbTel4.Text = "21" Or lbTel9.Text = "21" Then
      ' For "d u l" the "d" is at lb7.
      lb1.Text = "z"
      lb2.Text = "m"
      lb3.Text = "s"
      lb4.Text = "v"
      lb5.Text = "l"
      lb6.Text = "n"
      lb7.Text = "d"
      lb8.Text = "g"

      r1.Text = "u l"
      r2.Text = "u l"
      r3.Text = "u l"
      r4.Text = "u l"
      r5.Text = "u l"
      r6.Text = "u l"
      r7.Text = "u l"
      r8.Text = "u l"


    ElseIf lbTel4.Text = "31" Or lbTel9.Text = "31" Then
      ' For "g a s" the "g" is at lb4.
      lb1.Text = "t"
      lb2.Text = "p"
      lb3.Text = "l"
      lb4.Text = "g"
      lb5.Text = "w"
      lb6.Text = "j"
      lb7.Text = "r"
      lb8.Text = "s"

      r1.Text = "a s"
      r2.Text = "a s"
      r3.Text = "a s"
      r4.Text = "a s"
      r5.Text = "a s"
      r6.Text = "a s"
      r7.Text = "a s"
      r8.Text = "a s"


    ElseIf lbTel4.Text = "41" Or lbTel9.Text = "41" Then
      ' For "h a k" the "h" is at lb4.
      lb1.Text = "t"
      lb2.Text = "p"
      lb3.Text = "b"
      lb4.Text = "h"
      lb5.Text = "l"
      lb6.Text = "d"
      lb7.Text = "z"
      lb8.Text = "v"

      r1.Text = "a k"
      r2.Text = "a k"
      r3.Text = "a k"
      r4.Text = "a k"
      r5.Text = "a k"
      r6.Text = "a k"
      r7.Text = "a k"
      r8.Text = "a k"


    ElseIf lbTel4.Text = "51" Or lbTel9.Text = "51" Then
      ' For "b e s" the "b" is at lb3, which is in the first four, so it is paired with the
      ' matching ending "e s".
      lb1.Text = "z"
      lb2.Text = "m"
      lb3.Text = "b"
      lb4.Text = "w"
      lb5.Text = "l"
      lb6.Text = "h"
      lb7.Text = "n"
      lb8.Text = "k"

      ' From here on the endings split into two groups of four. r1 to r4 carry the current word's
      ' rhyme ("e s" for "b e s"), while r5 to r8 carry a different ending.
      r1.Text = "e s"
      r2.Text = "e s"
      r3.Text = "e s"
      r4.Text = "e s"
      ' The second group keeps the vowel and changes only the last letter. So lb5 to lb8 are
      ' paired with "e g", which does not match "b e s".
      r5.Text = "e g"
      r6.Text = "e g"
      r7.Text = "e g"
      r8.Text = "e g"


    ElseIf lbTel5.Text = "11" Or lbTel10.Text = "11" Then
      ' Here the endings are set before the letters. The order does not matter, since nothing
      ' reads these labels in between.
      r1.Text = "o m"
      r2.Text = "o m"
      r3.Text = "o m"
      r4.Text = "o m"
      ' "o r" keeps the vowel of "o m" and changes the last letter.
      r5.Text = "o r"
      r6.Text = "o r"
      r7.Text = "o r"
      r8.Text = "o r"

      ' For "b o m" the "b" is at lb4, inside the group paired with "o m".
      lb1.Text = "s"
      lb2.Text = "p"
      lb3.Text = "d"
      lb4.Text = "b"
      lb5.Text = "m"
      lb6.Text = "k"
      lb7.Text = "n"
      lb8.Text = "z"

    ElseIf lbTel5.Text = "21" Or lbTel10.Text = "21" Then
      ' For "t u k" the "t" is at lb2, inside the group paired with "u k".
      lb1.Text = "g"
      lb2.Text = "t"
      lb3.Text = "n"
      lb4.Text = "k"
      lb5.Text = "r"
      lb6.Text = "d"
      lb7.Text = "b"
      lb8.Text = "h"

      r1.Text = "u k"
      r2.Text = "u k"
      r3.Text = "u k"
      r4.Text = "u k"
      ' "u n" changes only the last letter of "u k".
      r5.Text = "u n"
      r6.Text = "u n"
      r7.Text = "u n"
      r8.Text = "u n"


    ElseIf lbTel5.Text = "31" Or lbTel10.Text = "31" Then
      ' For "g a f" the "g" is at lb6. Here the word's own letter falls in the second group, so it
      ' is paired with "a g" rather than "a f".
      lb1.Text = "z"
      lb2.Text = "m"
      lb3.Text = "p"
      lb4.Text = "k"
      lb5.Text = "l"
      lb6.Text = "g"
      lb7.Text = "d"
      lb8.Text = "v"

      r1.Text = "a f"
      r2.Text = "a f"
      r3.Text = "a f"
      r4.Text = "a f"
      ' "a g" keeps the vowel of "a f" and changes the last letter.
      r5.Text = "a g"
      r6.Text = "a g"
      r7.Text = "a g"
      r8.Text = "a g"

    ElseIf lbTel5.Text = "41" Or lbTel10.Text = "41" Then
      ' For "h e m" the "h" is at lb8, in the group paired with "a r".
      lb1.Text = "s"
      lb2.Text = "t"
      lb3.Text = "w"
      lb4.Text = "b"
      lb5.Text = "r"
      lb6.Text = "k"
      lb7.Text = "n"
      lb8.Text = "h"

      ' In this item the second group also changes vowel: "a r" against "e m".
      r1.Text = "e m"
      r2.Text = "e m"
      r3.Text = "e m"
      r4.Text = "e m"
      r5.Text = "a r"
      r6.Text = "a r"
      r7.Text = "a r"
      r8.Text = "a r"


    ElseIf lbTel5.Text = "51" Or lbTel10.Text = "51" Then
      ' For "p i t" the "p" is at lb2, inside the group paired with "i t".
      lb1.Text = "z"
      lb2.Text = "p"
      lb3.Text = "r"
      lb4.Text = "g"
      lb5.Text = "l"
      lb6.Text = "k"
      lb7.Text = "w"
      lb8.Text = "t"

      r1.Text = "i t"
      r2.Text = "i t"
      r3.Text = "i t"
      r4.Text = "i t"
      ' "i p" keeps the vowel of "i t" and changes the last letter.
      r5.Text = "i p"
      r6.Text = "i p"
      r7.Text = "i p"
      r8.Text = "i p"
    End If

    ' This block and the feedback block below share the fail limits. op counts errors upward from
    ' 48, so series 1 to 5 fail from 53 (five errors) and series 6 to 10 fail from 55 (seven
    ' errors). If a limit changes here but not below, the sound and the sign will disagree with
    ' the feedback text. VB's And binds tighter than Or, so each line is one complete series test.
    If lbTel1.Text = "101" And Totaal = "48" And op >= "53" Or
      lbTel2.Text = "101" And Totaal = "48" And op >= "53" Or
      lbTel3.Text = "101" And Totaal = "48" And op >= "53" Or
      lbTel4.Text = "101" And Totaal = "48" And op >= "53" Or
      lbTel5.Text = "101" And Totaal = "48" And op >= "53" Or
      lbTel6.Text = "101" And Totaal = "48" And op >= "55" Or
      lbTel7.Text = "101" And Totaal = "48" And op >= "55" Or
      lbTel8.Text = "101" And Totaal = "48" And op >= "55" Or
      lbTel9.Text = "101" And Totaal = "48" And op >= "55" Or
      lbTel10.Text = "101" And Totaal = "48" And op >= "55" Then
      ' "-" marks a failed series and is what the record below stores. logoff.wav is the warning
      ' sound; Clap.wav below is the cheer.
      voldoende.Text = "-"
      ' This method only ever sets evaluatiepanel to visible, in both outcomes, and never hides
      ' it. While a counter is on an item, the panel keeps whatever visibility it already had.
      evaluatiepanel.Visible = True
      ' audio1 is a separate player from audio, so the verdict sound leaves the word sound's URL
      ' in audio untouched.
      audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
    ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or
      lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "101" Or
      lbTel7.Text = "101" Or lbTel8.Text = "101" Or lbTel9.Text = "101" Or
      lbTel10.Text = "101" Then
      ' Any series at 101 that fails the test above lands here, even when Totaal is not 48. In
      ' that case the clap plays and "+" is set, but no result is recorded and no feedback text is
      ' written below.
      voldoende.Text = "+"
      ' For example, series 3 at 101 with Totaal "48" and op "52" misses the first branch, because
      ' 52 is below 53, and lands here with "+". If op were below 48, this branch would also give
      ' "+", yet no feedback step below matches such a value.
      evaluatiepanel.Visible = True
      ' Both verdict sounds come from a Media folder under the folder that holds the word sounds.
      audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
    End If

    '---------------------------------------------------- verslag
    If lbTel1.Text = "101" And Totaal = "48" Then
      ' voldoende.Text must already hold "+" or "-" here, so the sound block above has to stay
      ' before this one. Nothing is recorded unless Totaal is 48. The leading number of each label
      ' matches the series. Labels 1 to 5 say the word was looked at and labels 6 to 10 say it was
      ' listened to.
      Call resultaat_invoegen("1-STRUCTUURREEKSEN-1-BAL-DAL-...--beginletter invullen na bekijken woord",
                              tbFam.Text, tbNaam.Text,
                              Goed, Fout,
                              voldoende.Text)

    ElseIf lbTel2.Text = "101" And Totaal = "48" Then
        ' Every call passes the same family name, first name, Goed, Fout and sign, and only the
        ' label changes with the series. The chain stops at the first counter that is at 101, so
        ' one tick records at most one result, and the lower series wins if two counters are at
        ' 101.
        Call resultaat_invoegen("2-STRUCTUURREEKSEN-1-LOK-HOK-...--beginletter invullen na bekijken woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    ElseIf lbTel3.Text = "101" And Totaal = "48" Then
        Call resultaat_invoegen("3-STRUCTUURREEKSEN-1-DAN-KAN-...--beginletter invullen na bekijken woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    ElseIf lbTel4.Text = "101" And Totaal = "48" Then
        Call resultaat_invoegen("4-STRUCTUURREEKSEN-1-MET-PET-...--beginletter invullen na bekijken woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    ElseIf lbTel5.Text = "101" And Totaal = "48" Then
        Call resultaat_invoegen("5-STRUCTUURREEKSEN-1-BIM-KIM-...--beginletter invullen na bekijken woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    ElseIf lbTel6.Text = "101" And Totaal = "48" Then
        ' Series 6 shares its label's middle part with series 1, just as the two share a word
        ' list. The same holds for 7 with 2, 8 with 3, 9 with 4 and 10 with 5.
        Call resultaat_invoegen("6-STRUCTUURREEKSEN-1-BAL-DAL-...--beginletter invullen na beluisteren woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    ElseIf lbTel7.Text = "101" And Totaal = "48" Then
        Call resultaat_invoegen("7-STRUCTUURREEKSEN-1-LOK-HOK-...--beginletter invullen na beluisteren woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    ElseIf lbTel8.Text = "101" And Totaal = "48" Then
        Call resultaat_invoegen("8-STRUCTUURREEKSEN-1-DAN-KAN-...--beginletter invullen na beluisteren woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    ElseIf lbTel9.Text = "101" And Totaal = "48" Then
        Call resultaat_invoegen("9-STRUCTUURREEKSEN-1-MET-PET-...--beginletter invullen na beluisteren woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    ElseIf lbTel10.Text = "101" And Totaal = "48" Then
        ' Series 10 records with the same arguments as the others. Only its leading number and
        ' label text differ.
        Call resultaat_invoegen("10-STRUCTUURREEKSEN-1-BIM-KIM-...--beginletter invullen na beluiteren woord",
                                tbFam.Text, tbNaam.Text,
                                Goed, Fout,
                                voldoende.Text)
    End If

    '============================================================= volgende opdracht menu
    If lbTel1.Text = "101" And Totaal = "48" And op = "48" Then
      ' op minus 48 is the error count behind each message. For example, 48 gives "alles juist",
      ' 49 gives one error and 52 gives four errors. A pass points the menu to the next series
      ' number and a fail points to the same number again, so series 1 at 53 or more sends the
      ' child back to number 1.
      picBlij.Visible = True
      ' Each step shows one picture and sets lbEv1 and lbEv3. This method sets picBlij, picFier
      ' and picSip only to visible and never hides any of them.
      lbEv1.Text = "al-les juist ! bra-vo,"
      ' On a pass the menu number is the series number plus one, so series 1 points to 2.
      lbEv3.Text = "kies nu in het me-nu  num-mer 2."

    ElseIf lbTel1.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      ' op "49" gives one error, which still shows picBlij, the same picture as a clean run.
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 2."
    ElseIf lbTel1.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 2."
    ElseIf lbTel1.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 2."
    ElseIf lbTel1.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 2."
    ElseIf lbTel1.Text = "101" And Totaal = "48" And op >= "53" Then
      ' picSip marks a fail. picBlij is used for zero or one error, and picFier for the passing
      ' counts in between.
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      ' On a fail the menu number is the series itself, so the child repeats series 1.
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 1."

    ElseIf lbTel2.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 2 uses the same six steps as series 1. It points to 3 on a pass and back to 2 on a
      ' fail.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 3."

    ElseIf lbTel2.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 3."
    ElseIf lbTel2.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 3."
    ElseIf lbTel2.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 3."
    ElseIf lbTel2.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 3."
    ElseIf lbTel2.Text = "101" And Totaal = "48" And op >= "53" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      ' These fail texts stay in line with the "-" sign only while both blocks use 53 as the limit
      ' for series 1 to 5.
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 2."

    ElseIf lbTel3.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 3 follows the same pattern: 4 on a pass, 3 on a fail.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 4."

    ElseIf lbTel3.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 4."
    ElseIf lbTel3.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 4."
    ElseIf lbTel3.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 4."
    ElseIf lbTel3.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 4."
    ElseIf lbTel3.Text = "101" And Totaal = "48" And op >= "53" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 3."

    ElseIf lbTel4.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 4 follows the same pattern: 5 on a pass, 4 on a fail.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 5."

    ElseIf lbTel4.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 5."
    ElseIf lbTel4.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 5."
    ElseIf lbTel4.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 5."
    ElseIf lbTel4.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 5."
    ElseIf lbTel4.Text = "101" And Totaal = "48" And op >= "53" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 4."

    ElseIf lbTel5.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 5 points to 6 on a pass, which moves the child from the looking series to the first
      ' listening series.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 6."

    ElseIf lbTel5.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 6."
    ElseIf lbTel5.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 6."
    ElseIf lbTel5.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 6."
    ElseIf lbTel5.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 6."
    ElseIf lbTel5.Text = "101" And Totaal = "48" And op >= "53" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 5."

    ElseIf lbTel6.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 6 has eight steps instead of six, because its fail step starts at 55.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 7."

    ElseIf lbTel6.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 7."
    ElseIf lbTel6.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 7."
    ElseIf lbTel6.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 7."
    ElseIf lbTel6.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 7."
    ElseIf lbTel6.Text = "101" And Totaal = "48" And op = "53" Then
      ' Series 6 to 10 allow up to six errors before failing, two more than series 1 to 5. That is
      ' why they have extra steps for 53 and 54.
      picFier.Visible = True
      lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 7."
    ElseIf lbTel6.Text = "101" And Totaal = "48" And op = "54" Then
      picFier.Visible = True
      lbEv1.Text = "zes   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 7."
    ElseIf lbTel6.Text = "101" And Totaal = "48" And op >= "55" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      ' A fail in series 6 sends the child back to number 6, not to number 1.
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 6."

    ElseIf lbTel7.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 7 uses the same eight steps: 8 on a pass, 7 on a fail.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 8."

    ElseIf lbTel7.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 8."
    ElseIf lbTel7.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 8."
    ElseIf lbTel7.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 8."
    ElseIf lbTel7.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 8."
    ElseIf lbTel7.Text = "101" And Totaal = "48" And op = "53" Then
      picFier.Visible = True
      lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 8."
    ElseIf lbTel7.Text = "101" And Totaal = "48" And op = "54" Then
      picFier.Visible = True
      lbEv1.Text = "zes   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 8."
    ElseIf lbTel7.Text = "101" And Totaal = "48" And op >= "55" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 7."

    ElseIf lbTel8.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 8 uses the same eight steps: 9 on a pass, 8 on a fail.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 9."

    ElseIf lbTel8.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 9."
    ElseIf lbTel8.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 9."
    ElseIf lbTel8.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 9."
    ElseIf lbTel8.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 9."
    ElseIf lbTel8.Text = "101" And Totaal = "48" And op = "53" Then
      picFier.Visible = True
      lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 9."
    ElseIf lbTel8.Text = "101" And Totaal = "48" And op = "54" Then
      picFier.Visible = True
      lbEv1.Text = "zes   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 9."
    ElseIf lbTel8.Text = "101" And Totaal = "48" And op >= "55" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 8."

    ElseIf lbTel9.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 9 uses the same eight steps: 10 on a pass, 9 on a fail.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 10."

    ElseIf lbTel9.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 10."
    ElseIf lbTel9.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 10."
    ElseIf lbTel9.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 10."
    ElseIf lbTel9.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 10."
    ElseIf lbTel9.Text = "101" And Totaal = "48" And op = "53" Then
      picFier.Visible = True
      lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 10."
    ElseIf lbTel9.Text = "101" And Totaal = "48" And op = "54" Then
      picFier.Visible = True
      lbEv1.Text = "zes   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "kies nu in het me-nu  num-mer 10."
    ElseIf lbTel9.Text = "101" And Totaal = "48" And op >= "55" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 9."

    ElseIf lbTel10.Text = "101" And Totaal = "48" And op = "48" Then
      ' Series 10 keeps the same pictures and first lines as the other listening series. Only
      ' lbEv3 changes on a pass.
      picBlij.Visible = True
      lbEv1.Text = "al-les juist ! bra-vo,"
      ' The last series has no next menu item. A pass tells the child to stop, while a fail still
      ' points back to number 10.
      lbEv3.Text = "je mag stop-pen."

    ElseIf lbTel10.Text = "101" And Totaal = "48" And op = "49" Then
      picBlij.Visible = True
      lbEv1.Text = "maar één fout !  flink zo,"
      lbEv3.Text = "je mag stop-pen."
    ElseIf lbTel10.Text = "101" And Totaal = "48" And op = "50" Then
      picFier.Visible = True
      lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
      lbEv3.Text = "je mag stop-pen."
    ElseIf lbTel10.Text = "101" And Totaal = "48" And op = "51" Then
      picFier.Visible = True
      lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
      lbEv3.Text = "je mag stop-pen."
    ElseIf lbTel10.Text = "101" And Totaal = "48" And op = "52" Then
      picFier.Visible = True
      lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "je mag stop-pen."
    ElseIf lbTel10.Text = "101" And Totaal = "48" And op = "53" Then
      picFier.Visible = True
      lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "je mag stop-pen."
    ElseIf lbTel10.Text = "101" And Totaal = "48" And op = "54" Then
      picFier.Visible = True
      lbEv1.Text = "zes   fou-ten ! toch nog goed ge-werkt,"
      lbEv3.Text = "je mag stop-pen."
    ElseIf lbTel10.Text = "101" And Totaal = "48" And op >= "55" Then
      picSip.Visible = True
      lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
      ' At 55 or more the fail step matches, the same limit that gave "-" and logoff.wav above, so
      ' the sign, the sound and this text agree for series 10.
      lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 10."
    End If


  End Sub


End Class
