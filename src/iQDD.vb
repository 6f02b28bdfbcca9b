' Holds the program's start-up path and its shared global state. Main loads the saved paths to
' three external programs, forces the options dialog when any path is blank, then runs the main
' form modally and ends the process. Module-level flags, pipe settings objects and form instances
' are shared for use elsewhere. Options stores the three paths as key=value lines in iQDD.ini
' beside the executable, and LoadOptions needs them in the order SaveOptions writes them.
Imports System
#Region " Main declarations and functions "

Module Main
    Public SettingsSet As Boolean
    Public ProjectPath As String
    Public MustRunPipe1 As Boolean
    Public MustRunPipe2 As Boolean
    Public MustRunPipe3 As Boolean
    Public Pipe1Set As New Pipe1Settings
    Public Pipe2Set As New Pipe2Settings
    Public Pipe3Set As New Pipe3Settings

    Public FrmMain As New frmMainForm
    Public myFrmPipeSettings As New frmPipeSettings
    Public myFrmAdditionalPipe3 As New frmAdditionalPipe3
    Public myFrmLaunchAnalysis As New frmLaunchAnalysis

    <STAThread()> _
    Sub Main()
        Dim frmOptions1 As New frmOptions
        ' LoadOptions must run before the check below, because a missing ini file leaves all three
        ' paths blank and so forces the dialog.
        Options.LoadOptions()
        Application.EnableVisualStyles()
        Application.DoEvents()
        If Options.PrimerExeDir = "" Or Options.BlastExeDir = "" Or Options.ClustalwExeDir = "" Then
            MessageBox.Show("Paths to external applications have to be defined first" & vbCrLf _
            & "before you can use iQDD." & vbCrLf & vbCrLf & "Click OK to continue...", "Missing information", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
            frmOptions1.ShowDialog()
            ' Re-checked after the dialog; if any path is still blank, End stops the whole
            ' program.
            If Options.PrimerExeDir = "" Or Options.BlastExeDir = "" Or Options.ClustalwExeDir = "" Then
                End
            End If
        End If
        ' Runs the main form modally, and End closes the process once that form is dismissed.
        FrmMain.ShowDialog()
        End
    End Sub

    Function Safeval(ByVal text As String) As Single
        If text = "" Then
            ' -1000000 marks blank input so it differs from a real zero.
            Safeval = -1000000
        Else
            Try
                ' Val reads only a leading number, so "12abc" gives 12 and "abc" gives 0, not the
                ' sentinel.
                Return Val(text)
            Catch ex As Exception
                Return -1000000
            End Try
        End If
    End Function

    Function Bool2String(ByVal b As Boolean) As String
        If b = True Then
            Return "1"
        Else
            Return "0"
        End If
    End Function

End Module

Module Options
    Public BlastExeDir As String
    Public ClustalwExeDir As String
    Public PrimerExeDir As String

    Public Sub SaveOptions()
        Dim fileNum As Integer = FreeFile()
        ' OpenMode.Output overwrites any existing file, and the line order here must match
        ' LoadOptions.
        FileOpen(fileNum, Application.StartupPath & "\iQDD.ini", OpenMode.Output, OpenAccess.Write)
        PrintLine(fileNum, "BlastExeDir=" & BlastExeDir)
        PrintLine(fileNum, "ClustalwExeDir=" & ClustalwExeDir)
        PrintLine(fileNum, "PrimerExeDir=" & PrimerExeDir)
        FileClose(fileNum)
    End Sub

    Public Sub LoadOptions()
        Dim fileNum As Integer = FreeFile()
        Dim bufstring As String
        Dim sArray() As String
        Try
            FileOpen(fileNum, Application.StartupPath & "\iQDD.ini", OpenMode.Input, OpenAccess.Read)
            Try
                bufstring = LineInput(fileNum)
                ' Lines are read by position, not by key, so a missing line or one without '='
                ' throws and leaves that path blank.
                sArray = bufstring.Split("="c)
                BlastExeDir = sArray(1)
            Catch ex As Exception
                BlastExeDir = ""
            End Try
            Try
                bufstring = LineInput(fileNum)
                sArray = bufstring.Split("="c)
                ClustalwExeDir = sArray(1)
            Catch ex As Exception
                ClustalwExeDir = ""
            End Try
            Try
                bufstring = LineInput(fileNum)
                sArray = bufstring.Split("="c)
                PrimerExeDir = sArray(1)
            Catch ex As Exception
                PrimerExeDir = ""
            End Try
            FileClose(fileNum)
        Catch ex As Exception
            BlastExeDir = ""
            ClustalwExeDir = ""
            PrimerExeDir = ""
        End Try
    End Sub

End Module

#End Region
