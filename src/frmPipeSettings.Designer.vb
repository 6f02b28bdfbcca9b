<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPipeSettings
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents cmbPage As System.Windows.Forms.ComboBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents _Frames_0 As System.Windows.Forms.GroupBox
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Friend WithEvents chkUseMonobase As System.Windows.Forms.CheckBox
	Friend WithEvents txtMinSeqLength As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents chkDeleteFiles1 As System.Windows.Forms.CheckBox
	Friend WithEvents chkUseDibase As System.Windows.Forms.CheckBox
	Friend WithEvents txtMinNumMonobase As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents txtMinNumTetrabase As System.Windows.Forms.TextBox
	Friend WithEvents label As System.Windows.Forms.Label
	Friend WithEvents chkUseTetrabase As System.Windows.Forms.CheckBox
	Friend WithEvents txtMinNumTribase As System.Windows.Forms.TextBox
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents chkUseTribase As System.Windows.Forms.CheckBox
	Friend WithEvents txtMinNumDibase As System.Windows.Forms.TextBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMinNumPentabase As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkUsePentabase As System.Windows.Forms.CheckBox
    Friend WithEvents txtMinNumHexabase As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents chkUseHexabase As System.Windows.Forms.CheckBox
    Friend WithEvents chkRemoveAdapter As System.Windows.Forms.CheckBox
    Public WithEvents _Frames_1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDeleteFiles2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMaxFlankingRegion As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtConsensusThreshold As System.Windows.Forms.TextBox
    Public WithEvents _Frames_2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDeleteFiles3 As System.Windows.Forms.CheckBox
    Friend WithEvents txtMinNumberRepeats As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMinFlanking As System.Windows.Forms.TextBox
    Friend WithEvents txtPrimer5 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtPrimer6 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPrimer4 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtPrimer2 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtPrimer3 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPrimer1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtMaxLengthPCR As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIntervalLength As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMinLengthPCR As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtProjectPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdBrowseProject As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents chkMakeConsensusSeq As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMaxMonoFlanking As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtMaxDibaseFlanking As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdditionalSettings As System.Windows.Forms.Button
    Friend WithEvents chkSortByTag As System.Windows.Forms.CheckBox
