' Lets the user view and edit the three directory paths for the Blast, Clustalw and Primer
' programs held in Options. On load, the text boxes are filled from Options. The browse buttons
' only change the text boxes. OK validates all three boxes and only then writes them back to
' Options and saves. Cancel closes the form without writing anything.
Option Strict On
Partial Public Class frmOptions

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Options is never touched here, so any edits are discarded, including folders picked with the
    ''' browse buttons.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' check text boxes and save options

        If txtPrimer.Text.Trim = "" Or txtBlast.Text.Trim = "" Or txtClustalw.Text.Trim = "" Then
            ' A path of only spaces counts as empty here. The form stays open
            ' so the user can complete it.
            MessageBox.Show("All paths to external applications have to be defined first" + ControlChars.CrLf + "before you can use iQDD.", "Missing information", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' All three values are assigned before SaveOptions runs, so the save sees the new
            ' trimmed paths.
            Options.BlastExeDir = txtBlast.Text.Trim
            Options.ClustalwExeDir = txtClustalw.Text.Trim
            Options.PrimerExeDir = txtPrimer.Text.Trim
            Options.SaveOptions()
            Me.Close()
        End If
    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click

        Dim frmDir As New FolderBrowserDialog


        frmDir.Description = "Please select the directory containing the Blast application..."
        If frmDir.ShowDialog() = DialogResult.OK Then
            ' A trailing backslash is appended, so C:\Blast becomes C:\Blast\; a path typed by
            ' hand is kept as typed, minus surrounding spaces.
            Me.txtBlast.Text = frmDir.SelectedPath + "\"
        End If


    End Sub

    Private Sub cmdBrowseClustalw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseClustalw.Click

        Dim frmDir As New FolderBrowserDialog

        frmDir.Description = "Please select the directory containing the Clustalw application..."
        If frmDir.ShowDialog() = DialogResult.OK Then
            Me.txtClustalw.Text = frmDir.SelectedPath + "\"
        End If

    End Sub

    ''' <summary>
    ''' Runs each time the form loads, so it shows whatever Options holds at that moment.
    ''' </summary>
    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtBlast.Text = Options.BlastExeDir
        txtClustalw.Text = Options.ClustalwExeDir
        txtPrimer.Text = Options.PrimerExeDir

    End Sub

    Private Sub cmdBrowsePrimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowsePrimer.Click
        Dim frmDir As New FolderBrowserDialog

        frmDir.Description = "Please select the directory containing the Primer application..."
        If frmDir.ShowDialog() = DialogResult.OK Then
            Me.txtPrimer.Text = frmDir.SelectedPath + "\"
        End If

    End Sub
End Class
