' What every part's tests share: a form is driven as a user drives it, and the results database is read back.
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

Public Module FormTest

    ''' <summary>Shows the form, as the program's start does, and lets it draw.</summary>
    Public Function Open(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Opens the form, fills in the name panel as Tim Peeters, closes it and lets Timer100 start exercise one.</summary>
    Public Function Begin(Of T As {Form, New})() As T
        Dim form = Open(Of T)()
        CType(Member(form, "tbNaam"), Control).Text = "Tim"
        CType(Member(form, "tbFam"), Control).Text = "Peeters"
        Click(Member(form, "btSluit"))
        Tick(CType(Member(form, "Timer100"), Timer))
        Return form
    End Function

    ''' <summary>A control or timer of the form, by the name the designer gives it.</summary>
    Private Function Member(form As Form, name As String) As Object
        Const anyAccess = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
        Dim declared = form.GetType().GetProperty(name, anyAccess)
        Return If(declared IsNot Nothing, declared.GetValue(form), form.GetType().GetField(name, anyAccess).GetValue(form))
    End Function

    ''' <summary>A click on a menu entry, button, label or picture: the control's own Click event.</summary>
    Public Sub Click(target As Object)
        If TypeOf target Is ToolStripItem Then
            CType(target, ToolStripItem).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>One tick of a timer, as its interval's end gives it.</summary>
    Public Sub Tick(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>The ids of the running processes whose command line names the program.</summary>
    Public Function Running(program As String) As List(Of Integer)
        Dim ids As New List(Of Integer)()
        For Each dir As String In Directory.GetDirectories("/proc")
            Dim id As Integer
            If Integer.TryParse(Path.GetFileName(dir), id) Then
                Try
                    If File.ReadAllText(dir & "/cmdline").Contains(program) Then ids.Add(id)
                Catch ex As IOException
                End Try
            End If
        Next
        Return ids
    End Function

    ''' <summary>Clicks the control and tells whether a program whose command line names <paramref name="program"/> started; it is stopped again.</summary>
    Public Function StartsOnClick(target As Object, program As String) As Boolean
        Dim before = Running(program)
        Click(target)
        Dim started As New List(Of Integer)()
        For i As Integer = 1 To 50
            started = Running(program).Except(before).ToList()
            If started.Count > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        For Each id In started
            Process.GetProcessById(id).Kill()
        Next
        Return started.Count > 0
    End Function

    ''' <summary>
    ''' Starts the installed program (C:\Cyrono-cd\...) as the launcher does, takes the steps there with the X mouse and
    ''' keyboard, and tells whether the program ended by itself (exit code 0). A step gives a control, clicked where it stands on a form of the
    ''' same kind, or xdotool's words for keys ("type Tim", "key Tab"); the last step is the stop.
    ''' </summary>
    Public Function EndsOnClick(Of T As {Form, New})(program As String, ParamArray steps As Func(Of T, Object)()) As Boolean
        Dim form = Open(Of T)()
        Dim settle = Stopwatch.StartNew()
        While settle.ElapsedMilliseconds < 1000  ' its timers lay the form out as they do in the program
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Dim middle = form.PointToScreen(New Point(form.ClientSize.Width \ 2, form.ClientSize.Height \ 2))
        Dim actions As New List(Of String) From {"mousemove " & middle.X & " " & middle.Y}  ' X gives the keys to the window under the mouse
        For Each stepOf In steps
            Dim target = stepOf(form)
            If TypeOf target Is Control Then
                Dim c = CType(target, Control)
                Dim point = c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2))
                actions.Add("mousemove " & point.X & " " & point.Y & " sleep 0.5 click 1")
            Else
                actions.Add(CStr(target))
            End If
        Next
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        Dim before = Windows()
        Using child = Process.Start("mono", """" & program & """")
            For i As Integer = 1 To 100
                If Windows().Except(before).Any() Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Threading.Thread.Sleep(1500)
            For Each action In actions
                Process.Start("xdotool", action).WaitForExit()
                Threading.Thread.Sleep(500)
            Next
            Dim ended = child.WaitForExit(3000)
            For again As Integer = 1 To 2  ' X sometimes drops a click, and a user then clicks the stop again
                If ended Then Exit For
                Process.Start("xdotool", actions.Last()).WaitForExit()
                ended = child.WaitForExit(5000)
            Next
            If Not ended Then child.Kill()
            Return ended AndAlso child.ExitCode = 0  ' a crash ends it too, but not with 0
        End Using
    End Function

    ''' <summary>The ids of the windows shown on the X display.</summary>
    Private Function Windows() As String()
        Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name .") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim ids = search.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        search.WaitForExit()
        Return ids
    End Function

    ''' <summary>The newest row of table Resultaten in C:\Cyrono-cd\Databanken\&lt;database&gt;, as field name = value.</summary>
    Public Function LastResult(database As String) As Dictionary(Of String, Object)
        Using connection As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\" & database)
            connection.Open()
            Using reader = New SqlCeCommand("SELECT * FROM Resultaten ORDER BY id DESC LIMIT 1", connection).ExecuteReader()
                Dim row As New Dictionary(Of String, Object)()
                If reader.Read() Then
                    For i As Integer = 0 To reader.FieldCount - 1
                        row(reader.GetName(i)) = reader.GetValue(i)
                    Next
                End If
                Return row
            End Using
        End Using
    End Function

End Module
