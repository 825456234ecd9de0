''' <summary>
''' How a key of the shown dialog draws its legends and its image.
''' </summary>
Public Class KeyboardSelectorButtonTests

    ''' <summary>
    ''' Draw renders the key through DrawToBitmap, which runs its OnPaint, into a bitmap of the
    ''' key's own size, so two drawings of one key can be compared pixel by pixel.
    ''' </summary>
    Private Shared Function Draw(ByVal key As Control) As Bitmap
        Dim picture As New Bitmap(key.Width, key.Height)
        key.DrawToBitmap(picture, New Rectangle(0, 0, key.Width, key.Height))
        Return picture
    End Function

    ''' <summary>
    ''' SamePixels takes its loop bounds from a alone, so b must be at least as large; that holds
    ''' here because both come from Draw on the same key.
    ''' </summary>
    Private Shared Function SamePixels(ByVal a As Bitmap, ByVal b As Bitmap) As Boolean
        For x As Integer = 0 To a.Width - 1
            For y As Integer = 0 To a.Height - 1
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' Shows is True as soon as one pixel matches by ARGB value.
    ''' </summary>
    Private Shared Function Shows(ByVal picture As Bitmap, ByVal color As Color) As Boolean
        For x As Integer = 0 To picture.Width - 1
            For y As Integer = 0 To picture.Height - 1
                If picture.GetPixel(x, y).ToArgb() = color.ToArgb() Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub SecondTextAndImageChangeWhatTheKeyDraws()
        Using form As New KeyboardSelectorForm
            form.Show()
            Dim key As KeyboardSelectorButton = KeyboardSelectorFormTests.Key(form, 3)
            Dim withSecondText As Bitmap = Draw(key)
            ' Without SecondText, OnPaint centres the Text over the whole key instead of splitting
            ' it into two halves, so the pixels must differ.
            key.SecondText = Nothing
            Dim legendOnly As Bitmap = Draw(key)
            Assert.False(SamePixels(withSecondText, legendOnly))

            Dim image As New Bitmap(8, 8)
            Using g As Graphics = Graphics.FromImage(image)
                g.Clear(Color.Red)
            End Using
            key.ImgShown = image
            ' ImgShown alone changes nothing, since OnPaint draws the image only while
            ' ImgActivated is also True.
            Assert.True(SamePixels(legendOnly, Draw(key)))
            key.ImgActivated = True
            Dim withImage As Bitmap = Draw(key)
            Assert.True(Shows(withImage, Color.Red))
            ' The check on legendOnly shows the red pixels come from the image, not from the key's
            ' ordinary face.
            Assert.False(Shows(legendOnly, Color.Red))
        End Using
    End Sub

End Class