#End Region
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmbPage = New System.Windows.Forms.ComboBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me._Frames_0 = New System.Windows.Forms.GroupBox()
        Me.chkRemoveAdapter = New System.Windows.Forms.CheckBox()
        Me.chkSortByTag = New System.Windows.Forms.CheckBox()
        Me.txtMinNumHexabase = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkUseHexabase = New System.Windows.Forms.CheckBox()
        Me.txtMinNumPentabase = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkDeleteFiles1 = New System.Windows.Forms.CheckBox()
        Me.chkUsePentabase = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMinNumTetrabase = New System.Windows.Forms.TextBox()
        Me.txtMinSeqLength = New System.Windows.Forms.TextBox()
        Me.label = New System.Windows.Forms.Label()
        Me.chkUseMonobase = New System.Windows.Forms.CheckBox()
        Me.chkUseTetrabase = New System.Windows.Forms.CheckBox()
        Me.chkUseDibase = New System.Windows.Forms.CheckBox()
        Me.txtMinNumTribase = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtMinNumMonobase = New System.Windows.Forms.TextBox()
        Me.chkUseTribase = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtMinNumDibase = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me._Frames_1 = New System.Windows.Forms.GroupBox()
        Me.chkMakeConsensusSeq = New System.Windows.Forms.CheckBox()
        Me.chkDeleteFiles2 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMaxFlankingRegion = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtConsensusThreshold = New System.Windows.Forms.TextBox()
        Me._Frames_2 = New System.Windows.Forms.GroupBox()
        Me.cmdAdditionalSettings = New System.Windows.Forms.Button()
        Me.txtPrimer5 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtPrimer6 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPrimer4 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtPrimer2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtPrimer3 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPrimer1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtMaxLengthPCR = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtIntervalLength = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMinLengthPCR = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMinFlanking = New System.Windows.Forms.TextBox()
        Me.chkDeleteFiles3 = New System.Windows.Forms.CheckBox()
        Me.txtMinNumberRepeats = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtMaxMonoFlanking = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtMaxDibaseFlanking = New System.Windows.Forms.TextBox()
        Me.txtProjectPath = New System.Windows.Forms.TextBox()
        Me.cmdBrowseProject = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me._Frames_0.SuspendLayout()
        Me._Frames_1.SuspendLayout()
        Me._Frames_2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbPage
        '
        Me.cmbPage.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPage.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPage.Items.AddRange(New Object() {"Searching Motifs Parameters", "Sequence Similarity, Redundancy Check And Sorting", "Primer Design"})
        Me.cmbPage.Location = New System.Drawing.Point(25, 12)
        Me.cmbPage.Name = "cmbPage"
        Me.cmbPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPage.Size = New System.Drawing.Size(361, 21)
        Me.cmbPage.TabIndex = 38
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(25, 607)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(84, 25)
        Me.cmdCancel.TabIndex = 42
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        '_Frames_0
        '
        Me._Frames_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frames_0.Controls.Add(Me.chkRemoveAdapter)
        Me._Frames_0.Controls.Add(Me.chkSortByTag)
        Me._Frames_0.Controls.Add(Me.txtMinNumHexabase)
        Me._Frames_0.Controls.Add(Me.Label16)
        Me._Frames_0.Controls.Add(Me.chkUseHexabase)
        Me._Frames_0.Controls.Add(Me.txtMinNumPentabase)
        Me._Frames_0.Controls.Add(Me.Label15)
        Me._Frames_0.Controls.Add(Me.chkDeleteFiles1)
        Me._Frames_0.Controls.Add(Me.chkUsePentabase)
        Me._Frames_0.Controls.Add(Me.Label1)
        Me._Frames_0.Controls.Add(Me.txtMinNumTetrabase)
        Me._Frames_0.Controls.Add(Me.txtMinSeqLength)
        Me._Frames_0.Controls.Add(Me.label)
        Me._Frames_0.Controls.Add(Me.chkUseMonobase)
        Me._Frames_0.Controls.Add(Me.chkUseTetrabase)
        Me._Frames_0.Controls.Add(Me.chkUseDibase)
        Me._Frames_0.Controls.Add(Me.txtMinNumTribase)
        Me._Frames_0.Controls.Add(Me.Label2)
        Me._Frames_0.Controls.Add(Me.Label13)
        Me._Frames_0.Controls.Add(Me.txtMinNumMonobase)
        Me._Frames_0.Controls.Add(Me.chkUseTribase)
        Me._Frames_0.Controls.Add(Me.Label12)
        Me._Frames_0.Controls.Add(Me.txtMinNumDibase)
        Me._Frames_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frames_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frames_0.Location = New System.Drawing.Point(25, 83)
        Me._Frames_0.Name = "_Frames_0"
        Me._Frames_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frames_0.Size = New System.Drawing.Size(361, 509)
        Me._Frames_0.TabIndex = 43
        Me._Frames_0.TabStop = False
        Me._Frames_0.Text = "Searching Motifs Parameters"
        '
        'chkRemoveAdapter
        '
        Me.chkRemoveAdapter.AutoSize = True
        Me.chkRemoveAdapter.Checked = True
        Me.chkRemoveAdapter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRemoveAdapter.Location = New System.Drawing.Point(24, 475)
        Me.chkRemoveAdapter.Name = "chkRemoveAdapter"
        Me.chkRemoveAdapter.Size = New System.Drawing.Size(123, 18)
        Me.chkRemoveAdapter.TabIndex = 32
        Me.chkRemoveAdapter.Text = "Remove adapters"
        Me.chkRemoveAdapter.UseVisualStyleBackColor = True
        '
        'chkSortByTag
        '
        Me.chkSortByTag.AutoSize = True
        Me.chkSortByTag.Location = New System.Drawing.Point(24, 443)
        Me.chkSortByTag.Name = "chkSortByTag"
        Me.chkSortByTag.Size = New System.Drawing.Size(153, 18)
        Me.chkSortByTag.TabIndex = 31
        Me.chkSortByTag.Text = "Sort sequences by Tag"
        Me.chkSortByTag.UseVisualStyleBackColor = True
        '
        'txtMinNumHexabase
        '
        Me.txtMinNumHexabase.Location = New System.Drawing.Point(265, 400)
        Me.txtMinNumHexabase.Name = "txtMinNumHexabase"
        Me.txtMinNumHexabase.Size = New System.Drawing.Size(60, 20)
        Me.txtMinNumHexabase.TabIndex = 30
        Me.txtMinNumHexabase.Text = "4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 403)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(236, 14)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Minimum number of hexabase repetition:"
        '
        'chkUseHexabase
        '
        Me.chkUseHexabase.AutoSize = True
        Me.chkUseHexabase.Checked = True
        Me.chkUseHexabase.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseHexabase.Location = New System.Drawing.Point(24, 382)
        Me.chkUseHexabase.Name = "chkUseHexabase"
        Me.chkUseHexabase.Size = New System.Drawing.Size(262, 18)
        Me.chkUseHexabase.TabIndex = 28
        Me.chkUseHexabase.Text = "Use hexabase repetition as microsatellites"
        Me.chkUseHexabase.UseVisualStyleBackColor = True
        '
        'txtMinNumPentabase
        '
        Me.txtMinNumPentabase.Location = New System.Drawing.Point(265, 343)
        Me.txtMinNumPentabase.Name = "txtMinNumPentabase"
        Me.txtMinNumPentabase.Size = New System.Drawing.Size(60, 20)
        Me.txtMinNumPentabase.TabIndex = 27
        Me.txtMinNumPentabase.Text = "4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(22, 346)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(241, 14)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Minimum number of pentabase repetition:"
        '
        'chkDeleteFiles1
        '
        Me.chkDeleteFiles1.AutoSize = True
        Me.chkDeleteFiles1.Checked = True
        Me.chkDeleteFiles1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDeleteFiles1.Location = New System.Drawing.Point(25, 27)
        Me.chkDeleteFiles1.Name = "chkDeleteFiles1"
        Me.chkDeleteFiles1.Size = New System.Drawing.Size(162, 18)
        Me.chkDeleteFiles1.TabIndex = 0
        Me.chkDeleteFiles1.Text = "Delete intermediate files"
        Me.chkDeleteFiles1.UseVisualStyleBackColor = True
        '
        'chkUsePentabase
        '
        Me.chkUsePentabase.AutoSize = True
        Me.chkUsePentabase.Checked = True
        Me.chkUsePentabase.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUsePentabase.Location = New System.Drawing.Point(24, 325)
        Me.chkUsePentabase.Name = "chkUsePentabase"
        Me.chkUsePentabase.Size = New System.Drawing.Size(267, 18)
        Me.chkUsePentabase.TabIndex = 25
        Me.chkUsePentabase.Text = "Use pentabase repetition as microsatellites"
        Me.chkUsePentabase.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Minimum sequence length:"
        '
        'txtMinNumTetrabase
        '
        Me.txtMinNumTetrabase.Location = New System.Drawing.Point(265, 284)
        Me.txtMinNumTetrabase.Name = "txtMinNumTetrabase"
        Me.txtMinNumTetrabase.Size = New System.Drawing.Size(60, 20)
        Me.txtMinNumTetrabase.TabIndex = 24
        Me.txtMinNumTetrabase.Text = "4"
        '
        'txtMinSeqLength
        '
        Me.txtMinSeqLength.Location = New System.Drawing.Point(184, 54)
        Me.txtMinSeqLength.Name = "txtMinSeqLength"
        Me.txtMinSeqLength.Size = New System.Drawing.Size(32, 20)
        Me.txtMinSeqLength.TabIndex = 12
        Me.txtMinSeqLength.Text = "80"
        '
        'label
        '
        Me.label.AutoSize = True
        Me.label.Location = New System.Drawing.Point(22, 287)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(236, 14)
        Me.label.TabIndex = 23
        Me.label.Text = "Minimum number of tetrabase repetition:"
        '
        'chkUseMonobase
        '
        Me.chkUseMonobase.AutoSize = True
        Me.chkUseMonobase.Location = New System.Drawing.Point(25, 87)
        Me.chkUseMonobase.Name = "chkUseMonobase"
        Me.chkUseMonobase.Size = New System.Drawing.Size(268, 18)
        Me.chkUseMonobase.TabIndex = 13
        Me.chkUseMonobase.Text = "Use monobase repetition as microsatellites"
        Me.chkUseMonobase.UseVisualStyleBackColor = True
        '
        'chkUseTetrabase
        '
        Me.chkUseTetrabase.AutoSize = True
        Me.chkUseTetrabase.Checked = True
        Me.chkUseTetrabase.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseTetrabase.Location = New System.Drawing.Point(24, 266)
        Me.chkUseTetrabase.Name = "chkUseTetrabase"
        Me.chkUseTetrabase.Size = New System.Drawing.Size(262, 18)
        Me.chkUseTetrabase.TabIndex = 22
        Me.chkUseTetrabase.Text = "Use tetrabase repetition as microsatellites"
        Me.chkUseTetrabase.UseVisualStyleBackColor = True
        '
        'chkUseDibase
        '
        Me.chkUseDibase.AutoSize = True
        Me.chkUseDibase.Checked = True
        Me.chkUseDibase.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseDibase.Location = New System.Drawing.Point(24, 150)
        Me.chkUseDibase.Name = "chkUseDibase"
        Me.chkUseDibase.Size = New System.Drawing.Size(246, 18)
        Me.chkUseDibase.TabIndex = 14
        Me.chkUseDibase.Text = "Use dibase repetition as microsatellites"
        Me.chkUseDibase.UseVisualStyleBackColor = True
        '
        'txtMinNumTribase
        '
        Me.txtMinNumTribase.Location = New System.Drawing.Point(265, 233)
        Me.txtMinNumTribase.Name = "txtMinNumTribase"
        Me.txtMinNumTribase.Size = New System.Drawing.Size(60, 20)
        Me.txtMinNumTribase.TabIndex = 21
        Me.txtMinNumTribase.Text = "4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Minimum number of monobase repetition:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 236)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(222, 14)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Minimum number of tribase repetition:"
        '
        'txtMinNumMonobase
        '
        Me.txtMinNumMonobase.Enabled = False
        Me.txtMinNumMonobase.Location = New System.Drawing.Point(265, 107)
        Me.txtMinNumMonobase.Name = "txtMinNumMonobase"
        Me.txtMinNumMonobase.Size = New System.Drawing.Size(60, 20)
        Me.txtMinNumMonobase.TabIndex = 16
        Me.txtMinNumMonobase.Text = "10000000"
        '
        'chkUseTribase
        '
        Me.chkUseTribase.AutoSize = True
        Me.chkUseTribase.Checked = True
        Me.chkUseTribase.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseTribase.Location = New System.Drawing.Point(24, 215)
        Me.chkUseTribase.Name = "chkUseTribase"
        Me.chkUseTribase.Size = New System.Drawing.Size(248, 18)
        Me.chkUseTribase.TabIndex = 19
        Me.chkUseTribase.Text = "Use tribase repetition as microsatellites"
        Me.chkUseTribase.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 171)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 14)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Minimum number of dibase repetition:"
        '
        'txtMinNumDibase
        '
        Me.txtMinNumDibase.Location = New System.Drawing.Point(265, 168)
        Me.txtMinNumDibase.Name = "txtMinNumDibase"
        Me.txtMinNumDibase.Size = New System.Drawing.Size(60, 20)
        Me.txtMinNumDibase.TabIndex = 18
        Me.txtMinNumDibase.Text = "4"
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(302, 607)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(84, 25)
        Me.cmdOK.TabIndex = 41
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        '_Frames_1
        '
        Me._Frames_1.BackColor = System.Drawing.SystemColors.Control
        Me._Frames_1.Controls.Add(Me.chkMakeConsensusSeq)
        Me._Frames_1.Controls.Add(Me.chkDeleteFiles2)
        Me._Frames_1.Controls.Add(Me.Label5)
        Me._Frames_1.Controls.Add(Me.txtMaxFlankingRegion)
        Me._Frames_1.Controls.Add(Me.Label9)
        Me._Frames_1.Controls.Add(Me.txtConsensusThreshold)
        Me._Frames_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frames_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frames_1.Location = New System.Drawing.Point(25, 83)
        Me._Frames_1.Name = "_Frames_1"
        Me._Frames_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frames_1.Size = New System.Drawing.Size(361, 509)
        Me._Frames_1.TabIndex = 46
        Me._Frames_1.TabStop = False
        Me._Frames_1.Text = "Sequence Similarity, Redundancy Check And Sorting"
        '
        'chkMakeConsensusSeq
        '
        Me.chkMakeConsensusSeq.AutoSize = True
        Me.chkMakeConsensusSeq.Checked = True
        Me.chkMakeConsensusSeq.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMakeConsensusSeq.Location = New System.Drawing.Point(24, 205)
        Me.chkMakeConsensusSeq.Name = "chkMakeConsensusSeq"
        Me.chkMakeConsensusSeq.Size = New System.Drawing.Size(188, 18)
        Me.chkMakeConsensusSeq.TabIndex = 19
        Me.chkMakeConsensusSeq.Text = "Make Consensus Sequences"
        Me.chkMakeConsensusSeq.UseVisualStyleBackColor = True
        '
        'chkDeleteFiles2
        '
        Me.chkDeleteFiles2.AutoSize = True
        Me.chkDeleteFiles2.Checked = True
        Me.chkDeleteFiles2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDeleteFiles2.Location = New System.Drawing.Point(26, 66)
        Me.chkDeleteFiles2.Name = "chkDeleteFiles2"
        Me.chkDeleteFiles2.Size = New System.Drawing.Size(162, 18)
        Me.chkDeleteFiles2.TabIndex = 0
        Me.chkDeleteFiles2.Text = "Delete intermediate files"
        Me.chkDeleteFiles2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(235, 14)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Maximum divergence in flanking regions:"
        '
        'txtMaxFlankingRegion
        '
        Me.txtMaxFlankingRegion.Location = New System.Drawing.Point(263, 112)
        Me.txtMaxFlankingRegion.Name = "txtMaxFlankingRegion"
        Me.txtMaxFlankingRegion.Size = New System.Drawing.Size(51, 20)
        Me.txtMaxFlankingRegion.TabIndex = 12
        Me.txtMaxFlankingRegion.Text = "0.05"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(22, 163)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 14)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Consensus Threshold:"
        '
        'txtConsensusThreshold
        '
        Me.txtConsensusThreshold.Location = New System.Drawing.Point(162, 160)
        Me.txtConsensusThreshold.Name = "txtConsensusThreshold"
        Me.txtConsensusThreshold.Size = New System.Drawing.Size(60, 20)
        Me.txtConsensusThreshold.TabIndex = 18
        Me.txtConsensusThreshold.Text = "0.66"
        '
        '_Frames_2
        '
        Me._Frames_2.BackColor = System.Drawing.SystemColors.Control
        Me._Frames_2.Controls.Add(Me.cmdAdditionalSettings)
        Me._Frames_2.Controls.Add(Me.txtPrimer5)
        Me._Frames_2.Controls.Add(Me.Label22)
        Me._Frames_2.Controls.Add(Me.txtPrimer6)
        Me._Frames_2.Controls.Add(Me.Label23)
        Me._Frames_2.Controls.Add(Me.txtPrimer4)
        Me._Frames_2.Controls.Add(Me.Label24)
        Me._Frames_2.Controls.Add(Me.txtPrimer2)
        Me._Frames_2.Controls.Add(Me.Label19)
        Me._Frames_2.Controls.Add(Me.txtPrimer3)
        Me._Frames_2.Controls.Add(Me.Label20)
        Me._Frames_2.Controls.Add(Me.txtPrimer1)
        Me._Frames_2.Controls.Add(Me.Label21)
        Me._Frames_2.Controls.Add(Me.txtMaxLengthPCR)
        Me._Frames_2.Controls.Add(Me.Label3)
        Me._Frames_2.Controls.Add(Me.txtIntervalLength)
        Me._Frames_2.Controls.Add(Me.Label4)
        Me._Frames_2.Controls.Add(Me.txtMinLengthPCR)
        Me._Frames_2.Controls.Add(Me.Label18)
        Me._Frames_2.Controls.Add(Me.Label14)
        Me._Frames_2.Controls.Add(Me.txtMinFlanking)
        Me._Frames_2.Controls.Add(Me.chkDeleteFiles3)
        Me._Frames_2.Controls.Add(Me.txtMinNumberRepeats)
        Me._Frames_2.Controls.Add(Me.Label7)
        Me._Frames_2.Controls.Add(Me.Label8)
        Me._Frames_2.Controls.Add(Me.txtMaxMonoFlanking)
        Me._Frames_2.Controls.Add(Me.Label11)
        Me._Frames_2.Controls.Add(Me.txtMaxDibaseFlanking)
        Me._Frames_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frames_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frames_2.Location = New System.Drawing.Point(25, 83)
        Me._Frames_2.Name = "_Frames_2"
        Me._Frames_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frames_2.Size = New System.Drawing.Size(361, 509)
        Me._Frames_2.TabIndex = 44
        Me._Frames_2.TabStop = False
        Me._Frames_2.Text = "Searching Motifs Parameters"
        '
        'cmdAdditionalSettings
        '
        Me.cmdAdditionalSettings.Location = New System.Drawing.Point(48, 426)
        Me.cmdAdditionalSettings.Name = "cmdAdditionalSettings"
        Me.cmdAdditionalSettings.Size = New System.Drawing.Size(266, 26)
        Me.cmdAdditionalSettings.TabIndex = 55
        Me.cmdAdditionalSettings.Text = "Additional Primer Settings"
        Me.cmdAdditionalSettings.UseVisualStyleBackColor = True
        '
        'txtPrimer5
        '
        Me.txtPrimer5.Location = New System.Drawing.Point(257, 380)
        Me.txtPrimer5.Name = "txtPrimer5"
        Me.txtPrimer5.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimer5.TabIndex = 54
        Me.txtPrimer5.Text = "2"
        Me.txtPrimer5.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(182, 383)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 14)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "Primer 3_5:"
        Me.Label22.Visible = False
        '
        'txtPrimer6
        '
        Me.txtPrimer6.Location = New System.Drawing.Point(257, 405)
        Me.txtPrimer6.Name = "txtPrimer6"
        Me.txtPrimer6.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimer6.TabIndex = 52
        Me.txtPrimer6.Text = "2"
        Me.txtPrimer6.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(182, 408)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 14)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Primer 3_6:"
        Me.Label23.Visible = False
        '
        'txtPrimer4
        '
        Me.txtPrimer4.Location = New System.Drawing.Point(257, 354)
        Me.txtPrimer4.Name = "txtPrimer4"
        Me.txtPrimer4.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimer4.TabIndex = 50
        Me.txtPrimer4.Text = "2"
        Me.txtPrimer4.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(182, 357)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 14)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Primer 3_4:"
        Me.Label24.Visible = False
        '
        'txtPrimer2
        '
        Me.txtPrimer2.Location = New System.Drawing.Point(99, 380)
        Me.txtPrimer2.Name = "txtPrimer2"
        Me.txtPrimer2.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimer2.TabIndex = 48
        Me.txtPrimer2.Text = "2"
        Me.txtPrimer2.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(22, 383)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(69, 14)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "Primer 3_2:"
        Me.Label19.Visible = False
        '
        'txtPrimer3
        '
        Me.txtPrimer3.Location = New System.Drawing.Point(99, 405)
        Me.txtPrimer3.Name = "txtPrimer3"
        Me.txtPrimer3.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimer3.TabIndex = 46
        Me.txtPrimer3.Text = "2"
        Me.txtPrimer3.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(22, 408)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 14)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Primer 3_3:"
        Me.Label20.Visible = False
        '
        'txtPrimer1
        '
        Me.txtPrimer1.Location = New System.Drawing.Point(99, 354)
        Me.txtPrimer1.Name = "txtPrimer1"
        Me.txtPrimer1.Size = New System.Drawing.Size(60, 20)
        Me.txtPrimer1.TabIndex = 44
        Me.txtPrimer1.Text = "4"
        Me.txtPrimer1.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(22, 357)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 14)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "Primer 3_1:"
        Me.Label21.Visible = False
        '
        'txtMaxLengthPCR
        '
        Me.txtMaxLengthPCR.Location = New System.Drawing.Point(268, 280)
        Me.txtMaxLengthPCR.Name = "txtMaxLengthPCR"
        Me.txtMaxLengthPCR.Size = New System.Drawing.Size(60, 20)
        Me.txtMaxLengthPCR.TabIndex = 42
        Me.txtMaxLengthPCR.Text = "320"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 283)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(247, 14)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Maximum length of PCR product for design:"
        '
        'txtIntervalLength
        '
        Me.txtIntervalLength.Location = New System.Drawing.Point(268, 305)
        Me.txtIntervalLength.Name = "txtIntervalLength"
        Me.txtIntervalLength.Size = New System.Drawing.Size(60, 20)
        Me.txtIntervalLength.TabIndex = 40
        Me.txtIntervalLength.Text = "50"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 308)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(219, 14)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Interval of length for recursive design:"
        '
        'txtMinLengthPCR
        '
        Me.txtMinLengthPCR.Location = New System.Drawing.Point(268, 254)
        Me.txtMinLengthPCR.Name = "txtMinLengthPCR"
        Me.txtMinLengthPCR.Size = New System.Drawing.Size(60, 20)
        Me.txtMinLengthPCR.TabIndex = 38
        Me.txtMinLengthPCR.Text = "90"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(19, 257)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(245, 14)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Minimum length of PCR product for design:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 78)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(202, 14)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Minimum length of Flanking region:"
        '
        'txtMinFlanking
        '
        Me.txtMinFlanking.Location = New System.Drawing.Point(225, 75)
        Me.txtMinFlanking.Name = "txtMinFlanking"
        Me.txtMinFlanking.Size = New System.Drawing.Size(32, 20)
        Me.txtMinFlanking.TabIndex = 34
        Me.txtMinFlanking.Tag = "30"
        Me.txtMinFlanking.Text = "30"
        '
        'chkDeleteFiles3
        '
        Me.chkDeleteFiles3.AutoSize = True
        Me.chkDeleteFiles3.Checked = True
        Me.chkDeleteFiles3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDeleteFiles3.Location = New System.Drawing.Point(25, 30)
        Me.chkDeleteFiles3.Name = "chkDeleteFiles3"
        Me.chkDeleteFiles3.Size = New System.Drawing.Size(162, 18)
        Me.chkDeleteFiles3.TabIndex = 0
        Me.chkDeleteFiles3.Text = "Delete intermediate files"
        Me.chkDeleteFiles3.UseVisualStyleBackColor = True
        '
        'txtMinNumberRepeats
        '
        Me.txtMinNumberRepeats.Location = New System.Drawing.Point(230, 198)
        Me.txtMinNumberRepeats.Name = "txtMinNumberRepeats"
        Me.txtMinNumberRepeats.Size = New System.Drawing.Size(60, 20)
        Me.txtMinNumberRepeats.TabIndex = 24
        Me.txtMinNumberRepeats.Text = "5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 202)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 14)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Minimum number of repeats:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(18, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(195, 31)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Maximum number of monobase  repeat in flanking region:"
        '
        'txtMaxMonoFlanking
        '
        Me.txtMaxMonoFlanking.Location = New System.Drawing.Point(230, 120)
        Me.txtMaxMonoFlanking.Name = "txtMaxMonoFlanking"
        Me.txtMaxMonoFlanking.Size = New System.Drawing.Size(60, 20)
        Me.txtMaxMonoFlanking.TabIndex = 16
        Me.txtMaxMonoFlanking.Text = "4"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(18, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(206, 33)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Maximum number of di-hexabase repeat in flanking region:"
        '
        'txtMaxDibaseFlanking
        '
        Me.txtMaxDibaseFlanking.Location = New System.Drawing.Point(230, 159)
        Me.txtMaxDibaseFlanking.Name = "txtMaxDibaseFlanking"
        Me.txtMaxDibaseFlanking.Size = New System.Drawing.Size(60, 20)
        Me.txtMaxDibaseFlanking.TabIndex = 18
        Me.txtMaxDibaseFlanking.Text = "2"
        '
        'txtProjectPath
        '
        Me.txtProjectPath.Location = New System.Drawing.Point(109, 42)
        Me.txtProjectPath.Name = "txtProjectPath"
        Me.txtProjectPath.Size = New System.Drawing.Size(209, 20)
        Me.txtProjectPath.TabIndex = 47
        Me.txtProjectPath.Text = "C:\"
        '
        'cmdBrowseProject
        '
        Me.cmdBrowseProject.Location = New System.Drawing.Point(324, 40)
        Me.cmdBrowseProject.Name = "cmdBrowseProject"
        Me.cmdBrowseProject.Size = New System.Drawing.Size(62, 22)
        Me.cmdBrowseProject.TabIndex = 48
        Me.cmdBrowseProject.Text = "..."
        Me.cmdBrowseProject.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(22, 45)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 13)
        Me.Label25.TabIndex = 49
        Me.Label25.Text = "Project Path:"
        '
        'frmPipeSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(414, 644)
        Me.Controls.Add(Me._Frames_2)
        Me.Controls.Add(Me._Frames_0)
        Me.Controls.Add(Me._Frames_1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.cmdBrowseProject)
        Me.Controls.Add(Me.txtProjectPath)
        Me.Controls.Add(Me.cmbPage)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPipeSettings"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Analysis Settings"
        Me._Frames_0.ResumeLayout(False)
        Me._Frames_0.PerformLayout()
        Me._Frames_1.ResumeLayout(False)
        Me._Frames_1.PerformLayout()
        Me._Frames_2.ResumeLayout(False)
        Me._Frames_2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
