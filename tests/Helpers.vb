Module Helpers
    ' The handlers are private; the program reaches them through a click.
    Sub Click(ByVal form As Form, ByVal handler As String)
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(form, New Object() {Nothing, EventArgs.Empty})
    End Sub

    ' A settings file next to the program, where WriteSettings puts it.
    Function SettingsLines(ByVal name As String) As String()
        Return File.ReadAllLines(Application.StartupPath & "\" & name)
    End Function

    ' A Perl script that writes the given statements' output to the log QDDClass reads.
    Function WriteScript(ByVal path As String, ByVal statements As String) As String
        Dim logFile As String = Application.StartupPath & "\logfile.log"
        File.WriteAllText(path, "open(my $log, '>', '" & IO.Path.GetFullPath(logFile) & "') or die; $log->autoflush(1);" & vbLf & statements & vbLf)
        Return path
    End Function

    ' Pumps the messages, as the program's own loop does, until the condition holds.
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Now.AddSeconds(20)
        Do Until condition() Or Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    Function NewProject(ByVal ParamArray folders As String()) As String
        Dim project As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Directory.CreateDirectory(project)
        For Each folder As String In folders
            Directory.CreateDirectory(IO.Path.Combine(project, folder))
        Next
        Return project
    End Function
End Module
