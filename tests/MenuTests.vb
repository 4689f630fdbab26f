''' <summary>
''' The menu's jobs, on the one Form1 that the program shows, in the order written: the start
''' comes first. Class1 works under Application.StartupPath, this program's output folder.
''' </summary>
Module MenuTests
    Private ReadOnly Root As String = Application.StartupPath

    Private ReadOnly Property Menu As iPortable.Form1
        Get
            Return iPortable.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Function Titles() As String
        Return String.Join(",", Menu.FlowPanel2.Controls.Cast(Of VelviRio.SuperLabel).Select(Function(Link) Link.Title).OrderBy(Function(Title) Title))
    End Function

    Private Sub Write(ByVal Folder As String, ByVal Name As String)
        IO.Directory.CreateDirectory(IO.Path.Combine(Root, "Applications", Folder))
        IO.File.WriteAllText(IO.Path.Combine(Root, "Applications", Folder, Name), "")
    End Sub

    Public Sub StartMakesFoldersAndListsPrograms()
        For Each Folder As String In {"Applications", "Documents"}
            If IO.Directory.Exists(IO.Path.Combine(Root, Folder)) Then IO.Directory.Delete(IO.Path.Combine(Root, Folder), True)
        Next
        Write("_Shortcut", "Calc.lnk")
        Write("_Shortcut", "Readme.txt")
        Write("_Links", "Site.url")
        Menu.Show()
        For Each Folder As String In {"Applications", "Documents", "Applications/_Links", "Applications/_Options", "Applications/_Shortcut", "Documents/Games", "Documents/Music", "Documents/Pictures", "Documents/Videos"}
            Check(IO.Directory.Exists(IO.Path.Combine(Root, Folder)), Folder & " is not made")
        Next
        Check(Titles() = "Calc", "listed: " & Titles())
        Check(Menu.lblMore.Visible, "lblMore is hidden")
    End Sub

    Public Sub MoreSwitchesToFavoritesAndBack()
        Menu.lblMore.SuperLabel_Click(Nothing, EventArgs.Empty)
        Check(Titles() = "Site" AndAlso Menu.FlowPanel2.Visible AndAlso Menu.lblMore.Visible, "favorites listed: " & Titles())
        Menu.lblMore.SuperLabel_Click(Nothing, EventArgs.Empty)
        Check(Titles() = "Calc" AndAlso Menu.FlowPanel2.Tag Is Nothing, "programs listed: " & Titles())
    End Sub

    Public Sub LoadImagesSetsPhotosAndUserPicture()
        Dim Options As String = IO.Path.Combine(Root, "Applications", "_Options") & IO.Path.DirectorySeparatorChar
        For Each Name As String In {"Background", "Documents", "Music", "Pictures", "Videos", "Games", "Explore", "Options", "Search", "Help", "Eject", "Exit", "More"}
            Using Picture As New Bitmap(20, 24)
                Picture.Save(Options & Name & ".png", Imaging.ImageFormat.Png)
            End Using
        Next
        Using Picture As New Bitmap(48, 48)
            Picture.Save(Options & "PersonalPicture.bmp", Imaging.ImageFormat.Bmp)
        End Using
        Call New iPortable.Class1().LoadImages(Options)
        Check(Menu.BackgroundImage IsNot Nothing AndAlso Menu.lblMore.Photo.Size = New Size(20, 24), "pictures not loaded")
        Check(Menu.lblUser.Image IsNot Nothing AndAlso Menu.lblUser.Image.Width = 48, "personal picture not loaded")
    End Sub
End Module
