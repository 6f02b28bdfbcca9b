' Provides file helpers for a Windows Forms program: saving a rich text box as plain text, picking
' a destination file, splitting paths, appending a text file to a rich text box, and checking or
' deleting files and folders. CurrentLogFile is shared state. SaveFile sets it after each save,
' and both SaveFile and GetDestFile offer it as the dialog's default name, so later saves reuse
' the last path.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Module Files
	Public CurrentFile As String = ""
	Public CurrentLogFile As String = ""
	Public DefRep As String
	
	Public Function SaveFile(ByVal rtf As System.Windows.Forms.RichTextBox, ByVal saveAs As Boolean) As Boolean
		Dim ToSave As Boolean
		Dim File As String
		Dim SaveFileDialog As New SaveFileDialog
		File = ""
		' A dialog appears only before the first save or when saveAs is set; otherwise the last
		' saved path is overwritten without asking.
		If CurrentLogFile = "" Or saveAs Then
			SaveFileDialog.FileName = CurrentLogFile ' Default file name
			SaveFileDialog.InitialDirectory = "" ' Default
			SaveFileDialog.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*" ' Filter files by extension
			SaveFileDialog.FilterIndex = 1 ' Set active filter
			If SaveFileDialog.ShowDialog() = DialogResult.OK Then
				File = SaveFileDialog.FileName
				ToSave = True
			End If
		Else
			ToSave = True
			File = CurrentLogFile
		End If
		
		' ToSave stays False when the dialog is cancelled, so the function returns False and
		' CurrentLogFile keeps its old value.
		If ToSave Then
			rtf.SaveFile(File, RichTextBoxStreamType.PlainText)
			CurrentLogFile = File
			SaveFile = True
		Else
			SaveFile = False
		End If
	End Function
	
	Public Function GetDestFile(ByVal filter As String) As String
		Dim SaveFileDialog As New SaveFileDialog
		SaveFileDialog.FileName = CurrentLogFile ' Default file name
		SaveFileDialog.InitialDirectory = "" ' Default
		SaveFileDialog.Filter = filter ' Filter files by extension
		SaveFileDialog.FilterIndex = 1 ' Set active filter
		If SaveFileDialog.ShowDialog() = DialogResult.OK Then
			GetDestFile = SaveFileDialog.FileName
		Else
			GetDestFile = ""
		End If
	End Function
	
	''' <summary>
	''' For "C:\dir\name.txt" this gives "C:\dir"; with file True it gives "name.txt", and with
	''' extension also False it gives "name". A path without a backslash comes back unchanged, even
	''' when file is True.
	''' </summary>
	Public Function GetPath(ByVal Path As String, Optional ByRef file As Boolean = False, Optional ByRef extension As Boolean = True) As String
		Dim p As Short
		
		p = InStrRev(Path, "\")
		If p Then
			If file Then
				Path = VB.Right(Path, Len(Path) - p)
				If Not extension Then
					p = InStrRev(Path, ".")
					If p Then
						Path = VB.Left(Path, p - 1)
					End If
				End If
			Else
				Path = VB.Left(Path, p - 1)
			End If
		End If
		GetPath = Path
	End Function
	
	Public Sub LoadModelTestOutput(ByVal filename As String, ByVal rtf As System.Windows.Forms.RichTextBox)
		
		Dim InputFile As Integer
		
		InputFile = FreeFile()
		Try
			FileOpen(InputFile, filename, OpenMode.Input, OpenAccess.Read)
			rtf.Focus()
			' The caret is moved to the end so the inserted text is appended instead of replacing
			' any selection.
			rtf.SelectionStart = VB.Len(rtf.Text)
			' The whole file is read in one call, using its full length from LOF, and follows a
			' line break.
			rtf.SelectedText = vbCrLf & InputString(InputFile, LOF(InputFile))
			FileClose(InputFile)
		Catch
			' Any failure to open or read is reported with a message box instead of being raised
			' to the caller.
			MsgBox("Error while reading ModelTest output!")
		End Try
	End Sub
	
	Public Function FolderExists(ByVal FolderPath As String) As Boolean
		' An empty path counts as absent rather than being passed to DirectoryInfo, which rejects
		' it.
		If FolderPath <> "" Then
			Dim dir As New DirectoryInfo(FolderPath)
			
			FolderExists = dir.Exists
			
		Else
			
			FolderExists = False
			
		End If
	End Function
	
	Public Sub DeleteFile(ByVal file As String)
		If System.IO.File.Exists(file) Then
			System.IO.File.Delete(file)
		End If
	End Sub
	
	Public Function FileNotEmpty(ByVal filename As String) As Boolean
		Dim InputFile As Integer
		FileNotEmpty = False
		InputFile = FreeFile()
		Try 'on ne tient pas compte de l'erreur, exemple fichier inexistant
			FileOpen(InputFile, filename, OpenMode.Input, OpenAccess.Read)
			' The result is True only when the file opened and holds at least one byte.
			If LOF(InputFile) > 0 Then
				FileNotEmpty = True
			End If
			
			FileClose(InputFile)
		Catch
		End Try
	End Function
End Module
