''' <summary>
''' Launch Analysis: the log of a running step, the choice of steps, and how the main form
''' chains and stops them.
''' </summary>
Public Class LaunchTests

    <Fact>
    Public Sub Launch_ShowsTheLogAsItGrows_ThenTheDoneMessage_AndEndsIdle()
        ' The script writes one line, waits a second, then writes the second line and the finish
        ' marker, so the log can be checked midway.
        Dim script As String = WriteScript(IO.Path.GetTempFileName(),
            "print $log ""first line\r\n""; sleep 1; print $log ""second line\r\nAnalysis is finished"";")
        Using form As New Form, log As New RichTextBox
            form.Controls.Add(log)
            Dim qdd As New QDDClass(log)
            Dim idleStates As New List(Of Boolean)
            AddHandler qdd.QDDIdleSwitch, Sub(idle) idleStates.Add(idle)

            ' Launch returns True once the run has started.
            Assert.True(qdd.Launch(script, "step done"))

            Assert.True(WaitFor(Function() log.Text.Contains("first line")))
            ' Checked as soon as the first line shows, while the script is still in its one-second
            ' sleep.
            Assert.DoesNotContain("second line", log.Text)
            Assert.True(WaitFor(Function() log.Text.Contains("step done")))
            Assert.Contains("second line", log.Text)
            ' The finish marker line is replaced by the done message rather than shown.
            Assert.DoesNotContain("Analysis is finished", log.Text)
            ' The first idle event reports busy and the last reports idle.
            Assert.False(idleStates.First())
            Assert.True(idleStates.Last())
            Assert.True(qdd.GetIdle())
        End Using
    End Sub

    <Fact>
    Public Sub Launch_ShowsOnlyTheNewRun_WhenTheLogOfAnEarlierRunIsStillThere()
        ' The new run opens its log a while after it starts, as a slow start would.
        Dim script As String = WriteScript(IO.Path.GetTempFileName(), "print $log ""new run\r\nAnalysis is finished"";")
        ' The prepended sleep makes the new run open its log a second late.
        File.WriteAllText(script, "sleep 1; " & File.ReadAllText(script))
        ' A finished log from an earlier run is left in place, so a reader that trusted it would
        ' show "old run" and end at once.
        File.WriteAllText(Application.StartupPath & "\logfile.log", "old run" & vbCrLf & "Analysis is finished")
        Using form As New Form, log As New RichTextBox
            form.Controls.Add(log)
            Dim qdd As New QDDClass(log)

            qdd.Launch(script, "step done")

            Assert.True(WaitFor(Function() log.Text.Contains("step done")))
            Assert.Contains("new run", log.Text)
            Assert.DoesNotContain("old run", log.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Launch_WhileARunIsBusy_StartsTheNewRunWhenTheBusyOneEnds()
        Dim second As String = WriteScript(IO.Path.GetTempFileName(), "print $log ""second run\r\nAnalysis is finished"";")
        ' The second run waits two seconds before writing, which outlasts the first run's
        ' one-second wait.
        File.WriteAllText(second, "sleep 2; " & File.ReadAllText(second))
        Dim first As String = WriteScript(IO.Path.GetTempFileName(),
            "print $log ""first run\r\n""; sleep 1; print $log ""Analysis is finished"";")
        Using form As New Form, log As New RichTextBox
            form.Controls.Add(log)
            Dim qdd As New QDDClass(log)
            qdd.Launch(first, "first done")

            ' Launched while the first run is still busy, so it must wait for that run's end.
            qdd.Launch(second, "second done")

            Assert.True(WaitFor(Function() log.Text.Contains("second done")))
            ' Each done message must follow its own run's output directly.
            Assert.Contains("first run" & vbCrLf & "first done", log.Text)
            Assert.Contains("second run" & vbCrLf & "second done", log.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaunchOk_SetsTheFlagsOfTheChosenSteps_WhenTheirFoldersAllowThem()
        Dim form As frmLaunchAnalysis = Main.myFrmLaunchAnalysis

        ' A project with no data folders allows all three steps.
        Main.ProjectPath = NewProject()
        form.chkRunPipe1.Checked = True : form.chkRunPipe2.Checked = True : form.chkRunPipe3.Checked = True
        Click(form, "cmdOK_Click")
        Assert.True(MustRunPipe1 And MustRunPipe2 And MustRunPipe3)

        ' Step 3 alone runs once data3 is there.
        Main.ProjectPath = NewProject("data2", "data3")
        ' The flags are cleared so that the next asserts reflect only the second click.
        MustRunPipe1 = False : MustRunPipe2 = False : MustRunPipe3 = False
        form.chkRunPipe1.Checked = False : form.chkRunPipe2.Checked = False
        Click(form, "cmdOK_Click")
        Assert.False(MustRunPipe1 Or MustRunPipe2)
        Assert.True(MustRunPipe3)
    End Sub

    <Fact>
    Public Sub MainForm_StartsTheNextPendingStepWithItsSettings_AndClosingStopsIt()
        Dim project As String = NewProject("data2")
        ' The step-2 script prints its process id ($$) and then sleeps, so it is still running
        ' when the form closes.
        Dim script As String = WriteScript(Application.StartupPath & "\pipe2.pl",
            "print $log ""started $$\r\n""; sleep 60;")
        Using mainForm As New frmMainForm
            mainForm.Show()
            Main.ProjectPath = project
            MustRunPipe1 = False : MustRunPipe2 = True : MustRunPipe3 = False

            ' What QDDClass raises when the step before has ended.
            mainForm.QDDSwitch(True)

            ' Starting step 2 clears its pending flag.
            Assert.False(MustRunPipe2)
            ' set_pipe2.txt is written with the project path before the step runs.
            Assert.Equal(project, SettingsLines("set_pipe2.txt")(13))
            Assert.True(WaitFor(Function() mainForm.rtfLog.Text.Contains("started")))
            Assert.False(mainForm.btnAnalysisOptions.Enabled)
            ' The last word of the trimmed log is the id printed by the script.
            Dim pid As Integer = CInt(mainForm.rtfLog.Text.Trim().Split(" "c).Last())
            Dim perl As Process = Process.GetProcessById(pid)

            mainForm.Close()

            ' Closing must end the script within five seconds, long before its sleep is over.
            Assert.True(perl.WaitForExit(5000))
        End Using
        ' The script sits next to the program, so it is removed after the test.
        File.Delete(script)
    End Sub
End Class
