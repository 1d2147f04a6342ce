''' <summary>Answers the modal windows (dialogs, message boxes) that a test's action opens.</summary>
Module Dialogs

    ''' <summary>Runs action; each modal window that opens meanwhile goes to the next answer, in order.
    ''' Returns the captions of the windows answered; an exception in an event handler fails the call.</summary>
    Public Function WithAnswers(action As Action, ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim seen As New HashSet(Of Form)
        Dim captions As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If open.Modal AndAlso open.Visible AndAlso open.IsHandleCreated AndAlso pending.Count > 0 AndAlso seen.Add(open) Then
                        captions.Add(open.Text)
                        Dim answer As Action(Of Form) = pending.Dequeue()
                        Dim window As Form = open
                        ' After the tick returns, so that the windows this answer opens get answered too.
                        window.BeginInvoke(Sub() answer(window))
                    End If
                Next
            End Sub
        Dim failure As Exception = Nothing
        Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = If(failure, e.Exception)
        AddHandler Application.ThreadException, record
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
            RemoveHandler Application.ThreadException, record
        End Try
        If failure IsNot Nothing Then Throw New Exception("an event handler failed", failure)
        Return captions
    End Function

    ''' <summary>An answer that clicks the window's button with this caption (or closes the window
    ''' when it has none).</summary>
    Public Function Press(caption As String) As Action(Of Form)
        Return Sub(window As Form)
                   Dim button As Button = FindButton(window, caption)
                   If button Is Nothing Then window.DialogResult = DialogResult.Cancel Else button.PerformClick()
               End Sub
    End Function

    ''' <summary>The main window as the program creates it (the default instance), shown, with no
    ''' records.</summary>
    Public Function ShownMainWindow() As Form1
        Dim main As Form1 = Global.Project127.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
        Form1.DataTable_DT1.Rows.Clear()
        Return main
    End Function

    ''' <summary>Runs action with the desktop opener stand-in (stubs/desktop) first on the PATH and
    ''' returns what it was asked to open.</summary>
    Public Function OpenedByDesktop(action As Action) As String
        Dim log As String = Path.GetTempFileName()
        Dim savedPath As String = Environment.GetEnvironmentVariable("PATH")
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "desktop"))
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & savedPath)
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Try
            action()
            For i As Integer = 1 To 50
                If File.ReadAllText(log) <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Return File.ReadAllText(log).Trim()
        Finally
            Environment.SetEnvironmentVariable("PATH", savedPath)
            Environment.SetEnvironmentVariable("XDG_OPEN_LOG", Nothing)
            File.Delete(log)
        End Try
    End Function

    Private Function FindButton(parent As Control, caption As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = caption Then Return CType(child, Button)
            Dim found As Button = FindButton(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Module
