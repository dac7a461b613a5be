<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(416, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Zobrazí internetovou stránku s novými verzemi Písmenek"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(12, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(416, 170)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Jelikož je program Písmenka stále ve vývoji, občas vyjde jeho nová verze, obohacená o nové funkce nebo s opravenými chybami. Proto je doporučeno pravidelně spouštět dialog Vyhledání aktualizací (odkaz na spuštění v nabídce Nápověda) vždy po startu programu a v sekci Aktuality domovské stránky Písmenek (http://typing-app.example) hledat nejnovější verze. Dialog Vyhledání aktualizací umožňuje aktualizace hledat rychleji a pohodlněji. Po jeho otevření (pomocí nabídky Nápověda na hlavním formuláři) klepněte na tlačítko Provést kontrolu aktuálnosti používané verze (pokud se formulář otevře automaticky po spuštění, tato akce se provede sama). Jestliže aplikace vyhledá novou verzi, zobrazí se webový prohlížeč, jehož prostřednictvím tuto novou verzi budete moci stáhnout. Pamatujte, že ke správnému fungování automatického vyhledání aktualizací je potřeba připojení k internetu. Pokud byste tento dialog nechtěli zobrazovat vždy po spuštění, odškrtněte zaškrtávací políčko v pravé dolní části okna."
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button1.Location = New System.Drawing.Point(12, 212)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(300, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Provést kontrolu aktuálnosti používané verze"
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CheckBox1.Location = New System.Drawing.Point(12, 244)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(330, 20)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Po spuštění zobrazit dialog Vyhledání aktualizací"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Button2.Location = New System.Drawing.Point(353, 242)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Zavřít"
        '
        'Label2
        '
        Me.Label2.Visible = False
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(12, 272)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "ano"
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 275)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form10"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vyhledání aktualizací"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
