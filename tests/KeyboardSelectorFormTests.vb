''' <summary>
''' The dialog's jobs, driven as a calling program drives it: shown, its keys pressed by PerformClick.
''' </summary>
Public Class KeyboardSelectorFormTests

    ''' <summary>
    ''' Key finds a key by its control name, "KeyboardSelectorButton" followed by its number, and
    ''' DirectCast throws if that control is of another type.
    ''' </summary>
    Friend Shared Function Key(ByVal form As KeyboardSelectorForm, ByVal number As Integer) As KeyboardSelectorButton
        Return DirectCast(form.Controls("KeyboardSelectorButton" & number), KeyboardSelectorButton)
    End Function

    <Fact>
    Public Sub OpeningSetsTheShiftedLegends()
        Using form As New KeyboardSelectorForm
            form.Show()
            Assert.Equal("!", Key(form, 3).SecondText)
            Assert.Equal("S-Abf", Key(form, 62).SecondText)
        End Using
    End Sub

    ''' <summary>
    ''' Each row pairs a key number with the Keys value it should return; key 62 shows "Abf" yet
    ''' returns Keys.PrintScreen.
    ''' </summary>
    <Theory>
    <InlineData(41, Keys.A)>
    <InlineData(32, Keys.Oemtilde)>
    <InlineData(58, Keys.ControlKey)>
    <InlineData(62, Keys.PrintScreen)>
    Public Sub PickingAKeyReturnsItAndClosesTheDialog(ByVal number As Integer, ByVal expected As Keys)
        Using form As New KeyboardSelectorForm
            ' The click is raised from Shown because ShowDialog blocks until the dialog closes, so
            ' a pick must itself close it with OK.
            AddHandler form.Shown, Sub() Key(form, number).PerformClick()
            Assert.Equal(DialogResult.OK, form.ShowDialog())
            Assert.Equal(expected, form.selectedKey)
        End Using
    End Sub

    <Fact>
    Public Sub ToggleHidesAndShowsTheNavigationColumn()
        Using form As New KeyboardSelectorForm
            form.Show()
            Dim toggle As KeyboardSelectorButton = Key(form, 65)
            Dim column As KeyboardSelectorButton = Key(form, 68)

            ' The first click hides column 68 wholly outside the client area and turns the
            ' toggle's legend to ">>", while the toggle stays in view.
            toggle.PerformClick()
            Assert.Equal(">>", toggle.Text)
            Assert.False(form.ClientRectangle.IntersectsWith(column.Bounds))
            Assert.True(form.ClientRectangle.Contains(toggle.Bounds))

            toggle.PerformClick()
            Assert.Equal("<<", toggle.Text)
            Assert.True(form.ClientRectangle.Contains(column.Bounds))
            Assert.True(form.ClientRectangle.Contains(toggle.Bounds))
            ' Toggling neither closes the dialog nor picks a key.
            Assert.True(form.Visible)
            Assert.Equal(Keys.None, form.selectedKey)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithoutAKeyChoosesNone()
        Using form As New KeyboardSelectorForm
            ' Closing without a click must not report OK, and selectedKey stays Keys.None.
            AddHandler form.Shown, Sub() form.Close()
            Assert.NotEqual(DialogResult.OK, form.ShowDialog())
            Assert.Equal(Keys.None, form.selectedKey)
        End Using
    End Sub

End Class
