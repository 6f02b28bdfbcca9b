' Runs a Perl script as a hidden child process and shows, on a timer, the log file it writes in a
' rich text box. Launch waits for any earlier run to go idle, deletes the old log, starts perl,
' and then calls StartMonitor. StartMonitor waits for the log to appear and opens it shared. Every
' 300 ms tick reads the text added since the last one. When new text ends with "Analysis is
' finished", the marker is replaced by the caller's message, the process is killed and the class
' goes idle. Idle changes set the cursor and raise QDDIdleSwitch; in hidden mode, text gathers in
' hiddenresults instead of being shown.
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Friend Class QDDClass
    Dim QDDProcess As System.Diagnostics.Process = Nothing
    ''' <summary>
    ''' Number of log bytes already read, compared with the file's current length to detect growth.
    ''' </summary>
    Dim lastsize As Long
    Dim file As Integer
    Dim logfilename As String
    Dim idle As Boolean
    Dim hiddenmode As Boolean
    Dim hiddenresults As String
    Dim donemessage As String

  Dim WithEvents LogTimer As New Timer

    Private Sub LogTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogTimer.Tick
      Dim Contents As String = ""
      Dim fsize As Long
      Dim monitor As String
      fsize = LOF(file)
      If fsize > lastsize Then
        Dim chunk As New System.Text.StringBuilder
        Try
          ' A character may take more than one byte, so characters are read up to the size seen.
          Do While Seek(file) <= fsize
            chunk.Append(InputString(file, 1))
          Loop
        Catch
        End Try
        Contents = chunk.ToString
        If Len(Contents) > 0 Then
          ' The marker is exactly 20 characters long, so it is seen only when it ends the text
          ' read in this tick.
          monitor = VB.Right(Contents, 20)
          If Not hiddenmode Then
            rtfLog.Focus()
            rtfLog.SelectionStart = VB.Len(rtfLog.Text)
            If monitor = "Analysis is finished" Then
              ' Left drops the 20-character marker, so the caller's message appears in its place.
              rtfLog.SelectedText = Left(Contents, Len(Contents) - 20) & donemessage & vbCrLf & vbCrLf
            Else
              rtfLog.SelectedText = Contents
            End If
            rtfLog.ScrollToCaret()
          Else
            hiddenresults = hiddenresults & Contents
          End If
          ' Seek gives the next 1-based position, so after reading 100 bytes it returns 101 and
          ' lastsize becomes 100.
          lastsize = Seek(file) - 1
          ' The process is killed only while a run is active; any other new text marks the class
          ' busy.
          If Not idle And monitor = "Analysis is finished" Then
            KillProcess()
            SetIdle(True)
          Else
            SetIdle(False)
          End If
        End If
      End If
    End Sub

    Event QDDIdleSwitch(ByVal idle As Boolean)

    ''' <summary>
    ''' The wait cursor goes on both the box and its parent. The event is raised on every call, even
    ''' when the state does not change.
    ''' </summary>
    Private Sub SetIdle(ByVal value As Boolean)
      idle = value
      If Not idle Then
        rtfLog.Parent.Cursor = Cursors.WaitCursor
        rtfLog.Cursor = Cursors.WaitCursor
      Else
        rtfLog.Cursor = Cursors.IBeam
        rtfLog.Parent.Cursor = Cursors.Default
      End If
      RaiseEvent QDDIdleSwitch(value)
    End Sub

    Public Function GetIdle() As Boolean
      GetIdle = idle
    End Function

    Dim rtfLog As RichTextBox

    Public Sub New(ByVal rtf As RichTextBox)
        MyBase.New()
        LogTimer.Enabled = False
        LogTimer.Interval = 300 '1000 = once per second
        rtfLog = rtf
        ' Launch deletes this same path and StartMonitor waits for it, so both rely on the script
        ' writing here.
        logfilename = Application.StartupPath & "\logfile.log"
        idle = True
    End Sub

    Public Function Launch(ByVal QDDloc As String, ByVal message As String) As Boolean
        ' Pumps messages until any previous run has gone idle, so that its end stops only itself.
        While Not idle
            Application.DoEvents()
        End While
        If Not QDDProcess Is Nothing Then QDDProcess.Dispose()
        QDDProcess = New Process
        QDDProcess.StartInfo.FileName = "perl"
        ' The script path is quoted so that spaces in it survive as a single argument.
        QDDProcess.StartInfo.Arguments = " """ & QDDloc & """"
        QDDProcess.StartInfo.UseShellExecute = False
        QDDProcess.StartInfo.CreateNoWindow = True
        QDDProcess.StartInfo.RedirectStandardInput = True
        donemessage = message
        ' The log of an earlier run goes first, so that the monitor reads only the new one.
        DeleteFile(logfilename)
        QDDProcess.Start()
        SetIdle(False)
        StartMonitor()
        Return True
    End Function

	Public Sub StartMonitor()
		file = FreeFile
		' Dir returns an empty string until the log exists, and messages are pumped meanwhile with
		' no time limit.
		Do Until Dir(logfilename) <> ""
			Application.DoEvents()
		Loop 
		' Shared access lets the running script keep appending while the log is read.
		FileOpen(file, logfilename, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
		' Reset so that the first tick reads the new log from its start.
		lastsize = 0
		LogTimer.Enabled = True
	End Sub
	
    Public Sub StopMonitor()
        LogTimer.Enabled = False
        ' A file number of 0 means no log is open, so a second call only stops the timer.
        If file > 0 Then
            FileClose(file)
            file = 0
        End If
    End Sub
	
	Public Sub KillProcess()
		If Not QDDProcess Is Nothing Then
			StopMonitor()
			' Errors from Kill, such as the process having already exited, are ignored.
			Try
				QDDProcess.Kill()
			Catch
			End Try
		End If
	End Sub
End Class
