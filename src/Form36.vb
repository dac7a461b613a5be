''' <summary>
''' Letter test, těžká konfigurace (the hard one): Form39's test with its own letter table. Its best and
''' history go to Form1.TextBox16/TextBox15, its result dialog is Form37 and its stop dialog Form38.
''' </summary>
Public Class Form36
    Inherits Form39

    ''' <summary>
    ''' VB calls MyBase.New() implicitly before this line, so Form39's constructor runs first and
    ''' this label text is set after it.
    ''' </summary>
    Public Sub New()
        Label11.Text = "- těžká konfigurace"
    End Sub

    ''' <summary>
    ''' Equals the highest number Timer2_Tick below maps; for example, 53 shows "ě" and 54 would
    ''' match no branch. Form30 returns 26 to stay within the start of Form39's table.
    ''' </summary>
    Protected Overrides Function Pocet() As Integer
        Return 53
    End Function

    ''' <summary>
    ''' Form37.Zapsat and Form38's OK handler write this same best-score box, so the three must
    ''' change together.
    ''' </summary>
    Protected Overrides Function Rekord() As TextBox
        Return Form1.TextBox16
    End Function

    ''' <summary>
    ''' The history box paired with TextBox16; Form37 and Form38 both put each new score in front,
    ''' newest first.
    ''' </summary>
    Protected Overrides Function Historie() As TextBox
        Return Form1.TextBox15
    End Function

    ''' <summary>
    ''' Form37's Test returns Form36, so closing that dialog while this form is visible also closes
    ''' this form.
    ''' </summary>
    Protected Overrides Function Vysledek() As Dialog2
        Return Form37
    End Function

    ''' <summary>
    ''' Form38's Load stops Timer1 to Timer5 here, and its Cancel restarts Timer1 and Timer4 unless
    ''' CheckBox1 is checked.
    ''' </summary>
    Protected Overrides Function Zastaveni() As Form
        Return Form38
    End Function

    ''' <summary>
    ''' Maps Label3's number to the letter shown in Label5: 1–26 are A–Z and 27–53 are accented letters.
    ''' Each match turns Timer2 off, so one letter is drawn per enable. While Label3 holds no listed
    ''' value, Timer2 keeps retrying every 10 ms and Label5 keeps its old letter.
    ''' </summary>
    Protected Overrides Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike Form33's override, MyBase.Timer2_Tick is never called, so 1–26 give capitals
        ' here. Every If is tested on each tick rather than as ElseIf, and matching is on the
        ' exact string: "27" shows "á" and stops Timer2, while " 27" or "027" match nothing.
        If Label3.Text = "1" Then
            Label5.Text = "A"
            ' Disabling Timer2 inside the tick does not end it; the remaining checks still run,
            ' but none can match because Label3 is unchanged.
            Timer2.Enabled = False
        End If
        If Label3.Text = "2" Then
            Label5.Text = "B"
            Timer2.Enabled = False
        End If
        If Label3.Text = "3" Then
            Label5.Text = "C"
            Timer2.Enabled = False
        End If
        If Label3.Text = "4" Then
            Label5.Text = "D"
            Timer2.Enabled = False
        End If
        If Label3.Text = "5" Then
            Label5.Text = "E"
            Timer2.Enabled = False
        End If
        If Label3.Text = "6" Then
            Label5.Text = "F"
            Timer2.Enabled = False
        End If
        If Label3.Text = "7" Then
            Label5.Text = "G"
            Timer2.Enabled = False
        End If
        If Label3.Text = "8" Then
            Label5.Text = "H"
            Timer2.Enabled = False
        End If
        If Label3.Text = "9" Then
            Label5.Text = "I"
            Timer2.Enabled = False
        End If
        ' From 10 on, the two-digit strings must match exactly; Val is not applied here as it is
        ' in Form33's check.
        If Label3.Text = "10" Then
            Label5.Text = "J"
            Timer2.Enabled = False
        End If
        If Label3.Text = "11" Then
            Label5.Text = "K"
            Timer2.Enabled = False
        End If
        If Label3.Text = "12" Then
            Label5.Text = "L"
            Timer2.Enabled = False
        End If
        If Label3.Text = "13" Then
            Label5.Text = "M"
            Timer2.Enabled = False
        End If
        If Label3.Text = "14" Then
            Label5.Text = "N"
            Timer2.Enabled = False
        End If
        If Label3.Text = "15" Then
            Label5.Text = "O"
            Timer2.Enabled = False
        End If
        If Label3.Text = "16" Then
            Label5.Text = "P"
            Timer2.Enabled = False
        End If
        If Label3.Text = "17" Then
            Label5.Text = "Q"
            Timer2.Enabled = False
        End If
        If Label3.Text = "18" Then
            Label5.Text = "R"
            Timer2.Enabled = False
        End If
        If Label3.Text = "19" Then
            Label5.Text = "S"
            Timer2.Enabled = False
        End If
        If Label3.Text = "20" Then
            Label5.Text = "T"
            Timer2.Enabled = False
        End If
        If Label3.Text = "21" Then
            Label5.Text = "U"
            Timer2.Enabled = False
        End If
        If Label3.Text = "22" Then
            Label5.Text = "V"
            Timer2.Enabled = False
        End If
        If Label3.Text = "23" Then
            Label5.Text = "W"
            Timer2.Enabled = False
        End If
        If Label3.Text = "24" Then
            Label5.Text = "X"
            Timer2.Enabled = False
        End If
        If Label3.Text = "25" Then
            Label5.Text = "Y"
            Timer2.Enabled = False
        End If
        If Label3.Text = "26" Then
            Label5.Text = "Z"
            Timer2.Enabled = False
        End If
        ' 27–40 are the same small letters, in the same order, as Form33's 27–40.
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
        ' 40 is the last number whose letter is the same here and in Form33.
        If Label3.Text = "40" Then
            Label5.Text = "ž"
            Timer2.Enabled = False
        End If
        ' 41–52 give the capitals of á, č, ď, í, ň, ó, ř, š, ť, ů, ý and ž, in that order; Form33
        ' maps 41 to "ě" instead.
        If Label3.Text = "41" Then
            Label5.Text = "Á"
            Timer2.Enabled = False
        End If
        If Label3.Text = "42" Then
            Label5.Text = "Č"
            Timer2.Enabled = False
        End If
        If Label3.Text = "43" Then
            Label5.Text = "Ď"
            Timer2.Enabled = False
        End If
        If Label3.Text = "44" Then
            Label5.Text = "Í"
            Timer2.Enabled = False
        End If
        If Label3.Text = "45" Then
            Label5.Text = "Ň"
            Timer2.Enabled = False
        End If
        If Label3.Text = "46" Then
            Label5.Text = "Ó"
            Timer2.Enabled = False
        End If
        If Label3.Text = "47" Then
            Label5.Text = "Ř"
            Timer2.Enabled = False
        End If
        If Label3.Text = "48" Then
            Label5.Text = "Š"
            Timer2.Enabled = False
        End If
        If Label3.Text = "49" Then
            Label5.Text = "Ť"
            Timer2.Enabled = False
        End If
        If Label3.Text = "50" Then
            Label5.Text = "Ů"
            Timer2.Enabled = False
        End If
        If Label3.Text = "51" Then
            Label5.Text = "Ý"
            Timer2.Enabled = False
        End If
        If Label3.Text = "52" Then
            Label5.Text = "Ž"
            Timer2.Enabled = False
        End If
        ' "ě" comes last, so the same letter is 53 here and 41 in Form33; from 41 on, a number in
        ' Label3 means different letters in the two forms.
        If Label3.Text = "53" Then
            Label5.Text = "ě"
            Timer2.Enabled = False
        End If
    End Sub
End Class
