' Saves an Internet shortcut (.url) to the address typed in tBox_URL, named by tBox_Name, in
' Applications\_Links under the startup path, using WScript.Shell.
Imports System.IO
Public Class Form3
	Dim clss3 As New Class1

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		Dim WSH As Object = CreateObject("WScript.Shell")
		Dim shortcut As Object = WSH.CreateShortcut(Application.StartupPath & "\Applications\_Links\" & tBox_Name.Text & ".url")
		shortcut.TargetPath = tBox_URL.Text
		shortcut.Save()
		' Unlike Form2, the panel is hidden and Class1.Shortcut runs only when FlowPanel2's Tag is
		' set.
		If Form1.FlowPanel2.Tag <> Nothing Then
			Form1.FlowPanel2.Visible = False
			Form1.lblMore.Visible = False
			clss3.Shortcut(New DirectoryInfo(Application.StartupPath & "\Applications\_Links\"), ".url")
		End If
		Me.Close()
	End Sub

	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		Me.Close()
	End Sub
End Class
