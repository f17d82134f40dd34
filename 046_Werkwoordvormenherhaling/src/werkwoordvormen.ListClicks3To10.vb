' Handles clicks on the eight answer labels lb3y through lb10y of the werkwoordvormen form by
' checking the clicked label against the values currently shown in lbTel3 and lbTel4. If the label
' already shows one of its seven answers, the click only makes picx visible. Otherwise the first
' matching counter test in the handler's chain writes the matching sentence or phrase into the
' label, recolors it, and shows goedx with either goed1 or goed2. No match shows fout2 and foutx
' instead. The handlers keep no state of their own, so each result depends only on the label's
' text and the two counter labels at the moment of the click.
Option Strict Off
Option Explicit On
Partial Public Class werkwoordvormen
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region 
	''' <summary>
	''' The branch order matters here: the label's own text is tested first. A label that was
	''' already filled in never reaches the counter tests again, so it cannot change its text or be
	''' scored twice.
	''' </summary>
	Private Sub lb3y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3y.Click
		' Or, unlike OrElse, evaluates all seven comparisons, but each is a plain case-sensitive
		' string test, so the result is the same. The list must hold exactly the texts written by
		' the branches below, or a filled-in label would fall through to the counter tests again.
		If lb3y.Text = "Joke heeft uitgekeken." Or lb3y.Text = "Erik lachte." Or lb3y.Text = "De vrienden vertelden." Or lb3y.Text = "Ze hebben flink doorgestapt." Or lb3y.Text = "Je bewonderde toen." Or lb3y.Text = "botsende auto's" Or lb3y.Text = "roepende supporters" Then
			' On a repeat click of a filled-in label only picx appears; the goed and fout
			' indicators are left as they are.
			picx.Visible = True
		ElseIf lbTel3.Text = "2" Then 
			' lbTel3 is tested before lbTel4, so when both counters hold a listed value the lbTel3
			' branch wins. Example: with lbTel3 = "2", this text and goed1 appear whatever lbTel4
			' shows. The test compares text, so "02" or " 2" would not match.
			lb3y.Text = "Joke heeft uitgekeken."
			' A Bisque background with purple text marks a label as answered; every branch of
			' every handler here uses the same pair.
			lb3y.BackColor = System.Drawing.Color.Bisque
			lb3y.ForeColor = System.Drawing.Color.Purple
			' Whether goed1 or goed2 appears is fixed for each answer, not for each label; goedx
			' is shown with either one.
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "3" Then 
			lb3y.Text = "Erik lachte."
			lb3y.BackColor = System.Drawing.Color.Bisque
			lb3y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "6" Then 
			lb3y.Text = "De vrienden vertelden."
			lb3y.BackColor = System.Drawing.Color.Bisque
			lb3y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "7" Then 
			lb3y.Text = "Ze hebben flink doorgestapt."
			lb3y.BackColor = System.Drawing.Color.Bisque
			lb3y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "2" Then 
			lb3y.Text = "Je bewonderde toen."
			lb3y.BackColor = System.Drawing.Color.Bisque
			lb3y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "8" Then 
			lb3y.Text = "botsende auto's"
			lb3y.BackColor = System.Drawing.Color.Bisque
			lb3y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "9" Then 
			lb3y.Text = "roepende supporters"
			lb3y.BackColor = System.Drawing.Color.Bisque
			lb3y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		Else
			' No counter value matched, so the label text and colors stay unchanged and the same
			' label can still be answered correctly on a later click.
			fout2.Visible = True
			foutx.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Same pattern for lb4y, with lbTel3 values 1, 4, 5, 7 and lbTel4 values 3, 5, 10. Counter
	''' values are shared between labels: lbTel3 = "7" is also accepted by lb3y, lb6y and lb7y, so
	''' more than one label can be correct at the same moment.
	''' </summary>
	Private Sub lb4y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4y.Click
		' The list covers all seven texts this handler can write, including the two from the
		' lbTel4 branches, "Gerd botste toen." and "De meisjes riepen toen.".
		If lb4y.Text = "Peter wachtte." Or lb4y.Text = "De boef is aangehouden." Or lb4y.Text = "neerdwarrelende sneeuwvlokjes" Or lb4y.Text = "al beginnend" Or lb4y.Text = "bewonderende blikken" Or lb4y.Text = "Gerd botste toen." Or lb4y.Text = "De meisjes riepen toen." Then
			picx.Visible = True
		ElseIf lbTel3.Text = "1" Then 
			lb4y.Text = "Peter wachtte."
			lb4y.BackColor = System.Drawing.Color.Bisque
			lb4y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "4" Then 
			lb4y.Text = "De boef is aangehouden."
			lb4y.BackColor = System.Drawing.Color.Bisque
			lb4y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "5" Then 
			lb4y.Text = "neerdwarrelende sneeuwvlokjes"
			lb4y.BackColor = System.Drawing.Color.Bisque
			lb4y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "7" Then 
			lb4y.Text = "al beginnend"
			lb4y.BackColor = System.Drawing.Color.Bisque
			lb4y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "3" Then 
			lb4y.Text = "bewonderende blikken"
			lb4y.BackColor = System.Drawing.Color.Bisque
			lb4y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "5" Then 
			lb4y.Text = "Gerd botste toen."
			lb4y.BackColor = System.Drawing.Color.Bisque
			lb4y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "10" Then 
			lb4y.Text = "De meisjes riepen toen."
			lb4y.BackColor = System.Drawing.Color.Bisque
			lb4y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		Else
			' Wrong label for the current counters: only fout2 and foutx are shown, and lb4y stays
			' open for a later click.
			fout2.Visible = True
			foutx.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' lb5y answers to lbTel3 values 1, 3, 5, 8 and lbTel4 values 4, 5, 11. lbTel4 = "5" is shared
	''' with lb4y, which shows goed1 for it, while this handler shows goed2.
	''' </summary>
	Private Sub lb5y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5y.Click
		' "Heb je het gevonden ?" has a space before the question mark. This check and the
		' assignment below must keep exactly the same spelling, or the repeat-click test fails and
		' the label is scored again.
		If lb5y.Text = "Wij verliezen." Or lb5y.Text = "Greet straalde." Or lb5y.Text = "Kathleen wordt verwelkomd." Or lb5y.Text = "Jullie bakken pannenkoeken." Or lb5y.Text = "Daar heeft het gebrand." Or lb5y.Text = "Het gebeurde toen." Or lb5y.Text = "Heb je het gevonden ?" Then
			picx.Visible = True
		ElseIf lbTel3.Text = "1" Then 
			lb5y.Text = "Wij verliezen."
			lb5y.BackColor = System.Drawing.Color.Bisque
			lb5y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "3" Then 
			lb5y.Text = "Greet straalde."
			lb5y.BackColor = System.Drawing.Color.Bisque
			lb5y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "5" Then 
			lb5y.Text = "Kathleen wordt verwelkomd."
			lb5y.BackColor = System.Drawing.Color.Bisque
			lb5y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "8" Then 
			lb5y.Text = "Jullie bakken pannenkoeken."
			lb5y.BackColor = System.Drawing.Color.Bisque
			lb5y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "4" Then 
			lb5y.Text = "Daar heeft het gebrand."
			lb5y.BackColor = System.Drawing.Color.Bisque
			lb5y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "5" Then 
			lb5y.Text = "Het gebeurde toen."
			lb5y.BackColor = System.Drawing.Color.Bisque
			lb5y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "11" Then 
			lb5y.Text = "Heb je het gevonden ?"
			lb5y.BackColor = System.Drawing.Color.Bisque
			lb5y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		Else
			fout2.Visible = True
			foutx.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' lb6y answers to lbTel3 values 1, 4, 6, 7 and lbTel4 values 2, 7, 10. Example: lbTel3 = "3"
	''' with lbTel4 = "7" skips all four lbTel3 tests and the lbTel4 = "2" test, writes "Het is
	''' gebeurd." and shows goed1.
	''' </summary>
	Private Sub lb6y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6y.Click
		If lb6y.Text = "Ik verloor." Or lb6y.Text = "oplettende leerlingen" Or lb6y.Text = "Luc en Els zweetten toen." Or lb6y.Text = "We hebben gezwommen." Or lb6y.Text = "Het haardvuur brandde toen." Or lb6y.Text = "Het is gebeurd." Or lb6y.Text = "Gerda vond toen." Then
			picx.Visible = True
		ElseIf lbTel3.Text = "1" Then 
			lb6y.Text = "Ik verloor."
			lb6y.BackColor = System.Drawing.Color.Bisque
			lb6y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "4" Then 
			lb6y.Text = "oplettende leerlingen"
			lb6y.BackColor = System.Drawing.Color.Bisque
			lb6y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "6" Then 
			lb6y.Text = "Luc en Els zweetten toen."
			lb6y.BackColor = System.Drawing.Color.Bisque
			lb6y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "7" Then 
			lb6y.Text = "We hebben gezwommen."
			lb6y.BackColor = System.Drawing.Color.Bisque
			lb6y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "2" Then 
			lb6y.Text = "Het haardvuur brandde toen."
			lb6y.BackColor = System.Drawing.Color.Bisque
			lb6y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "7" Then 
			lb6y.Text = "Het is gebeurd."
			lb6y.BackColor = System.Drawing.Color.Bisque
			lb6y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "10" Then 
			lb6y.Text = "Gerda vond toen."
			lb6y.BackColor = System.Drawing.Color.Bisque
			lb6y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		Else
			' The fallthrough case is the same as in the other handlers: fout indicators only,
			' with the label untouched.
			fout2.Visible = True
			foutx.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' lb7y answers to lbTel3 values 2, 3, 5, 7 and lbTel4 values 1, 8, 9. Because lbTel4 is tested
	''' second, lbTel3 = "5" with lbTel4 = "1" writes "Ik heb je gezien.", not "De lamp brandt nu.".
	''' </summary>
	Private Sub lb7y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7y.Click
		' The seven texts mix full sentences with phrases such as "al gebeurend". Each match is
		' exact and case-sensitive, so the spelling here must equal the assignments below.
		If lb7y.Text = "toegelopen helpers" Or lb7y.Text = "De auto's botsten." Or lb7y.Text = "Ik heb je gezien." Or lb7y.Text = "Het vliegtuig is neergestort." Or lb7y.Text = "De lamp brandt nu." Or lb7y.Text = "al gebeurend" Or lb7y.Text = "al vindend" Then
			picx.Visible = True
		ElseIf lbTel3.Text = "2" Then 
			lb7y.Text = "toegelopen helpers"
			lb7y.BackColor = System.Drawing.Color.Bisque
			lb7y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "3" Then 
			lb7y.Text = "De auto's botsten."
			lb7y.BackColor = System.Drawing.Color.Bisque
			lb7y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "5" Then 
			lb7y.Text = "Ik heb je gezien."
			lb7y.BackColor = System.Drawing.Color.Bisque
			lb7y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "7" Then 
			lb7y.Text = "Het vliegtuig is neergestort."
			lb7y.BackColor = System.Drawing.Color.Bisque
			lb7y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "1" Then 
			lb7y.Text = "De lamp brandt nu."
			lb7y.BackColor = System.Drawing.Color.Bisque
			lb7y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "8" Then 
			lb7y.Text = "al gebeurend"
			lb7y.BackColor = System.Drawing.Color.Bisque
			lb7y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "9" Then 
			lb7y.Text = "al vindend"
			lb7y.BackColor = System.Drawing.Color.Bisque
			lb7y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		Else
			fout2.Visible = True
			' No counter value matched lb7y, so the fout indicators appear and the label keeps its
			' current text.
			foutx.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' lb8y answers to lbTel3 values 2, 3, 5, 8 and lbTel4 values 3, 6, 12. It shares lbTel4 = "12"
	''' with lb10y and lbTel4 = "3" with lb4y.
	''' </summary>
	Private Sub lb8y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8y.Click
		If lb8y.Text = "beschadigd beeld" Or lb8y.Text = "De deelnemers schaatsen." Or lb8y.Text = "krakend geluid" Or lb8y.Text = "Kelly slaapt." Or lb8y.Text = "brandend huis" Or lb8y.Text = "Het gebeurt nu." Or lb8y.Text = "Ik vind nu." Then
			picx.Visible = True
		ElseIf lbTel3.Text = "2" Then 
			lb8y.Text = "beschadigd beeld"
			lb8y.BackColor = System.Drawing.Color.Bisque
			lb8y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "3" Then 
			lb8y.Text = "De deelnemers schaatsen."
			lb8y.BackColor = System.Drawing.Color.Bisque
			lb8y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "5" Then 
			lb8y.Text = "krakend geluid"
			lb8y.BackColor = System.Drawing.Color.Bisque
			lb8y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "8" Then 
			lb8y.Text = "Kelly slaapt."
			lb8y.BackColor = System.Drawing.Color.Bisque
			lb8y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "3" Then 
			lb8y.Text = "brandend huis"
			lb8y.BackColor = System.Drawing.Color.Bisque
			lb8y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "6" Then 
			lb8y.Text = "Het gebeurt nu."
			lb8y.BackColor = System.Drawing.Color.Bisque
			lb8y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "12" Then 
			lb8y.Text = "Ik vind nu."
			lb8y.BackColor = System.Drawing.Color.Bisque
			lb8y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		Else
			fout2.Visible = True
			' Unmatched click on lb8y: fout2 and foutx are shown and nothing else changes.
			foutx.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' lb9y answers to lbTel3 values 2, 4, 5, 8 and lbTel4 values 2, 6, 9. Example: lbTel3 = "6"
	''' with lbTel4 = "6" passes every lbTel3 test and the lbTel4 = "2" test, writes "Wij spelen
	''' nu." and shows goed2.
	''' </summary>
	Private Sub lb9y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9y.Click
		' "Heb je goed geslapen ?" carries the same space before the question mark as its
		' assignment below; the two must stay identical.
		If lb9y.Text = "al beslissend" Or lb9y.Text = "Heb je goed geslapen ?" Or lb9y.Text = "al flitsend" Or lb9y.Text = "De kinderen zongen." Or lb9y.Text = "Erica keek toen." Or lb9y.Text = "Wij spelen nu." Or lb9y.Text = "al rustend" Then
			picx.Visible = True
		ElseIf lbTel3.Text = "2" Then 
			lb9y.Text = "al beslissend"
			lb9y.BackColor = System.Drawing.Color.Bisque
			lb9y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "4" Then 
			lb9y.Text = "Heb je goed geslapen ?"
			lb9y.BackColor = System.Drawing.Color.Bisque
			lb9y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "5" Then 
			lb9y.Text = "al flitsend"
			lb9y.BackColor = System.Drawing.Color.Bisque
			lb9y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "8" Then 
			lb9y.Text = "De kinderen zongen."
			lb9y.BackColor = System.Drawing.Color.Bisque
			lb9y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "2" Then 
			lb9y.Text = "Erica keek toen."
			lb9y.BackColor = System.Drawing.Color.Bisque
			lb9y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "6" Then 
			lb9y.Text = "Wij spelen nu."
			lb9y.BackColor = System.Drawing.Color.Bisque
			lb9y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "9" Then 
			lb9y.Text = "al rustend"
			lb9y.BackColor = System.Drawing.Color.Bisque
			lb9y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		Else
			fout2.Visible = True
			' No counter value matched lb9y, so only the fout indicators are made visible.
			foutx.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' lb10y answers to lbTel3 values 1, 3, 6, 8 and lbTel4 values 4, 8, 12. Example: lbTel3 = "4"
	''' with lbTel4 = "8" misses every lbTel3 branch and the lbTel4 = "4" branch, so the label shows
	''' "al spelend" with goed1, and a later click on it only shows picx.
	''' </summary>
	Private Sub lb10y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10y.Click
		If lb10y.Text = "De hond blafte." Or lb10y.Text = "Mijn armen zwollen." Or lb10y.Text = "De oma's keken." Or lb10y.Text = "Mijn neef overleed plots." Or lb10y.Text = "Oom heeft gekeken." Or lb10y.Text = "al spelend" Or lb10y.Text = "Jullie rusten nu." Then
			picx.Visible = True
		ElseIf lbTel3.Text = "1" Then 
			lb10y.Text = "De hond blafte."
			lb10y.BackColor = System.Drawing.Color.Bisque
			lb10y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "3" Then 
			lb10y.Text = "Mijn armen zwollen."
			lb10y.BackColor = System.Drawing.Color.Bisque
			lb10y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "6" Then 
			lb10y.Text = "De oma's keken."
			lb10y.BackColor = System.Drawing.Color.Bisque
			lb10y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "8" Then 
			lb10y.Text = "Mijn neef overleed plots."
			lb10y.BackColor = System.Drawing.Color.Bisque
			lb10y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "4" Then 
			lb10y.Text = "Oom heeft gekeken."
			lb10y.BackColor = System.Drawing.Color.Bisque
			lb10y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "8" Then 
			lb10y.Text = "al spelend"
			lb10y.BackColor = System.Drawing.Color.Bisque
			lb10y.ForeColor = System.Drawing.Color.Purple
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "12" Then 
			lb10y.Text = "Jullie rusten nu."
			lb10y.BackColor = System.Drawing.Color.Bisque
			lb10y.ForeColor = System.Drawing.Color.Purple
			goed2.Visible = True
			goedx.Visible = True
		Else
			' fout2, foutx and the goed indicators are only ever made visible in these handlers;
			' none of them hides any indicator again.
			fout2.Visible = True
			foutx.Visible = True
		End If
	End Sub
End Class
