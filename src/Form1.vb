' Main window whose declared controls include lists, rich text boxes, file dialogs, a media player
' and menu items, plus a few event handlers. When the window loses focus, the Deactivate handler
' resets the selected-test description. If the per-user settings name the predefined default skin,
' it also repaints two groups of panels and text boxes in two fixed colours. The settings section
' used for that lookup is the text of Label1, so that box must hold the expected section name
' before the window is deactivated. The click handlers open the second form, close this one, or
' show an information box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents VyhledatAktualizaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents MenuPopis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Popis As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents WMP1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents MenuNeprehravat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNastav As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PodrobnéNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Although named like a rich text box, this is a Label, so only its plain Text is set, as in
    ''' the Deactivate handler.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.Label
    Friend WithEvents NavštívitDomovskouStránkuProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VymazatVýsledkyTestůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportovatNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportovatNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTF2 As System.Windows.Forms.RichTextBox
    Friend WithEvents File1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Open1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RTF3 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ZazálohovatVýsledkyTestůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTF4 As System.Windows.Forms.RichTextBox
    Friend WithEvents NavštívitPortfolioAutoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Declared as a TextBox despite its name; its Text serves as the registry section name for
    ''' every GetSetting call in this class.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.TextBox
    Friend WithEvents RTFJ As System.Windows.Forms.RichTextBox

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the default instance of Form2 without blocking; calling it while that form is
        ' already open does not create a second window.
        Form2.Show()
    End Sub

    Private Sub ZavřítToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Closing runs the form's closing events, which can still cancel the close.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Chr(13) is a carriage return, so the message box shows the text on two lines.
        MsgBox("Copyright 2007 Petr Svoboda" & Chr(13) & "Alpha build 1000", MsgBoxStyle.Information)
    End Sub

    Private Sub Form1_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Deactivate fires whenever focus leaves this window, so the description is reset to the
        ' no-test-selected text each time.
        RichTextBox1.Text = "Není vybrán žádný test."
        Label38.Text = "Popis zvoleného testu"
        ' GetSetting reads the per-user registry store under the application's product name, and a
        ' missing key yields the given default. A user with no saved skin settings therefore
        ' matches both tests and gets the classic colours. And evaluates both calls even when the
        ' first is false.
        If GetSetting(Application.ProductName, Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
            Panel6.BackColor = Color.PeachPuff
            Panel7.BackColor = Color.PeachPuff
            Panel5.BackColor = Color.PeachPuff
            Panel4.BackColor = Color.PeachPuff
            Panel3.BackColor = Color.PeachPuff
            ' Panels 3 to 7 form the PeachPuff group and panels 8 to 12 the SkyBlue group; the
            ' same split applies to text boxes 1 to 10 and 11 to 20.
            Panel8.BackColor = Color.SkyBlue
            Panel9.BackColor = Color.SkyBlue
            Panel10.BackColor = Color.SkyBlue
            Panel11.BackColor = Color.SkyBlue
            Panel12.BackColor = Color.SkyBlue
            TextBox8.BackColor = Color.PeachPuff
            TextBox7.BackColor = Color.PeachPuff
            TextBox10.BackColor = Color.PeachPuff
            TextBox9.BackColor = Color.PeachPuff
            TextBox6.BackColor = Color.PeachPuff
            TextBox5.BackColor = Color.PeachPuff
            TextBox4.BackColor = Color.PeachPuff
            TextBox3.BackColor = Color.PeachPuff
            TextBox2.BackColor = Color.PeachPuff
            TextBox1.BackColor = Color.PeachPuff
            TextBox18.BackColor = Color.SkyBlue
            TextBox17.BackColor = Color.SkyBlue
            TextBox16.BackColor = Color.SkyBlue
            TextBox15.BackColor = Color.SkyBlue
            TextBox14.BackColor = Color.SkyBlue
            TextBox13.BackColor = Color.SkyBlue
            TextBox11.BackColor = Color.SkyBlue
            TextBox12.BackColor = Color.SkyBlue
            TextBox20.BackColor = Color.SkyBlue
            ' When the skin check fails nothing is repainted here, so the controls keep whatever
            ' colours they already had.
            TextBox19.BackColor = Color.SkyBlue
        End If
    End Sub

End Class
