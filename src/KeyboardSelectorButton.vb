''' <summary>
''' One key of KeyboardSelectorForm. It draws its own face, so that its legends stay readable on the
''' form's black background: the Text, with SecondText as a second label beneath it, or, while
''' ImgActivated is True, the image in ImgShown.
''' </summary>
Public Class KeyboardSelectorButton
    Inherits Button

    Private _secondText As String
    Private _imgShown As Image
    Private _imgActivated As Boolean

    ''' <summary>
    ''' The key's second legend, drawn beneath the Text. Nothing draws only the Text.
    ''' </summary>
    Public Property SecondText() As String
        Get
            Return _secondText
        End Get
        Set(ByVal value As String)
            _secondText = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The image the key shows in place of its legends while ImgActivated is True.
    ''' </summary>
    Public Property ImgShown() As Image
        Get
            Return _imgShown
        End Get
        Set(ByVal value As Image)
            _imgShown = value
            Invalidate()
        End Set
    End Property

    Public Property ImgActivated() As Boolean
        Get
            Return _imgActivated
        End Get
        Set(ByVal value As Boolean)
            _imgActivated = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        Dim g As Graphics = pevent.Graphics
        Dim bounds As Rectangle = ClientRectangle
        Dim state As VisualStyles.PushButtonState = VisualStyles.PushButtonState.Normal
        If Not Enabled Then state = VisualStyles.PushButtonState.Disabled
        ButtonRenderer.DrawButton(g, bounds, Focused AndAlso ShowFocusCues, state)

        Dim flags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
        If ImgActivated AndAlso ImgShown IsNot Nothing Then
            g.DrawImage(ImgShown, New Rectangle((Width - ImgShown.Width) \ 2, (Height - ImgShown.Height) \ 2, ImgShown.Width, ImgShown.Height))
        ElseIf SecondText Is Nothing Then
            TextRenderer.DrawText(g, Text, Font, bounds, ForeColor, flags)
        Else
            Dim upper As New Rectangle(0, 0, Width, Height \ 2)
            TextRenderer.DrawText(g, Text, Font, upper, ForeColor, flags)
            TextRenderer.DrawText(g, SecondText, Font, New Rectangle(0, upper.Bottom, Width, Height - upper.Height), ForeColor, flags)
        End If
    End Sub

End Class
