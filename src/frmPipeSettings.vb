''' <summary>
''' A settings dialog collects a project folder, repeat-count thresholds, flanking-region limits,
''' PCR product lengths and primer text for three pipeline stages, and on OK copies them into the
''' shared ProjectPath and the Pipe1Set, Pipe2Set and Pipe3Set objects. Loading selects the first
''' page and shows the current ProjectPath, and the page combo box brings one of three stacked
''' frames to the front. Each repeat-type checkbox enables or disables its matching count box.
''' cmdOK_Click is the only handler here that writes shared state, and it sets SettingsSet to True
''' only after every value has passed validation and been copied.
''' </summary>
Public Class frmPipeSettings

    Private Sub frmPipeSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' SelectedIndex is -1 when nothing is selected, so this runs on a first load; assigning 0
        ' raises SelectedIndexChanged, which brings frame 0 to the front. On later loads the
        ' previously chosen page is kept.
        If Me.cmbPage.SelectedIndex < 0 Then
            Me.cmbPage.SelectedIndex = 0
        End If

        ' Only the path box is refreshed from the shared ProjectPath on load; every other control
        ' keeps whatever it held when the dialog last closed, including edits that were cancelled.
        txtProjectPath.Text = ProjectPath

    End Sub

    Private Sub cmbPage_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbPage.SelectedIndexChanged
        ' eventSender is typed Object, so SelectedIndex is resolved late-bound at run time; an
        ' index outside 0 to 2 leaves the current frame on top.
        Select Case eventSender.SelectedIndex
            Case 0
                Me._Frames_0.BringToFront()
            Case 1
                Me._Frames_1.BringToFront()
            Case 2
                Me._Frames_2.BringToFront()
        End Select
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        ' Setting DialogResult ends a modal ShowDialog with Cancel; no shared setting and not
        ' SettingsSet is changed.
        Me.DialogResult = DialogResult.Cancel

    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        Dim AllChkOK As Boolean = False

        ' Checks run in order and only the first failing one shows its message; AllChkOK becomes True
        ' only when every check passes, so nothing is stored until the whole form is valid.
        If txtProjectPath.Text = "" Or FolderExists(txtProjectPath.Text) = False Then
            ' Because Or does not short-circuit, FolderExists is called even for empty text; the
            ' path passes only if it names an existing folder.
            MessageBox.Show("You must enter a valid path for your project", "Missing information", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMinSeqLength.Text) < 1 Or Safeval(txtMinSeqLength.Text) > 10000 Then
            MessageBox.Show("The minimum sequence length must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf chkUseMonobase.Checked = True And (Safeval(txtMinNumMonobase.Text) < 1 Or Safeval(txtMinNumMonobase.Text) > 10000000) Then
            ' A count is range-checked only while its checkbox is ticked, so an unticked type
            ' passes with any text in its box, for example 0.
            MessageBox.Show("When selected, the minimum number of monobase repetitions must range between 1 and 100000000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf chkUseDibase.Checked = True And (Safeval(txtMinNumDibase.Text) < 1 Or Safeval(txtMinNumDibase.Text) > 10000000) Then
            MessageBox.Show("When selected, the minimum number of dibase repetitions must range between 1 and 100000000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf chkUseTribase.Checked = True And (Safeval(txtMinNumTribase.Text) < 1 Or Safeval(txtMinNumTribase.Text) > 10000000) Then
            MessageBox.Show("When selected, the minimum number of tribase repetitions must range between 1 and 100000000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf chkUseTetrabase.Checked = True And (Safeval(txtMinNumTetrabase.Text) < 1 Or Safeval(txtMinNumTetrabase.Text) > 10000000) Then
            MessageBox.Show("When selected, the minimum number of tetrabase repetitions must range between 1 and 100000000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf chkUsePentabase.Checked = True And (Safeval(txtMinNumPentabase.Text) < 1 Or Safeval(txtMinNumPentabase.Text) > 10000000) Then
            MessageBox.Show("When selected, the minimum number of pentabase repetitions must range between 1 and 100000000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf chkUseHexabase.Checked = True And (Safeval(txtMinNumHexabase.Text) < 1 Or Safeval(txtMinNumHexabase.Text) > 10000000) Then
            MessageBox.Show("When selected, the minimum number of hexabase repetitions must range between 1 and 100000000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMaxFlankingRegion.Text) < 0 Or Safeval(txtMaxFlankingRegion.Text) > 0.25 Then
            ' Both bounds are inclusive: 0 and 0.25 pass, 0.26 or a negative value fails.
            MessageBox.Show("The maximum divergence in flanking region must be less than 0.25", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtConsensusThreshold.Text) < 0.5 Or Safeval(txtConsensusThreshold.Text) > 1 Then
            ' Inclusive range, so 0.5 and 1 pass while 0.49 fails.
            MessageBox.Show("The consensus threshold must range between 0.5 and 1", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMinFlanking.Text) < 1 Or Safeval(txtMinFlanking.Text) > 10000 Then
            MessageBox.Show("The minimum length of flanking region must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMaxMonoFlanking.Text) < 3 Or Safeval(txtMaxMonoFlanking.Text) > 10000 Then
            ' The lower bound here is 3, while the di- to hexabase flanking limit checked next
            ' starts at 2.
            MessageBox.Show("The maximum number of monobase repetition in flanking region must range between 3 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMaxDibaseFlanking.Text) < 2 Or Safeval(txtMaxDibaseFlanking.Text) > 10000 Then
            MessageBox.Show("The maximum number of di-hexabase repetition in flanking region must range between 2 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMinNumberRepeats.Text) < 2 Or Safeval(txtMinNumberRepeats.Text) > 10000 Or Safeval(txtMinNumberRepeats.Text) < Safeval(txtMaxDibaseFlanking.Text) Then
            ' MaxDibaseFlanking has already passed its own check, so this compares against a value
            ' from 2 to 10000; with MaxDibaseFlanking 5, a minimum of 4 fails and 5 passes.
            MessageBox.Show("The minimum number of target microsatellite repeats must be higher than or equal to the maximum number of di-hexabase repeats in flanking region" & vbNewLine & _
                            "and must range between 2 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMinLengthPCR.Text) < 1 Or Safeval(txtMinLengthPCR.Text) > 10000 Or Safeval(txtMinLengthPCR.Text) > Safeval(txtMaxLengthPCR.Text) Then
            ' Equal minimum and maximum lengths pass, for example 200 and 200.
            MessageBox.Show("The minimum length of PCR product must be less than the maximum length of PCR product" & vbNewLine & _
                                                    "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMaxLengthPCR.Text) < 1 Or Safeval(txtMaxLengthPCR.Text) > 10000 Or Safeval(txtMaxLengthPCR.Text) < Safeval(txtMinLengthPCR.Text) Then
            ' This range check catches a maximum that is too large, for example a minimum of 100
            ' and a maximum of 20000, which passed the earlier check because 100 is not greater
            ' than 20000.
            MessageBox.Show("The maximum length of PCR product must be higher than the minimum length of PCR product" & vbNewLine & _
                                                   "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtIntervalLength.Text) < 1 Or Safeval(txtIntervalLength.Text) > 10000 Then
            MessageBox.Show("The interval for recursive design must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Reached only when no branch above matched, which makes this the single path to
            ' saving.
            AllChkOK = True
        End If

        If AllChkOK = True Then

            ' The shared ProjectPath changes only here, after validation; cancelling keeps the
            ' last confirmed path, which Load restores.
            ProjectPath = txtProjectPath.Text

            'Pipe 1
            Pipe1Set.chkDeleteFiles1 = chkDeleteFiles1.Checked
            ' Values are stored as the text typed in the box, not as the Safeval result used for
            ' validation.
            Pipe1Set.txtMinSeqLength = txtMinSeqLength.Text
            Pipe1Set.chkUseMonobase = chkUseMonobase.Checked
            ' Each count is stored together with its checkbox flag even when the type is unticked,
            ' in which case the text was never range-checked.
            Pipe1Set.txtMinNumMonobase = txtMinNumMonobase.Text
            Pipe1Set.chkUseDibase = chkUseDibase.Checked
            Pipe1Set.txtMinNumDibase = txtMinNumDibase.Text
            Pipe1Set.chkUseTribase = chkUseTribase.Checked
            Pipe1Set.txtMinNumTribase = txtMinNumTribase.Text
            Pipe1Set.chkUseTetrabase = chkUseTetrabase.Checked
            Pipe1Set.txtMinNumTetrabase = txtMinNumTetrabase.Text
            Pipe1Set.chkUsePentabase = chkUsePentabase.Checked
            Pipe1Set.txtMinNumPentabase = txtMinNumPentabase.Text
            Pipe1Set.chkUseHexabase = chkUseHexabase.Checked
            Pipe1Set.txtMinNumHexabase = txtMinNumHexabase.Text

            Pipe1Set.chkSortByTag = chkSortByTag.Checked
            Pipe1Set.chkRemoveAdapter = chkRemoveAdapter.Checked


            'Pipe 2

            Pipe2Set.chkDeleteFiles2 = chkDeleteFiles2.Checked
            ' The Clustal version is fixed to "2" and does not come from any control on this form.
            Pipe2Set.txtClustalVersion = "2"
            Pipe2Set.txtMaxFlankingRegion = txtMaxFlankingRegion.Text
            Pipe2Set.txtConsensusThreshold = txtConsensusThreshold.Text
            Pipe2Set.chkMakeConsensusSeq = chkMakeConsensusSeq.Checked

            'Pipe 3

            Pipe3Set.chkDeleteFiles3 = chkDeleteFiles3.Checked
            Pipe3Set.txtMinFlanking = txtMinFlanking.Text
            ' txtMinSeqUsed takes the minimum PCR product length, the same text that is stored in
            ' txtMinLengthPCR below.
            Pipe3Set.txtMinSeqUsed = txtMinLengthPCR.Text
            Pipe3Set.txtMaxMonoFlanking = txtMaxMonoFlanking.Text
            Pipe3Set.txtMaxDibaseFlanking = txtMaxDibaseFlanking.Text
            ' Motif lengths are fixed at 2 and 6, matching the di- to hexabase repeat types
            ' offered on the form.
            Pipe3Set.txtMinLengthMotif = 2
            Pipe3Set.txtMaxLengthMotif = 6
            Pipe3Set.txtMinNumberRepeats = txtMinNumberRepeats.Text
            Pipe3Set.txtMinLengthPCR = txtMinLengthPCR.Text
            Pipe3Set.txtMaxLengthPCR = txtMaxLengthPCR.Text
            Pipe3Set.txtIntervalLength = txtIntervalLength.Text
            ' The primer boxes are not validated and are copied as they are, including when they
            ' are empty.
            Pipe3Set.txtPrimer1 = txtPrimer1.Text
            Pipe3Set.txtPrimer2 = txtPrimer2.Text
            Pipe3Set.txtPrimer3 = txtPrimer3.Text
            Pipe3Set.txtPrimer4 = txtPrimer4.Text
            Pipe3Set.txtPrimer5 = txtPrimer5.Text
            Pipe3Set.txtPrimer6 = txtPrimer6.Text

            ' This flag is set only after all three settings objects are filled, so code that sees
            ' True has a complete, validated set.
            SettingsSet = True

            ' Ending the dialog keeps the form instance and its control values, so reopening shows
            ' the last entries.
            Me.DialogResult = DialogResult.OK

        End If

    End Sub

    Private Sub cmdBrowseProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseProject.Click
        Dim objBrowseFolder As New FolderBrowserDialog

        objBrowseFolder.Description = "Please select the directory that contains your project..."

        ' When the browser is cancelled the path box keeps its previous text.
        If objBrowseFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then

            txtProjectPath.Text = objBrowseFolder.SelectedPath


        End If
    End Sub


    Private Sub txtIntervalLength_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIntervalLength.TextChanged

    End Sub

    Private Sub cmdAdditionalSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdditionalSettings.Click
        ' The additional Pipe 3 dialog opens modally over this one; its result is not checked
        ' here, and its values are not validated by cmdOK_Click.
        myFrmAdditionalPipe3.ShowDialog()

    End Sub


    Private Sub chkUseMonobase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseMonobase.CheckedChanged

        ' sender is typed Object, so Checked is resolved late-bound; the matching count box is
        ' enabled exactly while the checkbox is ticked.
        If sender.Checked Then
            Me.txtMinNumMonobase.Enabled = True
        Else
            Me.txtMinNumMonobase.Enabled = False
        End If

    End Sub

    Private Sub chkUseDibase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseDibase.CheckedChanged

        ' Same mirroring for dibase; a disabled box is skipped by validation but its text is still
        ' saved on OK.
        If sender.Checked Then
            Me.txtMinNumDibase.Enabled = True
        Else
            Me.txtMinNumDibase.Enabled = False
        End If

    End Sub

    Private Sub chkUseTribase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseTribase.CheckedChanged

        If sender.Checked Then
            Me.txtMinNumTribase.Enabled = True
        Else
            Me.txtMinNumTribase.Enabled = False
        End If

    End Sub

    Private Sub chkUseTetrabase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseTetrabase.CheckedChanged

        If sender.Checked Then
            Me.txtMinNumTetrabase.Enabled = True
        Else
            Me.txtMinNumTetrabase.Enabled = False
        End If

    End Sub

    Private Sub chkUsePentabase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUsePentabase.CheckedChanged

        If sender.Checked Then
            Me.txtMinNumPentabase.Enabled = True
        Else
            Me.txtMinNumPentabase.Enabled = False
        End If

    End Sub

    Private Sub chkUseHexabase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseHexabase.CheckedChanged

        ' Same mirroring for hexabase, the last of the six repeat types that each pair a checkbox
        ' with a count box.
        If sender.Checked Then
            Me.txtMinNumHexabase.Enabled = True
        Else
            Me.txtMinNumHexabase.Enabled = False
        End If

    End Sub
End Class
