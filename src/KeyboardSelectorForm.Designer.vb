<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeyboardSelectorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.KeyboardSelectorButton65 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton68 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton64 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton61 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton57 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton56 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton67 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton66 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton63 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton62 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton59 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton60 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton58 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton44 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton45 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton46 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton47 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton48 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton49 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton50 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton51 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton52 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton53 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton54 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton55 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton43 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton42 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton30 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton31 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton32 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton33 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton34 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton35 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton36 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton37 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton38 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton39 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton40 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton41 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton29 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton17 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton18 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton19 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton20 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton21 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton22 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton23 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton24 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton25 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton26 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton27 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton28 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton16 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton15 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton14 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton13 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton12 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton11 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton10 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton9 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton8 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton7 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton6 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton5 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton4 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton3 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton2 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.KeyboardSelectorButton1 = New fenvador.KeyboardButtonSelector.KeyboardSelectorButton
        Me.SuspendLayout()
        '
        'KeyboardSelectorButton65
        '
        Me.KeyboardSelectorButton65.ImgActivated = False
        Me.KeyboardSelectorButton65.ImgShown = Nothing
        Me.KeyboardSelectorButton65.Location = New System.Drawing.Point(794, 194)
        Me.KeyboardSelectorButton65.Name = "KeyboardSelectorButton65"
        Me.KeyboardSelectorButton65.SecondText = Nothing
        Me.KeyboardSelectorButton65.Size = New System.Drawing.Size(37, 31)
        Me.KeyboardSelectorButton65.TabIndex = 73
        Me.KeyboardSelectorButton65.Text = "<<"
        Me.KeyboardSelectorButton65.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton68
        '
        Me.KeyboardSelectorButton68.ImgActivated = False
        Me.KeyboardSelectorButton68.ImgShown = Nothing
        Me.KeyboardSelectorButton68.Location = New System.Drawing.Point(853, 167)
        Me.KeyboardSelectorButton68.Name = "KeyboardSelectorButton68"
        Me.KeyboardSelectorButton68.SecondText = Nothing
        Me.KeyboardSelectorButton68.Size = New System.Drawing.Size(54, 41)
        Me.KeyboardSelectorButton68.TabIndex = 72
        Me.KeyboardSelectorButton68.Text = "Ende"
        Me.KeyboardSelectorButton68.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton64
        '
        Me.KeyboardSelectorButton64.ImgActivated = False
        Me.KeyboardSelectorButton64.ImgShown = Nothing
        Me.KeyboardSelectorButton64.Location = New System.Drawing.Point(853, 120)
        Me.KeyboardSelectorButton64.Name = "KeyboardSelectorButton64"
        Me.KeyboardSelectorButton64.SecondText = Nothing
        Me.KeyboardSelectorButton64.Size = New System.Drawing.Size(54, 41)
        Me.KeyboardSelectorButton64.TabIndex = 71
        Me.KeyboardSelectorButton64.Text = "Pos1"
        Me.KeyboardSelectorButton64.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton61
        '
        Me.KeyboardSelectorButton61.ImgActivated = False
        Me.KeyboardSelectorButton61.ImgShown = Nothing
        Me.KeyboardSelectorButton61.Location = New System.Drawing.Point(853, 73)
        Me.KeyboardSelectorButton61.Name = "KeyboardSelectorButton61"
        Me.KeyboardSelectorButton61.SecondText = Nothing
        Me.KeyboardSelectorButton61.Size = New System.Drawing.Size(54, 41)
        Me.KeyboardSelectorButton61.TabIndex = 70
        Me.KeyboardSelectorButton61.Text = "Ab"
        Me.KeyboardSelectorButton61.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton57
        '
        Me.KeyboardSelectorButton57.ImgActivated = False
        Me.KeyboardSelectorButton57.ImgShown = Nothing
        Me.KeyboardSelectorButton57.Location = New System.Drawing.Point(853, 26)
        Me.KeyboardSelectorButton57.Name = "KeyboardSelectorButton57"
        Me.KeyboardSelectorButton57.SecondText = Nothing
        Me.KeyboardSelectorButton57.Size = New System.Drawing.Size(54, 41)
        Me.KeyboardSelectorButton57.TabIndex = 69
        Me.KeyboardSelectorButton57.Text = "Auf"
        Me.KeyboardSelectorButton57.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton56
        '
        Me.KeyboardSelectorButton56.ImgActivated = False
        Me.KeyboardSelectorButton56.ImgShown = Nothing
        Me.KeyboardSelectorButton56.Location = New System.Drawing.Point(753, 142)
        Me.KeyboardSelectorButton56.Name = "KeyboardSelectorButton56"
        Me.KeyboardSelectorButton56.SecondText = Nothing
        Me.KeyboardSelectorButton56.Size = New System.Drawing.Size(78, 41)
        Me.KeyboardSelectorButton56.TabIndex = 68
        Me.KeyboardSelectorButton56.Text = "Einfg"
        Me.KeyboardSelectorButton56.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton67
        '
        Me.KeyboardSelectorButton67.ImgActivated = False
        Me.KeyboardSelectorButton67.ImgShown = Nothing
        Me.KeyboardSelectorButton67.Location = New System.Drawing.Point(174, 189)
        Me.KeyboardSelectorButton67.Name = "KeyboardSelectorButton67"
        Me.KeyboardSelectorButton67.SecondText = Nothing
        Me.KeyboardSelectorButton67.Size = New System.Drawing.Size(309, 41)
        Me.KeyboardSelectorButton67.TabIndex = 67
        Me.KeyboardSelectorButton67.Text = " "
        Me.KeyboardSelectorButton67.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton66
        '
        Me.KeyboardSelectorButton66.ImgActivated = False
        Me.KeyboardSelectorButton66.ImgShown = Nothing
        Me.KeyboardSelectorButton66.Location = New System.Drawing.Point(489, 189)
        Me.KeyboardSelectorButton66.Name = "KeyboardSelectorButton66"
        Me.KeyboardSelectorButton66.SecondText = Nothing
        Me.KeyboardSelectorButton66.Size = New System.Drawing.Size(62, 41)
        Me.KeyboardSelectorButton66.TabIndex = 66
        Me.KeyboardSelectorButton66.Text = "Alt Gr"
        Me.KeyboardSelectorButton66.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton63
        '
        Me.KeyboardSelectorButton63.ImgActivated = False
        Me.KeyboardSelectorButton63.ImgShown = Nothing
        Me.KeyboardSelectorButton63.Location = New System.Drawing.Point(557, 189)
        Me.KeyboardSelectorButton63.Name = "KeyboardSelectorButton63"
        Me.KeyboardSelectorButton63.SecondText = Nothing
        Me.KeyboardSelectorButton63.Size = New System.Drawing.Size(65, 41)
        Me.KeyboardSelectorButton63.TabIndex = 63
        Me.KeyboardSelectorButton63.Text = "Pause"
        Me.KeyboardSelectorButton63.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton62
        '
        Me.KeyboardSelectorButton62.ImgActivated = False
        Me.KeyboardSelectorButton62.ImgShown = Nothing
        Me.KeyboardSelectorButton62.Location = New System.Drawing.Point(628, 189)
        Me.KeyboardSelectorButton62.Name = "KeyboardSelectorButton62"
        Me.KeyboardSelectorButton62.SecondText = Nothing
        Me.KeyboardSelectorButton62.Size = New System.Drawing.Size(82, 41)
        Me.KeyboardSelectorButton62.TabIndex = 61
        Me.KeyboardSelectorButton62.Text = "Druck"
        Me.KeyboardSelectorButton62.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton59
        '
        Me.KeyboardSelectorButton59.ImgActivated = False
        Me.KeyboardSelectorButton59.ImgShown = Nothing
        Me.KeyboardSelectorButton59.Location = New System.Drawing.Point(121, 189)
        Me.KeyboardSelectorButton59.Name = "KeyboardSelectorButton59"
        Me.KeyboardSelectorButton59.SecondText = Nothing
        Me.KeyboardSelectorButton59.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton59.TabIndex = 60
        Me.KeyboardSelectorButton59.Text = "Alt"
        Me.KeyboardSelectorButton59.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton60
        '
        Me.KeyboardSelectorButton60.ImgActivated = False
        Me.KeyboardSelectorButton60.ImgShown = Nothing
        Me.KeyboardSelectorButton60.Location = New System.Drawing.Point(68, 189)
        Me.KeyboardSelectorButton60.Name = "KeyboardSelectorButton60"
        Me.KeyboardSelectorButton60.SecondText = Nothing
        Me.KeyboardSelectorButton60.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton60.TabIndex = 59
        Me.KeyboardSelectorButton60.Text = Nothing
        Me.KeyboardSelectorButton60.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton58
        '
        Me.KeyboardSelectorButton58.ImgActivated = False
        Me.KeyboardSelectorButton58.ImgShown = Nothing
        Me.KeyboardSelectorButton58.Location = New System.Drawing.Point(0, 189)
        Me.KeyboardSelectorButton58.Name = "KeyboardSelectorButton58"
        Me.KeyboardSelectorButton58.SecondText = Nothing
        Me.KeyboardSelectorButton58.Size = New System.Drawing.Size(62, 41)
        Me.KeyboardSelectorButton58.TabIndex = 58
        Me.KeyboardSelectorButton58.Text = "Strg"
        Me.KeyboardSelectorButton58.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton44
        '
        Me.KeyboardSelectorButton44.ImgActivated = False
        Me.KeyboardSelectorButton44.ImgShown = Nothing
        Me.KeyboardSelectorButton44.Location = New System.Drawing.Point(668, 142)
        Me.KeyboardSelectorButton44.Name = "KeyboardSelectorButton44"
        Me.KeyboardSelectorButton44.SecondText = Nothing
        Me.KeyboardSelectorButton44.Size = New System.Drawing.Size(78, 41)
        Me.KeyboardSelectorButton44.TabIndex = 55
        Me.KeyboardSelectorButton44.Text = "Entf"
        Me.KeyboardSelectorButton44.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton45
        '
        Me.KeyboardSelectorButton45.ImgActivated = False
        Me.KeyboardSelectorButton45.ImgShown = Nothing
        Me.KeyboardSelectorButton45.Location = New System.Drawing.Point(615, 142)
        Me.KeyboardSelectorButton45.Name = "KeyboardSelectorButton45"
        Me.KeyboardSelectorButton45.SecondText = Nothing
        Me.KeyboardSelectorButton45.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton45.TabIndex = 54
        Me.KeyboardSelectorButton45.Text = "-"
        Me.KeyboardSelectorButton45.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton46
        '
        Me.KeyboardSelectorButton46.ImgActivated = False
        Me.KeyboardSelectorButton46.ImgShown = Nothing
        Me.KeyboardSelectorButton46.Location = New System.Drawing.Point(562, 142)
        Me.KeyboardSelectorButton46.Name = "KeyboardSelectorButton46"
        Me.KeyboardSelectorButton46.SecondText = Nothing
        Me.KeyboardSelectorButton46.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton46.TabIndex = 53
        Me.KeyboardSelectorButton46.Text = "."
        Me.KeyboardSelectorButton46.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton47
        '
        Me.KeyboardSelectorButton47.ImgActivated = False
        Me.KeyboardSelectorButton47.ImgShown = Nothing
        Me.KeyboardSelectorButton47.Location = New System.Drawing.Point(509, 142)
        Me.KeyboardSelectorButton47.Name = "KeyboardSelectorButton47"
        Me.KeyboardSelectorButton47.SecondText = Nothing
        Me.KeyboardSelectorButton47.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton47.TabIndex = 52
        Me.KeyboardSelectorButton47.Text = ","
        Me.KeyboardSelectorButton47.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton48
        '
        Me.KeyboardSelectorButton48.ImgActivated = False
        Me.KeyboardSelectorButton48.ImgShown = Nothing
        Me.KeyboardSelectorButton48.Location = New System.Drawing.Point(456, 142)
        Me.KeyboardSelectorButton48.Name = "KeyboardSelectorButton48"
        Me.KeyboardSelectorButton48.SecondText = Nothing
        Me.KeyboardSelectorButton48.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton48.TabIndex = 51
        Me.KeyboardSelectorButton48.Text = "m"
        Me.KeyboardSelectorButton48.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton49
        '
        Me.KeyboardSelectorButton49.ImgActivated = False
        Me.KeyboardSelectorButton49.ImgShown = Nothing
        Me.KeyboardSelectorButton49.Location = New System.Drawing.Point(403, 142)
        Me.KeyboardSelectorButton49.Name = "KeyboardSelectorButton49"
        Me.KeyboardSelectorButton49.SecondText = Nothing
        Me.KeyboardSelectorButton49.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton49.TabIndex = 50
        Me.KeyboardSelectorButton49.Text = "n"
        Me.KeyboardSelectorButton49.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton50
        '
        Me.KeyboardSelectorButton50.ImgActivated = False
        Me.KeyboardSelectorButton50.ImgShown = Nothing
        Me.KeyboardSelectorButton50.Location = New System.Drawing.Point(350, 142)
        Me.KeyboardSelectorButton50.Name = "KeyboardSelectorButton50"
        Me.KeyboardSelectorButton50.SecondText = Nothing
        Me.KeyboardSelectorButton50.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton50.TabIndex = 49
        Me.KeyboardSelectorButton50.Text = "b"
        Me.KeyboardSelectorButton50.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton51
        '
        Me.KeyboardSelectorButton51.ImgActivated = False
        Me.KeyboardSelectorButton51.ImgShown = Nothing
        Me.KeyboardSelectorButton51.Location = New System.Drawing.Point(297, 142)
        Me.KeyboardSelectorButton51.Name = "KeyboardSelectorButton51"
        Me.KeyboardSelectorButton51.SecondText = Nothing
        Me.KeyboardSelectorButton51.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton51.TabIndex = 48
        Me.KeyboardSelectorButton51.Text = "v"
        Me.KeyboardSelectorButton51.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton52
        '
        Me.KeyboardSelectorButton52.ImgActivated = False
        Me.KeyboardSelectorButton52.ImgShown = Nothing
        Me.KeyboardSelectorButton52.Location = New System.Drawing.Point(244, 142)
        Me.KeyboardSelectorButton52.Name = "KeyboardSelectorButton52"
        Me.KeyboardSelectorButton52.SecondText = Nothing
        Me.KeyboardSelectorButton52.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton52.TabIndex = 47
        Me.KeyboardSelectorButton52.Text = "c"
        Me.KeyboardSelectorButton52.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton53
        '
        Me.KeyboardSelectorButton53.ImgActivated = False
        Me.KeyboardSelectorButton53.ImgShown = Nothing
        Me.KeyboardSelectorButton53.Location = New System.Drawing.Point(191, 142)
        Me.KeyboardSelectorButton53.Name = "KeyboardSelectorButton53"
        Me.KeyboardSelectorButton53.SecondText = Nothing
        Me.KeyboardSelectorButton53.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton53.TabIndex = 46
        Me.KeyboardSelectorButton53.Text = "x"
        Me.KeyboardSelectorButton53.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton54
        '
        Me.KeyboardSelectorButton54.ImgActivated = False
        Me.KeyboardSelectorButton54.ImgShown = Nothing
        Me.KeyboardSelectorButton54.Location = New System.Drawing.Point(138, 142)
        Me.KeyboardSelectorButton54.Name = "KeyboardSelectorButton54"
        Me.KeyboardSelectorButton54.SecondText = Nothing
        Me.KeyboardSelectorButton54.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton54.TabIndex = 45
        Me.KeyboardSelectorButton54.Text = "y"
        Me.KeyboardSelectorButton54.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton55
        '
        Me.KeyboardSelectorButton55.ImgActivated = False
        Me.KeyboardSelectorButton55.ImgShown = Nothing
        Me.KeyboardSelectorButton55.Location = New System.Drawing.Point(85, 142)
        Me.KeyboardSelectorButton55.Name = "KeyboardSelectorButton55"
        Me.KeyboardSelectorButton55.SecondText = Nothing
        Me.KeyboardSelectorButton55.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton55.TabIndex = 44
        Me.KeyboardSelectorButton55.Text = "<"
        Me.KeyboardSelectorButton55.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton43
        '
        Me.KeyboardSelectorButton43.ImgActivated = False
        Me.KeyboardSelectorButton43.ImgShown = Nothing
        Me.KeyboardSelectorButton43.Location = New System.Drawing.Point(0, 142)
        Me.KeyboardSelectorButton43.Name = "KeyboardSelectorButton43"
        Me.KeyboardSelectorButton43.SecondText = Nothing
        Me.KeyboardSelectorButton43.Size = New System.Drawing.Size(79, 41)
        Me.KeyboardSelectorButton43.TabIndex = 43
        Me.KeyboardSelectorButton43.Text = "Umsch"
        Me.KeyboardSelectorButton43.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton42
        '
        Me.KeyboardSelectorButton42.ImgActivated = False
        Me.KeyboardSelectorButton42.ImgShown = Nothing
        Me.KeyboardSelectorButton42.Location = New System.Drawing.Point(738, 48)
        Me.KeyboardSelectorButton42.Name = "KeyboardSelectorButton42"
        Me.KeyboardSelectorButton42.SecondText = Nothing
        Me.KeyboardSelectorButton42.Size = New System.Drawing.Size(93, 88)
        Me.KeyboardSelectorButton42.TabIndex = 42
        Me.KeyboardSelectorButton42.Text = "Enter"
        Me.KeyboardSelectorButton42.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton30
        '
        Me.KeyboardSelectorButton30.ImgActivated = False
        Me.KeyboardSelectorButton30.ImgShown = Nothing
        Me.KeyboardSelectorButton30.Location = New System.Drawing.Point(685, 95)
        Me.KeyboardSelectorButton30.Name = "KeyboardSelectorButton30"
        Me.KeyboardSelectorButton30.SecondText = Nothing
        Me.KeyboardSelectorButton30.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton30.TabIndex = 41
        Me.KeyboardSelectorButton30.Text = "#"
        Me.KeyboardSelectorButton30.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton31
        '
        Me.KeyboardSelectorButton31.ImgActivated = False
        Me.KeyboardSelectorButton31.ImgShown = Nothing
        Me.KeyboardSelectorButton31.Location = New System.Drawing.Point(632, 95)
        Me.KeyboardSelectorButton31.Name = "KeyboardSelectorButton31"
        Me.KeyboardSelectorButton31.SecondText = Nothing
        Me.KeyboardSelectorButton31.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton31.TabIndex = 40
        Me.KeyboardSelectorButton31.Text = "ä"
        Me.KeyboardSelectorButton31.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton32
        '
        Me.KeyboardSelectorButton32.ImgActivated = False
        Me.KeyboardSelectorButton32.ImgShown = Nothing
        Me.KeyboardSelectorButton32.Location = New System.Drawing.Point(579, 95)
        Me.KeyboardSelectorButton32.Name = "KeyboardSelectorButton32"
        Me.KeyboardSelectorButton32.SecondText = Nothing
        Me.KeyboardSelectorButton32.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton32.TabIndex = 39
        Me.KeyboardSelectorButton32.Text = "ö"
        Me.KeyboardSelectorButton32.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton33
        '
        Me.KeyboardSelectorButton33.ImgActivated = False
        Me.KeyboardSelectorButton33.ImgShown = Nothing
        Me.KeyboardSelectorButton33.Location = New System.Drawing.Point(526, 95)
        Me.KeyboardSelectorButton33.Name = "KeyboardSelectorButton33"
        Me.KeyboardSelectorButton33.SecondText = Nothing
        Me.KeyboardSelectorButton33.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton33.TabIndex = 38
        Me.KeyboardSelectorButton33.Text = "l"
        Me.KeyboardSelectorButton33.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton34
        '
        Me.KeyboardSelectorButton34.ImgActivated = False
        Me.KeyboardSelectorButton34.ImgShown = Nothing
        Me.KeyboardSelectorButton34.Location = New System.Drawing.Point(473, 95)
        Me.KeyboardSelectorButton34.Name = "KeyboardSelectorButton34"
        Me.KeyboardSelectorButton34.SecondText = Nothing
        Me.KeyboardSelectorButton34.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton34.TabIndex = 37
        Me.KeyboardSelectorButton34.Text = "k"
        Me.KeyboardSelectorButton34.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton35
        '
        Me.KeyboardSelectorButton35.ImgActivated = False
        Me.KeyboardSelectorButton35.ImgShown = Nothing
        Me.KeyboardSelectorButton35.Location = New System.Drawing.Point(420, 95)
        Me.KeyboardSelectorButton35.Name = "KeyboardSelectorButton35"
        Me.KeyboardSelectorButton35.SecondText = Nothing
        Me.KeyboardSelectorButton35.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton35.TabIndex = 36
        Me.KeyboardSelectorButton35.Text = "j"
        Me.KeyboardSelectorButton35.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton36
        '
        Me.KeyboardSelectorButton36.ImgActivated = False
        Me.KeyboardSelectorButton36.ImgShown = Nothing
        Me.KeyboardSelectorButton36.Location = New System.Drawing.Point(367, 95)
        Me.KeyboardSelectorButton36.Name = "KeyboardSelectorButton36"
        Me.KeyboardSelectorButton36.SecondText = Nothing
        Me.KeyboardSelectorButton36.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton36.TabIndex = 35
        Me.KeyboardSelectorButton36.Text = "h"
        Me.KeyboardSelectorButton36.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton37
        '
        Me.KeyboardSelectorButton37.ImgActivated = False
        Me.KeyboardSelectorButton37.ImgShown = Nothing
        Me.KeyboardSelectorButton37.Location = New System.Drawing.Point(314, 95)
        Me.KeyboardSelectorButton37.Name = "KeyboardSelectorButton37"
        Me.KeyboardSelectorButton37.SecondText = Nothing
        Me.KeyboardSelectorButton37.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton37.TabIndex = 34
        Me.KeyboardSelectorButton37.Text = "g"
        Me.KeyboardSelectorButton37.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton38
        '
        Me.KeyboardSelectorButton38.ImgActivated = False
        Me.KeyboardSelectorButton38.ImgShown = Nothing
        Me.KeyboardSelectorButton38.Location = New System.Drawing.Point(261, 95)
        Me.KeyboardSelectorButton38.Name = "KeyboardSelectorButton38"
        Me.KeyboardSelectorButton38.SecondText = Nothing
        Me.KeyboardSelectorButton38.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton38.TabIndex = 33
        Me.KeyboardSelectorButton38.Text = "f"
        Me.KeyboardSelectorButton38.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton39
        '
        Me.KeyboardSelectorButton39.ImgActivated = False
        Me.KeyboardSelectorButton39.ImgShown = Nothing
        Me.KeyboardSelectorButton39.Location = New System.Drawing.Point(208, 95)
        Me.KeyboardSelectorButton39.Name = "KeyboardSelectorButton39"
        Me.KeyboardSelectorButton39.SecondText = Nothing
        Me.KeyboardSelectorButton39.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton39.TabIndex = 32
        Me.KeyboardSelectorButton39.Text = "d"
        Me.KeyboardSelectorButton39.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton40
        '
        Me.KeyboardSelectorButton40.ImgActivated = False
        Me.KeyboardSelectorButton40.ImgShown = Nothing
        Me.KeyboardSelectorButton40.Location = New System.Drawing.Point(155, 95)
        Me.KeyboardSelectorButton40.Name = "KeyboardSelectorButton40"
        Me.KeyboardSelectorButton40.SecondText = Nothing
        Me.KeyboardSelectorButton40.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton40.TabIndex = 31
        Me.KeyboardSelectorButton40.Text = "s"
        Me.KeyboardSelectorButton40.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton41
        '
        Me.KeyboardSelectorButton41.ImgActivated = False
        Me.KeyboardSelectorButton41.ImgShown = Nothing
        Me.KeyboardSelectorButton41.Location = New System.Drawing.Point(102, 95)
        Me.KeyboardSelectorButton41.Name = "KeyboardSelectorButton41"
        Me.KeyboardSelectorButton41.SecondText = Nothing
        Me.KeyboardSelectorButton41.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton41.TabIndex = 30
        Me.KeyboardSelectorButton41.Text = "a"
        Me.KeyboardSelectorButton41.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton29
        '
        Me.KeyboardSelectorButton29.ImgActivated = False
        Me.KeyboardSelectorButton29.ImgShown = Nothing
        Me.KeyboardSelectorButton29.Location = New System.Drawing.Point(0, 95)
        Me.KeyboardSelectorButton29.Name = "KeyboardSelectorButton29"
        Me.KeyboardSelectorButton29.SecondText = Nothing
        Me.KeyboardSelectorButton29.Size = New System.Drawing.Size(96, 41)
        Me.KeyboardSelectorButton29.TabIndex = 29
        Me.KeyboardSelectorButton29.Text = "Feststell"
        Me.KeyboardSelectorButton29.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton17
        '
        Me.KeyboardSelectorButton17.ImgActivated = False
        Me.KeyboardSelectorButton17.ImgShown = Nothing
        Me.KeyboardSelectorButton17.Location = New System.Drawing.Point(668, 48)
        Me.KeyboardSelectorButton17.Name = "KeyboardSelectorButton17"
        Me.KeyboardSelectorButton17.SecondText = Nothing
        Me.KeyboardSelectorButton17.Size = New System.Drawing.Size(64, 41)
        Me.KeyboardSelectorButton17.TabIndex = 28
        Me.KeyboardSelectorButton17.Text = "+"
        Me.KeyboardSelectorButton17.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton18
        '
        Me.KeyboardSelectorButton18.ImgActivated = False
        Me.KeyboardSelectorButton18.ImgShown = Nothing
        Me.KeyboardSelectorButton18.Location = New System.Drawing.Point(615, 48)
        Me.KeyboardSelectorButton18.Name = "KeyboardSelectorButton18"
        Me.KeyboardSelectorButton18.SecondText = Nothing
        Me.KeyboardSelectorButton18.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton18.TabIndex = 27
        Me.KeyboardSelectorButton18.Text = "ü"
        Me.KeyboardSelectorButton18.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton19
        '
        Me.KeyboardSelectorButton19.ImgActivated = False
        Me.KeyboardSelectorButton19.ImgShown = Nothing
        Me.KeyboardSelectorButton19.Location = New System.Drawing.Point(562, 48)
        Me.KeyboardSelectorButton19.Name = "KeyboardSelectorButton19"
        Me.KeyboardSelectorButton19.SecondText = Nothing
        Me.KeyboardSelectorButton19.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton19.TabIndex = 26
        Me.KeyboardSelectorButton19.Text = "p"
        Me.KeyboardSelectorButton19.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton20
        '
        Me.KeyboardSelectorButton20.ImgActivated = False
        Me.KeyboardSelectorButton20.ImgShown = Nothing
        Me.KeyboardSelectorButton20.Location = New System.Drawing.Point(509, 48)
        Me.KeyboardSelectorButton20.Name = "KeyboardSelectorButton20"
        Me.KeyboardSelectorButton20.SecondText = Nothing
        Me.KeyboardSelectorButton20.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton20.TabIndex = 25
        Me.KeyboardSelectorButton20.Text = "o"
        Me.KeyboardSelectorButton20.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton21
        '
        Me.KeyboardSelectorButton21.ImgActivated = False
        Me.KeyboardSelectorButton21.ImgShown = Nothing
        Me.KeyboardSelectorButton21.Location = New System.Drawing.Point(456, 48)
        Me.KeyboardSelectorButton21.Name = "KeyboardSelectorButton21"
        Me.KeyboardSelectorButton21.SecondText = Nothing
        Me.KeyboardSelectorButton21.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton21.TabIndex = 24
        Me.KeyboardSelectorButton21.Text = "i"
        Me.KeyboardSelectorButton21.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton22
        '
        Me.KeyboardSelectorButton22.ImgActivated = False
        Me.KeyboardSelectorButton22.ImgShown = Nothing
        Me.KeyboardSelectorButton22.Location = New System.Drawing.Point(403, 48)
        Me.KeyboardSelectorButton22.Name = "KeyboardSelectorButton22"
        Me.KeyboardSelectorButton22.SecondText = Nothing
        Me.KeyboardSelectorButton22.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton22.TabIndex = 23
        Me.KeyboardSelectorButton22.Text = "u"
        Me.KeyboardSelectorButton22.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton23
        '
        Me.KeyboardSelectorButton23.ImgActivated = False
        Me.KeyboardSelectorButton23.ImgShown = Nothing
        Me.KeyboardSelectorButton23.Location = New System.Drawing.Point(350, 48)
        Me.KeyboardSelectorButton23.Name = "KeyboardSelectorButton23"
        Me.KeyboardSelectorButton23.SecondText = Nothing
        Me.KeyboardSelectorButton23.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton23.TabIndex = 22
        Me.KeyboardSelectorButton23.Text = "z"
        Me.KeyboardSelectorButton23.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton24
        '
        Me.KeyboardSelectorButton24.ImgActivated = False
        Me.KeyboardSelectorButton24.ImgShown = Nothing
        Me.KeyboardSelectorButton24.Location = New System.Drawing.Point(297, 48)
        Me.KeyboardSelectorButton24.Name = "KeyboardSelectorButton24"
        Me.KeyboardSelectorButton24.SecondText = Nothing
        Me.KeyboardSelectorButton24.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton24.TabIndex = 21
        Me.KeyboardSelectorButton24.Text = "t"
        Me.KeyboardSelectorButton24.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton25
        '
        Me.KeyboardSelectorButton25.ImgActivated = False
        Me.KeyboardSelectorButton25.ImgShown = Nothing
        Me.KeyboardSelectorButton25.Location = New System.Drawing.Point(244, 48)
        Me.KeyboardSelectorButton25.Name = "KeyboardSelectorButton25"
        Me.KeyboardSelectorButton25.SecondText = Nothing
        Me.KeyboardSelectorButton25.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton25.TabIndex = 20
        Me.KeyboardSelectorButton25.Text = "r"
        Me.KeyboardSelectorButton25.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton26
        '
        Me.KeyboardSelectorButton26.ImgActivated = False
        Me.KeyboardSelectorButton26.ImgShown = Nothing
        Me.KeyboardSelectorButton26.Location = New System.Drawing.Point(191, 48)
        Me.KeyboardSelectorButton26.Name = "KeyboardSelectorButton26"
        Me.KeyboardSelectorButton26.SecondText = Nothing
        Me.KeyboardSelectorButton26.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton26.TabIndex = 19
        Me.KeyboardSelectorButton26.Text = "e"
        Me.KeyboardSelectorButton26.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton27
        '
        Me.KeyboardSelectorButton27.ImgActivated = False
        Me.KeyboardSelectorButton27.ImgShown = Nothing
        Me.KeyboardSelectorButton27.Location = New System.Drawing.Point(138, 48)
        Me.KeyboardSelectorButton27.Name = "KeyboardSelectorButton27"
        Me.KeyboardSelectorButton27.SecondText = Nothing
        Me.KeyboardSelectorButton27.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton27.TabIndex = 18
        Me.KeyboardSelectorButton27.Text = "w"
        Me.KeyboardSelectorButton27.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton28
        '
        Me.KeyboardSelectorButton28.ImgActivated = False
        Me.KeyboardSelectorButton28.ImgShown = Nothing
        Me.KeyboardSelectorButton28.Location = New System.Drawing.Point(85, 48)
        Me.KeyboardSelectorButton28.Name = "KeyboardSelectorButton28"
        Me.KeyboardSelectorButton28.SecondText = Nothing
        Me.KeyboardSelectorButton28.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton28.TabIndex = 17
        Me.KeyboardSelectorButton28.Text = "q"
        Me.KeyboardSelectorButton28.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton16
        '
        Me.KeyboardSelectorButton16.ImgActivated = False
        Me.KeyboardSelectorButton16.ImgShown = Nothing
        Me.KeyboardSelectorButton16.Location = New System.Drawing.Point(0, 48)
        Me.KeyboardSelectorButton16.Name = "KeyboardSelectorButton16"
        Me.KeyboardSelectorButton16.SecondText = Nothing
        Me.KeyboardSelectorButton16.Size = New System.Drawing.Size(79, 41)
        Me.KeyboardSelectorButton16.TabIndex = 16
        Me.KeyboardSelectorButton16.Text = "Tab"
        Me.KeyboardSelectorButton16.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton15
        '
        Me.KeyboardSelectorButton15.ImgActivated = False
        Me.KeyboardSelectorButton15.ImgShown = Nothing
        Me.KeyboardSelectorButton15.Location = New System.Drawing.Point(757, 1)
        Me.KeyboardSelectorButton15.Name = "KeyboardSelectorButton15"
        Me.KeyboardSelectorButton15.SecondText = Nothing
        Me.KeyboardSelectorButton15.Size = New System.Drawing.Size(74, 41)
        Me.KeyboardSelectorButton15.TabIndex = 15
        Me.KeyboardSelectorButton15.Text = "Rück"
        Me.KeyboardSelectorButton15.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton14
        '
        Me.KeyboardSelectorButton14.ImgActivated = False
        Me.KeyboardSelectorButton14.ImgShown = Nothing
        Me.KeyboardSelectorButton14.Location = New System.Drawing.Point(704, 1)
        Me.KeyboardSelectorButton14.Name = "KeyboardSelectorButton14"
        Me.KeyboardSelectorButton14.SecondText = Nothing
        Me.KeyboardSelectorButton14.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton14.TabIndex = 14
        Me.KeyboardSelectorButton14.Text = "´"
        Me.KeyboardSelectorButton14.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton13
        '
        Me.KeyboardSelectorButton13.ImgActivated = False
        Me.KeyboardSelectorButton13.ImgShown = Nothing
        Me.KeyboardSelectorButton13.Location = New System.Drawing.Point(651, 1)
        Me.KeyboardSelectorButton13.Name = "KeyboardSelectorButton13"
        Me.KeyboardSelectorButton13.SecondText = Nothing
        Me.KeyboardSelectorButton13.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton13.TabIndex = 13
        Me.KeyboardSelectorButton13.Text = "ß"
        Me.KeyboardSelectorButton13.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton12
        '
        Me.KeyboardSelectorButton12.ImgActivated = False
        Me.KeyboardSelectorButton12.ImgShown = Nothing
        Me.KeyboardSelectorButton12.Location = New System.Drawing.Point(598, 1)
        Me.KeyboardSelectorButton12.Name = "KeyboardSelectorButton12"
        Me.KeyboardSelectorButton12.SecondText = Nothing
        Me.KeyboardSelectorButton12.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton12.TabIndex = 12
        Me.KeyboardSelectorButton12.Text = "0"
        Me.KeyboardSelectorButton12.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton11
        '
        Me.KeyboardSelectorButton11.ImgActivated = False
        Me.KeyboardSelectorButton11.ImgShown = Nothing
        Me.KeyboardSelectorButton11.Location = New System.Drawing.Point(545, 1)
        Me.KeyboardSelectorButton11.Name = "KeyboardSelectorButton11"
        Me.KeyboardSelectorButton11.SecondText = Nothing
        Me.KeyboardSelectorButton11.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton11.TabIndex = 11
        Me.KeyboardSelectorButton11.Text = "9"
        Me.KeyboardSelectorButton11.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton10
        '
        Me.KeyboardSelectorButton10.ImgActivated = False
        Me.KeyboardSelectorButton10.ImgShown = Nothing
        Me.KeyboardSelectorButton10.Location = New System.Drawing.Point(492, 1)
        Me.KeyboardSelectorButton10.Name = "KeyboardSelectorButton10"
        Me.KeyboardSelectorButton10.SecondText = Nothing
        Me.KeyboardSelectorButton10.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton10.TabIndex = 10
        Me.KeyboardSelectorButton10.Text = "8"
        Me.KeyboardSelectorButton10.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton9
        '
        Me.KeyboardSelectorButton9.ImgActivated = False
        Me.KeyboardSelectorButton9.ImgShown = Nothing
        Me.KeyboardSelectorButton9.Location = New System.Drawing.Point(439, 1)
        Me.KeyboardSelectorButton9.Name = "KeyboardSelectorButton9"
        Me.KeyboardSelectorButton9.SecondText = Nothing
        Me.KeyboardSelectorButton9.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton9.TabIndex = 9
        Me.KeyboardSelectorButton9.Text = "7"
        Me.KeyboardSelectorButton9.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton8
        '
        Me.KeyboardSelectorButton8.ImgActivated = False
        Me.KeyboardSelectorButton8.ImgShown = Nothing
        Me.KeyboardSelectorButton8.Location = New System.Drawing.Point(386, 1)
        Me.KeyboardSelectorButton8.Name = "KeyboardSelectorButton8"
        Me.KeyboardSelectorButton8.SecondText = Nothing
        Me.KeyboardSelectorButton8.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton8.TabIndex = 8
        Me.KeyboardSelectorButton8.Text = "6"
        Me.KeyboardSelectorButton8.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton7
        '
        Me.KeyboardSelectorButton7.ImgActivated = False
        Me.KeyboardSelectorButton7.ImgShown = Nothing
        Me.KeyboardSelectorButton7.Location = New System.Drawing.Point(333, 1)
        Me.KeyboardSelectorButton7.Name = "KeyboardSelectorButton7"
        Me.KeyboardSelectorButton7.SecondText = Nothing
        Me.KeyboardSelectorButton7.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton7.TabIndex = 7
        Me.KeyboardSelectorButton7.Text = "5"
        Me.KeyboardSelectorButton7.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton6
        '
        Me.KeyboardSelectorButton6.ImgActivated = False
        Me.KeyboardSelectorButton6.ImgShown = Nothing
        Me.KeyboardSelectorButton6.Location = New System.Drawing.Point(280, 1)
        Me.KeyboardSelectorButton6.Name = "KeyboardSelectorButton6"
        Me.KeyboardSelectorButton6.SecondText = Nothing
        Me.KeyboardSelectorButton6.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton6.TabIndex = 6
        Me.KeyboardSelectorButton6.Text = "4"
        Me.KeyboardSelectorButton6.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton5
        '
        Me.KeyboardSelectorButton5.ImgActivated = False
        Me.KeyboardSelectorButton5.ImgShown = Nothing
        Me.KeyboardSelectorButton5.Location = New System.Drawing.Point(227, 1)
        Me.KeyboardSelectorButton5.Name = "KeyboardSelectorButton5"
        Me.KeyboardSelectorButton5.SecondText = Nothing
        Me.KeyboardSelectorButton5.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton5.TabIndex = 5
        Me.KeyboardSelectorButton5.Text = "3"
        Me.KeyboardSelectorButton5.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton4
        '
        Me.KeyboardSelectorButton4.ImgActivated = False
        Me.KeyboardSelectorButton4.ImgShown = Nothing
        Me.KeyboardSelectorButton4.Location = New System.Drawing.Point(174, 1)
        Me.KeyboardSelectorButton4.Name = "KeyboardSelectorButton4"
        Me.KeyboardSelectorButton4.SecondText = Nothing
        Me.KeyboardSelectorButton4.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton4.TabIndex = 4
        Me.KeyboardSelectorButton4.Text = "2"
        Me.KeyboardSelectorButton4.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton3
        '
        Me.KeyboardSelectorButton3.ImgActivated = False
        Me.KeyboardSelectorButton3.ImgShown = Nothing
        Me.KeyboardSelectorButton3.Location = New System.Drawing.Point(121, 1)
        Me.KeyboardSelectorButton3.Name = "KeyboardSelectorButton3"
        Me.KeyboardSelectorButton3.SecondText = Nothing
        Me.KeyboardSelectorButton3.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton3.TabIndex = 3
        Me.KeyboardSelectorButton3.Text = "1"
        Me.KeyboardSelectorButton3.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton2
        '
        Me.KeyboardSelectorButton2.ImgActivated = False
        Me.KeyboardSelectorButton2.ImgShown = Nothing
        Me.KeyboardSelectorButton2.Location = New System.Drawing.Point(68, 1)
        Me.KeyboardSelectorButton2.Name = "KeyboardSelectorButton2"
        Me.KeyboardSelectorButton2.SecondText = Nothing
        Me.KeyboardSelectorButton2.Size = New System.Drawing.Size(47, 41)
        Me.KeyboardSelectorButton2.TabIndex = 2
        Me.KeyboardSelectorButton2.Text = "^"
        Me.KeyboardSelectorButton2.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorButton1
        '
        Me.KeyboardSelectorButton1.ImgActivated = False
        Me.KeyboardSelectorButton1.ImgShown = Nothing
        Me.KeyboardSelectorButton1.Location = New System.Drawing.Point(0, 1)
        Me.KeyboardSelectorButton1.Name = "KeyboardSelectorButton1"
        Me.KeyboardSelectorButton1.SecondText = Nothing
        Me.KeyboardSelectorButton1.Size = New System.Drawing.Size(62, 41)
        Me.KeyboardSelectorButton1.TabIndex = 1
        Me.KeyboardSelectorButton1.Text = "Esc"
        Me.KeyboardSelectorButton1.UseVisualStyleBackColor = True
        '
        'KeyboardSelectorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(908, 231)
        Me.Controls.Add(Me.KeyboardSelectorButton65)
        Me.Controls.Add(Me.KeyboardSelectorButton68)
        Me.Controls.Add(Me.KeyboardSelectorButton64)
        Me.Controls.Add(Me.KeyboardSelectorButton61)
        Me.Controls.Add(Me.KeyboardSelectorButton57)
        Me.Controls.Add(Me.KeyboardSelectorButton56)
        Me.Controls.Add(Me.KeyboardSelectorButton67)
        Me.Controls.Add(Me.KeyboardSelectorButton66)
        Me.Controls.Add(Me.KeyboardSelectorButton63)
        Me.Controls.Add(Me.KeyboardSelectorButton62)
        Me.Controls.Add(Me.KeyboardSelectorButton59)
        Me.Controls.Add(Me.KeyboardSelectorButton60)
        Me.Controls.Add(Me.KeyboardSelectorButton58)
        Me.Controls.Add(Me.KeyboardSelectorButton44)
        Me.Controls.Add(Me.KeyboardSelectorButton45)
        Me.Controls.Add(Me.KeyboardSelectorButton46)
        Me.Controls.Add(Me.KeyboardSelectorButton47)
        Me.Controls.Add(Me.KeyboardSelectorButton48)
        Me.Controls.Add(Me.KeyboardSelectorButton49)
        Me.Controls.Add(Me.KeyboardSelectorButton50)
        Me.Controls.Add(Me.KeyboardSelectorButton51)
        Me.Controls.Add(Me.KeyboardSelectorButton52)
        Me.Controls.Add(Me.KeyboardSelectorButton53)
        Me.Controls.Add(Me.KeyboardSelectorButton54)
        Me.Controls.Add(Me.KeyboardSelectorButton55)
        Me.Controls.Add(Me.KeyboardSelectorButton43)
        Me.Controls.Add(Me.KeyboardSelectorButton42)
        Me.Controls.Add(Me.KeyboardSelectorButton30)
        Me.Controls.Add(Me.KeyboardSelectorButton31)
        Me.Controls.Add(Me.KeyboardSelectorButton32)
        Me.Controls.Add(Me.KeyboardSelectorButton33)
        Me.Controls.Add(Me.KeyboardSelectorButton34)
        Me.Controls.Add(Me.KeyboardSelectorButton35)
        Me.Controls.Add(Me.KeyboardSelectorButton36)
        Me.Controls.Add(Me.KeyboardSelectorButton37)
        Me.Controls.Add(Me.KeyboardSelectorButton38)
        Me.Controls.Add(Me.KeyboardSelectorButton39)
        Me.Controls.Add(Me.KeyboardSelectorButton40)
        Me.Controls.Add(Me.KeyboardSelectorButton41)
        Me.Controls.Add(Me.KeyboardSelectorButton29)
        Me.Controls.Add(Me.KeyboardSelectorButton17)
        Me.Controls.Add(Me.KeyboardSelectorButton18)
        Me.Controls.Add(Me.KeyboardSelectorButton19)
        Me.Controls.Add(Me.KeyboardSelectorButton20)
        Me.Controls.Add(Me.KeyboardSelectorButton21)
        Me.Controls.Add(Me.KeyboardSelectorButton22)
        Me.Controls.Add(Me.KeyboardSelectorButton23)
        Me.Controls.Add(Me.KeyboardSelectorButton24)
        Me.Controls.Add(Me.KeyboardSelectorButton25)
        Me.Controls.Add(Me.KeyboardSelectorButton26)
        Me.Controls.Add(Me.KeyboardSelectorButton27)
        Me.Controls.Add(Me.KeyboardSelectorButton28)
        Me.Controls.Add(Me.KeyboardSelectorButton16)
        Me.Controls.Add(Me.KeyboardSelectorButton15)
        Me.Controls.Add(Me.KeyboardSelectorButton14)
        Me.Controls.Add(Me.KeyboardSelectorButton13)
        Me.Controls.Add(Me.KeyboardSelectorButton12)
        Me.Controls.Add(Me.KeyboardSelectorButton11)
        Me.Controls.Add(Me.KeyboardSelectorButton10)
        Me.Controls.Add(Me.KeyboardSelectorButton9)
        Me.Controls.Add(Me.KeyboardSelectorButton8)
        Me.Controls.Add(Me.KeyboardSelectorButton7)
        Me.Controls.Add(Me.KeyboardSelectorButton6)
        Me.Controls.Add(Me.KeyboardSelectorButton5)
        Me.Controls.Add(Me.KeyboardSelectorButton4)
        Me.Controls.Add(Me.KeyboardSelectorButton3)
        Me.Controls.Add(Me.KeyboardSelectorButton2)
        Me.Controls.Add(Me.KeyboardSelectorButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KeyboardSelectorForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " "
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KeyboardSelectorButton1 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton2 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton3 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton4 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton5 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton6 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton7 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton8 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton9 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton10 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton11 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton12 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton13 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton14 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton15 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton16 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton17 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton18 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton19 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton20 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton21 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton22 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton23 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton24 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton25 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton26 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton27 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton28 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton29 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton30 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton31 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton32 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton33 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton34 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton35 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton36 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton37 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton38 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton39 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton40 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton41 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton42 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton43 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton44 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton45 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton46 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton47 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton48 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton49 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton50 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton51 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton52 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton53 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton54 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton55 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton58 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton59 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton60 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton62 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton63 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton66 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton67 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton56 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton57 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton61 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton64 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton68 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton
    Friend WithEvents KeyboardSelectorButton65 As fenvador.KeyboardButtonSelector.KeyboardSelectorButton

End Class
