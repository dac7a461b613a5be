''' <summary>
''' The skin creator (help topic "Práce se skiny"): a name, a logo picture, a colour per component
''' and the place to save, written as a .psk file that Form8's skin loader accepts.
''' </summary>
Public Class Form51

    ' The colour names of lines 4 to 16 of the skin file, in the order of ListBox1's components.
    Private barvy() As String = {"Control", "ControlText", "ControlText", "Window", "Control", "ControlText", "WindowText", "Control", "Control", "Control", "Control", "Control", "Control"}

    Private Sub Form51_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox2.Items.AddRange([Enum].GetNames(GetType(KnownColor)))
        ListBox1.SelectedIndex = 0
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The chosen component shows its colour in the colour list.
        ListBox2.SelectedItem = barvy(ListBox1.SelectedIndex)
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Clicking a colour gives it to the chosen component.
        barvy(ListBox1.SelectedIndex) = ListBox2.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox2.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Kontrola rozlišení: the logo should be 80x157 pixels, otherwise it is stretched.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo L1
        Dim logo As Image = Image.FromFile(TextBox2.Text)
        If logo.Width = 80 And logo.Height = 157 Then
            MsgBox("Rozlišení obrázku odpovídá doporučenému rozlišení 80x157 pixelů.", MsgBoxStyle.Information)
        Else
            MsgBox("Rozlišení obrázku je " & logo.Width & "x" & logo.Height & " pixelů. Doporučené rozlišení je 80x157 pixelů, obrázek proto bude roztažen.", MsgBoxStyle.Exclamation)
        End If
        logo.Dispose()
        Exit Sub
L1:     MsgBox("Soubor, který jste zvolili, není obrázkem.", MsgBoxStyle.Critical)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then TextBox3.Text = SaveFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Writes the 19 lines the skin loaders read, laid out as the built-in skin_*.psk files: 0 the
    ''' header, 1 empty, 2 the name, 3 the logo path, 4 to 16 the colour names, 17 empty and 18 the
    ''' warning. The RTF is written directly, every character outside ASCII and \ { } as \uN?,
    ''' because RichTextBox.SaveFile under Mono adds an empty line and garbles Czech letters.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error GoTo L1
        Dim radky As String = "Písmenka 2007 Pro - soubor skinu aplikace" & vbLf & vbLf & TextBox1.Text & vbLf & TextBox2.Text & vbLf & Join(barvy, vbLf) & vbLf & vbLf & "UPOZORNĚNÍ: Editace tohoto souboru může zapříčinit špatný chod nebo pád programu Písmenka."
        Dim rtf As String = "{\rtf1\ansi" & vbLf
        For Each znak As Char In radky
            If znak = vbLf Then
                rtf = rtf & "\par" & vbLf
            ElseIf AscW(znak) > 127 Or znak = "\" Or znak = "{" Or znak = "}" Then
                rtf = rtf & "\u" & AscW(znak) & "?"
            Else
                rtf = rtf & znak
            End If
        Next
        IO.File.WriteAllText(TextBox3.Text, rtf & "}")
        MsgBox("Skin byl uložen.", MsgBoxStyle.Information)
        Exit Sub
L1:     MsgBox("Skin se nepodařilo uložit. Zvolte pomocí tlačítka Procházet... umístění, kam se skin uloží.", MsgBoxStyle.Critical)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

End Class
