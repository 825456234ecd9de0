''' <summary>
''' A key picker drawn as an on-screen keyboard. Clicking any key button stores that key's Keys
''' virtual-key code in selectedKey, sets DialogResult to OK and closes the form, so a caller that
''' uses ShowDialog checks for OK and then reads selectedKey. On load it stretches the DWM glass
''' frame over the client area and gives some buttons a second legend. One button picks no key; it
''' widens or narrows the client area to show or hide an extra column. If the form is closed any
''' other way, such as the close box, selectedKey keeps its earlier value and a modal result is
''' Cancel rather than OK.
''' </summary>
Public Class KeyboardSelectorForm

    ''' <summary>
    ''' Starts as Keys.None (zero) on a new instance. Only the key click handlers below write it, so
    ''' it is meaningful only when DialogResult is OK. Two buttons store Keys.ControlKey, so a
    ''' caller cannot tell them apart.
    ''' </summary>
    Public selectedKey As Keys

    ''' <summary>
    ''' Passed to dwmapi by reference, so the four Integer fields must stay in this order (left,
    ''' right, top, bottom) to match the native struct the function reads. A VB Structure is laid
    ''' out sequentially by default.
    ''' </summary>
    Public Structure MARGINS
        ''' <summary>
        ''' Glass width in pixels from the left edge of the client area. A value of 10 alone would
        ''' give only a thin strip; the full cover comes from the right margin.
        ''' </summary>
        Public cxLeftWidth As Integer

        Public cxRightWidth As Integer

        Public cyTopHeight As Integer

        Public cyBottomHeight As Integer
    End Structure

    ''' <summary>
    ''' Declare-style P/Invoke with an empty body: the runtime binds it to the native export of the
    ''' same name, and the Integer return carries the HRESULT.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("dwmapi.dll")> _
    Public Shared Function DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, ByRef pMarInset As MARGINS) As Integer

    End Function

    ''' <summary>
    ''' Runs once, before the form is first shown. The margins are computed from the size at this
    ''' moment and are never recomputed, so any later resize depends on the oversized right and
    ''' bottom margins still covering the window.
    ''' </summary>
    Private Sub KeyboardSelectorForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' A Structure is a value type, so the New on the next line only zeroes the four fields
        ' again. It then holds the margins until they are passed to dwmapi.
        Dim pMargins As MARGINS
        pMargins = New MARGINS

        pMargins.cxLeftWidth = 10
        ' Margins that together exceed the window stretch the glass over the whole client area.
        ' The width plus 100 stays larger than the widest the toggle button can set (the width the
        ' form opens with), so the widened form is still covered.
        pMargins.cxRightWidth = Me.Width + 100
        ' Top and bottom together also exceed the client height: Height is the outer height, which
        ' includes the title bar and borders. With an outer height of 300, 10 + 300 = 310 is more
        ' than any client height the window can have. The toggle button keeps ClientSize.Height,
        ' so this still holds after a toggle.
        pMargins.cyTopHeight = 10
        ' Worked case: an outer size of 850 by 300 gives margins of 10, 950, 10 and 300. Then 10 +
        ' 950 is greater than the client width and 10 + 300 is greater than the client height, so
        ' glass fills the client area.
        pMargins.cyBottomHeight = Me.Height

        ' The result is ignored on purpose. A failure only costs the glass effect, and the keys
        ' still work on the black background.
        DwmExtendFrameIntoClientArea(Me.Handle, pMargins)

        ' The second texts are display only: each button's returned Keys value is set in its click
        ' handler and is never derived from these strings. Buttons not listed here keep whatever
        ' second text the designer gave them.
        KeyboardSelectorButton2.SecondText = "°"
        KeyboardSelectorButton3.SecondText = "!"
        KeyboardSelectorButton4.SecondText = """"
        KeyboardSelectorButton5.SecondText = "§"
        KeyboardSelectorButton6.SecondText = "$"
        KeyboardSelectorButton7.SecondText = "%"
        KeyboardSelectorButton8.SecondText = "&"
        KeyboardSelectorButton9.SecondText = "/"
        KeyboardSelectorButton10.SecondText = "("
        KeyboardSelectorButton11.SecondText = ")"
        KeyboardSelectorButton12.SecondText = "="
        KeyboardSelectorButton13.SecondText = "?"
        ' Several legends differ from the Keys name their button returns. For example, Button13
        ' shows "?" but stores OemOpenBrackets, and Button17 shows "*" but stores Oemplus. The
        ' virtual-key codes name key positions, not the characters printed on them.
        KeyboardSelectorButton14.SecondText = "`"
        KeyboardSelectorButton17.SecondText = "*"
        KeyboardSelectorButton30.SecondText = "'"
        KeyboardSelectorButton55.SecondText = ">"
        KeyboardSelectorButton47.SecondText = ";"
        KeyboardSelectorButton46.SecondText = ":"
        KeyboardSelectorButton45.SecondText = "_"

        ' These three are not shifted characters: Button62 returns PrintScreen whatever its label
        ' says. Buttons 57 and 61 carry the same second text but return Prior and Next, so only
        ' their first text tells them apart.
        KeyboardSelectorButton62.SecondText = "S-Abf"
        KeyboardSelectorButton57.SecondText = "Bild"
        KeyboardSelectorButton61.SecondText = "Bild"

    End Sub

    ''' <summary>
    ''' The same three steps repeat in every key handler. Setting DialogResult on a form shown with
    ''' ShowDialog already ends the modal loop. The explicit Close also closes a form shown with
    ''' Show, where DialogResult alone would not close it.
    ''' </summary>
    Private Sub KeyboardSelectorButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton1.Click
        selectedKey = Keys.Escape
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' OemPipe is the code for the key left of 1 in this layout, and Button2 gives it the "°"
    ''' second legend.
    ''' </summary>
    Private Sub KeyboardSelectorButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton2.Click
        selectedKey = Keys.OemPipe
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' D1 to D0 are the top-row digit keys, not the numeric keypad codes (NumPad1 and so on), so a
    ''' caller comparing against keypad input will not match these.
    ''' </summary>
    Private Sub KeyboardSelectorButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton3.Click
        selectedKey = Keys.D1
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton4.Click
        selectedKey = Keys.D2
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton5.Click
        selectedKey = Keys.D3
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton6.Click
        selectedKey = Keys.D4
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton7.Click
        selectedKey = Keys.D5
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton8.Click
        selectedKey = Keys.D6
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton9.Click
        selectedKey = Keys.D7
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton10.Click
        selectedKey = Keys.D8
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton11.Click
        selectedKey = Keys.D9
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton12.Click
        selectedKey = Keys.D0
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button13 and Button14 take the two keys right of 0 and store the bracket codes, not
    ''' characters. The stored value stays the same whatever input language is active.
    ''' </summary>
    Private Sub KeyboardSelectorButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton13.Click
        selectedKey = Keys.OemOpenBrackets
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton14.Click
        selectedKey = Keys.OemCloseBrackets
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keys.Back is the Backspace code; the enum has Keys.Back and Keys.Backspace as two names for
    ''' one value.
    ''' </summary>
    Private Sub KeyboardSelectorButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton15.Click
        selectedKey = Keys.Back
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton16.Click
        selectedKey = Keys.Tab
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button numbers do not follow key order. The letter row runs from high to low numbers (Q is
    ''' 28, P is 19, Oemplus is 17), so find a key by its Keys value, not by its button number.
    ''' </summary>
    Private Sub KeyboardSelectorButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton28.Click
        selectedKey = Keys.Q
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton27.Click
        selectedKey = Keys.W
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton26.Click
        selectedKey = Keys.E
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton25.Click
        selectedKey = Keys.R
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton24.Click
        selectedKey = Keys.T
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Z sits between T and U, a QWERTZ arrangement; Keys.Y is stored by Button54 on the bottom
    ''' row.
    ''' </summary>
    Private Sub KeyboardSelectorButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton23.Click
        selectedKey = Keys.Z
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton22.Click
        selectedKey = Keys.U
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton21.Click
        selectedKey = Keys.I
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton20.Click
        selectedKey = Keys.O
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton19.Click
        selectedKey = Keys.P
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' OemSemicolon and Oemplus are the two keys right of P here. As with the other Oem codes, the
    ''' printed character on a key can differ from the name.
    ''' </summary>
    Private Sub KeyboardSelectorButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton18.Click
        selectedKey = Keys.OemSemicolon
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton17.Click
        selectedKey = Keys.Oemplus
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keys.Return and Keys.Enter are the same enum value, so a caller may compare against either.
    ''' </summary>
    Private Sub KeyboardSelectorButton42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton42.Click
        selectedKey = Keys.Return
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keys.Capital is the Caps Lock key code and equals Keys.CapsLock. It is a key code, so it can
    ''' be matched against a pressed key like any letter.
    ''' </summary>
    Private Sub KeyboardSelectorButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton29.Click
        selectedKey = Keys.Capital
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton41.Click
        selectedKey = Keys.A
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton40.Click
        selectedKey = Keys.S
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton39.Click
        selectedKey = Keys.D
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton38.Click
        selectedKey = Keys.F
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton37.Click
        selectedKey = Keys.G
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton36.Click
        selectedKey = Keys.H
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton35.Click
        selectedKey = Keys.J
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton34.Click
        selectedKey = Keys.K
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton33.Click
        selectedKey = Keys.L
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Oemtilde and OemQuotes are the two keys right of L; Button30 after them stores OemQuestion
    ''' and shows "'" as its second text.
    ''' </summary>
    Private Sub KeyboardSelectorButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton32.Click
        selectedKey = Keys.Oemtilde
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton31.Click
        selectedKey = Keys.OemQuotes
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton30.Click
        selectedKey = Keys.OemQuestion
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' ShiftKey is the key code, not the Shift modifier flag. No separate right Shift button
    ''' exists, so left and right Shift both map to this one value.
    ''' </summary>
    Private Sub KeyboardSelectorButton43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton43.Click
        selectedKey = Keys.ShiftKey
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' OemBackslash is the extra key next to left Shift on the bottom row. It has its own code,
    ''' separate from OemPipe.
    ''' </summary>
    Private Sub KeyboardSelectorButton55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton55.Click
        selectedKey = Keys.OemBackslash
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton54.Click
        selectedKey = Keys.Y
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton53.Click
        selectedKey = Keys.X
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton52.Click
        selectedKey = Keys.C
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton51.Click
        selectedKey = Keys.V
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton50.Click
        selectedKey = Keys.B
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton49.Click
        selectedKey = Keys.N
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton48.Click
        selectedKey = Keys.M
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton47.Click
        selectedKey = Keys.Oemcomma
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton46.Click
        selectedKey = Keys.OemPeriod
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton45.Click
        selectedKey = Keys.OemMinus
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button44 follows the letter row's reversed numbering but returns Delete rather than a
    ''' character key.
    ''' </summary>
    Private Sub KeyboardSelectorButton44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton44.Click
        selectedKey = Keys.Delete
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton58.Click
        ' Strg stores the key code Keys.ControlKey, as the Alt Gr button does, not the modifier
        ' flag Keys.Control, which no pressed key code matches.
        selectedKey = Keys.ControlKey
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keys.Menu is the virtual-key code of the Alt key, not a menu command, and not the Alt
    ''' modifier flag.
    ''' </summary>
    Private Sub KeyboardSelectorButton59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton59.Click
        selectedKey = Keys.Menu
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Space is the only button returning Keys.Space. Its handler has no special case and follows
    ''' the same three steps.
    ''' </summary>
    Private Sub KeyboardSelectorButton67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton67.Click
        selectedKey = Keys.Space
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same value as the Strg button, so a caller receiving ControlKey cannot tell which of the two
    ''' was clicked.
    ''' </summary>
    Private Sub KeyboardSelectorButton66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton66.Click
        selectedKey = Keys.ControlKey
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton63.Click
        selectedKey = Keys.Pause
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button62 returns PrintScreen even though its second text is set in Load to a different
    ''' label.
    ''' </summary>
    Private Sub KeyboardSelectorButton62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton62.Click
        selectedKey = Keys.PrintScreen
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' The only button that neither sets selectedKey nor DialogResult, so clicking it keeps the
    ''' form open. Its own Text holds the expanded or collapsed state; no field does.
    ''' </summary>
    Private Sub KeyboardSelectorButton65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton65.Click

        ' Only the exact text ">>" counts as collapsed. Any other text, including a different
        ' designer value, is taken as expanded, so the first click collapses the form.
        If KeyboardSelectorButton65.Text = ">>" Then
            ' Button positions are client coordinates, so the client width is set. The column
            ' starting at x 853 with width 54 (ending at 907) is visible, with the one pixel the
            ' design leaves after it: 908 at design scale, scaled alike with the form.
            Me.ClientSize = New Size(KeyboardSelectorButton68.Right + 1, Me.ClientSize.Height)
            ' The label flips together with the size, so the next click takes the other branch.
            ' Changing the width without the text would reverse the toggle.
            KeyboardSelectorButton65.Text = "<<"
        Else
            ' The client area ends where the toggle button ends (x 794 with width 37, so 831 at
            ' design scale), so the column at x 853 falls outside the window and the button stays
            ' visible.
            Me.ClientSize = New Size(KeyboardSelectorButton65.Right, Me.ClientSize.Height)
            ' Only the client width changes here; the height is kept, so the glass margins set in
            ' Load still cover it.
            KeyboardSelectorButton65.Text = ">>"
        End If

    End Sub

    ''' <summary>
    ''' Insert, Prior, Next, Home and End belong to the block beside the main keys. Button68 (End)
    ''' is the one whose right edge sets the widened client width.
    ''' </summary>
    Private Sub KeyboardSelectorButton56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton56.Click
        selectedKey = Keys.Insert
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keys.Prior equals Keys.PageUp, and Keys.Next on the next button equals Keys.PageDown.
    ''' </summary>
    Private Sub KeyboardSelectorButton57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton57.Click
        selectedKey = Keys.Prior
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub KeyboardSelectorButton61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton61.Click
        selectedKey = Keys.Next
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Home is a plain key code like the others; whether its button is visible depends only on the
    ''' current width from the toggle button.
    ''' </summary>
    Private Sub KeyboardSelectorButton64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton64.Click
        selectedKey = Keys.Home
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' This button's Right decides the widened width in the toggle handler, so moving or resizing
    ''' it in the designer changes how far the form opens.
    ''' </summary>
    Private Sub KeyboardSelectorButton68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardSelectorButton68.Click
        selectedKey = Keys.End
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
