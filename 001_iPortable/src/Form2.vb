' Lets the user pick a file and save a Windows shortcut to it in the Applications\_Shortcut folder
' under the startup path, using the WScript.Shell COM object. Choosing a file in the dialog fills
' tBox_Path, which Button1 later reads as the shortcut's target.
Imports System.IO
Public Class Form2
	Dim clss2 As New Class1

	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		FileDialog2.ShowDialog()
	End Sub

	Private Sub FileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FileDialog2.FileOk
		tBox_Path.Text = FileDialog2.FileName
	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		Dim WSH As Object = CreateObject("WScript.Shell")
		' The late-bound COM call names the .lnk after tBox_Name, so reusing a name points at the
		' same file.
		Dim shortcut As Object = WSH.CreateShortcut(Application.StartupPath & "\Applications\_Shortcut\" & tBox_Name.Text & ".lnk")
		shortcut.TargetPath = tBox_Path.Text
		' The target file also supplies the shortcut's icon.
		shortcut.IconLocation = tBox_Path.Text
		shortcut.Save()
		' Form1's panel is hidden and Class1.Shortcut is run over the .lnk folder only when
		' FlowPanel2 has no Tag.
		If Form1.FlowPanel2.Tag = Nothing Then
			Form1.FlowPanel2.Visible = False
			Form1.lblMore.Visible = False
			clss2.Shortcut(New DirectoryInfo(Application.StartupPath & "\Applications\_Shortcut\"), ".lnk")
		End If
		Me.Close()
	End Sub

	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		Me.Close()
	End Sub
End Class
