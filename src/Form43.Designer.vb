<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form43
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form43))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(54, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Způsob uživatelské konfigurace"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(54, 28)
        Me.Label2.MaximumSize = New System.Drawing.Size(500, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(500, 39)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.HelpProvider1.SetHelpString(Me.ComboBox1, "Zde vyberte slot uživatelsky konfigurovaného testu, který chcete editovat.")
        Me.ComboBox1.Items.AddRange(New Object() {"Test 1", "Test 2", "Test 3", "Test 4"})
        Me.ComboBox1.Location = New System.Drawing.Point(17, 95)
        Me.ComboBox1.Name = "ComboBox1"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox1, True)
        Me.ComboBox1.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox1.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Zvolený slot:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox65)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.TextBox49)
        Me.GroupBox1.Controls.Add(Me.TextBox50)
        Me.GroupBox1.Controls.Add(Me.TextBox51)
        Me.GroupBox1.Controls.Add(Me.TextBox52)
        Me.GroupBox1.Controls.Add(Me.TextBox53)
        Me.GroupBox1.Controls.Add(Me.TextBox54)
        Me.GroupBox1.Controls.Add(Me.TextBox55)
        Me.GroupBox1.Controls.Add(Me.TextBox56)
        Me.GroupBox1.Controls.Add(Me.TextBox57)
        Me.GroupBox1.Controls.Add(Me.TextBox58)
        Me.GroupBox1.Controls.Add(Me.TextBox59)
        Me.GroupBox1.Controls.Add(Me.TextBox60)
        Me.GroupBox1.Controls.Add(Me.TextBox61)
        Me.GroupBox1.Controls.Add(Me.TextBox62)
        Me.GroupBox1.Controls.Add(Me.TextBox63)
        Me.GroupBox1.Controls.Add(Me.TextBox64)
        Me.GroupBox1.Controls.Add(Me.TextBox33)
        Me.GroupBox1.Controls.Add(Me.TextBox34)
        Me.GroupBox1.Controls.Add(Me.TextBox35)
        Me.GroupBox1.Controls.Add(Me.TextBox36)
        Me.GroupBox1.Controls.Add(Me.TextBox37)
        Me.GroupBox1.Controls.Add(Me.TextBox38)
        Me.GroupBox1.Controls.Add(Me.TextBox39)
        Me.GroupBox1.Controls.Add(Me.TextBox40)
        Me.GroupBox1.Controls.Add(Me.TextBox41)
        Me.GroupBox1.Controls.Add(Me.TextBox42)
        Me.GroupBox1.Controls.Add(Me.TextBox43)
        Me.GroupBox1.Controls.Add(Me.TextBox44)
        Me.GroupBox1.Controls.Add(Me.TextBox45)
        Me.GroupBox1.Controls.Add(Me.TextBox46)
        Me.GroupBox1.Controls.Add(Me.TextBox47)
        Me.GroupBox1.Controls.Add(Me.TextBox48)
        Me.GroupBox1.Controls.Add(Me.TextBox17)
        Me.GroupBox1.Controls.Add(Me.TextBox18)
        Me.GroupBox1.Controls.Add(Me.TextBox19)
        Me.GroupBox1.Controls.Add(Me.TextBox20)
        Me.GroupBox1.Controls.Add(Me.TextBox21)
        Me.GroupBox1.Controls.Add(Me.TextBox22)
        Me.GroupBox1.Controls.Add(Me.TextBox23)
        Me.GroupBox1.Controls.Add(Me.TextBox24)
        Me.GroupBox1.Controls.Add(Me.TextBox25)
        Me.GroupBox1.Controls.Add(Me.TextBox26)
        Me.GroupBox1.Controls.Add(Me.TextBox27)
        Me.GroupBox1.Controls.Add(Me.TextBox28)
        Me.GroupBox1.Controls.Add(Me.TextBox29)
        Me.GroupBox1.Controls.Add(Me.TextBox30)
        Me.GroupBox1.Controls.Add(Me.TextBox31)
        Me.GroupBox1.Controls.Add(Me.TextBox32)
        Me.GroupBox1.Controls.Add(Me.TextBox16)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.TextBox13)
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.TextBox11)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(17, 127)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(525, 537)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Databáze slov"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(46, 508)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 13)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "sekund"
        '
        'TextBox65
        '
        Me.TextBox65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HelpProvider1.SetHelpString(Me.TextBox65, "Sem v sekundách napište, jak dlouho má test trvat.")
        Me.TextBox65.Location = New System.Drawing.Point(13, 505)
        Me.TextBox65.MaxLength = 2
        Me.TextBox65.Name = "TextBox65"
        Me.HelpProvider1.SetShowHelp(Me.TextBox65, True)
        Me.TextBox65.Size = New System.Drawing.Size(30, 21)
        Me.TextBox65.TabIndex = 29
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 489)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Délka testování:"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HelpProvider1.SetHelpString(Me.Button3, "Uloží změny ve vybraném slotu.")
        Me.Button3.Location = New System.Drawing.Point(363, 499)
        Me.Button3.Name = "Button3"
        Me.HelpProvider1.SetShowHelp(Me.Button3, True)
        Me.Button3.Size = New System.Drawing.Size(148, 23)
        Me.Button3.TabIndex = 27
        Me.Button3.Text = "Uložit konfiguraci slotu"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox49
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox49, "Pole pro výraz v databázi.")
        Me.TextBox49.Location = New System.Drawing.Point(391, 459)
        Me.TextBox49.Name = "TextBox49"
        Me.HelpProvider1.SetShowHelp(Me.TextBox49, True)
        Me.TextBox49.Size = New System.Drawing.Size(120, 21)
        Me.TextBox49.TabIndex = 68
        '
        'TextBox50
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox50, "Pole pro výraz v databázi.")
        Me.TextBox50.Location = New System.Drawing.Point(391, 432)
        Me.TextBox50.Name = "TextBox50"
        Me.HelpProvider1.SetShowHelp(Me.TextBox50, True)
        Me.TextBox50.Size = New System.Drawing.Size(120, 21)
        Me.TextBox50.TabIndex = 67
        '
        'TextBox51
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox51, "Pole pro výraz v databázi.")
        Me.TextBox51.Location = New System.Drawing.Point(391, 405)
        Me.TextBox51.Name = "TextBox51"
        Me.HelpProvider1.SetShowHelp(Me.TextBox51, True)
        Me.TextBox51.Size = New System.Drawing.Size(120, 21)
        Me.TextBox51.TabIndex = 66
        '
        'TextBox52
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox52, "Pole pro výraz v databázi.")
        Me.TextBox52.Location = New System.Drawing.Point(391, 378)
        Me.TextBox52.Name = "TextBox52"
        Me.HelpProvider1.SetShowHelp(Me.TextBox52, True)
        Me.TextBox52.Size = New System.Drawing.Size(120, 21)
        Me.TextBox52.TabIndex = 65
        '
        'TextBox53
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox53, "Pole pro výraz v databázi.")
        Me.TextBox53.Location = New System.Drawing.Point(391, 351)
        Me.TextBox53.Name = "TextBox53"
        Me.HelpProvider1.SetShowHelp(Me.TextBox53, True)
        Me.TextBox53.Size = New System.Drawing.Size(120, 21)
        Me.TextBox53.TabIndex = 64
        '
        'TextBox54
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox54, "Pole pro výraz v databázi.")
        Me.TextBox54.Location = New System.Drawing.Point(391, 324)
        Me.TextBox54.Name = "TextBox54"
        Me.HelpProvider1.SetShowHelp(Me.TextBox54, True)
        Me.TextBox54.Size = New System.Drawing.Size(120, 21)
        Me.TextBox54.TabIndex = 63
        '
        'TextBox55
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox55, "Pole pro výraz v databázi.")
        Me.TextBox55.Location = New System.Drawing.Point(391, 297)
        Me.TextBox55.Name = "TextBox55"
        Me.HelpProvider1.SetShowHelp(Me.TextBox55, True)
        Me.TextBox55.Size = New System.Drawing.Size(120, 21)
        Me.TextBox55.TabIndex = 62
        '
        'TextBox56
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox56, "Pole pro výraz v databázi.")
        Me.TextBox56.Location = New System.Drawing.Point(391, 270)
        Me.TextBox56.Name = "TextBox56"
        Me.HelpProvider1.SetShowHelp(Me.TextBox56, True)
        Me.TextBox56.Size = New System.Drawing.Size(120, 21)
        Me.TextBox56.TabIndex = 61
        '
        'TextBox57
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox57, "Pole pro výraz v databázi.")
        Me.TextBox57.Location = New System.Drawing.Point(391, 243)
        Me.TextBox57.Name = "TextBox57"
        Me.HelpProvider1.SetShowHelp(Me.TextBox57, True)
        Me.TextBox57.Size = New System.Drawing.Size(120, 21)
        Me.TextBox57.TabIndex = 60
        '
        'TextBox58
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox58, "Pole pro výraz v databázi.")
        Me.TextBox58.Location = New System.Drawing.Point(391, 216)
        Me.TextBox58.Name = "TextBox58"
        Me.HelpProvider1.SetShowHelp(Me.TextBox58, True)
        Me.TextBox58.Size = New System.Drawing.Size(120, 21)
        Me.TextBox58.TabIndex = 59
        '
        'TextBox59
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox59, "Pole pro výraz v databázi.")
        Me.TextBox59.Location = New System.Drawing.Point(391, 189)
        Me.TextBox59.Name = "TextBox59"
        Me.HelpProvider1.SetShowHelp(Me.TextBox59, True)
        Me.TextBox59.Size = New System.Drawing.Size(120, 21)
        Me.TextBox59.TabIndex = 58
        '
        'TextBox60
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox60, "Pole pro výraz v databázi.")
        Me.TextBox60.Location = New System.Drawing.Point(391, 162)
        Me.TextBox60.Name = "TextBox60"
        Me.HelpProvider1.SetShowHelp(Me.TextBox60, True)
        Me.TextBox60.Size = New System.Drawing.Size(120, 21)
        Me.TextBox60.TabIndex = 57
        '
        'TextBox61
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox61, "Pole pro výraz v databázi.")
        Me.TextBox61.Location = New System.Drawing.Point(391, 135)
        Me.TextBox61.Name = "TextBox61"
        Me.HelpProvider1.SetShowHelp(Me.TextBox61, True)
        Me.TextBox61.Size = New System.Drawing.Size(120, 21)
        Me.TextBox61.TabIndex = 56
        '
        'TextBox62
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox62, "Pole pro výraz v databázi.")
        Me.TextBox62.Location = New System.Drawing.Point(391, 108)
        Me.TextBox62.Name = "TextBox62"
        Me.HelpProvider1.SetShowHelp(Me.TextBox62, True)
        Me.TextBox62.Size = New System.Drawing.Size(120, 21)
        Me.TextBox62.TabIndex = 55
        '
        'TextBox63
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox63, "Pole pro výraz v databázi.")
        Me.TextBox63.Location = New System.Drawing.Point(391, 81)
        Me.TextBox63.Name = "TextBox63"
        Me.HelpProvider1.SetShowHelp(Me.TextBox63, True)
        Me.TextBox63.Size = New System.Drawing.Size(120, 21)
        Me.TextBox63.TabIndex = 54
        '
        'TextBox64
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox64, "Pole pro výraz v databázi.")
        Me.TextBox64.Location = New System.Drawing.Point(391, 54)
        Me.TextBox64.Name = "TextBox64"
        Me.HelpProvider1.SetShowHelp(Me.TextBox64, True)
        Me.TextBox64.Size = New System.Drawing.Size(120, 21)
        Me.TextBox64.TabIndex = 53
        '
        'TextBox33
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox33, "Pole pro výraz v databázi.")
        Me.TextBox33.Location = New System.Drawing.Point(265, 459)
        Me.TextBox33.Name = "TextBox33"
        Me.HelpProvider1.SetShowHelp(Me.TextBox33, True)
        Me.TextBox33.Size = New System.Drawing.Size(120, 21)
        Me.TextBox33.TabIndex = 52
        '
        'TextBox34
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox34, "Pole pro výraz v databázi.")
        Me.TextBox34.Location = New System.Drawing.Point(265, 432)
        Me.TextBox34.Name = "TextBox34"
        Me.HelpProvider1.SetShowHelp(Me.TextBox34, True)
        Me.TextBox34.Size = New System.Drawing.Size(120, 21)
        Me.TextBox34.TabIndex = 51
        '
        'TextBox35
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox35, "Pole pro výraz v databázi.")
        Me.TextBox35.Location = New System.Drawing.Point(265, 405)
        Me.TextBox35.Name = "TextBox35"
        Me.HelpProvider1.SetShowHelp(Me.TextBox35, True)
        Me.TextBox35.Size = New System.Drawing.Size(120, 21)
        Me.TextBox35.TabIndex = 50
        '
        'TextBox36
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox36, "Pole pro výraz v databázi.")
        Me.TextBox36.Location = New System.Drawing.Point(265, 378)
        Me.TextBox36.Name = "TextBox36"
        Me.HelpProvider1.SetShowHelp(Me.TextBox36, True)
        Me.TextBox36.Size = New System.Drawing.Size(120, 21)
        Me.TextBox36.TabIndex = 49
        '
        'TextBox37
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox37, "Pole pro výraz v databázi.")
        Me.TextBox37.Location = New System.Drawing.Point(265, 351)
        Me.TextBox37.Name = "TextBox37"
        Me.HelpProvider1.SetShowHelp(Me.TextBox37, True)
        Me.TextBox37.Size = New System.Drawing.Size(120, 21)
        Me.TextBox37.TabIndex = 48
        '
        'TextBox38
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox38, "Pole pro výraz v databázi.")
        Me.TextBox38.Location = New System.Drawing.Point(265, 324)
        Me.TextBox38.Name = "TextBox38"
        Me.HelpProvider1.SetShowHelp(Me.TextBox38, True)
        Me.TextBox38.Size = New System.Drawing.Size(120, 21)
        Me.TextBox38.TabIndex = 47
        '
        'TextBox39
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox39, "Pole pro výraz v databázi.")
        Me.TextBox39.Location = New System.Drawing.Point(265, 297)
        Me.TextBox39.Name = "TextBox39"
        Me.HelpProvider1.SetShowHelp(Me.TextBox39, True)
        Me.TextBox39.Size = New System.Drawing.Size(120, 21)
        Me.TextBox39.TabIndex = 46
        '
        'TextBox40
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox40, "Pole pro výraz v databázi.")
        Me.TextBox40.Location = New System.Drawing.Point(265, 270)
        Me.TextBox40.Name = "TextBox40"
        Me.HelpProvider1.SetShowHelp(Me.TextBox40, True)
        Me.TextBox40.Size = New System.Drawing.Size(120, 21)
        Me.TextBox40.TabIndex = 45
        '
        'TextBox41
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox41, "Pole pro výraz v databázi.")
        Me.TextBox41.Location = New System.Drawing.Point(265, 243)
        Me.TextBox41.Name = "TextBox41"
        Me.HelpProvider1.SetShowHelp(Me.TextBox41, True)
        Me.TextBox41.Size = New System.Drawing.Size(120, 21)
        Me.TextBox41.TabIndex = 44
        '
        'TextBox42
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox42, "Pole pro výraz v databázi.")
        Me.TextBox42.Location = New System.Drawing.Point(265, 216)
        Me.TextBox42.Name = "TextBox42"
        Me.HelpProvider1.SetShowHelp(Me.TextBox42, True)
        Me.TextBox42.Size = New System.Drawing.Size(120, 21)
        Me.TextBox42.TabIndex = 43
        '
        'TextBox43
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox43, "Pole pro výraz v databázi.")
        Me.TextBox43.Location = New System.Drawing.Point(265, 189)
        Me.TextBox43.Name = "TextBox43"
        Me.HelpProvider1.SetShowHelp(Me.TextBox43, True)
        Me.TextBox43.Size = New System.Drawing.Size(120, 21)
        Me.TextBox43.TabIndex = 42
        '
        'TextBox44
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox44, "Pole pro výraz v databázi.")
        Me.TextBox44.Location = New System.Drawing.Point(265, 162)
        Me.TextBox44.Name = "TextBox44"
        Me.HelpProvider1.SetShowHelp(Me.TextBox44, True)
        Me.TextBox44.Size = New System.Drawing.Size(120, 21)
        Me.TextBox44.TabIndex = 41
        '
        'TextBox45
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox45, "Pole pro výraz v databázi.")
        Me.TextBox45.Location = New System.Drawing.Point(265, 135)
        Me.TextBox45.Name = "TextBox45"
        Me.HelpProvider1.SetShowHelp(Me.TextBox45, True)
        Me.TextBox45.Size = New System.Drawing.Size(120, 21)
        Me.TextBox45.TabIndex = 40
        '
        'TextBox46
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox46, "Pole pro výraz v databázi.")
        Me.TextBox46.Location = New System.Drawing.Point(265, 108)
        Me.TextBox46.Name = "TextBox46"
        Me.HelpProvider1.SetShowHelp(Me.TextBox46, True)
        Me.TextBox46.Size = New System.Drawing.Size(120, 21)
        Me.TextBox46.TabIndex = 39
        '
        'TextBox47
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox47, "Pole pro výraz v databázi.")
        Me.TextBox47.Location = New System.Drawing.Point(265, 81)
        Me.TextBox47.Name = "TextBox47"
        Me.HelpProvider1.SetShowHelp(Me.TextBox47, True)
        Me.TextBox47.Size = New System.Drawing.Size(120, 21)
        Me.TextBox47.TabIndex = 38
        '
        'TextBox48
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox48, "Pole pro výraz v databázi.")
        Me.TextBox48.Location = New System.Drawing.Point(265, 54)
        Me.TextBox48.Name = "TextBox48"
        Me.HelpProvider1.SetShowHelp(Me.TextBox48, True)
        Me.TextBox48.Size = New System.Drawing.Size(120, 21)
        Me.TextBox48.TabIndex = 37
        '
        'TextBox17
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox17, "Pole pro výraz v databázi.")
        Me.TextBox17.Location = New System.Drawing.Point(139, 459)
        Me.TextBox17.Name = "TextBox17"
        Me.HelpProvider1.SetShowHelp(Me.TextBox17, True)
        Me.TextBox17.Size = New System.Drawing.Size(120, 21)
        Me.TextBox17.TabIndex = 36
        '
        'TextBox18
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox18, "Pole pro výraz v databázi.")
        Me.TextBox18.Location = New System.Drawing.Point(139, 432)
        Me.TextBox18.Name = "TextBox18"
        Me.HelpProvider1.SetShowHelp(Me.TextBox18, True)
        Me.TextBox18.Size = New System.Drawing.Size(120, 21)
        Me.TextBox18.TabIndex = 35
        '
        'TextBox19
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox19, "Pole pro výraz v databázi.")
        Me.TextBox19.Location = New System.Drawing.Point(139, 405)
        Me.TextBox19.Name = "TextBox19"
        Me.HelpProvider1.SetShowHelp(Me.TextBox19, True)
        Me.TextBox19.Size = New System.Drawing.Size(120, 21)
        Me.TextBox19.TabIndex = 34
        '
        'TextBox20
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox20, "Pole pro výraz v databázi.")
        Me.TextBox20.Location = New System.Drawing.Point(139, 378)
        Me.TextBox20.Name = "TextBox20"
        Me.HelpProvider1.SetShowHelp(Me.TextBox20, True)
        Me.TextBox20.Size = New System.Drawing.Size(120, 21)
        Me.TextBox20.TabIndex = 33
        '
        'TextBox21
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox21, "Pole pro výraz v databázi.")
        Me.TextBox21.Location = New System.Drawing.Point(139, 351)
        Me.TextBox21.Name = "TextBox21"
        Me.HelpProvider1.SetShowHelp(Me.TextBox21, True)
        Me.TextBox21.Size = New System.Drawing.Size(120, 21)
        Me.TextBox21.TabIndex = 32
        '
        'TextBox22
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox22, "Pole pro výraz v databázi.")
        Me.TextBox22.Location = New System.Drawing.Point(139, 324)
        Me.TextBox22.Name = "TextBox22"
        Me.HelpProvider1.SetShowHelp(Me.TextBox22, True)
        Me.TextBox22.Size = New System.Drawing.Size(120, 21)
        Me.TextBox22.TabIndex = 31
        '
        'TextBox23
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox23, "Pole pro výraz v databázi.")
        Me.TextBox23.Location = New System.Drawing.Point(139, 297)
        Me.TextBox23.Name = "TextBox23"
        Me.HelpProvider1.SetShowHelp(Me.TextBox23, True)
        Me.TextBox23.Size = New System.Drawing.Size(120, 21)
        Me.TextBox23.TabIndex = 30
        '
        'TextBox24
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox24, "Pole pro výraz v databázi.")
        Me.TextBox24.Location = New System.Drawing.Point(139, 270)
        Me.TextBox24.Name = "TextBox24"
        Me.HelpProvider1.SetShowHelp(Me.TextBox24, True)
        Me.TextBox24.Size = New System.Drawing.Size(120, 21)
        Me.TextBox24.TabIndex = 29
        '
        'TextBox25
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox25, "Pole pro výraz v databázi.")
        Me.TextBox25.Location = New System.Drawing.Point(139, 243)
        Me.TextBox25.Name = "TextBox25"
        Me.HelpProvider1.SetShowHelp(Me.TextBox25, True)
        Me.TextBox25.Size = New System.Drawing.Size(120, 21)
        Me.TextBox25.TabIndex = 28
        '
        'TextBox26
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox26, "Pole pro výraz v databázi.")
        Me.TextBox26.Location = New System.Drawing.Point(139, 216)
        Me.TextBox26.Name = "TextBox26"
        Me.HelpProvider1.SetShowHelp(Me.TextBox26, True)
        Me.TextBox26.Size = New System.Drawing.Size(120, 21)
        Me.TextBox26.TabIndex = 27
        '
        'TextBox27
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox27, "Pole pro výraz v databázi.")
        Me.TextBox27.Location = New System.Drawing.Point(139, 189)
        Me.TextBox27.Name = "TextBox27"
        Me.HelpProvider1.SetShowHelp(Me.TextBox27, True)
        Me.TextBox27.Size = New System.Drawing.Size(120, 21)
        Me.TextBox27.TabIndex = 26
        '
        'TextBox28
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox28, "Pole pro výraz v databázi.")
        Me.TextBox28.Location = New System.Drawing.Point(139, 162)
        Me.TextBox28.Name = "TextBox28"
        Me.HelpProvider1.SetShowHelp(Me.TextBox28, True)
        Me.TextBox28.Size = New System.Drawing.Size(120, 21)
        Me.TextBox28.TabIndex = 25
        '
        'TextBox29
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox29, "Pole pro výraz v databázi.")
        Me.TextBox29.Location = New System.Drawing.Point(139, 135)
        Me.TextBox29.Name = "TextBox29"
        Me.HelpProvider1.SetShowHelp(Me.TextBox29, True)
        Me.TextBox29.Size = New System.Drawing.Size(120, 21)
        Me.TextBox29.TabIndex = 24
        '
        'TextBox30
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox30, "Pole pro výraz v databázi.")
        Me.TextBox30.Location = New System.Drawing.Point(139, 108)
        Me.TextBox30.Name = "TextBox30"
        Me.HelpProvider1.SetShowHelp(Me.TextBox30, True)
        Me.TextBox30.Size = New System.Drawing.Size(120, 21)
        Me.TextBox30.TabIndex = 23
        '
        'TextBox31
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox31, "Pole pro výraz v databázi.")
        Me.TextBox31.Location = New System.Drawing.Point(139, 81)
        Me.TextBox31.Name = "TextBox31"
        Me.HelpProvider1.SetShowHelp(Me.TextBox31, True)
        Me.TextBox31.Size = New System.Drawing.Size(120, 21)
        Me.TextBox31.TabIndex = 22
        '
        'TextBox32
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox32, "Pole pro výraz v databázi.")
        Me.TextBox32.Location = New System.Drawing.Point(139, 54)
        Me.TextBox32.Name = "TextBox32"
        Me.HelpProvider1.SetShowHelp(Me.TextBox32, True)
        Me.TextBox32.Size = New System.Drawing.Size(120, 21)
        Me.TextBox32.TabIndex = 21
        '
        'TextBox16
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox16, "Pole pro výraz v databázi.")
        Me.TextBox16.Location = New System.Drawing.Point(13, 459)
        Me.TextBox16.Name = "TextBox16"
        Me.HelpProvider1.SetShowHelp(Me.TextBox16, True)
        Me.TextBox16.Size = New System.Drawing.Size(120, 21)
        Me.TextBox16.TabIndex = 20
        '
        'TextBox15
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox15, "Pole pro výraz v databázi.")
        Me.TextBox15.Location = New System.Drawing.Point(13, 432)
        Me.TextBox15.Name = "TextBox15"
        Me.HelpProvider1.SetShowHelp(Me.TextBox15, True)
        Me.TextBox15.Size = New System.Drawing.Size(120, 21)
        Me.TextBox15.TabIndex = 19
        '
        'TextBox14
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox14, "Pole pro výraz v databázi.")
        Me.TextBox14.Location = New System.Drawing.Point(13, 405)
        Me.TextBox14.Name = "TextBox14"
        Me.HelpProvider1.SetShowHelp(Me.TextBox14, True)
        Me.TextBox14.Size = New System.Drawing.Size(120, 21)
        Me.TextBox14.TabIndex = 18
        '
        'TextBox13
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox13, "Pole pro výraz v databázi.")
        Me.TextBox13.Location = New System.Drawing.Point(13, 378)
        Me.TextBox13.Name = "TextBox13"
        Me.HelpProvider1.SetShowHelp(Me.TextBox13, True)
        Me.TextBox13.Size = New System.Drawing.Size(120, 21)
        Me.TextBox13.TabIndex = 17
        '
        'TextBox12
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox12, "Pole pro výraz v databázi.")
        Me.TextBox12.Location = New System.Drawing.Point(13, 351)
        Me.TextBox12.Name = "TextBox12"
        Me.HelpProvider1.SetShowHelp(Me.TextBox12, True)
        Me.TextBox12.Size = New System.Drawing.Size(120, 21)
        Me.TextBox12.TabIndex = 16
        '
        'TextBox11
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox11, "Pole pro výraz v databázi.")
        Me.TextBox11.Location = New System.Drawing.Point(13, 324)
        Me.TextBox11.Name = "TextBox11"
        Me.HelpProvider1.SetShowHelp(Me.TextBox11, True)
        Me.TextBox11.Size = New System.Drawing.Size(120, 21)
        Me.TextBox11.TabIndex = 15
        '
        'TextBox10
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox10, "Pole pro výraz v databázi.")
        Me.TextBox10.Location = New System.Drawing.Point(13, 297)
        Me.TextBox10.Name = "TextBox10"
        Me.HelpProvider1.SetShowHelp(Me.TextBox10, True)
        Me.TextBox10.Size = New System.Drawing.Size(120, 21)
        Me.TextBox10.TabIndex = 14
        '
        'TextBox9
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox9, "Pole pro výraz v databázi.")
        Me.TextBox9.Location = New System.Drawing.Point(13, 270)
        Me.TextBox9.Name = "TextBox9"
        Me.HelpProvider1.SetShowHelp(Me.TextBox9, True)
        Me.TextBox9.Size = New System.Drawing.Size(120, 21)
        Me.TextBox9.TabIndex = 13
        '
        'TextBox8
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox8, "Pole pro výraz v databázi.")
        Me.TextBox8.Location = New System.Drawing.Point(13, 243)
        Me.TextBox8.Name = "TextBox8"
        Me.HelpProvider1.SetShowHelp(Me.TextBox8, True)
        Me.TextBox8.Size = New System.Drawing.Size(120, 21)
        Me.TextBox8.TabIndex = 12
        '
        'TextBox7
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox7, "Pole pro výraz v databázi.")
        Me.TextBox7.Location = New System.Drawing.Point(13, 216)
        Me.TextBox7.Name = "TextBox7"
        Me.HelpProvider1.SetShowHelp(Me.TextBox7, True)
        Me.TextBox7.Size = New System.Drawing.Size(120, 21)
        Me.TextBox7.TabIndex = 11
        '
        'TextBox6
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox6, "Pole pro výraz v databázi.")
        Me.TextBox6.Location = New System.Drawing.Point(13, 189)
        Me.TextBox6.Name = "TextBox6"
        Me.HelpProvider1.SetShowHelp(Me.TextBox6, True)
        Me.TextBox6.Size = New System.Drawing.Size(120, 21)
        Me.TextBox6.TabIndex = 10
        '
        'TextBox5
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox5, "Pole pro výraz v databázi.")
        Me.TextBox5.Location = New System.Drawing.Point(13, 162)
        Me.TextBox5.Name = "TextBox5"
        Me.HelpProvider1.SetShowHelp(Me.TextBox5, True)
        Me.TextBox5.Size = New System.Drawing.Size(120, 21)
        Me.TextBox5.TabIndex = 9
        '
        'TextBox4
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox4, "Pole pro výraz v databázi.")
        Me.TextBox4.Location = New System.Drawing.Point(13, 135)
        Me.TextBox4.Name = "TextBox4"
        Me.HelpProvider1.SetShowHelp(Me.TextBox4, True)
        Me.TextBox4.Size = New System.Drawing.Size(120, 21)
        Me.TextBox4.TabIndex = 8
        '
        'TextBox3
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox3, "Pole pro výraz v databázi.")
        Me.TextBox3.Location = New System.Drawing.Point(13, 108)
        Me.TextBox3.Name = "TextBox3"
        Me.HelpProvider1.SetShowHelp(Me.TextBox3, True)
        Me.TextBox3.Size = New System.Drawing.Size(120, 21)
        Me.TextBox3.TabIndex = 7
        '
        'TextBox2
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox2, "Pole pro výraz v databázi.")
        Me.TextBox2.Location = New System.Drawing.Point(13, 81)
        Me.TextBox2.Name = "TextBox2"
        Me.HelpProvider1.SetShowHelp(Me.TextBox2, True)
        Me.TextBox2.Size = New System.Drawing.Size(120, 21)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox1
        '
        Me.HelpProvider1.SetHelpString(Me.TextBox1, "Pole pro výraz v databázi.")
        Me.TextBox1.Location = New System.Drawing.Point(13, 54)
        Me.TextBox1.Name = "TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(120, 21)
        Me.TextBox1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(514, 28)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Výrazy, které do textových polí vepíšete, se budou v uživatelsky definovaném test" & _
            "u zobrazovat. Pole musejí být vyplněna všechna, jinak daný slot nebude možné spu" & _
            "stit."
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HelpProvider1.SetHelpString(Me.Button1, "Uzavře formulář.")
        Me.Button1.Location = New System.Drawing.Point(468, 93)
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(74, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Zavřít"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(185, 98)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(259, 13)
        Me.LinkLabel1.TabIndex = 28
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Jak využívat funkce uživatelsky definovaných testů?"
        '
        'Form43
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 679)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form43"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Konfigurace uživatelsky definovaného testu"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
