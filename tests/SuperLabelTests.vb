''' <summary>
''' SuperLabel's rules, each on a new control shown on a form of its own.
''' </summary>
Module SuperLabelTests
    Private Function Shown() As VelviRio.SuperLabel
        Dim Label As New VelviRio.SuperLabel
        Dim Host As New Form
        ' The label is hosted on a shown form because a control on a hidden form always reports
        ' Visible as False.
        Host.Controls.Add(Label)
        Host.Show()
        Return Label
    End Function

    Private Function Part(ByVal Label As VelviRio.SuperLabel, ByVal Name As String) As Control
        ' Find searches nested controls too; indexing 0 throws if the part is missing.
        Return Label.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>
    ''' Raises an event on a part as the mouse would, through Control's own On... method.
    ''' </summary>
    Private Sub Raise(ByVal Target As Control, ByVal Method As String)
        ' The On... methods are protected, so they are reached by reflection.
        GetType(Control).GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    Public Sub EmptyTitleShowsPlaceholder()
        Dim Label As VelviRio.SuperLabel = Shown()
        Label.Title = "Music"
        Check(Label.Title = "Music", "title not set")
        Label.Title = ""
        ' An empty title falls back to the text "Title".
        Check(Label.Title = "Title", "empty title: " & Label.Title)
        Label.Title = "Music"
        Label.Title = Nothing
        Check(Label.Title = "Title", "Nothing title: " & Label.Title)
    End Sub

    Public Sub EmptyInfoHidesTheLine()
        Dim Label As VelviRio.SuperLabel = Shown()
        Label.Info = ""
        ' lbl2 is the info line, hidden while the info is empty.
        Check(Not Part(Label, "lbl2").Visible, "empty info shown")
        Label.Info = "Local Disk"
        Check(Part(Label, "lbl2").Visible, "info hidden")
    End Sub

    Public Sub PhotoSizesOrHidesThePicture()
        Dim Label As VelviRio.SuperLabel = Shown()
        Label.Photo = New Bitmap(20, 24)
        ' The picture takes the exact size of the photo given.
        Check(Part(Label, "PictureBox1").Visible AndAlso Part(Label, "PictureBox1").Size = New Size(20, 24), "photo not shown at its size")
        Label.Photo = Nothing
        Check(Not Part(Label, "PictureBox1").Visible, "no photo still shown")
    End Sub

    Public Sub InnerClickRaisesClickedWithTheControl()
        Dim Label As VelviRio.SuperLabel = Shown()
        Dim Senders As New List(Of Object)
        AddHandler Label.Clicked, Sub(Sender, e) Senders.Add(Sender)
        Raise(Part(Label, "lbl1"), "OnClick")
        Raise(Part(Label, "PictureBox1"), "OnClick")
        ' Both clicks must report the SuperLabel itself, not the inner part, so handlers such as
        ' Folder_Clicked can read its Tag.
        Check(Senders.Count = 2 AndAlso Senders.All(Function(Sender) Sender Is Label), Senders.Count & " Clicked from the control")
    End Sub

    Public Sub HoverPaintsTitleAndTitleColorFollowsAfter()
        Dim Label As VelviRio.SuperLabel = Shown()
        Dim Title As Control = Part(Label, "lbl1")
        Label.TitleColor = Color.Black
        Label.OnHover = Color.Green
        Raise(Title, "OnMouseEnter")
        Check(Title.ForeColor = Color.Green, "hover colour: " & Title.ForeColor.Name)
        Raise(Title, "OnMouseLeave")
        Check(Title.ForeColor = Color.Black, "after leave: " & Title.ForeColor.Name)
        ' A TitleColor set after a hover still reaches the title.
        Label.TitleColor = Color.Blue
        Check(Title.ForeColor = Color.Blue, "TitleColor after a hover: " & Title.ForeColor.Name)
    End Sub
End Module
