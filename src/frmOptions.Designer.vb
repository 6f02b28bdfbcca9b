Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdBrowseClustalw As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBlast As System.Windows.Forms.TextBox
    Friend WithEvents txtClustalw As System.Windows.Forms.TextBox
    Friend WithEvents cmdBrowsePrimer As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPrimer As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtBlast = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdBrowse = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdBrowseClustalw = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtClustalw = New System.Windows.Forms.TextBox()
        Me.cmdBrowsePrimer = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPrimer = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtBlast
        '
        Me.txtBlast.Location = New System.Drawing.Point(16, 32)
        Me.txtBlast.Name = "txtBlast"
        Me.txtBlast.Size = New System.Drawing.Size(240, 20)
        Me.txtBlast.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Path to ""Blast"" executable:"
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Location = New System.Drawing.Point(264, 31)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(72, 24)
        Me.cmdBrowse.TabIndex = 7
        Me.cmdBrowse.Text = "Browse"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(264, 216)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(72, 24)
        Me.cmdOK.TabIndex = 8
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(176, 216)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 24)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdBrowseClustalw
        '
        Me.cmdBrowseClustalw.Location = New System.Drawing.Point(264, 103)
        Me.cmdBrowseClustalw.Name = "cmdBrowseClustalw"
        Me.cmdBrowseClustalw.Size = New System.Drawing.Size(72, 24)
        Me.cmdBrowseClustalw.TabIndex = 12
        Me.cmdBrowseClustalw.Text = "Browse"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Path to ""Clustalw"" executable:"
        '
        'txtClustalw
        '
        Me.txtClustalw.Location = New System.Drawing.Point(16, 104)
        Me.txtClustalw.Name = "txtClustalw"
        Me.txtClustalw.Size = New System.Drawing.Size(240, 20)
        Me.txtClustalw.TabIndex = 10
        '
        'cmdBrowsePrimer
        '
        Me.cmdBrowsePrimer.Location = New System.Drawing.Point(264, 167)
        Me.cmdBrowsePrimer.Name = "cmdBrowsePrimer"
        Me.cmdBrowsePrimer.Size = New System.Drawing.Size(72, 24)
        Me.cmdBrowsePrimer.TabIndex = 15
        Me.cmdBrowsePrimer.Text = "Browse"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 16)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Path to ""Primer"" executable:"
        '
        'txtPrimer
        '
        Me.txtPrimer.Location = New System.Drawing.Point(16, 168)
        Me.txtPrimer.Name = "txtPrimer"
        Me.txtPrimer.Size = New System.Drawing.Size(240, 20)
        Me.txtPrimer.TabIndex = 13
        '
        'frmOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 253)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdBrowsePrimer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPrimer)
        Me.Controls.Add(Me.cmdBrowseClustalw)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtClustalw)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdBrowse)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBlast)
        Me.Name = "frmOptions"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
