''' <summary>
''' The menu's jobs, on the one Form1 that the program shows, in the order written: the start
''' comes first. Class1 works under Application.StartupPath, this program's output folder.
''' </summary>
Module MenuTests
    ''' <summary>
    ''' Every test works under the same StartupPath that Form1 and Class1 use, so the tests see the
    ''' real folders and files.
    ''' </summary>
    Private ReadOnly Root As String = Application.StartupPath

    Private ReadOnly Property Menu As iPortable.Form1
        Get
            ' The default instance is the same Form1 on every call, so state such as
            ' FlowPanel2.Tag carries from one test to the next and their order matters.
            Return iPortable.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Function Titles() As String
        ' Titles are sorted and joined so checks ignore panel order: entries Calc and Bc give
        ' "Bc,Calc".
        Return String.Join(",", Menu.FlowPanel2.Controls.Cast(Of VelviRio.SuperLabel).Select(Function(Link) Link.Title).OrderBy(Function(Title) Title))
    End Function

    Private ReadOnly Explorer As String = IO.Path.Combine(Root, "explorer.exe")

    ''' <summary>
    ''' Puts first on PATH an explorer.exe that writes the path it is given to explorer.exe.opened.
    ''' </summary>
    Private Sub RecordOpening()
        ' The script writes its first argument to explorer.exe.new and then renames it to
        ' explorer.exe.opened, so Opened never reads a half-written file.
        IO.File.WriteAllText(Explorer, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > ""$0.new"" && mv ""$0.new"" ""$0.opened""" & vbLf)
        ' Waits for chmod to finish so the script can be run before any click reaches it.
        Process.Start("chmod", "+x """ & Explorer & """").WaitForExit()
        ' Putting Root first on PATH makes Process.Start("explorer.exe") find this script before
        ' any other explorer.exe.
        Environment.SetEnvironmentVariable("PATH", Root & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    Private Function Opened() As String
        ' Polls 100 times at 50 ms, about five seconds, because the script runs in its own
        ' process.
        For Wait As Integer = 1 To 100
            If IO.File.Exists(Explorer & ".opened") Then
                ' Backslashes become slashes so paths built with Windows separators compare equal
                ' to Root-based paths.
                Dim Path As String = IO.File.ReadAllText(Explorer & ".opened").Replace("\", "/")
                ' The file is deleted so the next call waits for a new opening instead of reading
                ' this one again.
                IO.File.Delete(Explorer & ".opened")
                Return Path
            End If
            Threading.Thread.Sleep(50)
        Next
        ' On timeout the word "nothing" lands in the failure message.
        Return "nothing"
    End Function

    Private Sub Write(ByVal Folder As String, ByVal Name As String)
        IO.Directory.CreateDirectory(IO.Path.Combine(Root, "Applications", Folder))
        IO.File.WriteAllText(IO.Path.Combine(Root, "Applications", Folder, Name), "")
    End Sub

    Public Sub StartMakesFoldersAndListsPrograms()
        ' Clearing both trees first means the folder checks below prove that loading makes them.
        For Each Folder As String In {"Applications", "Documents"}
            If IO.Directory.Exists(IO.Path.Combine(Root, Folder)) Then IO.Directory.Delete(IO.Path.Combine(Root, Folder), True)
        Next
        Write("_Shortcut", "Calc.lnk")
        ' Readme.txt has no .lnk extension, so the list must still read only "Calc".
        Write("_Shortcut", "Readme.txt")
        Write("_Links", "Site.url")
        ' Showing the form for the first time raises Load, which runs the whole start sequence.
        Menu.Show()
        For Each Folder As String In {"Applications", "Documents", "Applications/_Links", "Applications/_Options", "Applications/_Shortcut", "Documents/Games", "Documents/Music", "Documents/Pictures", "Documents/Videos"}
            Check(IO.Directory.Exists(IO.Path.Combine(Root, Folder)), Folder & " is not made")
        Next
        Check(Titles() = "Calc", "listed: " & Titles())
        Check(Menu.lblMore.Visible, "lblMore is hidden")
    End Sub

    Public Sub MoreSwitchesToFavoritesAndBack()
        ' With Tag still Nothing, the first click switches to the favorites and the second
        ' switches back.
        Menu.lblMore.SuperLabel_Click(Nothing, EventArgs.Empty)
        Check(Titles() = "Site" AndAlso Menu.FlowPanel2.Visible AndAlso Menu.lblMore.Visible, "favorites listed: " & Titles())
        Menu.lblMore.SuperLabel_Click(Nothing, EventArgs.Empty)
        Check(Titles() = "Calc" AndAlso Menu.FlowPanel2.Tag Is Nothing, "programs listed: " & Titles())
    End Sub

    Public Sub LoadImagesSetsPhotosAndUserPicture()
        Dim Options As String = IO.Path.Combine(Root, "Applications", "_Options") & IO.Path.DirectorySeparatorChar
        For Each Name As String In {"Background", "Documents", "Music", "Pictures", "Videos", "Games", "Explore", "Options", "Search", "Help", "Eject", "Exit", "More"}
            ' Each picture is 20 by 24 so a loaded photo can be told apart by its size.
            Using Picture As New Bitmap(20, 24)
                Picture.Save(Options & Name & ".png", Imaging.ImageFormat.Png)
            End Using
        Next
        Using Picture As New Bitmap(48, 48)
            Picture.Save(Options & "PersonalPicture.bmp", Imaging.ImageFormat.Bmp)
        End Using
        ' The checks read the default Form1, so LoadImages is expected to reach that form even
        ' when called on a new Class1.
        Call New iPortable.Class1().LoadImages(Options)
        Check(Menu.BackgroundImage IsNot Nothing AndAlso Menu.lblMore.Photo.Size = New Size(20, 24), "pictures not loaded")
        Check(Menu.lblUser.Image IsNot Nothing AndAlso Menu.lblUser.Image.Width = 48, "personal picture not loaded")
    End Sub

    Public Sub AddProgramSavesShortcutAndListsIt()
        Menu.AddProgramToolStripMenuItem.PerformClick()
        Dim Add As iPortable.Form2 = iPortable.My.MyProject.Forms.Form2
        Add.tBox_Name.Text = "Bc"
        Add.tBox_Path.Text = "/usr/bin/bc"
        Add.Button1.PerformClick()
        ' Both URL and IconFile hold the program path, so the program's icon comes from the
        ' program itself.
        Check(IO.File.ReadAllText(IO.Path.Combine(Root, "Applications", "_Shortcut", "Bc.lnk")) = "[InternetShortcut]" & vbCrLf & "URL=/usr/bin/bc" & vbCrLf & "IconFile=/usr/bin/bc" & vbCrLf, "Bc.lnk not written")
        Check(Titles() = "Bc,Calc", "programs listed: " & Titles())
        ' Setting Tag by hand marks the favorites as shown without reloading, to check that a new
        ' program is saved but does not change the list then.
        Menu.FlowPanel2.Tag = "Links"
        Menu.AddProgramToolStripMenuItem.PerformClick()
        Add = iPortable.My.MyProject.Forms.Form2
        Add.tBox_Name.Text = "Dc"
        Add.Button1.PerformClick()
        Menu.FlowPanel2.Tag = Nothing
        Check(IO.File.Exists(IO.Path.Combine(Root, "Applications", "_Shortcut", "Dc.lnk")) AndAlso Titles() = "Bc,Calc", "list changed under the favorites: " & Titles())
    End Sub

    Public Sub AddFavoriteSavesUrlAndListsItUnderFavorites()
        Menu.AddFavoriteToolStripMenuItem.PerformClick()
        Dim Add As iPortable.Form3 = iPortable.My.MyProject.Forms.Form3
        Add.tBox_Name.Text = "Docs"
        Add.tBox_URL.Text = "http://localhost/docs"
        Add.Button1.PerformClick()
        ' Only two lines are written, with no IconFile line.
        Check(IO.File.ReadAllText(IO.Path.Combine(Root, "Applications", "_Links", "Docs.url")) = "[InternetShortcut]" & vbCrLf & "URL=http://localhost/docs" & vbCrLf, "Docs.url not written")
        Check(Titles() = "Bc,Calc", "programs list changed: " & Titles())
        ' Switching to the favorites first lets the check see News appear; the last click switches
        ' back so the next test starts on the programs.
        Menu.lblMore.SuperLabel_Click(Nothing, EventArgs.Empty)
        Menu.AddFavoriteToolStripMenuItem.PerformClick()
        Add = iPortable.My.MyProject.Forms.Form3
        Add.tBox_Name.Text = "News"
        Add.Button1.PerformClick()
        Check(Titles() = "Docs,News,Site", "favorites listed: " & Titles())
        Menu.lblMore.SuperLabel_Click(Nothing, EventArgs.Empty)
    End Sub

    Public Sub ButtonsAndEntriesOpenThroughExplorer()
        RecordOpening()
        Menu.lblMusic.SuperLabel_Click(Nothing, EventArgs.Empty)
        Dim Path As String = Opened()
        Check(Path = Root & "/Documents/Music", "Music opened " & Path)
        Dim Calc As VelviRio.SuperLabel = Menu.FlowPanel2.Controls.Cast(Of VelviRio.SuperLabel).First(Function(Link) Link.Title = "Calc")
        ' A list entry opens its .lnk file itself through explorer.exe.
        Calc.SuperLabel_Click(Nothing, EventArgs.Empty)
        Path = Opened()
        Check(Path = IO.Path.Combine(Root, "Applications", "_Shortcut", "Calc.lnk"), "Calc opened " & Path)
    End Sub
End Module
