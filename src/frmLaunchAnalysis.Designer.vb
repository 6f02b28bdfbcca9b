<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLaunchAnalysis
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
        Me._Frames_2 = New System.Windows.Forms.GroupBox()
        Me.lblProject = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdChangeProject = New System.Windows.Forms.Button()
        Me.chkRunPipe3 = New System.Windows.Forms.CheckBox()
        Me.chkRunPipe2 = New System.Windows.Forms.CheckBox()
        Me.chkRunPipe1 = New System.Windows.Forms.CheckBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me._Frames_2.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Frames_2
        '
        Me._Frames_2.BackColor = System.Drawing.SystemColors.Control
        Me._Frames_2.Controls.Add(Me.lblProject)
        Me._Frames_2.Controls.Add(Me.Label1)
        Me._Frames_2.Controls.Add(Me.cmdChangeProject)
        Me._Frames_2.Controls.Add(Me.chkRunPipe3)
        Me._Frames_2.Controls.Add(Me.chkRunPipe2)
        Me._Frames_2.Controls.Add(Me.chkRunPipe1)
        Me._Frames_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frames_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frames_2.Location = New System.Drawing.Point(12, 9)
        Me._Frames_2.Name = "_Frames_2"
        Me._Frames_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frames_2.Size = New System.Drawing.Size(477, 215)
        Me._Frames_2.TabIndex = 46
        Me._Frames_2.TabStop = False
        Me._Frames_2.Text = "Choose the steps you want to launch:"
        '
        'lblProject
        '
        Me.lblProject.Location = New System.Drawing.Point(29, 44)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(339, 32)
        Me.lblProject.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 14)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Current project path:"
        '
        'cmdChangeProject
        '
        Me.cmdChangeProject.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChangeProject.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChangeProject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChangeProject.Location = New System.Drawing.Point(374, 32)
        Me.cmdChangeProject.Name = "cmdChangeProject"
        Me.cmdChangeProject.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChangeProject.Size = New System.Drawing.Size(84, 25)
        Me.cmdChangeProject.TabIndex = 50
        Me.cmdChangeProject.Text = "Modify"
        Me.cmdChangeProject.UseVisualStyleBackColor = False
        '
        'chkRunPipe3
        '
        Me.chkRunPipe3.AutoSize = True
        Me.chkRunPipe3.Checked = True
        Me.chkRunPipe3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRunPipe3.Location = New System.Drawing.Point(32, 169)
        Me.chkRunPipe3.Name = "chkRunPipe3"
        Me.chkRunPipe3.Size = New System.Drawing.Size(169, 18)
        Me.chkRunPipe3.TabIndex = 2
        Me.chkRunPipe3.Text = "Step 3: Run Primer design"
        Me.chkRunPipe3.UseVisualStyleBackColor = True
        '
        'chkRunPipe2
        '
        Me.chkRunPipe2.AutoSize = True
        Me.chkRunPipe2.Checked = True
        Me.chkRunPipe2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRunPipe2.Location = New System.Drawing.Point(32, 130)
        Me.chkRunPipe2.Name = "chkRunPipe2"
        Me.chkRunPipe2.Size = New System.Drawing.Size(336, 18)
        Me.chkRunPipe2.TabIndex = 1
        Me.chkRunPipe2.Text = "Step 2: Run Sequence similarity, redundancy and sorting"
        Me.chkRunPipe2.UseVisualStyleBackColor = True
        '
        'chkRunPipe1
        '
        Me.chkRunPipe1.AutoSize = True
        Me.chkRunPipe1.Checked = True
        Me.chkRunPipe1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRunPipe1.Location = New System.Drawing.Point(32, 89)
        Me.chkRunPipe1.Name = "chkRunPipe1"
        Me.chkRunPipe1.Size = New System.Drawing.Size(184, 18)
        Me.chkRunPipe1.TabIndex = 0
        Me.chkRunPipe1.Text = "Step 1: Run Searching motifs"
        Me.chkRunPipe1.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(301, 230)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(84, 25)
        Me.cmdCancel.TabIndex = 49
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(405, 230)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(84, 25)
        Me.cmdOK.TabIndex = 48
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'frmLaunchAnalysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 266)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me._Frames_2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLaunchAnalysis"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Launch Analysis"
        Me._Frames_2.ResumeLayout(False)
        Me._Frames_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents _Frames_2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkRunPipe1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmdChangeProject As System.Windows.Forms.Button
    Friend WithEvents chkRunPipe3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkRunPipe2 As System.Windows.Forms.CheckBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents QDD As iQDD.QDDClass
End Class
