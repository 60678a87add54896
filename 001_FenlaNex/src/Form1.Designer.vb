Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DiEngineCreatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog5 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label47 = New System.Windows.Forms.Label()
        Me.OpenFileDialog6 = New System.Windows.Forms.OpenFileDialog()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.NamePanel = New System.Windows.Forms.Panel()
        Me.DialogPanel = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.NXButton = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBoxDiFaC6 = New System.Windows.Forms.TextBox()
        Me.TextBoxNaFaC6 = New System.Windows.Forms.TextBox()
        Me.TextBoxNameC6 = New System.Windows.Forms.TextBox()
        Me.ButtonUseC6 = New System.Windows.Forms.Button()
        Me.TextBoxDiFaC5 = New System.Windows.Forms.TextBox()
        Me.TextBoxNaFaC5 = New System.Windows.Forms.TextBox()
        Me.TextBoxNameC5 = New System.Windows.Forms.TextBox()
        Me.ButtonUseC5 = New System.Windows.Forms.Button()
        Me.TextBoxDiFaC4 = New System.Windows.Forms.TextBox()
        Me.TextBoxNaFaC4 = New System.Windows.Forms.TextBox()
        Me.TextBoxNameC4 = New System.Windows.Forms.TextBox()
        Me.ButtonUseC4 = New System.Windows.Forms.Button()
        Me.TextBoxDiFaC3 = New System.Windows.Forms.TextBox()
        Me.TextBoxNaFaC3 = New System.Windows.Forms.TextBox()
        Me.TextBoxNameC3 = New System.Windows.Forms.TextBox()
        Me.ButtonUseC3 = New System.Windows.Forms.Button()
        Me.TextBoxDiFaC2 = New System.Windows.Forms.TextBox()
        Me.TextBoxNaFaC2 = New System.Windows.Forms.TextBox()
        Me.TextBoxNameC2 = New System.Windows.Forms.TextBox()
        Me.ButtonUseC2 = New System.Windows.Forms.Button()
        Me.TextBoxDiFaC1 = New System.Windows.Forms.TextBox()
        Me.TextBoxNaFaC1 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBoxNameC1 = New System.Windows.Forms.TextBox()
        Me.ButtonUseC1 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.eastereggbox = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.OpenFileDialog7 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.DialogPanel.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.eastereggbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DiEngineCreatorToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1280, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DiEngineCreatorToolStripMenuItem
        '
        Me.DiEngineCreatorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DiEngineCreatorToolStripMenuItem.Name = "DiEngineCreatorToolStripMenuItem"
        Me.DiEngineCreatorToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.DiEngineCreatorToolStripMenuItem.Text = "DiEngine - Creator"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Hintergrundbild wählen..."
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "Charakterbild wählen..."
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.FileName = "PRE-Charakterbild wählen..."
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.FileName = "Soundeffekt wählen..."
        '
        'OpenFileDialog5
        '
        Me.OpenFileDialog5.FileName = "Hintergrundmusik wählen... (Dauerschleife)"
        '
        'Timer1
        '
        Me.Timer1.Interval = 3500
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(40, 48)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(227, 18)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "Version: BETA 2.00.01   Script: BETA 4"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OpenFileDialog6
        '
        Me.OpenFileDialog6.FileName = "Bild wählen..."
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel11)
        Me.TabPage6.Controls.Add(Me.Button30)
        Me.TabPage6.Controls.Add(Me.Button20)
        Me.TabPage6.Controls.Add(Me.Button19)
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.Button8)
        Me.TabPage6.Controls.Add(Me.Button18)
        Me.TabPage6.Controls.Add(Me.Button11)
        Me.TabPage6.Controls.Add(Me.Button17)
        Me.TabPage6.Controls.Add(Me.GroupBox7)
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1272, 669)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Visional Sourcecode Editior"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label55)
        Me.Panel11.Controls.Add(Me.TextBox22)
        Me.Panel11.Controls.Add(Me.NumericUpDown4)
        Me.Panel11.Controls.Add(Me.Button33)
        Me.Panel11.Controls.Add(Me.TextBox21)
        Me.Panel11.Controls.Add(Me.Label54)
        Me.Panel11.Controls.Add(Me.Label53)
        Me.Panel11.Controls.Add(Me.Button32)
        Me.Panel11.Location = New System.Drawing.Point(6, 6)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1260, 26)
        Me.Panel11.TabIndex = 1
        Me.Panel11.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(657, 7)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 9
        Me.Label55.Text = "Label55"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(451, 3)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(200, 20)
        Me.TextBox22.TabIndex = 8
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(306, 3)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(30, 20)
        Me.NumericUpDown4.TabIndex = 8
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(342, 3)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(103, 20)
        Me.Button33.TabIndex = 7
        Me.Button33.Text = "Hinzufügen"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(126, 3)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 7
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(232, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(68, 13)
        Me.Label54.TabIndex = 3
        Me.Label54.Text = "Speicherslot:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 7)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(117, 13)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Neuen Wert speichern:"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(1154, 3)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(103, 20)
        Me.Button32.TabIndex = 1
        Me.Button32.Text = "Abbrechen"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(842, 6)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(130, 26)
        Me.Button30.TabIndex = 16
        Me.Button30.Text = "Ladeanweisung"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(706, 6)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(130, 26)
        Me.Button20.TabIndex = 15
        Me.Button20.Text = "Speicheranweisung"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(570, 6)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(130, 26)
        Me.Button19.TabIndex = 14
        Me.Button19.Text = "Neue Designanweisung"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(6, 6)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(85, 26)
        Me.Button16.TabIndex = 8
        Me.Button16.Text = "Move Up"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(97, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(85, 26)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "Move Down"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(434, 6)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(130, 26)
        Me.Button18.TabIndex = 13
        Me.Button18.Text = "Neue Option"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(188, 6)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(85, 26)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Zeile löschen"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(298, 6)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(130, 26)
        Me.Button17.TabIndex = 12
        Me.Button17.Text = "Neuer Dialog/Intro"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button15)
        Me.GroupBox7.Controls.Add(Me.Button6)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 588)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1260, 75)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "DiEngine - Visional Sourcecode Editior"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(898, 46)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(175, 23)
        Me.Button15.TabIndex = 3
        Me.Button15.Text = "Speichern, neue Zeile erstellen."
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1079, 46)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(175, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Speichern, Zeile aktualisieren."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.TextBox4.Location = New System.Drawing.Point(6, 19)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(1248, 23)
        Me.TextBox4.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox20)
        Me.GroupBox6.Controls.Add(Me.ListBox1)
        Me.GroupBox6.Controls.Add(Me.TextBox19)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Button31)
        Me.GroupBox6.Controls.Add(Me.TextBox18)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 38)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1260, 544)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "DiEngine - Visional Sourcecode System"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(646, 520)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(200, 20)
        Me.TextBox20.TabIndex = 6
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 19)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(1248, 498)
        Me.ListBox1.TabIndex = 0
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(431, 520)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 5
        Me.TextBox19.Text = "S"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 524)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(148, 13)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Name des zu öffnenden SUB:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(266, 524)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(163, 13)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "Name des zu schließenden SUB:"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(537, 520)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(103, 20)
        Me.Button31.TabIndex = 0
        Me.Button31.Text = "Speichern"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(160, 520)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 3
        Me.TextBox18.Text = "S"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox18)
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1272, 669)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Designsystem"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Black
        Me.GroupBox18.Controls.Add(Me.NamePanel)
        Me.GroupBox18.Controls.Add(Me.DialogPanel)
        Me.GroupBox18.Controls.Add(Me.RadioButton7)
        Me.GroupBox18.Controls.Add(Me.RadioButton4)
        Me.GroupBox18.Controls.Add(Me.RadioButton3)
        Me.GroupBox18.Controls.Add(Me.NXButton)
        Me.GroupBox18.ForeColor = System.Drawing.Color.White
        Me.GroupBox18.Location = New System.Drawing.Point(6, 430)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(1260, 233)
        Me.GroupBox18.TabIndex = 17
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Vorschau + Auswahl"
        '
        'NamePanel
        '
        Me.NamePanel.BackColor = System.Drawing.Color.Transparent
        Me.NamePanel.BackgroundImage = My.Resources.Resources.UI_NAMENSBOX_GRAY_T75
        Me.NamePanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NamePanel.Location = New System.Drawing.Point(40, 47)
        Me.NamePanel.Name = "NamePanel"
        Me.NamePanel.Size = New System.Drawing.Size(240, 40)
        Me.NamePanel.TabIndex = 15
        '
        'DialogPanel
        '
        Me.DialogPanel.BackColor = System.Drawing.Color.Transparent
        Me.DialogPanel.BackgroundImage = My.Resources.Resources.UI_DIALOGBOX_GRAY_T75
        Me.DialogPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DialogPanel.Controls.Add(Me.Label40)
        Me.DialogPanel.Controls.Add(Me.Label41)
        Me.DialogPanel.Controls.Add(Me.Label42)
        Me.DialogPanel.Controls.Add(Me.Label43)
        Me.DialogPanel.Location = New System.Drawing.Point(40, 87)
        Me.DialogPanel.Name = "DialogPanel"
        Me.DialogPanel.Size = New System.Drawing.Size(1180, 120)
        Me.DialogPanel.TabIndex = 14
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(1313, 166)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(45, 13)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "Label40"
        Me.Label40.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(1268, 184)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 13)
        Me.Label41.TabIndex = 13
        Me.Label41.Text = "Label41"
        Me.Label41.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(1358, 184)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(39, 13)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "Label2"
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(1313, 184)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(39, 13)
        Me.Label43.TabIndex = 11
        Me.Label43.Text = "Label1"
        Me.Label43.Visible = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(1206, 19)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(48, 17)
        Me.RadioButton7.TabIndex = 19
        Me.RadioButton7.Text = "Grau"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(1150, 19)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton4.TabIndex = 18
        Me.RadioButton4.Text = "Weiß"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(1078, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Schwarz"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'NXButton
        '
        Me.NXButton.BackColor = System.Drawing.Color.Transparent
        Me.NXButton.BackgroundImage = My.Resources.Resources.UI_BUTTON_GRAY_T75
        Me.NXButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NXButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NXButton.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NXButton.ForeColor = System.Drawing.Color.White
        Me.NXButton.Location = New System.Drawing.Point(1100, 47)
        Me.NXButton.Name = "NXButton"
        Me.NXButton.Size = New System.Drawing.Size(120, 40)
        Me.NXButton.TabIndex = 16
        Me.NXButton.Text = ">>"
        Me.NXButton.UseVisualStyleBackColor = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.GroupBox25)
        Me.GroupBox17.Controls.Add(Me.GroupBox22)
        Me.GroupBox17.Controls.Add(Me.GroupBox21)
        Me.GroupBox17.Controls.Add(Me.GroupBox20)
        Me.GroupBox17.Controls.Add(Me.GroupBox19)
        Me.GroupBox17.Controls.Add(Me.TextBox16)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(1260, 418)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Designsystem"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.CheckBox12)
        Me.GroupBox25.Controls.Add(Me.TextBox38)
        Me.GroupBox25.Controls.Add(Me.CheckBox11)
        Me.GroupBox25.Controls.Add(Me.CheckBox10)
        Me.GroupBox25.Controls.Add(Me.CheckBox9)
        Me.GroupBox25.Controls.Add(Me.CheckBox8)
        Me.GroupBox25.Controls.Add(Me.CheckBox7)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 205)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(621, 180)
        Me.GroupBox25.TabIndex = 19
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Non-Dialog Fixes"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(6, 134)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(303, 17)
        Me.CheckBox12.TabIndex = 6
        Me.CheckBox12.Text = "Neue Hintergrundmusik starten (Name der Datei angeben!)"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'TextBox38
        '
        Me.TextBox38.Enabled = False
        Me.TextBox38.Location = New System.Drawing.Point(6, 154)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(303, 20)
        Me.TextBox38.TabIndex = 5
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(6, 111)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(195, 17)
        Me.CheckBox11.TabIndex = 4
        Me.CheckBox11.Text = "Aktive Hintergrundmusik abbrechen"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(6, 88)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(177, 17)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.Text = "Aktiven Soundeffekt abbrechen"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(6, 65)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(183, 17)
        Me.CheckBox9.TabIndex = 2
        Me.CheckBox9.Text = "Aktives PRE-Charakter entfernen"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(6, 42)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(174, 17)
        Me.CheckBox8.TabIndex = 1
        Me.CheckBox8.Text = "Aktives Charakterbild entfernen"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(183, 17)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "Aktives Hintergrundbild entfernen"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label48)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox22.Controls.Add(Me.RadioButton8)
        Me.GroupBox22.Controls.Add(Me.Button29)
        Me.GroupBox22.Location = New System.Drawing.Point(633, 205)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(621, 180)
        Me.GroupBox22.TabIndex = 3
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Design fertigstellen"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Green
        Me.Label48.Location = New System.Drawing.Point(423, 157)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(79, 13)
        Me.Label48.TabIndex = 17
        Me.Label48.Text = "Hinzugefügt!"
        Me.Label48.Visible = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(426, 134)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown3.TabIndex = 16
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Location = New System.Drawing.Point(9, 134)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(372, 30)
        Me.RadioButton8.TabIndex = 15
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Dialog in angegebene Codezeile schreiben und weiter zur nächsten Zeile." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der Code wird in folgende Zeile geschrieben:"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(507, 134)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(108, 40)
        Me.Button29.TabIndex = 14
        Me.Button29.Text = "Weiter"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Button28)
        Me.GroupBox21.Controls.Add(Me.Label46)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(621, 87)
        Me.GroupBox21.TabIndex = 2
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Dialogfeld"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(506, 19)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(109, 27)
        Me.Button28.TabIndex = 2
        Me.Button28.Text = "Standard"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(45, 13)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "Label46"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox31)
        Me.GroupBox20.Controls.Add(Me.Panel9)
        Me.GroupBox20.Controls.Add(Me.Label50)
        Me.GroupBox20.Controls.Add(Me.TextBox17)
        Me.GroupBox20.Controls.Add(Me.Button27)
        Me.GroupBox20.Controls.Add(Me.Label45)
        Me.GroupBox20.Location = New System.Drawing.Point(633, 19)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(621, 180)
        Me.GroupBox20.TabIndex = 1
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Weiter/NEXT Button"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Location = New System.Drawing.Point(553, 120)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(62, 13)
        Me.TextBox31.TabIndex = 19
        Me.TextBox31.Text = "-16777216"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Location = New System.Drawing.Point(506, 91)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(109, 26)
        Me.Panel9.TabIndex = 18
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Location = New System.Drawing.Point(3, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(103, 20)
        Me.Panel10.TabIndex = 17
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(503, 75)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 13)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "Schriftfarbe:"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(506, 52)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(109, 20)
        Me.TextBox17.TabIndex = 3
        Me.TextBox17.Text = "Weiter"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(506, 19)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(109, 27)
        Me.Button27.TabIndex = 2
        Me.Button27.Text = "Standard"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(45, 13)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Label45"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button26)
        Me.GroupBox19.Controls.Add(Me.Label44)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(621, 87)
        Me.GroupBox19.TabIndex = 0
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Namensfeld"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(506, 19)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(109, 27)
        Me.Button26.TabIndex = 1
        Me.Button26.Text = "Standard"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 13)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Label44"
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(6, 390)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(1248, 22)
        Me.TextBox16.TabIndex = 18
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1272, 669)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Optionssystem"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox9)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 498)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(1260, 165)
        Me.GroupBox16.TabIndex = 16
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Sourcecode Revision"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(6, 19)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(1248, 140)
        Me.TextBox9.TabIndex = 13
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label38)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox15.Controls.Add(Me.RadioButton2)
        Me.GroupBox15.Controls.Add(Me.Button25)
        Me.GroupBox15.Location = New System.Drawing.Point(624, 424)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(642, 68)
        Me.GroupBox15.TabIndex = 15
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Option fertigstellen"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Green
        Me.Label38.Location = New System.Drawing.Point(443, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(79, 13)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Hinzugefügt!"
        Me.Label38.Visible = False
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(447, 19)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown2.TabIndex = 5
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(372, 30)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Dialog in angegebene Codezeile schreiben und weiter zur nächsten Zeile." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der Code wird in folgende Zeile geschrieben:"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(528, 19)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(108, 40)
        Me.Button25.TabIndex = 0
        Me.Button25.Text = "Weiter"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 183)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(612, 309)
        Me.GroupBox11.TabIndex = 14
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Sourcecode Revision"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label39.Location = New System.Drawing.Point(163, 150)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(0, 19)
        Me.Label39.TabIndex = 18
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(742, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(382, 52)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "An der Markierung sollte dein Frage/Antwortzeile enden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Achte darauf das du" &
    " schon oben beim Eingeben den Zeilenumbruch beachtest," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "damit der richtige Text in der richtigen Ze" &
    "ile steht."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(7, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(150, 285)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = resources.GetString("Label26.Text")
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label27.Location = New System.Drawing.Point(163, 17)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 19)
        Me.Label27.TabIndex = 14
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Gainsboro
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(720, 47)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 114)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox26)
        Me.GroupBox9.Controls.Add(Me.TextBox25)
        Me.GroupBox9.Controls.Add(Me.Button13)
        Me.GroupBox9.Controls.Add(Me.Button14)
        Me.GroupBox9.Controls.Add(Me.Panel3)
        Me.GroupBox9.Controls.Add(Me.Panel4)
        Me.GroupBox9.Controls.Add(Me.TextBox5)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.TextBox6)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(612, 171)
        Me.GroupBox9.TabIndex = 12
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Fragestellung"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Location = New System.Drawing.Point(382, 124)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(62, 13)
        Me.TextBox26.TabIndex = 16
        Me.TextBox26.Text = "-16777216"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Location = New System.Drawing.Point(160, 124)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(62, 13)
        Me.TextBox25.TabIndex = 15
        Me.TextBox25.Text = "-16777216"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(382, 139)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(62, 26)
        Me.Button13.TabIndex = 11
        Me.Button13.Text = "Standard"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(160, 139)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(62, 26)
        Me.Button14.TabIndex = 10
        Me.Button14.Text = "Standard"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel3.Location = New System.Drawing.Point(6, 139)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(148, 26)
        Me.Panel3.TabIndex = 7
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel4.Location = New System.Drawing.Point(228, 139)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(148, 26)
        Me.Panel4.TabIndex = 9
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(6, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(170, 22)
        Me.TextBox5.TabIndex = 5
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(225, 123)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(145, 13)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Schriftfarbe des Dialogtextes:"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(6, 48)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(599, 70)
        Me.TextBox6.TabIndex = 4
        Me.TextBox6.Text = Global.Microsoft.VisualBasic.ChrW(13)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 123)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(154, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Schriftfarbe des Namenstextes:"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox14)
        Me.GroupBox8.Controls.Add(Me.GroupBox13)
        Me.GroupBox8.Controls.Add(Me.GroupBox12)
        Me.GroupBox8.Controls.Add(Me.GroupBox10)
        Me.GroupBox8.Location = New System.Drawing.Point(624, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(642, 412)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Auswahlmöglichkeiten"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label82)
        Me.GroupBox14.Controls.Add(Me.TextBox30)
        Me.GroupBox14.Controls.Add(Me.TextBox35)
        Me.GroupBox14.Controls.Add(Me.CheckBox6)
        Me.GroupBox14.Controls.Add(Me.Label35)
        Me.GroupBox14.Controls.Add(Me.TextBox14)
        Me.GroupBox14.Controls.Add(Me.TextBox15)
        Me.GroupBox14.Controls.Add(Me.Button24)
        Me.GroupBox14.Controls.Add(Me.Panel8)
        Me.GroupBox14.Controls.Add(Me.Label37)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 313)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(630, 92)
        Me.GroupBox14.TabIndex = 20
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Antwort 4"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(283, 48)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(71, 13)
        Me.Label82.TabIndex = 27
        Me.Label82.Text = "Antwort-SUB:"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Location = New System.Drawing.Point(163, 42)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(62, 13)
        Me.TextBox30.TabIndex = 22
        Me.TextBox30.Text = "-16777216"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(360, 45)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 20)
        Me.TextBox35.TabIndex = 26
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(286, 69)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(279, 17)
        Me.CheckBox6.TabIndex = 20
        Me.CheckBox6.Text = "Antwort-SUB automatisch nach Optionszeile erstellen."
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(466, 48)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(52, 13)
        Me.Label35.TabIndex = 19
        Me.Label35.Text = "Ziel-SUB:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(524, 45)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 18
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(6, 19)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(618, 20)
        Me.TextBox15.TabIndex = 0
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(163, 58)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(62, 26)
        Me.Button24.TabIndex = 16
        Me.Button24.Text = "Standard"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel8.Location = New System.Drawing.Point(9, 58)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(148, 26)
        Me.Panel8.TabIndex = 15
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 42)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(121, 13)
        Me.Label37.TabIndex = 14
        Me.Label37.Text = "Schriftfarbe der Antwort:"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label81)
        Me.GroupBox13.Controls.Add(Me.TextBox29)
        Me.GroupBox13.Controls.Add(Me.TextBox34)
        Me.GroupBox13.Controls.Add(Me.CheckBox5)
        Me.GroupBox13.Controls.Add(Me.Label32)
        Me.GroupBox13.Controls.Add(Me.TextBox12)
        Me.GroupBox13.Controls.Add(Me.TextBox13)
        Me.GroupBox13.Controls.Add(Me.Button23)
        Me.GroupBox13.Controls.Add(Me.Panel7)
        Me.GroupBox13.Controls.Add(Me.Label34)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 215)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(630, 92)
        Me.GroupBox13.TabIndex = 20
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Antwort 3"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(283, 45)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(71, 13)
        Me.Label81.TabIndex = 25
        Me.Label81.Text = "Antwort-SUB:"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Location = New System.Drawing.Point(163, 42)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(62, 13)
        Me.TextBox29.TabIndex = 21
        Me.TextBox29.Text = "-16777216"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(360, 42)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 24
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(286, 69)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(279, 17)
        Me.CheckBox5.TabIndex = 21
        Me.CheckBox5.Text = "Antwort-SUB automatisch nach Optionszeile erstellen."
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(466, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(52, 13)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "Ziel-SUB:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(524, 42)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 18
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(6, 19)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(618, 20)
        Me.TextBox13.TabIndex = 0
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(163, 58)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(62, 26)
        Me.Button23.TabIndex = 16
        Me.Button23.Text = "Standard"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel7.Location = New System.Drawing.Point(9, 58)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(148, 26)
        Me.Panel7.TabIndex = 15
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 42)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(121, 13)
        Me.Label34.TabIndex = 14
        Me.Label34.Text = "Schriftfarbe der Antwort:"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label80)
        Me.GroupBox12.Controls.Add(Me.TextBox28)
        Me.GroupBox12.Controls.Add(Me.TextBox33)
        Me.GroupBox12.Controls.Add(Me.CheckBox4)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.TextBox10)
        Me.GroupBox12.Controls.Add(Me.TextBox11)
        Me.GroupBox12.Controls.Add(Me.Button22)
        Me.GroupBox12.Controls.Add(Me.Panel6)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 117)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(630, 92)
        Me.GroupBox12.TabIndex = 20
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Antwort 2"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(283, 48)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(71, 13)
        Me.Label80.TabIndex = 23
        Me.Label80.Text = "Antwort-SUB:"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Location = New System.Drawing.Point(163, 42)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(62, 13)
        Me.TextBox28.TabIndex = 20
        Me.TextBox28.Text = "-16777216"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(360, 45)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(100, 20)
        Me.TextBox33.TabIndex = 22
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(286, 75)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(279, 17)
        Me.CheckBox4.TabIndex = 20
        Me.CheckBox4.Text = "Antwort-SUB automatisch nach Optionszeile erstellen."
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(466, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 13)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "Ziel-SUB:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(524, 45)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 18
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(6, 19)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(618, 20)
        Me.TextBox11.TabIndex = 0
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(163, 58)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(62, 26)
        Me.Button22.TabIndex = 16
        Me.Button22.Text = "Standard"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel6.Location = New System.Drawing.Point(9, 58)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(148, 26)
        Me.Panel6.TabIndex = 15
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(121, 13)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "Schriftfarbe der Antwort:"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label79)
        Me.GroupBox10.Controls.Add(Me.TextBox32)
        Me.GroupBox10.Controls.Add(Me.TextBox27)
        Me.GroupBox10.Controls.Add(Me.CheckBox3)
        Me.GroupBox10.Controls.Add(Me.Label24)
        Me.GroupBox10.Controls.Add(Me.TextBox8)
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.Button21)
        Me.GroupBox10.Controls.Add(Me.Panel5)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(630, 92)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Antwort 1"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(283, 48)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(71, 13)
        Me.Label79.TabIndex = 21
        Me.Label79.Text = "Antwort-SUB:"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(360, 45)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 20
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Location = New System.Drawing.Point(163, 42)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(62, 13)
        Me.TextBox27.TabIndex = 17
        Me.TextBox27.Text = "-16777216"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(286, 69)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(279, 17)
        Me.CheckBox3.TabIndex = 7
        Me.CheckBox3.Text = "Antwort-SUB automatisch nach Optionszeile erstellen."
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(466, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 13)
        Me.Label24.TabIndex = 19
        Me.Label24.Text = "Ziel-SUB:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(524, 45)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 18
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 19)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(618, 20)
        Me.TextBox7.TabIndex = 0
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(163, 58)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(62, 26)
        Me.Button21.TabIndex = 16
        Me.Button21.Text = "Standard"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel5.Location = New System.Drawing.Point(9, 58)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(148, 26)
        Me.Panel5.TabIndex = 15
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 42)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(121, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Schriftfarbe der Antwort:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox27)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1272, 669)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Dialogsystem"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label78)
        Me.GroupBox27.Controls.Add(Me.Label77)
        Me.GroupBox27.Controls.Add(Me.Label76)
        Me.GroupBox27.Controls.Add(Me.Label75)
        Me.GroupBox27.Controls.Add(Me.Label74)
        Me.GroupBox27.Controls.Add(Me.Label73)
        Me.GroupBox27.Controls.Add(Me.Label72)
        Me.GroupBox27.Controls.Add(Me.TextBoxDiFaC6)
        Me.GroupBox27.Controls.Add(Me.TextBoxNaFaC6)
        Me.GroupBox27.Controls.Add(Me.TextBoxNameC6)
        Me.GroupBox27.Controls.Add(Me.ButtonUseC6)
        Me.GroupBox27.Controls.Add(Me.TextBoxDiFaC5)
        Me.GroupBox27.Controls.Add(Me.TextBoxNaFaC5)
        Me.GroupBox27.Controls.Add(Me.TextBoxNameC5)
        Me.GroupBox27.Controls.Add(Me.ButtonUseC5)
        Me.GroupBox27.Controls.Add(Me.TextBoxDiFaC4)
        Me.GroupBox27.Controls.Add(Me.TextBoxNaFaC4)
        Me.GroupBox27.Controls.Add(Me.TextBoxNameC4)
        Me.GroupBox27.Controls.Add(Me.ButtonUseC4)
        Me.GroupBox27.Controls.Add(Me.TextBoxDiFaC3)
        Me.GroupBox27.Controls.Add(Me.TextBoxNaFaC3)
        Me.GroupBox27.Controls.Add(Me.TextBoxNameC3)
        Me.GroupBox27.Controls.Add(Me.ButtonUseC3)
        Me.GroupBox27.Controls.Add(Me.TextBoxDiFaC2)
        Me.GroupBox27.Controls.Add(Me.TextBoxNaFaC2)
        Me.GroupBox27.Controls.Add(Me.TextBoxNameC2)
        Me.GroupBox27.Controls.Add(Me.ButtonUseC2)
        Me.GroupBox27.Controls.Add(Me.TextBoxDiFaC1)
        Me.GroupBox27.Controls.Add(Me.TextBoxNaFaC1)
        Me.GroupBox27.Controls.Add(Me.Label71)
        Me.GroupBox27.Controls.Add(Me.Label70)
        Me.GroupBox27.Controls.Add(Me.Label69)
        Me.GroupBox27.Controls.Add(Me.TextBoxNameC1)
        Me.GroupBox27.Controls.Add(Me.ButtonUseC1)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 512)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(1260, 151)
        Me.GroupBox27.TabIndex = 15
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Charakterspeicher"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(1028, 35)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(210, 91)
        Me.Label78.TabIndex = 18
        Me.Label78.Text = "Du hast einen Verbesserungsvorschlag," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideen oder einen besonderen Wunsch?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Teile ihn i" &
    "m Forum unter community.example mit!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mögliche" &
    "rweise wird deine Idee schon bald" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "umgestzt."
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(862, 19)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(62, 13)
        Me.Label77.TabIndex = 32
        Me.Label77.Text = "Charakter 6"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(706, 19)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(62, 13)
        Me.Label76.TabIndex = 31
        Me.Label76.Text = "Charakter 5"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(550, 19)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(62, 13)
        Me.Label75.TabIndex = 30
        Me.Label75.Text = "Charakter 4"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(394, 19)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(62, 13)
        Me.Label74.TabIndex = 29
        Me.Label74.Text = "Charakter 3"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(238, 19)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(62, 13)
        Me.Label73.TabIndex = 28
        Me.Label73.Text = "Charakter 2"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(82, 19)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(62, 13)
        Me.Label72.TabIndex = 27
        Me.Label72.Text = "Charakter 1"
        '
        'TextBoxDiFaC6
        '
        Me.TextBoxDiFaC6.Location = New System.Drawing.Point(865, 125)
        Me.TextBoxDiFaC6.Name = "TextBoxDiFaC6"
        Me.TextBoxDiFaC6.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxDiFaC6.TabIndex = 26
        '
        'TextBoxNaFaC6
        '
        Me.TextBoxNaFaC6.Location = New System.Drawing.Point(865, 99)
        Me.TextBoxNaFaC6.Name = "TextBoxNaFaC6"
        Me.TextBoxNaFaC6.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNaFaC6.TabIndex = 25
        '
        'TextBoxNameC6
        '
        Me.TextBoxNameC6.Location = New System.Drawing.Point(865, 73)
        Me.TextBoxNameC6.Name = "TextBoxNameC6"
        Me.TextBoxNameC6.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNameC6.TabIndex = 24
        '
        'ButtonUseC6
        '
        Me.ButtonUseC6.Location = New System.Drawing.Point(865, 35)
        Me.ButtonUseC6.Name = "ButtonUseC6"
        Me.ButtonUseC6.Size = New System.Drawing.Size(150, 32)
        Me.ButtonUseC6.TabIndex = 23
        Me.ButtonUseC6.Text = "Charakter benutzen"
        Me.ButtonUseC6.UseVisualStyleBackColor = True
        '
        'TextBoxDiFaC5
        '
        Me.TextBoxDiFaC5.Location = New System.Drawing.Point(709, 125)
        Me.TextBoxDiFaC5.Name = "TextBoxDiFaC5"
        Me.TextBoxDiFaC5.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxDiFaC5.TabIndex = 22
        '
        'TextBoxNaFaC5
        '
        Me.TextBoxNaFaC5.Location = New System.Drawing.Point(709, 99)
        Me.TextBoxNaFaC5.Name = "TextBoxNaFaC5"
        Me.TextBoxNaFaC5.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNaFaC5.TabIndex = 21
        '
        'TextBoxNameC5
        '
        Me.TextBoxNameC5.Location = New System.Drawing.Point(709, 73)
        Me.TextBoxNameC5.Name = "TextBoxNameC5"
        Me.TextBoxNameC5.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNameC5.TabIndex = 20
        '
        'ButtonUseC5
        '
        Me.ButtonUseC5.Location = New System.Drawing.Point(709, 35)
        Me.ButtonUseC5.Name = "ButtonUseC5"
        Me.ButtonUseC5.Size = New System.Drawing.Size(150, 32)
        Me.ButtonUseC5.TabIndex = 19
        Me.ButtonUseC5.Text = "Charakter benutzen"
        Me.ButtonUseC5.UseVisualStyleBackColor = True
        '
        'TextBoxDiFaC4
        '
        Me.TextBoxDiFaC4.Location = New System.Drawing.Point(553, 125)
        Me.TextBoxDiFaC4.Name = "TextBoxDiFaC4"
        Me.TextBoxDiFaC4.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxDiFaC4.TabIndex = 18
        '
        'TextBoxNaFaC4
        '
        Me.TextBoxNaFaC4.Location = New System.Drawing.Point(553, 99)
        Me.TextBoxNaFaC4.Name = "TextBoxNaFaC4"
        Me.TextBoxNaFaC4.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNaFaC4.TabIndex = 17
        '
        'TextBoxNameC4
        '
        Me.TextBoxNameC4.Location = New System.Drawing.Point(553, 73)
        Me.TextBoxNameC4.Name = "TextBoxNameC4"
        Me.TextBoxNameC4.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNameC4.TabIndex = 16
        '
        'ButtonUseC4
        '
        Me.ButtonUseC4.Location = New System.Drawing.Point(553, 35)
        Me.ButtonUseC4.Name = "ButtonUseC4"
        Me.ButtonUseC4.Size = New System.Drawing.Size(150, 32)
        Me.ButtonUseC4.TabIndex = 15
        Me.ButtonUseC4.Text = "Charakter benutzen"
        Me.ButtonUseC4.UseVisualStyleBackColor = True
        '
        'TextBoxDiFaC3
        '
        Me.TextBoxDiFaC3.Location = New System.Drawing.Point(397, 125)
        Me.TextBoxDiFaC3.Name = "TextBoxDiFaC3"
        Me.TextBoxDiFaC3.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxDiFaC3.TabIndex = 14
        '
        'TextBoxNaFaC3
        '
        Me.TextBoxNaFaC3.Location = New System.Drawing.Point(397, 99)
        Me.TextBoxNaFaC3.Name = "TextBoxNaFaC3"
        Me.TextBoxNaFaC3.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNaFaC3.TabIndex = 13
        '
        'TextBoxNameC3
        '
        Me.TextBoxNameC3.Location = New System.Drawing.Point(397, 73)
        Me.TextBoxNameC3.Name = "TextBoxNameC3"
        Me.TextBoxNameC3.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNameC3.TabIndex = 12
        '
        'ButtonUseC3
        '
        Me.ButtonUseC3.Location = New System.Drawing.Point(397, 35)
        Me.ButtonUseC3.Name = "ButtonUseC3"
        Me.ButtonUseC3.Size = New System.Drawing.Size(150, 32)
        Me.ButtonUseC3.TabIndex = 11
        Me.ButtonUseC3.Text = "Charakter benutzen"
        Me.ButtonUseC3.UseVisualStyleBackColor = True
        '
        'TextBoxDiFaC2
        '
        Me.TextBoxDiFaC2.Location = New System.Drawing.Point(241, 125)
        Me.TextBoxDiFaC2.Name = "TextBoxDiFaC2"
        Me.TextBoxDiFaC2.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxDiFaC2.TabIndex = 10
        '
        'TextBoxNaFaC2
        '
        Me.TextBoxNaFaC2.Location = New System.Drawing.Point(241, 99)
        Me.TextBoxNaFaC2.Name = "TextBoxNaFaC2"
        Me.TextBoxNaFaC2.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNaFaC2.TabIndex = 9
        '
        'TextBoxNameC2
        '
        Me.TextBoxNameC2.Location = New System.Drawing.Point(241, 73)
        Me.TextBoxNameC2.Name = "TextBoxNameC2"
        Me.TextBoxNameC2.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNameC2.TabIndex = 8
        '
        'ButtonUseC2
        '
        Me.ButtonUseC2.Location = New System.Drawing.Point(241, 35)
        Me.ButtonUseC2.Name = "ButtonUseC2"
        Me.ButtonUseC2.Size = New System.Drawing.Size(150, 32)
        Me.ButtonUseC2.TabIndex = 7
        Me.ButtonUseC2.Text = "Charakter benutzen"
        Me.ButtonUseC2.UseVisualStyleBackColor = True
        '
        'TextBoxDiFaC1
        '
        Me.TextBoxDiFaC1.Location = New System.Drawing.Point(85, 125)
        Me.TextBoxDiFaC1.Name = "TextBoxDiFaC1"
        Me.TextBoxDiFaC1.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxDiFaC1.TabIndex = 6
        '
        'TextBoxNaFaC1
        '
        Me.TextBoxNaFaC1.Location = New System.Drawing.Point(85, 99)
        Me.TextBoxNaFaC1.Name = "TextBoxNaFaC1"
        Me.TextBoxNaFaC1.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNaFaC1.TabIndex = 5
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 102)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(70, 13)
        Me.Label71.TabIndex = 4
        Me.Label71.Text = "Namensfarbe"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 128)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(61, 13)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "Dialogfarbe"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 76)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(35, 13)
        Me.Label69.TabIndex = 2
        Me.Label69.Text = "Name"
        '
        'TextBoxNameC1
        '
        Me.TextBoxNameC1.Location = New System.Drawing.Point(85, 73)
        Me.TextBoxNameC1.Name = "TextBoxNameC1"
        Me.TextBoxNameC1.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNameC1.TabIndex = 1
        '
        'ButtonUseC1
        '
        Me.ButtonUseC1.Location = New System.Drawing.Point(85, 35)
        Me.ButtonUseC1.Name = "ButtonUseC1"
        Me.ButtonUseC1.Size = New System.Drawing.Size(150, 32)
        Me.ButtonUseC1.TabIndex = 0
        Me.ButtonUseC1.Text = "Charakter benutzen"
        Me.ButtonUseC1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Location = New System.Drawing.Point(827, 251)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(439, 104)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dialog fertigstellen"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Green
        Me.Label17.Location = New System.Drawing.Point(241, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Hinzugefügt!"
        Me.Label17.Visible = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(244, 56)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown1.TabIndex = 5
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(6, 78)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(128, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Next-Button sichtbar?"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(9, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(372, 30)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Dialog in angegebene Codezeile schreiben und weiter zur nächsten Zeile." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der Code wird in folgende Zeile geschrieben:"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(325, 56)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(108, 40)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Weiter"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 361)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1260, 145)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sourcecode Revision"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(972, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(266, 65)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "An der Markierung sollte dein Dialogzeile enden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Achte darauf das du schon o" &
    "ben beim Eingeben den" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zeilenumbruch beachtest, damit der richtige Text in der" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "richtigen Zeile steht."
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(6, 19)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(1248, 25)
        Me.TextBox3.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 95)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Namenstext:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dialogtext Zeile 1:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "Dialogtext Zeile 2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dialogtext Zeile 3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dialogtex" &
    "t Zeile 4:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label13.Location = New System.Drawing.Point(140, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 19)
        Me.Label13.TabIndex = 14
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Gainsboro
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(950, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 95)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.PictureBox3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 183)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(813, 172)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Grafikdesign"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(466, 20)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel3.TabIndex = 13
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Kein Bild"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(320, 20)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel2.TabIndex = 12
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Kein Bild"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(174, 20)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Kein Bild"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Hintergrundbild"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(9, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(213, 120)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(374, 39)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(140, 120)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(371, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "PRE-Charakterbild"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(228, 39)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(140, 120)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(225, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Charakterbild"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button36)
        Me.GroupBox3.Controls.Add(Me.Label67)
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(827, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(439, 239)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sounddesign"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(297, 165)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(136, 26)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Tastenton entfernen"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(297, 138)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(136, 26)
        Me.Button36.TabIndex = 13
        Me.Button36.Text = "Tastenton wählen"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(6, 153)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(35, 13)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "none"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 138)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(58, 13)
        Me.Label68.TabIndex = 11
        Me.Label68.Text = "Tastenton:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(360, 39)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Soundeffekt wird einmal abgespielt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hintergrundmusik läuft in einer Dauerschleife bis n" &
    "eu gewählt oder entfernt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tastenton läuft in Schleife bis der Dialogtext vollständ" &
    "ig erschienen ist."
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(297, 106)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 26)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Hintergrundm. entfernen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(297, 79)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(136, 26)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Hintergrundmusik wählen"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "none"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Hintergrundmusik:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(297, 47)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 26)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Soundeffekt entfernen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(297, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Soundeffekt wählen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "none"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Soundeffekt:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TextBox24)
        Me.GroupBox1.Controls.Add(Me.TextBox23)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(813, 171)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dialog/Intro"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Location = New System.Drawing.Point(382, 123)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(62, 13)
        Me.TextBox24.TabIndex = 16
        Me.TextBox24.Text = "-16777216"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Location = New System.Drawing.Point(160, 123)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(62, 13)
        Me.TextBox23.TabIndex = 14
        Me.TextBox23.Text = "-16777216"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(729, 20)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton6.TabIndex = 15
        Me.RadioButton6.Text = "Intro/Outro"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(668, 19)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton5.TabIndex = 14
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Dialog"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(382, 139)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(62, 26)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "Standard"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(160, 139)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(62, 26)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "Standard"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(6, 139)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(148, 26)
        Me.Panel1.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(228, 139)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(148, 26)
        Me.Panel2.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(170, 22)
        Me.TextBox1.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(228, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Schriftfarbe des Dialogtextes:"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(6, 48)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(800, 70)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = Global.Microsoft.VisualBasic.ChrW(13)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Schriftfarbe des Namenstextes:"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox28)
        Me.TabPage1.Controls.Add(Me.GroupBox26)
        Me.TabPage1.Controls.Add(Me.GroupBox24)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.GroupBox23)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1272, 669)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "Projekt"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label83)
        Me.GroupBox28.Controls.Add(Me.TextBox36)
        Me.GroupBox28.Controls.Add(Me.Label58)
        Me.GroupBox28.Controls.Add(Me.Button12)
        Me.GroupBox28.Controls.Add(Me.Label61)
        Me.GroupBox28.Controls.Add(Me.Label62)
        Me.GroupBox28.Location = New System.Drawing.Point(8, 380)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(625, 280)
        Me.GroupBox28.TabIndex = 10
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Projekt neu erstellen"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(166, 57)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(66, 13)
        Me.Label83.TabIndex = 7
        Me.Label83.Text = "Projektname"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(166, 73)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(190, 20)
        Me.TextBox36.TabIndex = 6
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 40)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(153, 13)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Erstellen Sie ein neues Projekt."
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(9, 56)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(151, 37)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "Erstellen"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(6, 129)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(524, 91)
        Me.Label61.TabIndex = 2
        Me.Label61.Text = resources.GetString("Label61.Text")
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Green
        Me.Label62.Location = New System.Drawing.Point(6, 96)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(60, 16)
        Me.Label62.TabIndex = 5
        Me.Label62.Text = "Erstellt!"
        Me.Label62.Visible = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label57)
        Me.GroupBox26.Location = New System.Drawing.Point(639, 380)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(625, 280)
        Me.GroupBox26.TabIndex = 5
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Credits"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(593, 208)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = resources.GetString("Label57.Text")
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.TextBox37)
        Me.GroupBox24.Controls.Add(Me.Label84)
        Me.GroupBox24.Controls.Add(Me.eastereggbox)
        Me.GroupBox24.Controls.Add(Me.CheckBox2)
        Me.GroupBox24.Controls.Add(Me.Label63)
        Me.GroupBox24.Controls.Add(Me.Label60)
        Me.GroupBox24.Controls.Add(Me.Button34)
        Me.GroupBox24.Controls.Add(Me.Label59)
        Me.GroupBox24.Location = New System.Drawing.Point(639, 94)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(625, 280)
        Me.GroupBox24.TabIndex = 1
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Projekt speichern"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(166, 73)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(190, 20)
        Me.TextBox37.TabIndex = 8
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(166, 57)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(60, 13)
        Me.Label84.TabIndex = 9
        Me.Label84.Text = "Scriptname"
        '
        'eastereggbox
        '
        Me.eastereggbox.BackgroundImage = My.Resources.Resources.elrevio_de
        Me.eastereggbox.Location = New System.Drawing.Point(526, 109)
        Me.eastereggbox.Name = "eastereggbox"
        Me.eastereggbox.Size = New System.Drawing.Size(93, 165)
        Me.eastereggbox.TabIndex = 11
        Me.eastereggbox.TabStop = False
        Me.eastereggbox.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(362, 75)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox2.TabIndex = 7
        Me.CheckBox2.Text = "Scriptende Anweisung hinzufügen."
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 129)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(512, 78)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = resources.GetString("Label63.Text")
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Green
        Me.Label60.Location = New System.Drawing.Point(6, 96)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(96, 16)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "Gespeichert!"
        Me.Label60.Visible = False
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(9, 56)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(151, 37)
        Me.Button34.TabIndex = 3
        Me.Button34.Text = "Speichern"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 40)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(172, 13)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Speichern Sie Ihr aktuelles Projekt."
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(8, 12)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(227, 36)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "GarteVex - DiEngine"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Button37)
        Me.GroupBox23.Controls.Add(Me.ListBox2)
        Me.GroupBox23.Controls.Add(Me.Label64)
        Me.GroupBox23.Controls.Add(Me.Label65)
        Me.GroupBox23.Controls.Add(Me.Button35)
        Me.GroupBox23.Controls.Add(Me.Label66)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 94)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(625, 280)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Projekt laden"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(9, 251)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(151, 23)
        Me.Button37.TabIndex = 11
        Me.Button37.Text = "Aktualisieren"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(219, 10)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(400, 264)
        Me.ListBox2.TabIndex = 10
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Green
        Me.Label64.Location = New System.Drawing.Point(6, 96)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(71, 16)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "Geladen!"
        Me.Label64.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 129)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(189, 91)
        Me.Label65.TabIndex = 8
        Me.Label65.Text = "Wähle ein bereits existierendes Projekt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und klicke auf laden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Solltest du selbst" &
    " einen Projektordner" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "erstellt oder eingefügt haben und er" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ist noch nicht sichtbar, klicke auf" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aktualisieren."
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(9, 56)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(151, 37)
        Me.Button35.TabIndex = 7
        Me.Button35.Text = "Laden"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 40)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(154, 13)
        Me.Label66.TabIndex = 6
        Me.Label66.Text = "Laden Sie Ihr aktuelles Projekt."
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(0, 26)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1280, 695)
        Me.TabControl1.TabIndex = 1
        '
        'OpenFileDialog7
        '
        Me.OpenFileDialog7.FileName = "Tastenton wählen..."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 720)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(1296, 759)
        Me.MinimumSize = New System.Drawing.Size(1296, 759)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GarteVex - DiEngine CREATOR"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.DialogPanel.ResumeLayout(False)
        Me.DialogPanel.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.eastereggbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DiEngineCreatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog5 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog6 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents NamePanel As System.Windows.Forms.Panel
    Friend WithEvents DialogPanel As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents NXButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ButtonUseC1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents eastereggbox As System.Windows.Forms.PictureBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class
