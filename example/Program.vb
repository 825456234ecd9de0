''' <summary>
''' Opens the key picker as a calling program does and prints the key chosen in it.
''' </summary>
Module Program

    <STAThread()> _
    Sub Main()
        Using form As New KeyboardSelectorForm
            If form.ShowDialog() = DialogResult.OK Then
                Console.WriteLine(form.selectedKey.ToString())
            Else
                Console.WriteLine("No key was chosen.")
            End If
        End Using
    End Sub

End Module
