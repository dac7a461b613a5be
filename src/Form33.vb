''' <summary>
''' Letter test, středně těžká konfigurace (the medium one): Form39's test with its own letter table. Its best and
''' history go to Form1.TextBox18/TextBox17, its result dialog is Form34 and its stop dialog Form35.
''' </summary>
Public Class Form33
    Inherits Form39

    Public Sub New()
        Label11.Text = "- středně těžká konfigurace"
    End Sub

    Protected Overrides Function Pocet() As Integer
        Return 41
    End Function

    Protected Overrides Function Rekord() As TextBox
        Return Form1.TextBox18
    End Function

    Protected Overrides Function Historie() As TextBox
        Return Form1.TextBox17
    End Function

    Protected Overrides Function Vysledek() As Dialog2
        Return Form34
    End Function

    Protected Overrides Function Zastaveni() As Form
        Return Form35
    End Function

    ''' <summary>
    ''' Maps Label3's number to the letter shown in Label5: 1–26 are a–z, as in Form39, and 27–41 are
    ''' accented small letters. Each match turns Timer2 off, so one letter is drawn per enable. While
    ''' Label3 holds no listed value, Timer2 keeps retrying every 10 ms and Label5 keeps its old letter.
    ''' </summary>
    Protected Overrides Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Val(Label3.Text) <= 26 Then MyBase.Timer2_Tick(sender, e)
        If Label3.Text = "27" Then
            Label5.Text = "á"
            Timer2.Enabled = False
        End If
        If Label3.Text = "28" Then
            Label5.Text = "č"
            Timer2.Enabled = False
        End If
        If Label3.Text = "29" Then
            Label5.Text = "ď"
            Timer2.Enabled = False
        End If
        If Label3.Text = "30" Then
            Label5.Text = "é"
            Timer2.Enabled = False
        End If
        If Label3.Text = "31" Then
            Label5.Text = "í"
            Timer2.Enabled = False
        End If
        If Label3.Text = "32" Then
            Label5.Text = "ň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "33" Then
            Label5.Text = "ó"
            Timer2.Enabled = False
        End If
        If Label3.Text = "34" Then
            Label5.Text = "ř"
            Timer2.Enabled = False
        End If
        If Label3.Text = "35" Then
            Label5.Text = "š"
            Timer2.Enabled = False
        End If
        If Label3.Text = "36" Then
            Label5.Text = "ť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "37" Then
            Label5.Text = "ů"
            Timer2.Enabled = False
        End If
        If Label3.Text = "38" Then
            Label5.Text = "ú"
            Timer2.Enabled = False
        End If
        If Label3.Text = "39" Then
            Label5.Text = "ý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "40" Then
            Label5.Text = "ž"
            Timer2.Enabled = False
        End If
        If Label3.Text = "41" Then
            Label5.Text = "ě"
            Timer2.Enabled = False
        End If
    End Sub
End Class
