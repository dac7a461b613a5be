<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form51
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Jméno skinu:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(110, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(250, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Logo skinu:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(110, 40)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(250, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(366, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 25)
        Me.Button1.Text = "Procházet..."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(110, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 25)
        Me.Button2.Text = "Kontrola rozlišení"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Prvek pro konfiguraci barvy:"
        '
        'ListBox1
        '
        Me.ListBox1.Items.AddRange(New Object() {"Pozadí oken", "Text popisků", "Text tlačítek", "Pozadí seznamů a textových polí", "Pozadí rámečků a panelů", "Ostatní text", "Text nápovědy", "Pozadí testů písmen", "Panely testů písmen", "Panel tlačítek testů písmen", "Pozadí testů slov", "Panely testů slov", "Panel tlačítek testů slov"})
        Me.ListBox1.Location = New System.Drawing.Point(12, 118)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(220, 186)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(240, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Barva:"
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(240, 118)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(216, 186)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 318)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Uložit do:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(110, 315)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(250, 20)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(366, 313)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 25)
        Me.Button3.Text = "Procházet..."
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(270, 350)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 25)
        Me.Button4.Text = "Uložit skin"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(366, 350)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 25)
        Me.Button5.Text = "Zavřít"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Obrázky (*.png;*.bmp;*.jpg;*.gif)|*.png;*.bmp;*.jpg;*.gif"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Skiny Písmenek (*.psk)|*.psk"
        '
        'Form51
        '
        Me.ClientSize = New System.Drawing.Size(468, 387)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.CancelButton = Me.Button5
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "Form51"
        Me.Text = "Vytvořit skin"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
