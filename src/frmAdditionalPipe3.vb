''' <summary>
''' Validates a set of numeric primer parameters typed into the dialog and hands them to the shared
''' Pipe3Set object only when every check passes. OK runs the checks as one ElseIf chain, so a click
''' reports at most one problem, the first failing rule in the order written. When a check fails,
''' the dialog result is left unset and the form stays open for correction. When all checks pass,
''' each field is copied to Pipe3Set and the dialog closes with OK. Cancel closes without writing
''' anything, so Pipe3Set keeps its previous values.
''' </summary>
Public Class frmAdditionalPipe3
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Becomes True only in the final Else, after every range and ordering check has passed.
        Dim AllChkOK As Boolean = False

        'alert the user if any invalid parameters

        If Safeval(txtGCClampSize.Text) < 0 Or Safeval(txtGCClampSize.Text) > 10000 Then
            ' The GC clamp size is the only size that may be 0. Every other size, Tm and GC bound
            ' must be at least 1.
            MessageBox.Show("The GC clamp size must range between 0 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerOptimalSize.Text) < 1 Or Safeval(txtPrimerOptimalSize.Text) > 10000 _
            Or Safeval(txtPrimerOptimalSize.Text) < Safeval(txtPrimerMinSize.Text) Then
            ' The optimal size is checked only against the minimum here. The maximum-size rule
            ' below checks max >= optimal, so together they enforce min <= optimal <= max.
            ' Example: min 22, optimal 20 trips this optimal message first, not the minimum
            ' message.
            MessageBox.Show("The primer optimal size must range between the minimum and maximum sizes" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerMinSize.Text) < 1 Or Safeval(txtPrimerMinSize.Text) > 10000 _
            Or Safeval(txtPrimerMinSize.Text) > Safeval(txtPrimerOptimalSize.Text) Then
            ' This test repeats the min <= optimal comparison from the rule above. Only an
            ' out-of-range minimum (below 1 or above 10000) reaches this message.
            MessageBox.Show("The primer minimum size must be less than optimal and maximum sizes" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerMaxSize.Text) < 1 Or Safeval(txtPrimerMaxSize.Text) > 10000 _
            Or Safeval(txtPrimerMaxSize.Text) < Safeval(txtPrimerOptimalSize.Text) Then
            ' Example: min 18, optimal 20, max 25 passes. Max 19 fails because 19 < 20.
            MessageBox.Show("The primer maximum size must be higher than minimum and optimal sizes" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerOptimalTm.Text) < 1 Or Safeval(txtPrimerOptimalTm.Text) > 10000 _
            Or Safeval(txtPrimerOptimalTm.Text) < Safeval(txtPrimerMinimalTm.Text) Then
            ' The Tm rules follow the same pattern as the sizes: optimal against minimal, then
            ' maximum against optimal.
            MessageBox.Show("The primer optimal Tm must range between minimum and maximum Tm" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerMinimalTm.Text) < 1 Or Safeval(txtPrimerMinimalTm.Text) > 10000 _
            Or Safeval(txtPrimerMinimalTm.Text) > Safeval(txtPrimerOptimalTm.Text) Then
            MessageBox.Show("The primer minimal Tm must be less than optimal and maximum Tm" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerMaximumTm.Text) < 1 Or Safeval(txtPrimerMaximumTm.Text) > 10000 _
            Or Safeval(txtPrimerMaximumTm.Text) < Safeval(txtPrimerOptimalTm.Text) Then
            MessageBox.Show("The primer maximum Tm must be higher than minimum and optimal Tm" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerMaxDiffTm.Text) < 0 Or Safeval(txtPrimerMaxDiffTm.Text) > 1000 Then
            ' The Tm difference has its own range of 0 to 1000, unlike the 1 to 10000 used
            ' elsewhere.
            MessageBox.Show("The primer maximum difference Tm must range between 0 and 1000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMinPercentGC.Text) < 1 Or Safeval(txtMinPercentGC.Text) > 10000 _
            Or Safeval(txtMinPercentGC.Text) > Safeval(txtOptimalPercentGC.Text) Then
            ' The GC rules start with the minimum, unlike the size and Tm rules. So with min 60
            ' and optimal 50, this minimum message appears rather than the optimal one.
            MessageBox.Show("The primer minimum percentages of G and C must be less than the optimal and maximum percentages of G and C" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtOptimalPercentGC.Text) < 1 Or Safeval(txtOptimalPercentGC.Text) > 10000 _
            Or Safeval(txtOptimalPercentGC.Text) < Safeval(txtMinPercentGC.Text) Then
            MessageBox.Show("The primer optimal percentages of G and C must range between the minimum and maximum percentages of G and C" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMaxPercentGC.Text) < 1 Or Safeval(txtMaxPercentGC.Text) > 10000 _
            Or Safeval(txtMaxPercentGC.Text) < Safeval(txtOptimalPercentGC.Text) Then
            MessageBox.Show("The primer maximum percentages of G and C must be higher than the minimum and optimal percentages of G and C" + ControlChars.CrLf + "and must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerSelfAny.Text) < 1 Or Safeval(txtPrimerSelfAny.Text) > 10000 Then
            ' The last four parameters have range checks only and no ordering against other
            ' fields.
            MessageBox.Show("The primer Self-any must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerSelfEnd.Text) < 1 Or Safeval(txtPrimerSelfEnd.Text) > 10000 Then
            MessageBox.Show("The primer Self-end must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtPrimerMaxPolyX.Text) < 1 Or Safeval(txtPrimerMaxPolyX.Text) > 10000 Then
            MessageBox.Show("The primer Max Poly-X must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ElseIf Safeval(txtMaxNumRecursiveRun.Text) < 1 Or Safeval(txtMaxNumRecursiveRun.Text) > 10000 Then
            MessageBox.Show("The maximum number of Primer per recursive run must range between 1 and 10000", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Else
            ' Reached only when no branch above matched.
            AllChkOK = True
        End If

        'send value back to main module
        If AllChkOK = True Then

            ' The checkbox is stored as a Boolean. Every other field is stored as the text exactly
            ' as typed, not as the number the checks compared.
            Pipe3Set.chkSelectCompound = chkSelectCompound.Checked
            Pipe3Set.txtGCClampSize = txtGCClampSize.Text
            Pipe3Set.txtPrimerOptimalSize = txtPrimerOptimalSize.Text
            Pipe3Set.txtPrimerMinSize = txtPrimerMinSize.Text
            Pipe3Set.txtPrimerMaxSize = txtPrimerMaxSize.Text
            Pipe3Set.txtPrimerOptimalTm = txtPrimerOptimalTm.Text
            Pipe3Set.txtPrimerMinimalTm = txtPrimerMinimalTm.Text
            Pipe3Set.txtPrimerMaximumTm = txtPrimerMaximumTm.Text
            Pipe3Set.txtPrimerMaxDiffTm = txtPrimerMaxDiffTm.Text
            Pipe3Set.txtMinPercentGC = txtMinPercentGC.Text
            Pipe3Set.txtOptimalPercentGC = txtOptimalPercentGC.Text
            Pipe3Set.txtMaxPercentGC = txtMaxPercentGC.Text
            Pipe3Set.txtPrimerSelfAny = txtPrimerSelfAny.Text
            Pipe3Set.txtPrimerSelfEnd = txtPrimerSelfEnd.Text
            Pipe3Set.txtPrimerMaxPolyX = txtPrimerMaxPolyX.Text
            Pipe3Set.txtMaxNumRecursiveRun = txtMaxNumRecursiveRun.Text

            ' Ending the dialog keeps this form instance and its text boxes, so if it is shown again
            ' the last entries are still there.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Sets Cancel without touching Pipe3Set, so settings saved on an earlier OK stay as they were.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Me.DialogResult = DialogResult.Cancel

    End Sub
End Class
