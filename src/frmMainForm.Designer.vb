<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Public WithEvents mnuFile As System.Windows.Forms.MenuItem
    Public WithEvents mnuSave As System.Windows.Forms.MenuItem
    Public WithEvents mnuSaveAs As System.Windows.Forms.MenuItem
	Friend WithEvents mnuPageSetup As System.Windows.Forms.MenuItem
	Friend WithEvents mnuPrintPreview As System.Windows.Forms.MenuItem
	Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
	Public WithEvents sep1 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuQuit As System.Windows.Forms.MenuItem
	Public WithEvents mnuOptions As System.Windows.Forms.MenuItem
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
	Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents rtfLog As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
	Friend WithEvents mnuPrefs As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuInfo As System.Windows.Forms.MenuItem
	Friend WithEvents btnStartAnalysis As System.Windows.Forms.Button
	Friend WithEvents btnAnalysisOptions As System.Windows.Forms.Button
	Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainForm))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.mnuSaveAs = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuPageSetup = New System.Windows.Forms.MenuItem
        Me.mnuPrintPreview = New System.Windows.Forms.MenuItem
        Me.mnuPrint = New System.Windows.Forms.MenuItem
        Me.sep1 = New System.Windows.Forms.MenuItem
        Me.mnuQuit = New System.Windows.Forms.MenuItem
        Me.mnuOptions = New System.Windows.Forms.MenuItem
        Me.mnuPrefs = New System.Windows.Forms.MenuItem
        Me.mnuInfo = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.rtfLog = New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Me.btnStartAnalysis = New System.Windows.Forms.Button
        Me.btnAnalysisOptions = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuOptions, Me.mnuInfo})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSave, Me.mnuSaveAs, Me.MenuItem8, Me.mnuPageSetup, Me.mnuPrintPreview, Me.mnuPrint, Me.sep1, Me.mnuQuit})
        Me.mnuFile.Text = "File"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 0
        Me.mnuSave.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuSave.Text = "Save log"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Index = 1
        Me.mnuSaveAs.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftS
        Me.mnuSaveAs.Text = "Save log as..."
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 2
        Me.MenuItem8.Text = "-"
        '
        'mnuPageSetup
        '
        Me.mnuPageSetup.Index = 3
        Me.mnuPageSetup.Text = "Page setup"
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.Index = 4
        Me.mnuPrintPreview.Text = "Print preview"
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 5
        Me.mnuPrint.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.mnuPrint.Text = "Print"
        '
        'sep1
        '
        Me.sep1.Index = 6
        Me.sep1.Text = "-"
        '
        'mnuQuit
        '
        Me.mnuQuit.Index = 7
        Me.mnuQuit.Shortcut = System.Windows.Forms.Shortcut.CtrlQ
        Me.mnuQuit.Text = "Quit"
        '
        'mnuOptions
        '
        Me.mnuOptions.Index = 1
        Me.mnuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPrefs})
        Me.mnuOptions.Text = "Options"
        '
        'mnuPrefs
        '
        Me.mnuPrefs.Index = 0
        Me.mnuPrefs.Text = "Preferences"
        '
        'mnuInfo
        '
        Me.mnuInfo.Index = 2
        Me.mnuInfo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
        Me.mnuInfo.Text = "?"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Text = "About iQDD"
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'rtfLog
        '
        Me.rtfLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtfLog.BackColor = System.Drawing.Color.White
        Me.rtfLog.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtfLog.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfLog.Location = New System.Drawing.Point(8, 77)
        Me.rtfLog.Name = "rtfLog"
        Me.rtfLog.ReadOnly = True
        Me.rtfLog.Size = New System.Drawing.Size(680, 388)
        Me.rtfLog.TabIndex = 23
        Me.rtfLog.Text = ""
        '
        'btnStartAnalysis
        '
        Me.btnStartAnalysis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStartAnalysis.Enabled = False
        Me.btnStartAnalysis.Location = New System.Drawing.Point(392, 10)
        Me.btnStartAnalysis.Name = "btnStartAnalysis"
        Me.btnStartAnalysis.Size = New System.Drawing.Size(296, 36)
        Me.btnStartAnalysis.TabIndex = 24
        Me.btnStartAnalysis.Text = "Launch Analysis"
        Me.btnStartAnalysis.UseVisualStyleBackColor = True
        '
        'btnAnalysisOptions
        '
        Me.btnAnalysisOptions.Location = New System.Drawing.Point(8, 10)
        Me.btnAnalysisOptions.Name = "btnAnalysisOptions"
        Me.btnAnalysisOptions.Size = New System.Drawing.Size(290, 36)
        Me.btnAnalysisOptions.TabIndex = 25
        Me.btnAnalysisOptions.Text = "Analysis Options"
        Me.btnAnalysisOptions.UseVisualStyleBackColor = True
        '
        'frmMainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(696, 477)
        Me.Controls.Add(Me.btnAnalysisOptions)
        Me.Controls.Add(Me.btnStartAnalysis)
        Me.Controls.Add(Me.rtfLog)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " iQDD"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
