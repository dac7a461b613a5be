' Exports the current profile's settings to a file the user chooses. The click handler reads each
' option from the application's stored settings, using the section named by Label1's profile text
' for every key but one shared key. It writes them line by line into RTF2, as "key: ano/ne" or as
' bare values, then appends one line taken from RTFJ and saves RTF2 through the File1 save dialog.
' RTF2 serves as a scratch buffer, so whatever it held before is replaced.
Imports WMPLib
Imports System.Media
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Each yes/no option is read with its own default, so a key that was never saved exports as
    ''' that default. For example, a missing "viteze" gives "viteze: ano", but a missing "zvuk"
    ''' gives "zvuk: ne". Any stored value other than "ano" is written as "ne".
    ''' </summary>
    Private Sub ExportovatNastaveníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportovatNastaveníToolStripMenuItem.Click
        ' The hint appears before the dialog opens, so the user sees it even if they then cancel.
        MsgBox("Jakmile budete chtít nastavení importovat zpět, využijte funkci Importovat nastavení." & Chr(13) & "Jako zdrojový soubor zvolte ten, který nyní uložíte.", MsgBoxStyle.Information)
        ' The header is two lines and an empty line. The date uses the current culture's short
        ' date format, and Label1.Text both names the profile here and selects the settings
        ' section read below.
        RTF2.Text = "PÍSMENKA 2007 Pro - soubor konfigurace nastavení" & Chr(13) & "Konfigurace profilu " & Label1.Text & " k datu " & Format(Now, "Short Date") & Chr(13) & Chr(13)
        If GetSetting(Application.ProductName, Label1.Text, "zvuk", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "zvuk: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "zvuk: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "pozice", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "pozice: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "pozice: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "viteze", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "viteze: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "viteze: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "aktualizace", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "aktualizace: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "aktualizace: ne" & Chr(13)
        End If
        ' Unlike the other keys, this one is read from the shared "ostatni" section, so it exports
        ' the same value whichever profile is active.
        If GetSetting(Application.ProductName, "ostatni", "pamatovak", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "pamatovak: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "pamatovak: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "nastroj", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "nastroj: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "nastroj: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "stav", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "stav: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "stav: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "popis", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "popis: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "popis: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "konectestu", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "konectestu: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "konectestu: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "vysledky", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "vysledky: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "vysledky: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "preruseni", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "preruseni: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "preruseni: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "hned", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "hned: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "hned: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "styl", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "styl: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "styl: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "barvy", "ano") = "ano" Then
            RTF2.Text = RTF2.Text & "barvy: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "barvy: ne" & Chr(13)
        End If
        If GetSetting(Application.ProductName, Label1.Text, "prehravani", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "prehravani: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "prehravani: ne" & Chr(13)
        End If
        ' Only the exact stored value "preddef" is kept; anything else, including a missing key,
        ' exports as "zdroj: soubor".
        If GetSetting(Application.ProductName, Label1.Text, "zdroj", "soubor") = "preddef" Then
            RTF2.Text = RTF2.Text & "zdroj: preddef" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "zdroj: soubor" & Chr(13)
        End If
        ' This value and the next are written without a key label, so only their position among
        ' the lines identifies them; inserting, moving or removing an earlier line shifts them. A
        ' missing key gives an empty line here and "50" for the volume.
        RTF2.Text = RTF2.Text & GetSetting(Application.ProductName, Label1.Text, "hudbasoubor", "") & Chr(13)
        RTF2.Text = RTF2.Text & GetSetting(Application.ProductName, Label1.Text, "hlasitost", "50") & Chr(13)
        If GetSetting(Application.ProductName, Label1.Text, "zmenahlasitosti", "ne") = "ano" Then
            RTF2.Text = RTF2.Text & "zmenahlasitosti: ano" & Chr(13)
        Else
            RTF2.Text = RTF2.Text & "zmenahlasitosti: ne" & Chr(13)
        End If
        ' Also unlabelled: a missing key gives "50", and the next line gives "hudba1", both
        ' identified only by their position after the "zmenahlasitosti" line.
        RTF2.Text = RTF2.Text & GetSetting(Application.ProductName, Label1.Text, "hlasitost2", "50") & Chr(13)
        RTF2.Text = RTF2.Text & GetSetting(Application.ProductName, Label1.Text, "hudba", "hudba1") & Chr(13)
        If GetSetting(Application.ProductName, Label1.Text, "poporade", "ne") = "ano" Then
            ' Lines(99) is the hundredth line of RTFJ, so RTFJ must hold at least 100 lines or the
            ' indexing throws before anything is saved; the extra Chr(13) leaves a blank line
            ' between it and the settings.
            RTF2.Text = RTF2.Text & "poporade: ano" & Chr(13) & Chr(13) & RTFJ.Lines(99)
        Else
            RTF2.Text = RTF2.Text & "poporade: ne" & Chr(13) & Chr(13) & RTFJ.Lines(99)
        End If
        ' Mono's RichTextBox breaks lines only at a line feed, so each Chr(13) becomes CR LF.
        RTF2.Text = Replace(RTF2.Text, Chr(13), vbCrLf)
        ' The suggested file name embeds the profile name, so each profile's export is proposed
        ' under a different name.
        File1.FileName = "pismenkaconfig_" & Label1.Text
        If File1.ShowDialog() = DialogResult.OK Then
            ' Saved as rich text whatever the file's extension (Mono writes plain text for a path
            ' without .rtf). If the dialog is cancelled, nothing is written, but RTF2 keeps the built text.
            RTF2.SaveFile(File1.FileName, RichTextBoxStreamType.RichText)
        End If
    End Sub
End Class
