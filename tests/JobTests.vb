<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job, through the forms and modules the program itself uses.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Options are saved, cleared in memory and loaded back, so each directory read after
    ''' LoadOptions can only have come from the saved settings and not from the fields set above.
    ''' </summary>
    <Fact>
    Public Sub Preferences_AreSavedAndLoadedAgain_AndMissingIniLeavesThemEmpty()
        Options.BlastExeDir = "/opt/blast/"
        Options.ClustalwExeDir = "/opt/clustalw/"
        Options.PrimerExeDir = "/opt/primer/"
        Options.SaveOptions()
        Options.BlastExeDir = "" : Options.ClustalwExeDir = "" : Options.PrimerExeDir = ""
        Options.LoadOptions()
        Assert.Equal("/opt/blast/", Options.BlastExeDir)
        Assert.Equal("/opt/clustalw/", Options.ClustalwExeDir)
        Assert.Equal("/opt/primer/", Options.PrimerExeDir)

        ' With iQDD.ini deleted, LoadOptions is expected to leave all three directories empty
        ' rather than keep the values still in memory.
        Files.DeleteFile(Application.StartupPath & "\iQDD.ini")
        Options.LoadOptions()
        Assert.Equal("", Options.BlastExeDir)
        Assert.Equal("", Options.ClustalwExeDir)
        Assert.Equal("", Options.PrimerExeDir)
    End Sub

    <Fact>
    Public Sub AnalysisOptions_OkStoresTheSettings_AndWriteSettingsPutsEachValueOnItsLine()
        ' The trailing slash is trimmed so that the project path asserted below is the exact text
        ' typed in the box.
        Dim project As String = Path.GetTempPath().TrimEnd("/"c)
        Dim form As frmPipeSettings = Main.myFrmPipeSettings
        form.txtProjectPath.Text = project
        form.chkUseMonobase.Checked = False
        form.txtMinNumMonobase.Text = "7"
        form.txtMinSeqLength.Text = "90"
        form.txtConsensusThreshold.Text = "0.7"
        form.txtMinFlanking.Text = "25"
        ' SettingsSet is cleared first, so the assert after the click proves that OK set it.
        Main.SettingsSet = False

        Click(form, "cmdOK_Click")

        Assert.True(Main.SettingsSet)
        Assert.Equal(project, Main.ProjectPath)
        Assert.Equal("90", Pipe1Set.txtMinSeqLength)
        Assert.Equal("0.7", Pipe2Set.txtConsensusThreshold)
        Assert.Equal("25", Pipe3Set.txtMinFlanking)

        ' ProjectPath here is the module value that the click has just set from the box.
        Pipe1Set.WriteSettings(ProjectPath)
        Pipe2Set.WriteSettings(ProjectPath)
        Pipe3Set.WriteSettings(ProjectPath)
        ' Settings lines are zero-based: index 2 holds the project path and index 3 the minimum
        ' length typed above, while the second and third files hold the path at indices 13 and 19.
        Dim pipe1 As String() = SettingsLines("set_pipe1.txt")
        Assert.Equal(project, pipe1(2))
        Assert.Equal("90", pipe1(3))
        Assert.Equal("10000000", pipe1(4))
        Assert.Equal("4", pipe1(5))
        Assert.Equal(project, SettingsLines("set_pipe2.txt")(13))
        Assert.Equal(project, SettingsLines("set_pipe3.txt")(19))
    End Sub

    <Fact>
    Public Sub AdditionalPrimerSettings_OkStoresTheBoxesIntoPipe3Set()
        Dim form As frmAdditionalPipe3 = Main.myFrmAdditionalPipe3
        form.chkSelectCompound.Checked = True
        form.txtPrimerOptimalSize.Text = "22"
        form.txtPrimerMaxPolyX.Text = "4"

        Click(form, "cmdOK_Click")

        Assert.True(Pipe3Set.chkSelectCompound)
        Assert.Equal("22", Pipe3Set.txtPrimerOptimalSize)
        Assert.Equal("4", Pipe3Set.txtPrimerMaxPolyX)
        ' The optimal Tm box is left untouched, so its match shows that OK copies every box, not
        ' only the ones changed here.
        Assert.Equal(form.txtPrimerOptimalTm.Text, Pipe3Set.txtPrimerOptimalTm)
    End Sub

    <Fact>
    Public Sub SaveLog_WithAChosenFile_WritesTheLogAsPlainText()
        Dim logFile As String = Path.GetTempFileName()
        Main.FrmMain.rtfLog.Text = "Step one" & vbLf & "Step two"
        ' Setting CurrentLogFile stands for a file already chosen, so SaveFile with False is
        ' expected to write there and return True.
        Files.CurrentLogFile = logFile

        Assert.True(Files.SaveFile(Main.FrmMain.rtfLog, False))

        ' The vbLf break comes back as exactly two lines, with no rich-text markup.
        Assert.Equal(New String() {"Step one", "Step two"}, File.ReadAllLines(logFile))
        File.Delete(logFile)
    End Sub

    <Fact>
    Public Sub About_ShowsTheVersionLine()
        Using about As New frmAbout
            about.Show()
            Assert.Equal("Version 1.0.0 Beta", about.lblVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Safeval_GivesTheMarkerForEmptyTextAndReadsTheLeadingNumber()
        ' Empty text gives the -1000000 marker, "12abc" gives its leading 12, and "abc", with no
        ' leading number, gives 0.
        Assert.Equal(-1000000.0F, Main.Safeval(""))
        Assert.Equal(12.0F, Main.Safeval("12abc"))
        Assert.Equal(0.0F, Main.Safeval("abc"))
    End Sub
End Class
