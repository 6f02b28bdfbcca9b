' Shows the application's product version with a Beta tag when the About form loads, and closes
' the form when OK is clicked.
Imports VB = Microsoft.VisualBasic
Public Class frmAbout
	Inherits System.Windows.Forms.Form
	
    Private Sub frmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & Application.ProductVersion & " Beta"

    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Me.Close()
	End Sub
End Class
