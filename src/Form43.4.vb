' Answers clicks on the form's help link with modal information boxes of Czech help text about
' user-defined test slots. This part of the class holds only event handlers and keeps no state of
' its own.
Partial Public Class Form43
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached to an event by other means; it shows a
    ''' short one-line notice.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("Nápověda teprve příjde.", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' The Handles clause ties this to LinkLabel1's click event, which requires LinkLabel1 to be
    ''' declared WithEvents; MsgBox blocks until the user closes the box.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The text states eight slots (four for words, four for letters) and a 1 to 84 second
        ' limit; keep it in step with those limits.
        MsgBox("Pokud vám nevyhovují předdefinované konfigurace testů, využijte uživatelsky definované testy. Ty nabízejí možnost mít naráz až osm vlastních konfigurací testů (čtyři pro slova a čtyři pro písmena). Pokud chcete uživatelsky definovaný test nakonfigurovat, v jemu vyhrazené části v hlavním panelu si zvolte daný slot pro test (slot je vlastně to stejné jako uživatelský účet, jen neumožňuje mít několik celých Písmenek naráz, ale několik uživatelsky definovaných testů naráz), načež klikněte na tlačítko Konfigurovat. Vyplňte všechna textová pole výrazy, které chcete, aby se v databázi testu nacházely, určete délku testování v sekundách v rozmezí od 1 do 84 sekund a klepněte na tlačítko Uložit konfiguraci slotu. Po skončení práce klepněte na tlačítko Zavřít. Po nakonfigurování slotu už vám nic nebrání klepnout na tlačítko Spustit a začít testovat. Metodiku testování naleznete v příslušném tématu.", MsgBoxStyle.Information)
    End Sub

    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

End Class
