' Holds the form's control fields and the handlers for its level menu and its two stop commands.
' Each level handler shows the chosen level as text on a row of labels: it writes "1+" to that
' level's label and "0" to the labels around it. Nothing else records the level, so any code that
' needs it must read these labels. The controls are declared WithEvents, which lets a Handles
' clause on any part of this Partial class attach a method to their events. Both stop commands end
' the program in the same way.
Partial Public Class PuzzleForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Puzzle1bLabel As System.Windows.Forms.Label
    Friend WithEvents Puzzle2bLabel As System.Windows.Forms.Label
    Friend WithEvents Puzzle4bLabel As System.Windows.Forms.Label
    Friend WithEvents Puzzle3bLabel As System.Windows.Forms.Label
    Friend WithEvents Puzzle2Label As System.Windows.Forms.Label
    Friend WithEvents Puzzle3Label As System.Windows.Forms.Label
    Friend WithEvents Puzzle4Label As System.Windows.Forms.Label
    Friend WithEvents Puzzle1aLabel As System.Windows.Forms.Label
    Friend WithEvents Puzzle2aLabel As System.Windows.Forms.Label
    Friend WithEvents Puzzle1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so a Tick handler can change the labels
    ''' and panels of this form directly, without Invoke.
    ''' </summary>
    Friend WithEvents Timer4000 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' audio and audio1 are ActiveX wrappers around Windows Media Player, so the player's COM
    ''' component must be registered on the machine for the form to build them.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents mnAudio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtraMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents audio1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents OffLabel As System.Windows.Forms.Label
    Friend WithEvents OnPicture As System.Windows.Forms.PictureBox
    Friend WithEvents OffButton As System.Windows.Forms.Button
    Friend WithEvents OnButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaring this Process component WithEvents lets a handler receive its Exited event, but the
    ''' Process raises that event only when EnableRaisingEvents is True.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents ExerciseButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents NameLabel1 As System.Windows.Forms.Label
    Friend WithEvents NameLabel4 As System.Windows.Forms.Label
    Friend WithEvents NameLabel0 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NameLabel3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel5 As System.Windows.Forms.Label
    Friend WithEvents NameLabel2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents Picture As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The WebBrowser control raises its navigation events on the UI thread, like the other
    ''' controls declared here.
    ''' </summary>
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents EvaluationLabel1 As System.Windows.Forms.Label
    Friend WithEvents EvaluationLabel2 As System.Windows.Forms.Label
    Friend WithEvents EvaluationLabel3 As System.Windows.Forms.Label
    Friend WithEvents punten As System.Windows.Forms.Panel
    ''' <summary>
    ''' These ten labels form the row that the level menu handlers write. The row runs from
    ''' SeriesCounter1 to SeriesCounter10, with SeriesCounter2, SeriesCounter3, SeriesCounter6 and SeriesCounter9 in
    ''' between. The number at the end of each name gives its place in the row, whatever the prefix
    ''' says.
    ''' </summary>
    Friend WithEvents SeriesCounter10 As System.Windows.Forms.Label
    Friend WithEvents SeriesCounter9 As System.Windows.Forms.Label
    Friend WithEvents SeriesCounter8 As System.Windows.Forms.Label
    Friend WithEvents SeriesCounter5 As System.Windows.Forms.Label
    Friend WithEvents SeriesCounter6 As System.Windows.Forms.Label
    Friend WithEvents SeriesCounter7 As System.Windows.Forms.Label
    Friend WithEvents SeriesCounter4 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents OperationCountLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesCounter1 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents SeriesCounter3 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TotalCountLabel As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label

    ''' <summary>
    ''' The marker "1+" is plain label text, not a number, so the selected level is found by looking
    ''' for the label that holds "1+". After level one is chosen, SeriesCounter1 reads "1+" and
    ''' SeriesCounter2 through SeriesCounter10 read "0".
    ''' </summary>
    Private Sub mn1_Click(sender As Object, e As EventArgs) Handles MenuItem1.Click
        SeriesCounter1.Text = "1+"
        SeriesCounter2.Text = "0"
        SeriesCounter3.Text = "0"
        SeriesCounter4.Text = "0"
        SeriesCounter5.Text = "0"
        SeriesCounter6.Text = "0"
        SeriesCounter7.Text = "0"
        SeriesCounter8.Text = "0"
        SeriesCounter9.Text = "0"
        SeriesCounter10.Text = "0"
    End Sub

    ''' <summary>
    ''' Level two marks the second place, SeriesCounter2, and writes "0" to the rest of the row.
    ''' </summary>
    Private Sub mn2_Click(sender As Object, e As EventArgs) Handles MenuItem2.Click
        ' The ten assignments run in one UI event with no message pumping in between, so the form
        ' repaints only after the handler returns. The user never sees the row halfway through a
        ' change, with two markers or none.
        SeriesCounter1.Text = "0"
        SeriesCounter2.Text = "1+"
        SeriesCounter3.Text = "0"
        SeriesCounter4.Text = "0"
        SeriesCounter5.Text = "0"
        SeriesCounter6.Text = "0"
        SeriesCounter7.Text = "0"
        SeriesCounter8.Text = "0"
        SeriesCounter9.Text = "0"
        SeriesCounter10.Text = "0"
    End Sub

    ''' <summary>
    ''' Level three marks the third place, SeriesCounter3.
    ''' </summary>
    Private Sub mn3_Click(sender As Object, e As EventArgs) Handles MenuItem3.Click
        ' Example of a switch: if level two was chosen before, SeriesCounter2 changes from "1+" to
        ' "0" and SeriesCounter3 changes from "0" to "1+". The other labels written here keep "0".
        SeriesCounter1.Text = "0"
        SeriesCounter2.Text = "0"
        SeriesCounter3.Text = "1+"
        SeriesCounter4.Text = "0"
        SeriesCounter5.Text = "0"
        SeriesCounter6.Text = "0"
        SeriesCounter7.Text = "0"
        SeriesCounter8.Text = "0"
        SeriesCounter9.Text = "0"

    End Sub

    ''' <summary>
    ''' Level four marks the fourth place, SeriesCounter4.
    ''' </summary>
    Private Sub mn4_Click(sender As Object, e As EventArgs) Handles MenuItem4.Click
        ' Each label is written on its own, so the order of the assignments does not change the
        ' result. Adding a place to the row means adding a line for the new label in every level
        ' handler, with "1+" only in its own handler.
        SeriesCounter1.Text = "0"
        SeriesCounter2.Text = "0"
        SeriesCounter3.Text = "0"
        SeriesCounter4.Text = "1+"
        SeriesCounter5.Text = "0"
        SeriesCounter6.Text = "0"
        SeriesCounter7.Text = "0"
        SeriesCounter8.Text = "0"
        SeriesCounter9.Text = "0"
        SeriesCounter10.Text = "0"
    End Sub

    ''' <summary>
    ''' Level five marks the fifth place, SeriesCounter5.
    ''' </summary>
    Private Sub mn5_Click(sender As Object, e As EventArgs) Handles MenuItem5.Click
        ' Same pattern with the marker on the fifth place. Choosing the same level twice leaves
        ' the row as it is, because the writes are absolute and do not count up.
        SeriesCounter1.Text = "0"
        SeriesCounter2.Text = "0"
        SeriesCounter3.Text = "0"
        SeriesCounter4.Text = "0"
        SeriesCounter5.Text = "1+"
        SeriesCounter6.Text = "0"
        SeriesCounter7.Text = "0"
        SeriesCounter8.Text = "0"
        SeriesCounter9.Text = "0"
        SeriesCounter10.Text = "0"
    End Sub

    ''' <summary>
    ''' Level six marks the sixth place, SeriesCounter6.
    ''' </summary>
    Private Sub mn6_Click(sender As Object, e As EventArgs) Handles MenuItem6.Click
        ' Example: choosing level six after level five moves "1+" from SeriesCounter5 to
        ' SeriesCounter6 and writes "0" to SeriesCounter1 through SeriesCounter5 and to
        ' SeriesCounter7 through SeriesCounter9.
        SeriesCounter1.Text = "0"
        SeriesCounter2.Text = "0"
        SeriesCounter3.Text = "0"
        SeriesCounter4.Text = "0"
        SeriesCounter5.Text = "0"
        SeriesCounter6.Text = "1+"
        SeriesCounter7.Text = "0"
        SeriesCounter8.Text = "0"
        SeriesCounter9.Text = "0"
    End Sub

    ''' <summary>
    ''' Level seven marks the seventh place, SeriesCounter7.
    ''' </summary>
    Private Sub mn7_Click(sender As Object, e As EventArgs) Handles MenuItem7.Click
        ' Same pattern with the marker on the seventh place. These labels are set only from menu
        ' clicks in this code, so their text stays fixed until another level is chosen.
        SeriesCounter1.Text = "0"
        SeriesCounter2.Text = "0"
        SeriesCounter3.Text = "0"
        SeriesCounter4.Text = "0"
        SeriesCounter5.Text = "0"
        SeriesCounter6.Text = "0"
        SeriesCounter7.Text = "1+"
        SeriesCounter8.Text = "0"
        SeriesCounter9.Text = "0"
        SeriesCounter10.Text = "0"
    End Sub

    ''' <summary>
    ''' Level eight marks the eighth place, SeriesCounter8.
    ''' </summary>
    Private Sub mn8_Click(sender As Object, e As EventArgs) Handles MenuItem8.Click
        ' Same pattern with the marker on the eighth place. Nothing here checks the old value, so
        ' the outcome does not depend on which level was chosen before.
        SeriesCounter1.Text = "0"
        SeriesCounter2.Text = "0"
        SeriesCounter3.Text = "0"
        SeriesCounter4.Text = "0"
        SeriesCounter5.Text = "0"
        SeriesCounter6.Text = "0"
        SeriesCounter7.Text = "0"
        SeriesCounter8.Text = "1+"
        SeriesCounter9.Text = "0"
        SeriesCounter10.Text = "0"
    End Sub

    ''' <summary>
    ''' Level nine marks the ninth place, SeriesCounter9. No menu handler here ever writes "1+" to the
    ''' tenth label, SeriesCounter10.
    ''' </summary>
    Private Sub mn9_Click(sender As Object, e As EventArgs) Handles MenuItem9.Click
        ' This is the highest place any level handler marks. After it runs, SeriesCounter9 reads
        ' "1+" and SeriesCounter1 through SeriesCounter8 read "0".
        SeriesCounter1.Text = "0"
        SeriesCounter2.Text = "0"
        SeriesCounter3.Text = "0"
        SeriesCounter4.Text = "0"
        SeriesCounter5.Text = "0"
        SeriesCounter6.Text = "0"
        SeriesCounter7.Text = "0"
        SeriesCounter8.Text = "0"
        SeriesCounter9.Text = "1+"
    End Sub

    ''' <summary>
    ''' The End statement stops the program at once. FormClosing and FormClosed handlers do not run
    ''' and Dispose is not called, so anything that must be saved or released has to be done before
    ''' this line.
    ''' </summary>
    Private Sub mnStop_Click(sender As Object, e As EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' The button ends the program exactly as the menu item does. If one stop path is changed, for
    ''' example to close the form in the normal way, the other should be changed with it so both
    ''' behave alike.
    ''' </summary>
    Private Sub btStop_Click(sender As Object, e As EventArgs) Handles btStop.Click
        End
    End Sub


End Class
