' A user control that shows a title label, an optional info label and an optional picture inside
' child panels, and exposes them as designer properties under "Adaptations". Clicks anywhere on
' the control or its children are funnelled into one Clicked event. While the pointer is over any
' part, the title takes the hover color, and it returns to TitleColor on leave.
Imports System.ComponentModel
Public Class SuperLabel

    Public Event Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' The control and each child are handled so that clicking a label or the picture still raises
    ''' Clicked, and Me replaces the child as sender.
    ''' </summary>
    Public Sub SuperLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, fPanel1.Click, lbl1.Click, fPanel2.Click, lbl2.Click, PictureBox1.Click
        RaiseEvent Clicked(Me, e)
    End Sub

    <Category("Adaptations")> _
    <DefaultValue("Title")> _
    Public Property Title() As String
        Get
            Return lbl1.Text
        End Get
        Set(ByVal Value As String)
            lbl1.Text = Value
            ' Text mirrors the value before the placeholder is applied, so Text can be empty while
            ' the label shows "Title".
            Me.Text = lbl1.Text
            ' In VB, comparing a String to Nothing with = is also true for "", so an empty title
            ' shows the placeholder too.
            If lbl1.Text = Nothing Then
                lbl1.Text = "Title"
            End If
        End Set
    End Property
    <Category("Adaptations")> _
    <DefaultValue(GetType(Color), "Black")> _
    Public Property TitleColor() As Color
        Get
            Return Me.ForeColor
        End Get
        Set(ByVal Value As Color)
            Me.ForeColor = Value
        End Set
    End Property

    <Category("Adaptations")> _
    Public Property ToolTipText() As String
        Get
            Return Tip
        End Get
        Set(ByVal Value As String)
            Tip = Value
        End Set
    End Property


    <Category("Adaptations")> _
    <DefaultValue("Information")> _
    Public Property Info() As String
        Get
            Return lbl2.Text
        End Get
        Set(ByVal Value As String)
            lbl2.Text = Value
            ' As with Title, both Nothing and "" count as empty here, which hides the info label.
            If lbl2.Text = Nothing Then
                lbl2.Visible = False
            Else
                lbl2.Visible = True
            End If
        End Set
    End Property
    <Category("Adaptations")> _
    <DefaultValue(GetType(Color), "AppWorkspace")> _
    Public Property InfoColor() As Color
        Get
            Return lbl2.ForeColor
        End Get
        Set(ByVal Value As Color)
            lbl2.ForeColor = Value
        End Set
    End Property
    <Category("Adaptations")> _
    <DefaultValue(GetType(Image), Nothing)> _
    Public Property Photo() As Bitmap
        Get
            Return PictureBox1.BackgroundImage
        End Get
        Set(ByVal Value As Bitmap)
            PictureBox1.BackgroundImage = Value
            If Value Is Nothing Then
                PictureBox1.Visible = False
            Else
                PictureBox1.Visible = True
                ' The box is sized to the bitmap so the image shows at its natural size. A Nothing
                ' value hides the box instead.
                PictureBox1.Size = Value.Size
            End If
        End Set
    End Property
    <Category("Adaptations")> _
    <DefaultValue(GetType(RightToLeft), "No")> _
    Public Property Direction() As RightToLeft
        Get
            Return fPanel1.RightToLeft
        End Get
        Set(ByVal Value As RightToLeft)
            fPanel1.RightToLeft = Value
        End Set
    End Property
    <Category("Adaptations")> _
    <DefaultValue(GetType(Integer), "1")> _
    Public Property Spacing() As Integer
        Get
            Return fPanel2.Margin.Left
        End Get
        Set(ByVal Value As Integer)
            ' Only the left margin is kept; for example, 5 gives Padding(5,0,0,0), so any other
            ' margin sides are reset to zero.
            fPanel2.Margin = New Padding(Value, 0, 0, 0)
        End Set
    End Property


    <Category("Adaptations")> _
    <DefaultValue(GetType(Color), "Red")> _
    Public Property OnHover() As Color
        Get
            Return HoverColor
        End Get
        Set(ByVal Value As Color)
            HoverColor = Value
        End Set
    End Property
    Dim Tip As String
    ''' <summary>
    ''' Starts as Red to match the DefaultValue attribute above.
    ''' </summary>
    Dim HoverColor As Color = Color.Red
    Private Sub SuperLabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter, lbl1.MouseEnter, PictureBox1.MouseEnter, lbl2.MouseEnter, fPanel1.MouseEnter, fPanel2.MouseEnter
        ' Each child raises MouseEnter, so moving between children keeps the hover color even if a
        ' MouseLeave fires in between.
        lbl1.ForeColor = OnHover
    End Sub

    Private Sub SuperLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave, lbl1.MouseLeave, PictureBox1.MouseLeave, lbl2.MouseLeave, fPanel1.MouseLeave, fPanel2.MouseLeave
        ' Clearing the label's own color lets it inherit the control's ForeColor again, which is
        ' what TitleColor sets.
        lbl1.ResetForeColor()
    End Sub
End Class
