Imports System.IO

Public Class Class1
    ''' <summary>
    ''' Holds the drive text built by Drive, and stays Nothing until Drive has run.
    ''' </summary>
    Public DriveType As String
    Dim SystemRoot As String = System.Environment.GetFolderPath(Environment.SpecialFolder.System)
    ''' <summary>
    ''' Existing folders are left as they are, so this is safe to run on every start.
    ''' </summary>
    Sub FolderExist()

        Dim Binfo As IO.DirectoryInfo
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Applications")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Documents")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Applications\_Links")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Applications\_Options")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Applications\_Shortcut")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Documents\Games")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Documents\Music")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Documents\Pictures")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
        Binfo = New IO.DirectoryInfo(Application.StartupPath & "\Documents\Videos")
        If Not Binfo.Exists Then 'if the directory doesn't exist then create a new one
            My.Computer.FileSystem.CreateDirectory(Binfo.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Directory must end with a path separator because the file names are added straight onto it.
    ''' </summary>
    Sub LoadImages(ByVal Directory As String)
        ' One missing or unreadable picture ends the whole load without a message, leaving the
        ' pictures before it set and the ones after it unchanged.
        Try
            Form1.BackgroundImage = Image.FromFile(Directory & "Background.png")
            Form1.lblDocuments.Photo = Image.FromFile(Directory & "Documents.png")
            Form1.lblMusic.Photo = Image.FromFile(Directory & "Music.png")
            Form1.lblPictures.Photo = Image.FromFile(Directory & "Pictures.png")
            Form1.lblVideos.Photo = Image.FromFile(Directory & "Videos.png")
            Form1.lblGames.Photo = Image.FromFile(Directory & "Games.png")
            Form1.lblExplore.Photo = Image.FromFile(Directory & "Explore.png")
            Form1.lblOptions.Photo = Image.FromFile(Directory & "Options.png")
            Form1.lblSearch.Photo = Image.FromFile(Directory & "Search.png")
            Form1.lblHelp.Photo = Image.FromFile(Directory & "Help.png")
            Form1.lblEject.Photo = Image.FromFile(Directory & "Eject.png")
            Form1.lblExit.Photo = Image.FromFile(Directory & "Exit.png")
            Form1.lblMore.Photo = Image.FromFile(Directory & "More.png")
            ' Relies on FolderExist having made this folder; if it is missing the error is
            ' swallowed and no user picture is shown.
            Dim Binfo As New IO.DirectoryInfo(Application.StartupPath & "\Applications\_Options")
            Dim Finfo As IO.FileInfo
            For Each Finfo In Binfo.GetFiles
                ' Any extension matches, so if several PersonalPicture files exist the last one
                ' listed wins.
                If System.IO.Path.GetFileNameWithoutExtension(Finfo.FullName) = "PersonalPicture" Then
                    Form1.lblUser.Image = Image.FromFile(Finfo.FullName)
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub


    Sub Drive()
        ' Takes the drive root from the start folder, so "E:\Menu" gives "E:\".
        Dim dinfo As New IO.DriveInfo(Application.StartupPath.Substring(0, 3))
        ' In Visual Basic an empty label also equals Nothing, so a drive with a blank label is
        ' named by its kind.
        If dinfo.VolumeLabel = Nothing Then
            Select Case dinfo.DriveType
                Case IO.DriveType.Unknown
                    ' Name is the root such as "E:\", so the first two characters give "E:".
                    DriveType = "Unknown (" & dinfo.Name.Substring(0, 2) & ")"
                Case IO.DriveType.NoRootDirectory
                    DriveType = "No Root Directory (" & dinfo.Name.Substring(0, 2) & ")"
                Case IO.DriveType.Removable
                    DriveType = "Removable Disk (" & dinfo.Name.Substring(0, 2) & ")"
                Case IO.DriveType.Fixed
                    DriveType = "Local Disk (" & dinfo.Name.Substring(0, 2) & ")"
                Case IO.DriveType.Network
                    DriveType = "Network Drive (" & dinfo.Name.Substring(0, 2) & ")"
                Case IO.DriveType.CDRom
                    DriveType = "Compact Disc (" & dinfo.Name.Substring(0, 2) & ")"
                Case IO.DriveType.Ram
                    DriveType = "RAM Disk (" & dinfo.Name.Substring(0, 2) & ")"
            End Select
        Else
            DriveType = dinfo.VolumeLabel & " (" & dinfo.Name.Substring(0, 2) & ")"
        End If
    End Sub

    ''' <summary>
    ''' Lists in Form1.FlowPanel2 one button for each file of Folder with that extension, then
    ''' shows the list and lblMore again, which the callers hide.
    ''' </summary>
    Sub Shortcut(ByVal Folder As IO.DirectoryInfo, ByVal Extension As String)
        Form1.FlowPanel2.Controls.Clear()
        For Each Finfo As IO.FileInfo In Folder.GetFiles("*" & Extension)
            Dim Link As New VelviRio.SuperLabel
            Link.Title = System.IO.Path.GetFileNameWithoutExtension(Finfo.FullName)
            Link.Info = ""
            Link.Tag = Finfo.FullName
            AddHandler Link.Clicked, AddressOf Link_Clicked
            Form1.FlowPanel2.Controls.Add(Link)
        Next
        Form1.FlowPanel2.Visible = True
        Form1.lblMore.Visible = True
    End Sub

    Private Sub Link_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        Process.Start("explorer.exe", """" & sender.Tag & """")
    End Sub
End Class
