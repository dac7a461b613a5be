<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpustitPrůvodceProgramemPísmenkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UpravitÚčetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmazatÚčetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UloženíNastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UložitUživatelskáNastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OdhlásitSeBezUloženíNastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UkončitProgramBezUloženíNastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ExportovatNastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportovatNastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.OdhlásitSeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UkončitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZobrazitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuNastroj = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStav = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuPopis = New System.Windows.Forms.ToolStripMenuItem
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SlovaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JednoduchýTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PokročilýTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TěžkýTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestOriginálníchPísmenekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UživatelskyDefinovanýTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpustitTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KonfigurovatTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PísmenaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JednoduchýTestToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PokročilýTetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TěžkýTeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestOriginálníchPísmenekToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UživatelskyDefinovanýTestToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SpustitTestToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.KonfigurovatTestToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ZazálohovatVýsledkyTestůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VymazatVýsledkyTestůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NápovědaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TémataNápovědyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LicenčníUjednáníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VyhledatAktualizaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.NavštívitDomovskouStránkuProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NavštívitFórumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NavštívitPortfolioAutoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.MenuNastav = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuNeprehravat = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.PodrobnéNastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Popis = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.RTF2 = New System.Windows.Forms.RichTextBox
        Me.RTF3 = New System.Windows.Forms.RichTextBox
        Me.RTF4 = New System.Windows.Forms.RichTextBox
        Me.RTFJ = New System.Windows.Forms.RichTextBox
        Me.WMP1 = New AxWMPLib.AxWindowsMediaPlayer
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.File1 = New System.Windows.Forms.SaveFileDialog
        Me.Open1 = New System.Windows.Forms.OpenFileDialog
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WMP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.ZobrazitToolStripMenuItem, Me.TestToolStripMenuItem, Me.NápovědaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpustitPrůvodceProgramemPísmenkaToolStripMenuItem, Me.ToolStripMenuItem1, Me.UloženíNastaveníToolStripMenuItem, Me.NastaveníToolStripMenuItem, Me.ToolStripSeparator9, Me.ExportovatNastaveníToolStripMenuItem, Me.ImportovatNastaveníToolStripMenuItem, Me.ToolStripSeparator1, Me.OdhlásitSeToolStripMenuItem, Me.UkončitToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Text = "Program"
        '
        'SpustitPrůvodceProgramemPísmenkaToolStripMenuItem
        '
        Me.SpustitPrůvodceProgramemPísmenkaToolStripMenuItem.Name = "SpustitPrůvodceProgramemPísmenkaToolStripMenuItem"
        Me.SpustitPrůvodceProgramemPísmenkaToolStripMenuItem.Text = "Spustit průvodce programem Písmenka"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpravitÚčetToolStripMenuItem, Me.SmazatÚčetToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "Účet"
        '
        'UpravitÚčetToolStripMenuItem
        '
        Me.UpravitÚčetToolStripMenuItem.Name = "UpravitÚčetToolStripMenuItem"
        Me.UpravitÚčetToolStripMenuItem.Text = "Upravit účet..."
        '
        'SmazatÚčetToolStripMenuItem
        '
        Me.SmazatÚčetToolStripMenuItem.Name = "SmazatÚčetToolStripMenuItem"
        Me.SmazatÚčetToolStripMenuItem.Text = "Smazat účet..."
        '
        'UloženíNastaveníToolStripMenuItem
        '
        Me.UloženíNastaveníToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UložitUživatelskáNastaveníToolStripMenuItem, Me.OdhlásitSeBezUloženíNastaveníToolStripMenuItem, Me.UkončitProgramBezUloženíNastaveníToolStripMenuItem})
        Me.UloženíNastaveníToolStripMenuItem.Name = "UloženíNastaveníToolStripMenuItem"
        Me.UloženíNastaveníToolStripMenuItem.Text = "Uložení nastavení"
        '
        'UložitUživatelskáNastaveníToolStripMenuItem
        '
        Me.UložitUživatelskáNastaveníToolStripMenuItem.Name = "UložitUživatelskáNastaveníToolStripMenuItem"
        Me.UložitUživatelskáNastaveníToolStripMenuItem.Text = "Uložit uživatelská nastavení"
        '
        'OdhlásitSeBezUloženíNastaveníToolStripMenuItem
        '
        Me.OdhlásitSeBezUloženíNastaveníToolStripMenuItem.Name = "OdhlásitSeBezUloženíNastaveníToolStripMenuItem"
        Me.OdhlásitSeBezUloženíNastaveníToolStripMenuItem.Text = "Odhlásit se bez uložení nastavení"
        '
        'UkončitProgramBezUloženíNastaveníToolStripMenuItem
        '
        Me.UkončitProgramBezUloženíNastaveníToolStripMenuItem.Name = "UkončitProgramBezUloženíNastaveníToolStripMenuItem"
        Me.UkončitProgramBezUloženíNastaveníToolStripMenuItem.Text = "Ukončit program bez uložení nastavení"
        '
        'NastaveníToolStripMenuItem
        '
        Me.NastaveníToolStripMenuItem.Name = "NastaveníToolStripMenuItem"
        Me.NastaveníToolStripMenuItem.Text = "Nastavení..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'ExportovatNastaveníToolStripMenuItem
        '
        Me.ExportovatNastaveníToolStripMenuItem.Name = "ExportovatNastaveníToolStripMenuItem"
        Me.ExportovatNastaveníToolStripMenuItem.Text = "Exportovat nastavení..."
        '
        'ImportovatNastaveníToolStripMenuItem
        '
        Me.ImportovatNastaveníToolStripMenuItem.Name = "ImportovatNastaveníToolStripMenuItem"
        Me.ImportovatNastaveníToolStripMenuItem.Text = "Importovat nastavení..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'OdhlásitSeToolStripMenuItem
        '
        Me.OdhlásitSeToolStripMenuItem.Name = "OdhlásitSeToolStripMenuItem"
        Me.OdhlásitSeToolStripMenuItem.Text = "Odhlásit se"
        '
        'UkončitToolStripMenuItem
        '
        Me.UkončitToolStripMenuItem.Name = "UkončitToolStripMenuItem"
        Me.UkončitToolStripMenuItem.Text = "Ukončit"
        '
        'ZobrazitToolStripMenuItem
        '
        Me.ZobrazitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNastroj, Me.MenuStav, Me.MenuPopis})
        Me.ZobrazitToolStripMenuItem.Name = "ZobrazitToolStripMenuItem"
        Me.ZobrazitToolStripMenuItem.Text = "Zobrazit"
        '
        'MenuNastroj
        '
        Me.MenuNastroj.Checked = True
        Me.MenuNastroj.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuNastroj.Name = "MenuNastroj"
        Me.MenuNastroj.Text = "Panel nástrojů"
        '
        'MenuStav
        '
        Me.MenuStav.Checked = True
        Me.MenuStav.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuStav.Name = "MenuStav"
        Me.MenuStav.Text = "Stavový řádek"
        '
        'MenuPopis
        '
        Me.MenuPopis.Checked = True
        Me.MenuPopis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuPopis.Name = "MenuPopis"
        Me.MenuPopis.Text = "Popis testu"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SlovaToolStripMenuItem, Me.PísmenaToolStripMenuItem, Me.ToolStripSeparator7, Me.ZazálohovatVýsledkyTestůToolStripMenuItem, Me.VymazatVýsledkyTestůToolStripMenuItem})
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Text = "Test"
        '
        'SlovaToolStripMenuItem
        '
        Me.SlovaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JednoduchýTestToolStripMenuItem, Me.PokročilýTestToolStripMenuItem, Me.TěžkýTestToolStripMenuItem, Me.TestOriginálníchPísmenekToolStripMenuItem, Me.UživatelskyDefinovanýTestToolStripMenuItem})
        Me.SlovaToolStripMenuItem.Name = "SlovaToolStripMenuItem"
        Me.SlovaToolStripMenuItem.Text = "Písmena"
        '
        'JednoduchýTestToolStripMenuItem
        '
        Me.JednoduchýTestToolStripMenuItem.Name = "JednoduchýTestToolStripMenuItem"
        Me.JednoduchýTestToolStripMenuItem.Text = "Jednoduchý test"
        '
        'PokročilýTestToolStripMenuItem
        '
        Me.PokročilýTestToolStripMenuItem.Name = "PokročilýTestToolStripMenuItem"
        Me.PokročilýTestToolStripMenuItem.Text = "Pokročilý test"
        '
        'TěžkýTestToolStripMenuItem
        '
        Me.TěžkýTestToolStripMenuItem.Name = "TěžkýTestToolStripMenuItem"
        Me.TěžkýTestToolStripMenuItem.Text = "Těžký test"
        '
        'TestOriginálníchPísmenekToolStripMenuItem
        '
        Me.TestOriginálníchPísmenekToolStripMenuItem.Name = "TestOriginálníchPísmenekToolStripMenuItem"
        Me.TestOriginálníchPísmenekToolStripMenuItem.Text = "Test originálních Písmenek"
        '
        'UživatelskyDefinovanýTestToolStripMenuItem
        '
        Me.UživatelskyDefinovanýTestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpustitTestToolStripMenuItem, Me.KonfigurovatTestToolStripMenuItem})
        Me.UživatelskyDefinovanýTestToolStripMenuItem.Name = "UživatelskyDefinovanýTestToolStripMenuItem"
        Me.UživatelskyDefinovanýTestToolStripMenuItem.Text = "Uživatelsky definovaný test"
        '
        'SpustitTestToolStripMenuItem
        '
        Me.SpustitTestToolStripMenuItem.Name = "SpustitTestToolStripMenuItem"
        Me.SpustitTestToolStripMenuItem.Text = "Spustit test"
        '
        'KonfigurovatTestToolStripMenuItem
        '
        Me.KonfigurovatTestToolStripMenuItem.Name = "KonfigurovatTestToolStripMenuItem"
        Me.KonfigurovatTestToolStripMenuItem.Text = "Konfigurovat test..."
        '
        'PísmenaToolStripMenuItem
        '
        Me.PísmenaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JednoduchýTestToolStripMenuItem1, Me.PokročilýTetsToolStripMenuItem, Me.TěžkýTeToolStripMenuItem, Me.TestOriginálníchPísmenekToolStripMenuItem1, Me.UživatelskyDefinovanýTestToolStripMenuItem1})
        Me.PísmenaToolStripMenuItem.Name = "PísmenaToolStripMenuItem"
        Me.PísmenaToolStripMenuItem.Text = "Slova"
        '
        'JednoduchýTestToolStripMenuItem1
        '
        Me.JednoduchýTestToolStripMenuItem1.Name = "JednoduchýTestToolStripMenuItem1"
        Me.JednoduchýTestToolStripMenuItem1.Text = "Jednoduchý test"
        '
        'PokročilýTetsToolStripMenuItem
        '
        Me.PokročilýTetsToolStripMenuItem.Name = "PokročilýTetsToolStripMenuItem"
        Me.PokročilýTetsToolStripMenuItem.Text = "Pokročilý test"
        '
        'TěžkýTeToolStripMenuItem
        '
        Me.TěžkýTeToolStripMenuItem.Name = "TěžkýTeToolStripMenuItem"
        Me.TěžkýTeToolStripMenuItem.Text = "Těžký test"
        '
        'TestOriginálníchPísmenekToolStripMenuItem1
        '
        Me.TestOriginálníchPísmenekToolStripMenuItem1.Name = "TestOriginálníchPísmenekToolStripMenuItem1"
        Me.TestOriginálníchPísmenekToolStripMenuItem1.Text = "Test originálních Písmenek"
        '
        'UživatelskyDefinovanýTestToolStripMenuItem1
        '
        Me.UživatelskyDefinovanýTestToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpustitTestToolStripMenuItem1, Me.KonfigurovatTestToolStripMenuItem1})
        Me.UživatelskyDefinovanýTestToolStripMenuItem1.Name = "UživatelskyDefinovanýTestToolStripMenuItem1"
        Me.UživatelskyDefinovanýTestToolStripMenuItem1.Text = "Uživatelsky definovaný test"
        '
        'SpustitTestToolStripMenuItem1
        '
        Me.SpustitTestToolStripMenuItem1.Name = "SpustitTestToolStripMenuItem1"
        Me.SpustitTestToolStripMenuItem1.Text = "Spustit test"
        '
        'KonfigurovatTestToolStripMenuItem1
        '
        Me.KonfigurovatTestToolStripMenuItem1.Name = "KonfigurovatTestToolStripMenuItem1"
        Me.KonfigurovatTestToolStripMenuItem1.Text = "Konfigurovat test..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'ZazálohovatVýsledkyTestůToolStripMenuItem
        '
        Me.ZazálohovatVýsledkyTestůToolStripMenuItem.Name = "ZazálohovatVýsledkyTestůToolStripMenuItem"
        Me.ZazálohovatVýsledkyTestůToolStripMenuItem.Text = "Zazálohovat výsledky testů..."
        '
        'VymazatVýsledkyTestůToolStripMenuItem
        '
        Me.VymazatVýsledkyTestůToolStripMenuItem.Name = "VymazatVýsledkyTestůToolStripMenuItem"
        Me.VymazatVýsledkyTestůToolStripMenuItem.Text = "Vymazat výsledky testů..."
        '
        'NápovědaToolStripMenuItem
        '
        Me.NápovědaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TémataNápovědyToolStripMenuItem, Me.LicenčníUjednáníToolStripMenuItem, Me.VyhledatAktualizaceToolStripMenuItem, Me.ToolStripSeparator8, Me.NavštívitDomovskouStránkuProgramuToolStripMenuItem, Me.NavštívitFórumToolStripMenuItem, Me.NavštívitPortfolioAutoraToolStripMenuItem, Me.OProgramuToolStripMenuItem})
        Me.NápovědaToolStripMenuItem.Name = "NápovědaToolStripMenuItem"
        Me.NápovědaToolStripMenuItem.Text = "Nápověda"
        '
        'TémataNápovědyToolStripMenuItem
        '
        Me.TémataNápovědyToolStripMenuItem.Name = "TémataNápovědyToolStripMenuItem"
        Me.TémataNápovědyToolStripMenuItem.Text = "Témata nápovědy"
        '
        'LicenčníUjednáníToolStripMenuItem
        '
        Me.LicenčníUjednáníToolStripMenuItem.Name = "LicenčníUjednáníToolStripMenuItem"
        Me.LicenčníUjednáníToolStripMenuItem.Text = "Víte že..."
        '
        'VyhledatAktualizaceToolStripMenuItem
        '
        Me.VyhledatAktualizaceToolStripMenuItem.Name = "VyhledatAktualizaceToolStripMenuItem"
        Me.VyhledatAktualizaceToolStripMenuItem.Text = "Vyhledat aktualizace"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'NavštívitDomovskouStránkuProgramuToolStripMenuItem
        '
        Me.NavštívitDomovskouStránkuProgramuToolStripMenuItem.Name = "NavštívitDomovskouStránkuProgramuToolStripMenuItem"
        Me.NavštívitDomovskouStránkuProgramuToolStripMenuItem.Text = "Navštívit domovskou stránku programu"
        '
        'NavštívitFórumToolStripMenuItem
        '
        Me.NavštívitFórumToolStripMenuItem.Name = "NavštívitFórumToolStripMenuItem"
        Me.NavštívitFórumToolStripMenuItem.Text = "Navštívit fórum"
        '
        'NavštívitPortfolioAutoraToolStripMenuItem
        '
        Me.NavštívitPortfolioAutoraToolStripMenuItem.Name = "NavštívitPortfolioAutoraToolStripMenuItem"
        Me.NavštívitPortfolioAutoraToolStripMenuItem.Text = "Navštívit portfolio autora"
        '
        'OProgramuToolStripMenuItem
        '
        Me.OProgramuToolStripMenuItem.Name = "OProgramuToolStripMenuItem"
        Me.OProgramuToolStripMenuItem.Text = "O programu"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSplitButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(640, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Průvodce"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Nastavení"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Odhlásit se"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Ukončit"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "Nápověda"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Víte že..."
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNastav, Me.MenuNeprehravat, Me.ToolStripSeparator6, Me.PodrobnéNastaveníToolStripMenuItem})
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Text = "Hudba"
        '
        'MenuNastav
        '
        Me.MenuNastav.Name = "MenuNastav"
        Me.MenuNastav.Text = "Přehrávat"
        '
        'MenuNeprehravat
        '
        Me.MenuNeprehravat.Checked = True
        Me.MenuNeprehravat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuNeprehravat.Name = "MenuNeprehravat"
        Me.MenuNeprehravat.Text = "Nepřehrávat"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'PodrobnéNastaveníToolStripMenuItem
        '
        Me.PodrobnéNastaveníToolStripMenuItem.Name = "PodrobnéNastaveníToolStripMenuItem"
        Me.PodrobnéNastaveníToolStripMenuItem.Text = "Podrobné nastavení..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Popis, Me.StatusLabel1, Me.StatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 590)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(640, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Popis
        '
        Me.Popis.Name = "Popis"
        Me.Popis.Spring = True
        Me.Popis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabel1
        '
        Me.StatusLabel1.Name = "StatusLabel1"
        '
        'StatusLabel2
        '
        Me.StatusLabel2.Name = "StatusLabel2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(392, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Uživatelský účet:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(392, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.ReadOnly = True
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(486, 75)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Upravit účet..."
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(584, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Slova"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(324, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Písmena"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.PeachPuff
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Location = New System.Drawing.Point(8, 104)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(308, 75)
        Me.Panel3.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Jednoduchá konfigurace"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Rekord:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Historie:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox1.Location = New System.Drawing.Point(64, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox2.Location = New System.Drawing.Point(64, 49)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(238, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(226, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Spustit"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.PeachPuff
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.TextBox4)
        Me.Panel4.Controls.Add(Me.TextBox3)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Location = New System.Drawing.Point(8, 182)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(308, 75)
        Me.Panel4.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Středně těžká konfigurace"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Rekord:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Historie:"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox4.Location = New System.Drawing.Point(64, 27)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(60, 20)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox3.Location = New System.Drawing.Point(64, 49)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(238, 20)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(226, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(76, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Spustit"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.PeachPuff
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.TextBox6)
        Me.Panel5.Controls.Add(Me.TextBox5)
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Location = New System.Drawing.Point(8, 260)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(308, 75)
        Me.Panel5.TabIndex = 11
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Těžká konfigurace"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Rekord:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 52)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Historie:"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox6.Location = New System.Drawing.Point(64, 27)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(60, 20)
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox5.Location = New System.Drawing.Point(64, 49)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(238, 20)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.TabStop = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(226, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(76, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Spustit"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.PeachPuff
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.TextBox8)
        Me.Panel6.Controls.Add(Me.TextBox7)
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Location = New System.Drawing.Point(8, 338)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(308, 75)
        Me.Panel6.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Konfigurace původních Písmenek"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Rekord:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Historie:"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox8.Location = New System.Drawing.Point(64, 27)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(60, 20)
        Me.TextBox8.TabIndex = 3
        Me.TextBox8.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox7.Location = New System.Drawing.Point(64, 49)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(238, 20)
        Me.TextBox7.TabIndex = 4
        Me.TextBox7.TabStop = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(226, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(76, 23)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Spustit"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.PeachPuff
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.TextBox10)
        Me.Panel7.Controls.Add(Me.TextBox9)
        Me.Panel7.Controls.Add(Me.Button6)
        Me.Panel7.Controls.Add(Me.Button7)
        Me.Panel7.Controls.Add(Me.ComboBox2)
        Me.Panel7.Location = New System.Drawing.Point(8, 416)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(308, 75)
        Me.Panel7.TabIndex = 13
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Uživatelsky definovaná konfigurace"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Rekord:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Historie:"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox10.Location = New System.Drawing.Point(64, 27)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(60, 20)
        Me.TextBox10.TabIndex = 3
        Me.TextBox10.TabStop = False
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.PeachPuff
        Me.TextBox9.Location = New System.Drawing.Point(64, 49)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(238, 20)
        Me.TextBox9.TabIndex = 4
        Me.TextBox9.TabStop = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(226, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(76, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Spustit"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(206, 26)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(96, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Konfigurovat..."
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"Test 1", "Test 2", "Test 3", "Test 4"})
        Me.ComboBox2.Location = New System.Drawing.Point(130, 27)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox2.TabIndex = 7
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel12.Controls.Add(Me.Label35)
        Me.Panel12.Controls.Add(Me.Label36)
        Me.Panel12.Controls.Add(Me.Label37)
        Me.Panel12.Controls.Add(Me.TextBox20)
        Me.Panel12.Controls.Add(Me.TextBox19)
        Me.Panel12.Controls.Add(Me.Button13)
        Me.Panel12.Location = New System.Drawing.Point(324, 104)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(308, 75)
        Me.Panel12.TabIndex = 14
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Jednoduchá konfigurace"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 30)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Rekord:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 52)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Historie:"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox20.Location = New System.Drawing.Point(64, 27)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(60, 20)
        Me.TextBox20.TabIndex = 3
        Me.TextBox20.TabStop = False
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox19.Location = New System.Drawing.Point(64, 49)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(238, 20)
        Me.TextBox19.TabIndex = 4
        Me.TextBox19.TabStop = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(226, 4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(76, 23)
        Me.Button13.TabIndex = 5
        Me.Button13.Text = "Spustit"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel11.Controls.Add(Me.Label32)
        Me.Panel11.Controls.Add(Me.Label33)
        Me.Panel11.Controls.Add(Me.Label34)
        Me.Panel11.Controls.Add(Me.TextBox18)
        Me.Panel11.Controls.Add(Me.TextBox17)
        Me.Panel11.Controls.Add(Me.Button12)
        Me.Panel11.Location = New System.Drawing.Point(324, 182)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(308, 75)
        Me.Panel11.TabIndex = 15
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Středně těžká konfigurace"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Rekord:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 52)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Historie:"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox18.Location = New System.Drawing.Point(64, 27)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(60, 20)
        Me.TextBox18.TabIndex = 3
        Me.TextBox18.TabStop = False
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox17.Location = New System.Drawing.Point(64, 49)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(238, 20)
        Me.TextBox17.TabIndex = 4
        Me.TextBox17.TabStop = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(226, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(76, 23)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "Spustit"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel10.Controls.Add(Me.Label29)
        Me.Panel10.Controls.Add(Me.Label30)
        Me.Panel10.Controls.Add(Me.Label31)
        Me.Panel10.Controls.Add(Me.TextBox16)
        Me.Panel10.Controls.Add(Me.TextBox15)
        Me.Panel10.Controls.Add(Me.Button11)
        Me.Panel10.Location = New System.Drawing.Point(324, 260)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(308, 75)
        Me.Panel10.TabIndex = 16
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Těžká konfigurace"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Rekord:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 52)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "Historie:"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox16.Location = New System.Drawing.Point(64, 27)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(60, 20)
        Me.TextBox16.TabIndex = 3
        Me.TextBox16.TabStop = False
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox15.Location = New System.Drawing.Point(64, 49)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(238, 20)
        Me.TextBox15.TabIndex = 4
        Me.TextBox15.TabStop = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(226, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(76, 23)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "Spustit"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Controls.Add(Me.Label27)
        Me.Panel9.Controls.Add(Me.Label28)
        Me.Panel9.Controls.Add(Me.TextBox14)
        Me.Panel9.Controls.Add(Me.TextBox13)
        Me.Panel9.Location = New System.Drawing.Point(324, 338)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(308, 75)
        Me.Panel9.TabIndex = 17
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Konfigurace původních Písmenek"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Rekord:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 52)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Historie:"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox14.Location = New System.Drawing.Point(64, 27)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(60, 20)
        Me.TextBox14.TabIndex = 3
        Me.TextBox14.TabStop = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox13.Location = New System.Drawing.Point(64, 49)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(238, 20)
        Me.TextBox13.TabIndex = 4
        Me.TextBox13.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Controls.Add(Me.Label24)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.TextBox12)
        Me.Panel8.Controls.Add(Me.TextBox11)
        Me.Panel8.Controls.Add(Me.Button9)
        Me.Panel8.Controls.Add(Me.Button8)
        Me.Panel8.Controls.Add(Me.ComboBox1)
        Me.Panel8.Location = New System.Drawing.Point(324, 416)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(308, 75)
        Me.Panel8.TabIndex = 18
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Uživatelsky definovaná konfigurace"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Rekord:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 52)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Historie:"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox12.Location = New System.Drawing.Point(64, 27)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(60, 20)
        Me.TextBox12.TabIndex = 3
        Me.TextBox12.TabStop = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox11.Location = New System.Drawing.Point(64, 49)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(238, 20)
        Me.TextBox11.TabIndex = 4
        Me.TextBox11.TabStop = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(226, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(76, 23)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "Spustit"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(206, 26)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(96, 23)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Konfigurovat..."
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Test 1", "Test 2", "Test 3", "Test 4"})
        Me.ComboBox1.Location = New System.Drawing.Point(130, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox1.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.RichTextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 502)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(624, 84)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Popis testu"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 18)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Popis zvoleného testu"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(8, 36)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(608, 44)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = "Není vybrán žádný test."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(0, 52)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 20
        Me.Label41.Text = "ano"
        Me.Label41.Visible = False
        '
        'RTF2
        '
        Me.RTF2.Location = New System.Drawing.Point(0, 52)
        Me.RTF2.Name = "RTF2"
        Me.RTF2.Size = New System.Drawing.Size(100, 20)
        Me.RTF2.TabIndex = 21
        Me.RTF2.Visible = False
        '
        'RTF3
        '
        Me.RTF3.Location = New System.Drawing.Point(0, 52)
        Me.RTF3.Name = "RTF3"
        Me.RTF3.Size = New System.Drawing.Size(100, 20)
        Me.RTF3.TabIndex = 22
        Me.RTF3.Visible = False
        '
        'RTF4
        '
        Me.RTF4.Location = New System.Drawing.Point(0, 52)
        Me.RTF4.Name = "RTF4"
        Me.RTF4.Size = New System.Drawing.Size(100, 20)
        Me.RTF4.TabIndex = 23
        Me.RTF4.Visible = False
        '
        'RTFJ
        '
        Me.RTFJ.Location = New System.Drawing.Point(0, 52)
        Me.RTFJ.Name = "RTFJ"
        Me.RTFJ.Size = New System.Drawing.Size(100, 20)
        Me.RTFJ.TabIndex = 24
        Me.RTFJ.Text = New String(Chr(10), 99) & "UPOZORNĚNÍ: Editace tohoto souboru může zapříčinit špatný chod nebo pád programu Písmenka."
        Me.RTFJ.Visible = False
        '
        'WMP1
        '
        Me.WMP1.Location = New System.Drawing.Point(0, 52)
        Me.WMP1.Name = "WMP1"
        Me.WMP1.Size = New System.Drawing.Size(34, 24)
        Me.WMP1.TabIndex = 25
        Me.WMP1.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(640, 612)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.RTF2)
        Me.Controls.Add(Me.RTF3)
        Me.Controls.Add(Me.RTF4)
        Me.Controls.Add(Me.RTFJ)
        Me.Controls.Add(Me.WMP1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Písmenka 2007 Pro"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WMP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UloženíNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UložitUživatelskáNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OdhlásitSeBezUloženíNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UkončitProgramBezUloženíNastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OdhlásitSeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UkončitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZobrazitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpravitÚčetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmazatÚčetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlovaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JednoduchýTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PokročilýTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TěžkýTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestOriginálníchPísmenekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UživatelskyDefinovanýTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpustitTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfigurovatTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PísmenaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JednoduchýTestToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PokročilýTetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TěžkýTeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpustitPrůvodceProgramemPísmenkaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestOriginálníchPísmenekToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UživatelskyDefinovanýTestToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpustitTestToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfigurovatTestToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NápovědaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TémataNápovědyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenčníUjednáníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NavštívitFórumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ' The first commit's pictures; no art exists, so they are declared for their handlers and not placed.
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
