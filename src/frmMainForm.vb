''' <summary>
''' Main window that runs an analysis as a chain of up to three Perl pipeline steps, writing their
''' output to rtfLog through the QDDClass object created at load. The start button opens the launch
''' dialog and then calls NextPipe, which starts the first step whose MustRunPipe flag is set. Each
''' time QDD raises QDDIdleSwitch with idle True, QDDSwitch starts the next flagged step, so menus
''' stay disabled until no step remains. The last step's completion then re-enables menus, reports
''' errors.log and offers to open ProjectPath. The log can also be saved or printed, and closing the
''' window calls QDD.KillProcess.
''' </summary>
Public Class frmMainForm
    Inherits System.Windows.Forms.Form
    Friend WithEvents QDD As QDDClass
    ''' <summary>
    ''' Index in rtfLog's text where the next printed page starts; BeginPrint resets it to 0 and
    ''' each PrintPage advances it.
    ''' </summary>
    Private checkPrint As Integer

    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'On démarre l'application

        'On initialise les préférences on False
        SettingsSet = False

        'On démarre l'interface
        QDD = New QDDClass(rtfLog)

    End Sub

    Private Sub mnuQuit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuQuit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' QDD raises this with idle False when a step starts and with idle True when it becomes idle;
    ''' menus come back only when NextPipe has nothing left to launch.
    ''' </summary>
    Public Sub QDDSwitch(ByVal idle As Boolean) Handles QDD.QDDIdleSwitch
        If idle Then
            If Not NextPipe() Then
                SwitchAllMenus(idle)
                ScrollAndFocus()
                ' errors.log is looked for beside the executable and checked only once, after the
                ' final step.
                If FileNotEmpty(Application.StartupPath & "\errors.log") Then MessageBox.Show("Errors occurred during analysis. Please check the errors.log file for more information", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                If MsgBox("Analysis is complete. Do you want to open your project folder?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Process.Start("explorer.exe", ProjectPath)
            End If
        Else
            SwitchAllMenus(idle)
        End If
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        SaveFile(rtfLog, True)
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveFile(rtfLog, False)
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0
    End Sub

    ''' <summary>
    ''' rtfLog.Print returns the index just past the last character that fit on the page; e.g. with
    ''' 5000 characters, if the first page returns 1800, 1800 &lt; 5000 so another page is requested
    ''' starting at 1800.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Print the content of RichTextBox. Store the last character printed.
        checkPrint = rtfLog.Print(checkPrint, rtfLog.TextLength, e)

        ' Check for more pages
        If checkPrint < rtfLog.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub mnuPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPageSetup.Click
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        PrintPreviewDialog1.ShowDialog()
        ' Mono's preview leaves its own controller on the document; Print would then only preview.
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
    End Sub

    Private Sub frmMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        QDD.KillProcess()
    End Sub

    Private Sub ScrollAndFocus()
        rtfLog.Focus()
        rtfLog.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Launches at most one step per call, taking flags in the order 1, 2, 3 and clearing each flag
    ''' before its launch so that step runs once. E.g. with flags 1 and 3 set, the first call runs
    ''' pipe1.pl, the next runs pipe3.pl and the third returns False. Each step's settings are
    ''' written to ProjectPath just before it starts.
    ''' </summary>
    Private Function NextPipe() As Boolean
        If MustRunPipe1 Or MustRunPipe2 Or MustRunPipe3 Then

            If MustRunPipe1 Then
                MustRunPipe1 = False
                Pipe1Set.WriteSettings(ProjectPath)
                QDD.Launch(Application.StartupPath & "\pipe1.pl", vbCrLf & ">>>>>>>>>>>>>> Searching motifs step done. <<<<<<<<<<<<<<<<<")
            ElseIf MustRunPipe2 Then
                MustRunPipe2 = False
                Pipe2Set.WriteSettings(ProjectPath)
                QDD.Launch(Application.StartupPath & "\pipe2.pl", vbCrLf & ">>>>>> Sequence similarity, redundancy and sorting step done. <<<<<<")
            ElseIf MustRunPipe3 Then
                MustRunPipe3 = False
                Pipe3Set.WriteSettings(ProjectPath)
                QDD.Launch(Application.StartupPath & "\pipe3.pl", vbCrLf & ">>>>>>>>>> Primer design step done. <<<<<<<<<<<")
            End If
            Return True
        Else
            Return False
        End If
    End Function

    '####################################### MENUS ################################################

    '  ######################### OPTIONS
    Private Sub mnuPrefs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrefs.Click
        Dim frmPref As New frmOptions
        frmPref.ShowDialog()
    End Sub
    ' ########################## INFO
    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim frmInfo As New frmAbout
        frmInfo.ShowDialog()
    End Sub

    ''' <summary>
    ''' The start button is enabled only when state is True and SettingsSet is True, so it stays off
    ''' until analysis settings exist.
    ''' </summary>
    Public Sub SwitchAllMenus(ByVal state As Boolean)
        'Main Menu
        mnuFile.Enabled = state
        mnuOptions.Enabled = state
        mnuInfo.Enabled = state

        btnAnalysisOptions.Enabled = state
        If state And SettingsSet Then
            btnStartAnalysis.Enabled = state
        Else
            btnStartAnalysis.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' If the launch dialog leaves no MustRunPipe flag set, NextPipe returns False and no step
    ''' starts.
    ''' </summary>
    Private Sub btnStartAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartAnalysis.Click
        myFrmLaunchAnalysis.ShowDialog()
        NextPipe()
    End Sub

    ''' <summary>
    ''' Re-enabling afterwards lets the start button pick up a SettingsSet value the settings dialog
    ''' may have changed.
    ''' </summary>
    Private Sub btnAnalysisOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalysisOptions.Click
        myFrmPipeSettings.ShowDialog()
        SwitchAllMenus(True)
    End Sub
End Class
