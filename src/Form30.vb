''' <summary>
''' Letter test, jednoduchá konfigurace (the easy one): Form39's test kept to the first 26 letters of its
''' table, a–z (Pocet). Its best and history go to Form1.TextBox20/TextBox19, its result dialog is
''' Form31 and its stop dialog Form32.
''' </summary>
Public Class Form30
    Inherits Form39

    Public Sub New()
        Label11.Text = "- jednoduchá konfigurace"
    End Sub

    Protected Overrides Function Pocet() As Integer
        Return 26
    End Function

    Protected Overrides Function Rekord() As TextBox
        Return Form1.TextBox20
    End Function

    Protected Overrides Function Historie() As TextBox
        Return Form1.TextBox19
    End Function

    Protected Overrides Function Vysledek() As Dialog2
        Return Form31
    End Function

    Protected Overrides Function Zastaveni() As Form
        Return Form32
    End Function
End Class
