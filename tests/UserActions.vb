' The tests share one display and the forms' default instances, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a user does that the controls offer no public call for.
''' </summary>
Module UserActions

    ''' <summary>
    ''' Runs Open, which shows a modal window, and lets Answer read that window before it is closed.
    ''' </summary>
    Sub WhileModal(ByVal Open As Action, ByVal Answer As Action(Of Form))
        Dim Ticker As New Timer With {.Interval = 100}
        Dim Failure As Exception = Nothing
        AddHandler Ticker.Tick,
            Sub()
                For Each Shown As Form In Application.OpenForms
                    If Shown.Modal Then
                        Ticker.Stop()
                        Try
                            Answer(Shown)
                        Catch Ex As Exception
                            Failure = Ex
                        End Try
                        Shown.Close()
                        Exit For
                    End If
                Next
            End Sub
        Ticker.Start()
        Open()
        Ticker.Dispose()
        If Failure IsNot Nothing Then Throw Failure
    End Sub

    ''' <summary>
    ''' The text of a message box; Mono draws it from this field rather than from a control.
    ''' </summary>
    Function MessageText(ByVal Box As Form) As String
        Return CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box))
    End Function

    ''' <summary>
    ''' Clicks a link through the control's own LinkClicked path.
    ''' </summary>
    Sub ClickLink(ByVal Link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))})
    End Sub

    ''' <summary>
    ''' Puts stubs/ first on PATH, so that links open in the xdg-open stand-in, and gives it a new log.
    ''' </summary>
    Function UseXdgOpenStub() As String
        Dim Folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(Folder, "stubs"))
            Folder = IO.Path.GetDirectoryName(Folder.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        Environment.SetEnvironmentVariable("PATH", IO.Path.Combine(Folder, "stubs") & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Dim Log As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", Log)
        Return Log
    End Function

    ''' <summary>
    ''' The addresses that the stand-in logged, once it has logged one, or "" after ten seconds.
    ''' </summary>
    Function ReadLog(ByVal Log As String) As String
        Dim Waited As Stopwatch = Stopwatch.StartNew()
        Do While New IO.FileInfo(Log).Length = 0 And Waited.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(100)
        Loop
        Return IO.File.ReadAllText(Log).Trim()
    End Function

End Module
