Imports System.Windows.Forms

Public Class frmLaunchAnalysis

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel clears all three flags, so the pipeline runs no step.
        Main.MustRunPipe1 = False : Main.MustRunPipe2 = False : Main.MustRunPipe3 = False
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Cleared by any failed dependency check; the log files below are deleted even then.
        Dim CanGoFurther As Boolean = True

        'delete errors.log file
        Files.DeleteFile(Application.StartupPath & "\errors.log")
        'delete logfile.log file
        Files.DeleteFile(Application.StartupPath & "\logfile.log")

        Main.MustRunPipe1 = chkRunPipe1.Checked

        'We are checking if the data2 folder exists; if this folder was not yet created, then we have to make sure 'step 1' will 
        'be analysed; if not, then we have to force the user to do the step 1 analysis at least once.
        If chkRunPipe2.Checked Then
            ' MustRunPipe1 here is the flag set just above, so that assignment must stay before
            ' this check.
            If Not Files.FolderExists(ProjectPath & "\data2") And Not MustRunPipe1 Then
                MessageBox.Show("You'll have to launch 'Step 1' analysis at least before doing 'Step 2", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                CanGoFurther = False
            Else
                Main.MustRunPipe2 = True
            End If
        End If

        ' Skipped once Step 2 has failed, so only one warning is shown per click.
        If chkRunPipe3.Checked And CanGoFurther Then
            'same with data3 folder (for 'Step 3') - Also check if the 'Step 2' is planned to be done. If not, then check if the 
            'folder data3 exists and force the user to run the analysis at least once
            If Not Files.FolderExists(ProjectPath & "\data3") And Not MustRunPipe2 Then
                MessageBox.Show("You'll have to launch 'Step 2' analysis at least once before doing 'Step 3'", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                CanGoFurther = False
            ElseIf MustRunPipe1 And Not MustRunPipe2 Then
                MessageBox.Show("If you want to run 'Step 1', you'll also have to launch 'Step 2' analysis before doing 'Step 3'", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                CanGoFurther = False
            Else
                Main.MustRunPipe3 = True
            End If
        End If

        ' On any failed check the dialog stays open so the user can change the ticks.
        If CanGoFurther Then Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmLaunchAnalysis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProject.Text = ProjectPath
        CheckPossibleAnalysis()
    End Sub

    Private Sub cmdChangeProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangeProject.Click
        ' The settings dialog may change ProjectPath, so the label and checkbox state are
        ' refreshed after it closes.
        myFrmPipeSettings.ShowDialog()
        lblProject.Text = ProjectPath 'rewrite the path to the project
        CheckPossibleAnalysis() 'check if it is possible to run some steps
    End Sub

    Private Sub CheckPossibleAnalysis()
        'check if it is possible to run some steps
        If Files.FolderExists(ProjectPath) Then
            chkRunPipe1.Enabled = True : chkRunPipe2.Enabled = True : chkRunPipe3.Enabled = True
        Else
            chkRunPipe1.Enabled = False : chkRunPipe2.Enabled = False : chkRunPipe3.Enabled = False
        End If
    End Sub
End Class
