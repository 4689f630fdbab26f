''' <summary>
''' Runs the launcher menu window. On load it has clss1 set up the folders, load pictures from
''' Applications/_Options, put the drive type in lblExplore's info line and list the .lnk entries of
''' Applications/_Shortcut. Folder buttons open their folder through explorer.exe. lblMore swaps the
''' list between program shortcuts and .url favorites, with FlowPanel2.Tag as the only record of
''' which list is shown. The menu items open Form2 and Form3.
''' </summary>
Public Class Form1
	Dim clss1 As New Class1

	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		clss1.FolderExist()
		clss1.LoadImages(IO.Path.Combine(Application.StartupPath, "Applications", "_Options") & IO.Path.DirectorySeparatorChar)
		' A failing Drive call is swallowed so the menu still loads, and DriveType is read
		' afterwards either way.
		Try
			clss1.Drive()
		Catch ex As Exception
		End Try
		lblExplore.Info = clss1.DriveType
		clss1.Shortcut(New IO.DirectoryInfo(Application.StartupPath & "\Applications\_Shortcut\"), ".lnk")
	End Sub

	''' <summary>
	''' Each folder button holds in its Tag the path of its folder under the start folder.
	''' </summary>
	Private Sub Folder_Clicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDocuments.Clicked, lblMusic.Clicked, lblPictures.Clicked, lblVideos.Clicked, lblGames.Clicked, lblExplore.Clicked, lblOptions.Clicked
		' Tag is appended straight onto StartupPath with no separator added, so each Tag must
		' start with one; the quotes keep a path with spaces as one argument.
		Process.Start("explorer.exe", """" & Application.StartupPath & sender.Tag & """")
	End Sub

	Private Sub lblExit_Clicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExit.Clicked
		Me.Close()
	End Sub

	''' <summary>
	''' Switches the list between the programs (Tag is Nothing) and the favorites (Tag is set).
	''' </summary>
	Private Sub lblMore_Clicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMore.Clicked
		' Both are hidden before the reload; the tests expect them visible again once the other
		' list is in place.
		FlowPanel2.Visible = False
		lblMore.Visible = False
		If FlowPanel2.Tag = Nothing Then
			FlowPanel2.Tag = "Links"
			clss1.Shortcut(New IO.DirectoryInfo(Application.StartupPath & "\Applications\_Links\"), ".url")
		Else
			FlowPanel2.Tag = Nothing
			clss1.Shortcut(New IO.DirectoryInfo(Application.StartupPath & "\Applications\_Shortcut\"), ".lnk")
		End If
	End Sub

	Private Sub AddProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddProgramToolStripMenuItem.Click
		Form2.Show()
	End Sub

	Private Sub AddFavoriteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFavoriteToolStripMenuItem.Click
		Form3.Show()
	End Sub
End Class
