<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdditionalPipe3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._Frames_2 = New System.Windows.Forms.GroupBox
        Me.txtMaxNumRecursiveRun = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtPrimerMaxPolyX = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPrimerSelfEnd = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPrimerSelfAny = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMaxPercentGC = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtOptimalPercentGC = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtMinPercentGC = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPrimerMaxDiffTm = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPrimerMaximumTm = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPrimerMaxSize = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPrimerMinimalTm = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtPrimerMinSize = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtPrimerOptimalSize = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtPrimerOptimalTm = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtGCClampSize = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.chkSelectCompound = New System.Windows.Forms.CheckBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me._Frames_2.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Frames_2
        '
        Me._Frames_2.BackColor = System.Drawing.SystemColors.Control
        Me._Frames_2.Controls.Add(Me.txtMaxNumRecursiveRun)
        Me._Frames_2.Controls.Add(Me.Label9)
        Me._Frames_2.Controls.Add(Me.txtPrimerMaxPolyX)
        Me._Frames_2.Controls.Add(Me.Label6)
        Me._Frames_2.Controls.Add(Me.txtPrimerSelfEnd)
        Me._Frames_2.Controls.Add(Me.Label7)
        Me._Frames_2.Controls.Add(Me.txtPrimerSelfAny)
        Me._Frames_2.Controls.Add(Me.Label8)
        Me._Frames_2.Controls.Add(Me.txtMaxPercentGC)
        Me._Frames_2.Controls.Add(Me.Label5)
        Me._Frames_2.Controls.Add(Me.txtOptimalPercentGC)
        Me._Frames_2.Controls.Add(Me.Label4)
        Me._Frames_2.Controls.Add(Me.txtMinPercentGC)
        Me._Frames_2.Controls.Add(Me.Label3)
        Me._Frames_2.Controls.Add(Me.txtPrimerMaxDiffTm)
        Me._Frames_2.Controls.Add(Me.Label2)
        Me._Frames_2.Controls.Add(Me.txtPrimerMaximumTm)
        Me._Frames_2.Controls.Add(Me.Label1)
        Me._Frames_2.Controls.Add(Me.txtPrimerMaxSize)
        Me._Frames_2.Controls.Add(Me.Label22)
        Me._Frames_2.Controls.Add(Me.txtPrimerMinimalTm)
        Me._Frames_2.Controls.Add(Me.Label23)
        Me._Frames_2.Controls.Add(Me.txtPrimerMinSize)
        Me._Frames_2.Controls.Add(Me.Label24)
        Me._Frames_2.Controls.Add(Me.txtPrimerOptimalSize)
        Me._Frames_2.Controls.Add(Me.Label19)
        Me._Frames_2.Controls.Add(Me.txtPrimerOptimalTm)
        Me._Frames_2.Controls.Add(Me.Label20)
        Me._Frames_2.Controls.Add(Me.txtGCClampSize)
        Me._Frames_2.Controls.Add(Me.Label21)
        Me._Frames_2.Controls.Add(Me.chkSelectCompound)
        Me._Frames_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frames_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frames_2.Location = New System.Drawing.Point(28, 1)
        Me._Frames_2.Name = "_Frames_2"
        Me._Frames_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frames_2.Size = New System.Drawing.Size(477, 512)
        Me._Frames_2.TabIndex = 45
        Me._Frames_2.TabStop = False
        Me._Frames_2.Text = "Additional Primer Settings"
        '
        'txtMaxNumRecursiveRun
        '
        Me.txtMaxNumRecursiveRun.Location = New System.Drawing.Point(274, 463)
        Me.txtMaxNumRecursiveRun.Name = "txtMaxNumRecursiveRun"
        Me.txtMaxNumRecursiveRun.Size = New System.Drawing.Size(60, 20)
        Me.txtMaxNumRecursiveRun.TabIndex = 72
        Me.txtMaxNumRecursiveRun.Text = "3"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(82, 463)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(186, 31)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "Maximum number of Primer per recursive run:"
        '
        'txtPrimerMaxPolyX
        '
        Me.txtPrimerMaxPolyX.Location = New System.Drawing.Point(274, 438)
        Me.txtPrimerMaxPolyX.Name = "txtPrimerMaxPolyX"
        Me.txtPrimerMaxPolyX.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerMaxPolyX.TabIndex = 70
        Me.txtPrimerMaxPolyX.Text = "5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(82, 441)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 14)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Primer Max Poly-X:"
        '
        'txtPrimerSelfEnd
        '
        Me.txtPrimerSelfEnd.Location = New System.Drawing.Point(274, 413)
        Me.txtPrimerSelfEnd.Name = "txtPrimerSelfEnd"
        Me.txtPrimerSelfEnd.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerSelfEnd.TabIndex = 68
        Me.txtPrimerSelfEnd.Text = "3.00"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(82, 416)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 14)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "Primer self-end:"
        '
        'txtPrimerSelfAny
        '
        Me.txtPrimerSelfAny.Location = New System.Drawing.Point(274, 388)
        Me.txtPrimerSelfAny.Name = "txtPrimerSelfAny"
        Me.txtPrimerSelfAny.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerSelfAny.TabIndex = 66
        Me.txtPrimerSelfAny.Text = "8.00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(82, 391)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 14)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "Primer self-any:"
        '
        'txtMaxPercentGC
        '
        Me.txtMaxPercentGC.Location = New System.Drawing.Point(329, 344)
        Me.txtMaxPercentGC.Name = "txtMaxPercentGC"
        Me.txtMaxPercentGC.Size = New System.Drawing.Size(60, 20)
        Me.txtMaxPercentGC.TabIndex = 64
        Me.txtMaxPercentGC.Text = "80.0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(82, 345)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 14)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Primer Maximum percentages of G and C:"
        '
        'txtOptimalPercentGC
        '
        Me.txtOptimalPercentGC.Location = New System.Drawing.Point(329, 318)
        Me.txtOptimalPercentGC.Name = "txtOptimalPercentGC"
        Me.txtOptimalPercentGC.Size = New System.Drawing.Size(60, 20)
        Me.txtOptimalPercentGC.TabIndex = 62
        Me.txtOptimalPercentGC.Text = "50.0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(82, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 14)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Primer Optimal percentages of G and C:"
        '
        'txtMinPercentGC
        '
        Me.txtMinPercentGC.Location = New System.Drawing.Point(329, 292)
        Me.txtMinPercentGC.Name = "txtMinPercentGC"
        Me.txtMinPercentGC.Size = New System.Drawing.Size(60, 20)
        Me.txtMinPercentGC.TabIndex = 60
        Me.txtMinPercentGC.Text = "20.0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(82, 295)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(235, 14)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Primer Minimum percentages of G and C:"
        '
        'txtPrimerMaxDiffTm
        '
        Me.txtPrimerMaxDiffTm.Location = New System.Drawing.Point(274, 241)
        Me.txtPrimerMaxDiffTm.Name = "txtPrimerMaxDiffTm"
        Me.txtPrimerMaxDiffTm.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerMaxDiffTm.TabIndex = 58
        Me.txtPrimerMaxDiffTm.Text = "1000.0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(82, 244)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 14)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Primer Maximum difference Tm:"
        '
        'txtPrimerMaximumTm
        '
        Me.txtPrimerMaximumTm.Location = New System.Drawing.Point(274, 214)
        Me.txtPrimerMaximumTm.Name = "txtPrimerMaximumTm"
        Me.txtPrimerMaximumTm.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerMaximumTm.TabIndex = 56
        Me.txtPrimerMaximumTm.Text = "63.0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(82, 217)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 14)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Primer Maximum Tm:"
        '
        'txtPrimerMaxSize
        '
        Me.txtPrimerMaxSize.Location = New System.Drawing.Point(376, 105)
        Me.txtPrimerMaxSize.Name = "txtPrimerMaxSize"
        Me.txtPrimerMaxSize.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerMaxSize.TabIndex = 54
        Me.txtPrimerMaxSize.Text = "27"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(240, 109)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(132, 14)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "Primer maximum size:"
        '
        'txtPrimerMinimalTm
        '
        Me.txtPrimerMinimalTm.Location = New System.Drawing.Point(274, 162)
        Me.txtPrimerMinimalTm.Name = "txtPrimerMinimalTm"
        Me.txtPrimerMinimalTm.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerMinimalTm.TabIndex = 52
        Me.txtPrimerMinimalTm.Text = "57.0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(82, 165)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(124, 14)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Primer Minimum Tm:"
        '
        'txtPrimerMinSize
        '
        Me.txtPrimerMinSize.Location = New System.Drawing.Point(376, 80)
        Me.txtPrimerMinSize.Name = "txtPrimerMinSize"
        Me.txtPrimerMinSize.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerMinSize.TabIndex = 50
        Me.txtPrimerMinSize.Text = "18"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(240, 83)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(130, 14)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Primer minimum size:"
        '
        'txtPrimerOptimalSize
        '
        Me.txtPrimerOptimalSize.Location = New System.Drawing.Point(151, 105)
        Me.txtPrimerOptimalSize.Name = "txtPrimerOptimalSize"
        Me.txtPrimerOptimalSize.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerOptimalSize.TabIndex = 48
        Me.txtPrimerOptimalSize.Text = "20"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(27, 109)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(118, 14)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "Primer optimal size:"
        '
        'txtPrimerOptimalTm
        '
        Me.txtPrimerOptimalTm.Location = New System.Drawing.Point(274, 188)
        Me.txtPrimerOptimalTm.Name = "txtPrimerOptimalTm"
        Me.txtPrimerOptimalTm.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimerOptimalTm.TabIndex = 46
        Me.txtPrimerOptimalTm.Text = "60.0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(82, 191)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(114, 14)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Primer Optimal Tm:"
        '
        'txtGCClampSize
        '
        Me.txtGCClampSize.Location = New System.Drawing.Point(151, 80)
        Me.txtGCClampSize.Name = "txtGCClampSize"
        Me.txtGCClampSize.Size = New System.Drawing.Size(60, 20)
        Me.txtGCClampSize.TabIndex = 44
        Me.txtGCClampSize.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(27, 83)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 14)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "GC clamp size:"
        '
        'chkSelectCompound
        '
        Me.chkSelectCompound.AutoSize = True
        Me.chkSelectCompound.Location = New System.Drawing.Point(37, 35)
        Me.chkSelectCompound.Name = "chkSelectCompound"
        Me.chkSelectCompound.Size = New System.Drawing.Size(209, 18)
        Me.chkSelectCompound.TabIndex = 0
        Me.chkSelectCompound.Text = "Select Compound Microsatellites"
        Me.chkSelectCompound.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(317, 528)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(84, 25)
        Me.cmdCancel.TabIndex = 47
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(421, 528)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(84, 25)
        Me.cmdOK.TabIndex = 46
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'frmAdditionalPipe3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 565)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me._Frames_2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAdditionalPipe3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Additional Primer Settings"
        Me._Frames_2.ResumeLayout(False)
        Me._Frames_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents _Frames_2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPrimerMaxSize As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtPrimerMinimalTm As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPrimerMinSize As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtPrimerOptimalSize As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtPrimerOptimalTm As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtGCClampSize As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkSelectCompound As System.Windows.Forms.CheckBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtPrimerMaxDiffTm As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPrimerMaximumTm As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMaxNumRecursiveRun As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPrimerMaxPolyX As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPrimerSelfEnd As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPrimerSelfAny As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMaxPercentGC As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtOptimalPercentGC As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMinPercentGC As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
