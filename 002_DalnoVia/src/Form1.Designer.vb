<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Mmenubutton = New System.Windows.Forms.Button()
        Me.READERtimer = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DBG_Panel = New System.Windows.Forms.Panel()
        Me.DBG_WERT_AKB = New System.Windows.Forms.Label()
        Me.DBG_WERT_CharPos = New System.Windows.Forms.Label()
        Me.DBG_LINE_WERT = New System.Windows.Forms.TextBox()
        Me.DBG_Label3 = New System.Windows.Forms.Label()
        Me.DBG_Label2 = New System.Windows.Forms.Label()
        Me.DBG_Button2 = New System.Windows.Forms.Button()
        Me.DBG_Button1 = New System.Windows.Forms.Button()
        Me.DBG_TextBox2 = New System.Windows.Forms.TextBox()
        Me.DBG_TextBox1 = New System.Windows.Forms.TextBox()
        Me.DBG_Label1 = New System.Windows.Forms.Label()
        Me.DBG_SYS_TXT = New System.Windows.Forms.Label()
        Me.DBG_OS_VERS_WERT = New System.Windows.Forms.Label()
        Me.DBG_OS_NAME_WERT = New System.Windows.Forms.Label()
        Me.DBG_RAM_WERT = New System.Windows.Forms.Label()
        Me.DBG_RAM_TXT = New System.Windows.Forms.Label()
        Me.DBG_CPU_WERT = New System.Windows.Forms.Label()
        Me.DBG_CPU_TXT = New System.Windows.Forms.Label()
        Me.DBG_TIMER_1 = New System.Windows.Forms.Timer(Me.components)
        Me.MPanel = New System.Windows.Forms.Panel()
        Me.MOPanel2 = New System.Windows.Forms.Panel()
        Me.MListBox2 = New System.Windows.Forms.ListBox()
        Me.MButton5_1 = New System.Windows.Forms.Button()
        Me.MButton6 = New System.Windows.Forms.Button()
        Me.MButton5 = New System.Windows.Forms.Button()
        Me.MListBox1 = New System.Windows.Forms.ListBox()
        Me.MOLabel2 = New System.Windows.Forms.Label()
        Me.MOPanel3 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MTrackBar3 = New System.Windows.Forms.TrackBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MTrackBarM = New System.Windows.Forms.TrackBar()
        Me.MTrackBar2 = New System.Windows.Forms.TrackBar()
        Me.MTrackBar1 = New System.Windows.Forms.TrackBar()
        Me.MOLabel3 = New System.Windows.Forms.Label()
        Me.MOPanel4 = New System.Windows.Forms.Panel()
        Me.MOLabel4 = New System.Windows.Forms.Label()
        Me.eastereggbox = New System.Windows.Forms.PictureBox()
        Me.MOPanel1 = New System.Windows.Forms.Panel()
        Me.MOLabel1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MButton4 = New System.Windows.Forms.Button()
        Me.MButton3 = New System.Windows.Forms.Button()
        Me.MButton2 = New System.Windows.Forms.Button()
        Me.MButton1 = New System.Windows.Forms.Button()
        Me.MLabel = New System.Windows.Forms.Label()
        Me.MDesignPanel = New System.Windows.Forms.Panel()
        Me.MLabelVersion = New System.Windows.Forms.Label()
        Me.MAxWindowsMediaPlayerM = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer3 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.NamePanel = New System.Windows.Forms.Panel()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.DialogPanel = New System.Windows.Forms.Panel()
        Me.OPLA1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.OPLA4 = New System.Windows.Forms.Label()
        Me.OPLA3 = New System.Windows.Forms.Label()
        Me.OPLA2 = New System.Windows.Forms.Label()
        Me.DialogLabel = New System.Windows.Forms.Label()
        Me.FrontPicBox = New System.Windows.Forms.PictureBox()
        Me.NXButton = New System.Windows.Forms.Button()
        Me.DBG_Panel.SuspendLayout()
        Me.MPanel.SuspendLayout()
        Me.MOPanel2.SuspendLayout()
        Me.MOPanel3.SuspendLayout()
        CType(Me.MTrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTrackBarM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MOPanel4.SuspendLayout()
        CType(Me.eastereggbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MOPanel1.SuspendLayout()
        Me.MDesignPanel.SuspendLayout()
        CType(Me.MAxWindowsMediaPlayerM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NamePanel.SuspendLayout()
        Me.DialogPanel.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrontPicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1107, 544)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "---"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1107, 531)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "---"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1107, 518)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "---"
        Me.Label1.Visible = False
        '
        'Mmenubutton
        '
        Me.Mmenubutton.BackColor = System.Drawing.Color.Transparent
        Me.Mmenubutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mmenubutton.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mmenubutton.ForeColor = System.Drawing.Color.White
        Me.Mmenubutton.Location = New System.Drawing.Point(1350, 0)
        Me.Mmenubutton.Name = "Mmenubutton"
        Me.Mmenubutton.Size = New System.Drawing.Size(50, 25)
        Me.Mmenubutton.TabIndex = 12
        Me.Mmenubutton.Text = "Menü"
        Me.Mmenubutton.UseVisualStyleBackColor = False
        '
        'READERtimer
        '
        Me.READERtimer.Interval = 17
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1230, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 25)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Menü"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DBG_Panel
        '
        Me.DBG_Panel.BackColor = System.Drawing.SystemColors.Control
        Me.DBG_Panel.Controls.Add(Me.DBG_WERT_AKB)
        Me.DBG_Panel.Controls.Add(Me.DBG_WERT_CharPos)
        Me.DBG_Panel.Controls.Add(Me.DBG_LINE_WERT)
        Me.DBG_Panel.Controls.Add(Me.DBG_Label3)
        Me.DBG_Panel.Controls.Add(Me.DBG_Label2)
        Me.DBG_Panel.Controls.Add(Me.DBG_Button2)
        Me.DBG_Panel.Controls.Add(Me.DBG_Button1)
        Me.DBG_Panel.Controls.Add(Me.DBG_TextBox2)
        Me.DBG_Panel.Controls.Add(Me.DBG_TextBox1)
        Me.DBG_Panel.Controls.Add(Me.DBG_Label1)
        Me.DBG_Panel.Controls.Add(Me.DBG_SYS_TXT)
        Me.DBG_Panel.Controls.Add(Me.DBG_OS_VERS_WERT)
        Me.DBG_Panel.Controls.Add(Me.DBG_OS_NAME_WERT)
        Me.DBG_Panel.Controls.Add(Me.DBG_RAM_WERT)
        Me.DBG_Panel.Controls.Add(Me.DBG_RAM_TXT)
        Me.DBG_Panel.Controls.Add(Me.DBG_CPU_WERT)
        Me.DBG_Panel.Controls.Add(Me.DBG_CPU_TXT)
        Me.DBG_Panel.Location = New System.Drawing.Point(0, 0)
        Me.DBG_Panel.Name = "DBG_Panel"
        Me.DBG_Panel.Size = New System.Drawing.Size(1230, 94)
        Me.DBG_Panel.TabIndex = 15
        Me.DBG_Panel.Visible = False
        '
        'DBG_WERT_AKB
        '
        Me.DBG_WERT_AKB.AutoSize = True
        Me.DBG_WERT_AKB.Location = New System.Drawing.Point(638, 73)
        Me.DBG_WERT_AKB.Name = "DBG_WERT_AKB"
        Me.DBG_WERT_AKB.Size = New System.Drawing.Size(31, 13)
        Me.DBG_WERT_AKB.TabIndex = 16
        Me.DBG_WERT_AKB.Text = "none"
        '
        'DBG_WERT_CharPos
        '
        Me.DBG_WERT_CharPos.AutoSize = True
        Me.DBG_WERT_CharPos.Location = New System.Drawing.Point(587, 73)
        Me.DBG_WERT_CharPos.Name = "DBG_WERT_CharPos"
        Me.DBG_WERT_CharPos.Size = New System.Drawing.Size(31, 13)
        Me.DBG_WERT_CharPos.TabIndex = 15
        Me.DBG_WERT_CharPos.Text = "none"
        '
        'DBG_LINE_WERT
        '
        Me.DBG_LINE_WERT.BackColor = System.Drawing.SystemColors.Control
        Me.DBG_LINE_WERT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBG_LINE_WERT.Location = New System.Drawing.Point(15, 22)
        Me.DBG_LINE_WERT.Multiline = True
        Me.DBG_LINE_WERT.Name = "DBG_LINE_WERT"
        Me.DBG_LINE_WERT.ReadOnly = True
        Me.DBG_LINE_WERT.Size = New System.Drawing.Size(975, 41)
        Me.DBG_LINE_WERT.TabIndex = 14
        '
        'DBG_Label3
        '
        Me.DBG_Label3.AutoSize = True
        Me.DBG_Label3.Location = New System.Drawing.Point(314, 70)
        Me.DBG_Label3.Name = "DBG_Label3"
        Me.DBG_Label3.Size = New System.Drawing.Size(85, 13)
        Me.DBG_Label3.TabIndex = 13
        Me.DBG_Label3.Text = "Springe zu SUB:"
        '
        'DBG_Label2
        '
        Me.DBG_Label2.AutoSize = True
        Me.DBG_Label2.Location = New System.Drawing.Point(12, 70)
        Me.DBG_Label2.Name = "DBG_Label2"
        Me.DBG_Label2.Size = New System.Drawing.Size(86, 13)
        Me.DBG_Label2.TabIndex = 12
        Me.DBG_Label2.Text = "Springe zu Zeile:"
        '
        'DBG_Button2
        '
        Me.DBG_Button2.Location = New System.Drawing.Point(511, 66)
        Me.DBG_Button2.Name = "DBG_Button2"
        Me.DBG_Button2.Size = New System.Drawing.Size(70, 20)
        Me.DBG_Button2.TabIndex = 11
        Me.DBG_Button2.Text = "GO"
        Me.DBG_Button2.UseVisualStyleBackColor = True
        '
        'DBG_Button1
        '
        Me.DBG_Button1.Location = New System.Drawing.Point(211, 66)
        Me.DBG_Button1.Name = "DBG_Button1"
        Me.DBG_Button1.Size = New System.Drawing.Size(70, 20)
        Me.DBG_Button1.TabIndex = 10
        Me.DBG_Button1.Text = "GO"
        Me.DBG_Button1.UseVisualStyleBackColor = True
        '
        'DBG_TextBox2
        '
        Me.DBG_TextBox2.Location = New System.Drawing.Point(405, 67)
        Me.DBG_TextBox2.Name = "DBG_TextBox2"
        Me.DBG_TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.DBG_TextBox2.TabIndex = 9
        '
        'DBG_TextBox1
        '
        Me.DBG_TextBox1.Location = New System.Drawing.Point(105, 66)
        Me.DBG_TextBox1.Name = "DBG_TextBox1"
        Me.DBG_TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.DBG_TextBox1.TabIndex = 8
        '
        'DBG_Label1
        '
        Me.DBG_Label1.AutoSize = True
        Me.DBG_Label1.Location = New System.Drawing.Point(12, 6)
        Me.DBG_Label1.Name = "DBG_Label1"
        Me.DBG_Label1.Size = New System.Drawing.Size(497, 13)
        Me.DBG_Label1.TabIndex = 7
        Me.DBG_Label1.Text = "Die Nutzung der Debug-Funktionen ""Springe zu Zeile"" und ""Springe zu SUB"" kann Fehle" & _
    "r verursachen."
        '
        'DBG_SYS_TXT
        '
        Me.DBG_SYS_TXT.AutoSize = True
        Me.DBG_SYS_TXT.Location = New System.Drawing.Point(1050, 8)
        Me.DBG_SYS_TXT.Name = "DBG_SYS_TXT"
        Me.DBG_SYS_TXT.Size = New System.Drawing.Size(71, 13)
        Me.DBG_SYS_TXT.TabIndex = 6
        Me.DBG_SYS_TXT.Text = "Systemdaten:"
        '
        'DBG_OS_VERS_WERT
        '
        Me.DBG_OS_VERS_WERT.AutoSize = True
        Me.DBG_OS_VERS_WERT.Location = New System.Drawing.Point(1050, 42)
        Me.DBG_OS_VERS_WERT.Name = "DBG_OS_VERS_WERT"
        Me.DBG_OS_VERS_WERT.Size = New System.Drawing.Size(31, 13)
        Me.DBG_OS_VERS_WERT.TabIndex = 5
        Me.DBG_OS_VERS_WERT.Text = "none"
        '
        'DBG_OS_NAME_WERT
        '
        Me.DBG_OS_NAME_WERT.AutoSize = True
        Me.DBG_OS_NAME_WERT.Location = New System.Drawing.Point(1050, 26)
        Me.DBG_OS_NAME_WERT.Name = "DBG_OS_NAME_WERT"
        Me.DBG_OS_NAME_WERT.Size = New System.Drawing.Size(31, 13)
        Me.DBG_OS_NAME_WERT.TabIndex = 4
        Me.DBG_OS_NAME_WERT.Text = "none"
        '
        'DBG_RAM_WERT
        '
        Me.DBG_RAM_WERT.AutoSize = True
        Me.DBG_RAM_WERT.Location = New System.Drawing.Point(1090, 74)
        Me.DBG_RAM_WERT.Name = "DBG_RAM_WERT"
        Me.DBG_RAM_WERT.Size = New System.Drawing.Size(31, 13)
        Me.DBG_RAM_WERT.TabIndex = 3
        Me.DBG_RAM_WERT.Text = "none"
        '
        'DBG_RAM_TXT
        '
        Me.DBG_RAM_TXT.AutoSize = True
        Me.DBG_RAM_TXT.Location = New System.Drawing.Point(1050, 74)
        Me.DBG_RAM_TXT.Name = "DBG_RAM_TXT"
        Me.DBG_RAM_TXT.Size = New System.Drawing.Size(34, 13)
        Me.DBG_RAM_TXT.TabIndex = 2
        Me.DBG_RAM_TXT.Text = "RAM:"
        '
        'DBG_CPU_WERT
        '
        Me.DBG_CPU_WERT.AutoSize = True
        Me.DBG_CPU_WERT.Location = New System.Drawing.Point(1090, 58)
        Me.DBG_CPU_WERT.Name = "DBG_CPU_WERT"
        Me.DBG_CPU_WERT.Size = New System.Drawing.Size(31, 13)
        Me.DBG_CPU_WERT.TabIndex = 1
        Me.DBG_CPU_WERT.Text = "none"
        '
        'DBG_CPU_TXT
        '
        Me.DBG_CPU_TXT.AutoSize = True
        Me.DBG_CPU_TXT.Location = New System.Drawing.Point(1050, 58)
        Me.DBG_CPU_TXT.Name = "DBG_CPU_TXT"
        Me.DBG_CPU_TXT.Size = New System.Drawing.Size(32, 13)
        Me.DBG_CPU_TXT.TabIndex = 0
        Me.DBG_CPU_TXT.Text = "CPU:"
        '
        'DBG_TIMER_1
        '
        Me.DBG_TIMER_1.Interval = 500
        '
        'MPanel
        '
        Me.MPanel.BackColor = System.Drawing.SystemColors.Control
        Me.MPanel.BackgroundImage = CType(resources.GetObject("MPanel.BackgroundImage"), System.Drawing.Image)
        Me.MPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MPanel.Controls.Add(Me.MOPanel2)
        Me.MPanel.Controls.Add(Me.MOPanel3)
        Me.MPanel.Controls.Add(Me.MOPanel4)
        Me.MPanel.Controls.Add(Me.MOPanel1)
        Me.MPanel.Controls.Add(Me.Button2)
        Me.MPanel.Controls.Add(Me.MButton4)
        Me.MPanel.Controls.Add(Me.MButton3)
        Me.MPanel.Controls.Add(Me.MButton2)
        Me.MPanel.Controls.Add(Me.MButton1)
        Me.MPanel.Controls.Add(Me.MLabel)
        Me.MPanel.Controls.Add(Me.MDesignPanel)
        Me.MPanel.Controls.Add(Me.MAxWindowsMediaPlayerM)
        Me.MPanel.Controls.Add(Me.AxWindowsMediaPlayer3)
        Me.MPanel.Location = New System.Drawing.Point(0, 0)
        Me.MPanel.Name = "MPanel"
        Me.MPanel.Size = New System.Drawing.Size(1280, 720)
        Me.MPanel.TabIndex = 11
        '
        'MOPanel2
        '
        Me.MOPanel2.BackColor = System.Drawing.Color.Transparent
        Me.MOPanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MOPanel2.Controls.Add(Me.MListBox2)
        Me.MOPanel2.Controls.Add(Me.MButton5_1)
        Me.MOPanel2.Controls.Add(Me.MButton6)
        Me.MOPanel2.Controls.Add(Me.MButton5)
        Me.MOPanel2.Controls.Add(Me.MListBox1)
        Me.MOPanel2.Controls.Add(Me.MOLabel2)
        Me.MOPanel2.Location = New System.Drawing.Point(222, 183)
        Me.MOPanel2.Name = "MOPanel2"
        Me.MOPanel2.Size = New System.Drawing.Size(1000, 525)
        Me.MOPanel2.TabIndex = 7
        Me.MOPanel2.Visible = False
        '
        'MListBox2
        '
        Me.MListBox2.BackColor = System.Drawing.Color.Black
        Me.MListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MListBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MListBox2.ForeColor = System.Drawing.Color.White
        Me.MListBox2.FormattingEnabled = True
        Me.MListBox2.ItemHeight = 18
        Me.MListBox2.Location = New System.Drawing.Point(3, 305)
        Me.MListBox2.Name = "MListBox2"
        Me.MListBox2.Size = New System.Drawing.Size(698, 126)
        Me.MListBox2.TabIndex = 11
        Me.MListBox2.Visible = False
        '
        'MButton5_1
        '
        Me.MButton5_1.BackColor = System.Drawing.Color.Transparent
        Me.MButton5_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MButton5_1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MButton5_1.ForeColor = System.Drawing.Color.White
        Me.MButton5_1.Location = New System.Drawing.Point(163, 446)
        Me.MButton5_1.Name = "MButton5_1"
        Me.MButton5_1.Size = New System.Drawing.Size(150, 35)
        Me.MButton5_1.TabIndex = 10
        Me.MButton5_1.Text = "Fortsetzen"
        Me.MButton5_1.UseVisualStyleBackColor = False
        Me.MButton5_1.Visible = False
        '
        'MButton6
        '
        Me.MButton6.BackColor = System.Drawing.Color.Transparent
        Me.MButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MButton6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MButton6.ForeColor = System.Drawing.Color.White
        Me.MButton6.Location = New System.Drawing.Point(7, 485)
        Me.MButton6.Name = "MButton6"
        Me.MButton6.Size = New System.Drawing.Size(150, 35)
        Me.MButton6.TabIndex = 9
        Me.MButton6.Text = "Aktualisieren"
        Me.MButton6.UseVisualStyleBackColor = False
        '
        'MButton5
        '
        Me.MButton5.BackColor = System.Drawing.Color.Transparent
        Me.MButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MButton5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MButton5.ForeColor = System.Drawing.Color.White
        Me.MButton5.Location = New System.Drawing.Point(7, 446)
        Me.MButton5.Name = "MButton5"
        Me.MButton5.Size = New System.Drawing.Size(150, 35)
        Me.MButton5.TabIndex = 8
        Me.MButton5.Text = "Spielen"
        Me.MButton5.UseVisualStyleBackColor = False
        '
        'MListBox1
        '
        Me.MListBox1.BackColor = System.Drawing.Color.Black
        Me.MListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MListBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MListBox1.ForeColor = System.Drawing.Color.White
        Me.MListBox1.FormattingEnabled = True
        Me.MListBox1.ItemHeight = 18
        Me.MListBox1.Location = New System.Drawing.Point(3, 31)
        Me.MListBox1.Name = "MListBox1"
        Me.MListBox1.Size = New System.Drawing.Size(698, 270)
        Me.MListBox1.TabIndex = 4
        '
        'MOLabel2
        '
        Me.MOLabel2.AutoSize = True
        Me.MOLabel2.BackColor = System.Drawing.Color.Transparent
        Me.MOLabel2.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOLabel2.ForeColor = System.Drawing.Color.White
        Me.MOLabel2.Location = New System.Drawing.Point(3, 6)
        Me.MOLabel2.Name = "MOLabel2"
        Me.MOLabel2.Size = New System.Drawing.Size(162, 22)
        Me.MOLabel2.TabIndex = 3
        Me.MOLabel2.Text = "Installierte Spiele:"
        '
        'MOPanel3
        '
        Me.MOPanel3.BackColor = System.Drawing.Color.Transparent
        Me.MOPanel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MOPanel3.Controls.Add(Me.Button4)
        Me.MOPanel3.Controls.Add(Me.Label9)
        Me.MOPanel3.Controls.Add(Me.MTrackBar3)
        Me.MOPanel3.Controls.Add(Me.Label8)
        Me.MOPanel3.Controls.Add(Me.Button3)
        Me.MOPanel3.Controls.Add(Me.Label6)
        Me.MOPanel3.Controls.Add(Me.Label5)
        Me.MOPanel3.Controls.Add(Me.Label4)
        Me.MOPanel3.Controls.Add(Me.CheckBox1)
        Me.MOPanel3.Controls.Add(Me.MTrackBarM)
        Me.MOPanel3.Controls.Add(Me.MTrackBar2)
        Me.MOPanel3.Controls.Add(Me.MTrackBar1)
        Me.MOPanel3.Controls.Add(Me.MOLabel3)
        Me.MOPanel3.Location = New System.Drawing.Point(222, 183)
        Me.MOPanel3.Name = "MOPanel3"
        Me.MOPanel3.Size = New System.Drawing.Size(1000, 525)
        Me.MOPanel3.TabIndex = 7
        Me.MOPanel3.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Century Gothic", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(7, 383)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(188, 29)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "Standard Einstellungen"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(3, 315)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(246, 22)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Spiel - Tastentonlautstärke"
        '
        'MTrackBar3
        '
        Me.MTrackBar3.BackColor = System.Drawing.Color.Black
        Me.MTrackBar3.LargeChange = 10
        Me.MTrackBar3.Location = New System.Drawing.Point(3, 340)
        Me.MTrackBar3.Maximum = 100
        Me.MTrackBar3.Name = "MTrackBar3"
        Me.MTrackBar3.Size = New System.Drawing.Size(298, 45)
        Me.MTrackBar3.SmallChange = 5
        Me.MTrackBar3.TabIndex = 14
        Me.MTrackBar3.TickFrequency = 20
        Me.MTrackBar3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.MTrackBar3.Value = 100
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(4, 490)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(774, 17)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "GarteVex - DiEngine Creator wird im gleichem Verzeichnis abgelegt und gestartet, wo " & _
    "du GarteVex - DiEngine gestartet hast." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(3, 446)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(400, 35)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "GarteVex - DiEngine CREATOR entpacken und starten."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(3, 227)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(205, 22)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Spiel - Musiklautstärke"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(218, 22)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Menü - Musiklautstärke"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(207, 22)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Spiel - Effektlautstärke"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(201, 388)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(126, 21)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Debug Anzeige"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'MTrackBarM
        '
        Me.MTrackBarM.BackColor = System.Drawing.Color.Black
        Me.MTrackBarM.LargeChange = 10
        Me.MTrackBarM.Location = New System.Drawing.Point(3, 76)
        Me.MTrackBarM.Maximum = 100
        Me.MTrackBarM.Name = "MTrackBarM"
        Me.MTrackBarM.Size = New System.Drawing.Size(298, 45)
        Me.MTrackBarM.SmallChange = 5
        Me.MTrackBarM.TabIndex = 7
        Me.MTrackBarM.TickFrequency = 20
        Me.MTrackBarM.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.MTrackBarM.Value = 100
        '
        'MTrackBar2
        '
        Me.MTrackBar2.BackColor = System.Drawing.Color.Black
        Me.MTrackBar2.LargeChange = 10
        Me.MTrackBar2.Location = New System.Drawing.Point(3, 252)
        Me.MTrackBar2.Maximum = 100
        Me.MTrackBar2.Name = "MTrackBar2"
        Me.MTrackBar2.Size = New System.Drawing.Size(298, 45)
        Me.MTrackBar2.SmallChange = 5
        Me.MTrackBar2.TabIndex = 5
        Me.MTrackBar2.TickFrequency = 20
        Me.MTrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.MTrackBar2.Value = 100
        '
        'MTrackBar1
        '
        Me.MTrackBar1.BackColor = System.Drawing.Color.Black
        Me.MTrackBar1.LargeChange = 10
        Me.MTrackBar1.Location = New System.Drawing.Point(3, 164)
        Me.MTrackBar1.Maximum = 100
        Me.MTrackBar1.Name = "MTrackBar1"
        Me.MTrackBar1.Size = New System.Drawing.Size(298, 45)
        Me.MTrackBar1.SmallChange = 5
        Me.MTrackBar1.TabIndex = 4
        Me.MTrackBar1.TickFrequency = 20
        Me.MTrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.MTrackBar1.Value = 100
        '
        'MOLabel3
        '
        Me.MOLabel3.AutoSize = True
        Me.MOLabel3.BackColor = System.Drawing.Color.Transparent
        Me.MOLabel3.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOLabel3.ForeColor = System.Drawing.Color.White
        Me.MOLabel3.Location = New System.Drawing.Point(3, 6)
        Me.MOLabel3.Name = "MOLabel3"
        Me.MOLabel3.Size = New System.Drawing.Size(98, 22)
        Me.MOLabel3.TabIndex = 3
        Me.MOLabel3.Text = "Optionen"
        '
        'MOPanel4
        '
        Me.MOPanel4.BackColor = System.Drawing.Color.Transparent
        Me.MOPanel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MOPanel4.Controls.Add(Me.MOLabel4)
        Me.MOPanel4.Controls.Add(Me.eastereggbox)
        Me.MOPanel4.Location = New System.Drawing.Point(222, 183)
        Me.MOPanel4.Name = "MOPanel4"
        Me.MOPanel4.Size = New System.Drawing.Size(1000, 525)
        Me.MOPanel4.TabIndex = 8
        Me.MOPanel4.Visible = False
        '
        'MOLabel4
        '
        Me.MOLabel4.AutoSize = True
        Me.MOLabel4.BackColor = System.Drawing.Color.Transparent
        Me.MOLabel4.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOLabel4.ForeColor = System.Drawing.Color.White
        Me.MOLabel4.Location = New System.Drawing.Point(3, 6)
        Me.MOLabel4.Name = "MOLabel4"
        Me.MOLabel4.Size = New System.Drawing.Size(850, 374)
        Me.MOLabel4.TabIndex = 3
        Me.MOLabel4.Text = resources.GetString("MOLabel4.Text")
        '
        'eastereggbox
        '
        Me.eastereggbox.BackColor = System.Drawing.Color.Transparent
        Me.eastereggbox.BackgroundImage = Global.DalnoVia.My.Resources.Resources.elrevio_de
        Me.eastereggbox.Location = New System.Drawing.Point(902, 6)
        Me.eastereggbox.Name = "eastereggbox"
        Me.eastereggbox.Size = New System.Drawing.Size(93, 165)
        Me.eastereggbox.TabIndex = 11
        Me.eastereggbox.TabStop = False
        Me.eastereggbox.Visible = False
        '
        'MOPanel1
        '
        Me.MOPanel1.BackColor = System.Drawing.Color.Transparent
        Me.MOPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MOPanel1.Controls.Add(Me.MOLabel1)
        Me.MOPanel1.Location = New System.Drawing.Point(222, 183)
        Me.MOPanel1.Name = "MOPanel1"
        Me.MOPanel1.Size = New System.Drawing.Size(1000, 525)
        Me.MOPanel1.TabIndex = 6
        '
        'MOLabel1
        '
        Me.MOLabel1.AutoSize = True
        Me.MOLabel1.BackColor = System.Drawing.Color.Transparent
        Me.MOLabel1.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOLabel1.ForeColor = System.Drawing.Color.White
        Me.MOLabel1.Location = New System.Drawing.Point(3, 6)
        Me.MOLabel1.Name = "MOLabel1"
        Me.MOLabel1.Size = New System.Drawing.Size(983, 352)
        Me.MOLabel1.TabIndex = 3
        Me.MOLabel1.Text = resources.GetString("MOLabel1.Text")
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(12, 673)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 35)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Beenden"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'MButton4
        '
        Me.MButton4.BackColor = System.Drawing.Color.Transparent
        Me.MButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MButton4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MButton4.ForeColor = System.Drawing.Color.White
        Me.MButton4.Location = New System.Drawing.Point(12, 629)
        Me.MButton4.Name = "MButton4"
        Me.MButton4.Size = New System.Drawing.Size(150, 35)
        Me.MButton4.TabIndex = 5
        Me.MButton4.Text = "Credits"
        Me.MButton4.UseVisualStyleBackColor = False
        '
        'MButton3
        '
        Me.MButton3.BackColor = System.Drawing.Color.Transparent
        Me.MButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MButton3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MButton3.ForeColor = System.Drawing.Color.White
        Me.MButton3.Location = New System.Drawing.Point(12, 265)
        Me.MButton3.Name = "MButton3"
        Me.MButton3.Size = New System.Drawing.Size(150, 35)
        Me.MButton3.TabIndex = 4
        Me.MButton3.Text = "Optionen"
        Me.MButton3.UseVisualStyleBackColor = False
        '
        'MButton2
        '
        Me.MButton2.BackColor = System.Drawing.Color.Transparent
        Me.MButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MButton2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MButton2.ForeColor = System.Drawing.Color.White
        Me.MButton2.Location = New System.Drawing.Point(12, 224)
        Me.MButton2.Name = "MButton2"
        Me.MButton2.Size = New System.Drawing.Size(150, 35)
        Me.MButton2.TabIndex = 3
        Me.MButton2.Text = "Spiele"
        Me.MButton2.UseVisualStyleBackColor = False
        '
        'MButton1
        '
        Me.MButton1.BackColor = System.Drawing.Color.Transparent
        Me.MButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MButton1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MButton1.ForeColor = System.Drawing.Color.White
        Me.MButton1.Location = New System.Drawing.Point(12, 183)
        Me.MButton1.Name = "MButton1"
        Me.MButton1.Size = New System.Drawing.Size(150, 35)
        Me.MButton1.TabIndex = 2
        Me.MButton1.Text = "Startseite"
        Me.MButton1.UseVisualStyleBackColor = False
        '
        'MLabel
        '
        Me.MLabel.AutoSize = True
        Me.MLabel.BackColor = System.Drawing.Color.Black
        Me.MLabel.Font = New System.Drawing.Font("Century Gothic", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MLabel.ForeColor = System.Drawing.Color.Transparent
        Me.MLabel.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MLabel.Location = New System.Drawing.Point(0, 0)
        Me.MLabel.Name = "MLabel"
        Me.MLabel.Size = New System.Drawing.Size(527, 63)
        Me.MLabel.TabIndex = 1
        Me.MLabel.Text = "  GarteVex - DiEngine  "
        '
        'MDesignPanel
        '
        Me.MDesignPanel.BackColor = System.Drawing.Color.White
        Me.MDesignPanel.Controls.Add(Me.MLabelVersion)
        Me.MDesignPanel.ForeColor = System.Drawing.Color.White
        Me.MDesignPanel.Location = New System.Drawing.Point(45, 50)
        Me.MDesignPanel.Name = "MDesignPanel"
        Me.MDesignPanel.Size = New System.Drawing.Size(439, 37)
        Me.MDesignPanel.TabIndex = 0
        '
        'MLabelVersion
        '
        Me.MLabelVersion.AutoSize = True
        Me.MLabelVersion.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MLabelVersion.ForeColor = System.Drawing.Color.Gray
        Me.MLabelVersion.Location = New System.Drawing.Point(6, 16)
        Me.MLabelVersion.Name = "MLabelVersion"
        Me.MLabelVersion.Size = New System.Drawing.Size(349, 17)
        Me.MLabelVersion.TabIndex = 2
        Me.MLabelVersion.Text = "Version: BETA 2.00.01 (Freie Version für portal.example)"
        '
        'MAxWindowsMediaPlayerM
        '
        Me.MAxWindowsMediaPlayerM.Enabled = True
        Me.MAxWindowsMediaPlayerM.Location = New System.Drawing.Point(1380, 689)
        Me.MAxWindowsMediaPlayerM.Name = "MAxWindowsMediaPlayerM"
        Me.MAxWindowsMediaPlayerM.OcxState = CType(resources.GetObject("MAxWindowsMediaPlayerM.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MAxWindowsMediaPlayerM.Size = New System.Drawing.Size(8, 8)
        Me.MAxWindowsMediaPlayerM.TabIndex = 9
        Me.MAxWindowsMediaPlayerM.Visible = False
        '
        'AxWindowsMediaPlayer3
        '
        Me.AxWindowsMediaPlayer3.Enabled = True
        Me.AxWindowsMediaPlayer3.Location = New System.Drawing.Point(96, 67)
        Me.AxWindowsMediaPlayer3.Name = "AxWindowsMediaPlayer3"
        Me.AxWindowsMediaPlayer3.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer3.Size = New System.Drawing.Size(10, 10)
        Me.AxWindowsMediaPlayer3.TabIndex = 4
        Me.AxWindowsMediaPlayer3.Visible = False
        '
        'NamePanel
        '
        Me.NamePanel.BackColor = System.Drawing.Color.Transparent
        Me.NamePanel.BackgroundImage = CType(resources.GetObject("NamePanel.BackgroundImage"), System.Drawing.Image)
        Me.NamePanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NamePanel.Controls.Add(Me.NameLabel)
        Me.NamePanel.Location = New System.Drawing.Point(50, 560)
        Me.NamePanel.Name = "NamePanel"
        Me.NamePanel.Size = New System.Drawing.Size(240, 40)
        Me.NamePanel.TabIndex = 9
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold)
        Me.NameLabel.ForeColor = System.Drawing.Color.White
        Me.NameLabel.Location = New System.Drawing.Point(3, 7)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(234, 26)
        Me.NameLabel.TabIndex = 1
        Me.NameLabel.Text = "Label1"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DialogPanel
        '
        Me.DialogPanel.BackColor = System.Drawing.Color.Transparent
        Me.DialogPanel.BackgroundImage = CType(resources.GetObject("DialogPanel.BackgroundImage"), System.Drawing.Image)
        Me.DialogPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DialogPanel.Controls.Add(Me.OPLA1)
        Me.DialogPanel.Controls.Add(Me.Label7)
        Me.DialogPanel.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.DialogPanel.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.DialogPanel.Controls.Add(Me.OPLA4)
        Me.DialogPanel.Controls.Add(Me.OPLA3)
        Me.DialogPanel.Controls.Add(Me.OPLA2)
        Me.DialogPanel.Controls.Add(Me.DialogLabel)
        Me.DialogPanel.Location = New System.Drawing.Point(50, 600)
        Me.DialogPanel.Name = "DialogPanel"
        Me.DialogPanel.Size = New System.Drawing.Size(1180, 120)
        Me.DialogPanel.TabIndex = 8
        '
        'OPLA1
        '
        Me.OPLA1.BackColor = System.Drawing.Color.Transparent
        Me.OPLA1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPLA1.Font = New System.Drawing.Font("Calibri", 15.75!)
        Me.OPLA1.ForeColor = System.Drawing.Color.White
        Me.OPLA1.Location = New System.Drawing.Point(350, 11)
        Me.OPLA1.Name = "OPLA1"
        Me.OPLA1.Size = New System.Drawing.Size(800, 25)
        Me.OPLA1.TabIndex = 8
        Me.OPLA1.Text = "OPLA1"
        Me.OPLA1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OPLA1.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1313, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(8, 8)
        Me.AxWindowsMediaPlayer1.TabIndex = 13
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(1387, 187)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(10, 10)
        Me.AxWindowsMediaPlayer2.TabIndex = 12
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'OPLA4
        '
        Me.OPLA4.BackColor = System.Drawing.Color.Transparent
        Me.OPLA4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPLA4.Font = New System.Drawing.Font("Calibri", 15.75!)
        Me.OPLA4.ForeColor = System.Drawing.Color.White
        Me.OPLA4.Location = New System.Drawing.Point(350, 86)
        Me.OPLA4.Name = "OPLA4"
        Me.OPLA4.Size = New System.Drawing.Size(800, 25)
        Me.OPLA4.TabIndex = 11
        Me.OPLA4.Text = "OPLA4"
        Me.OPLA4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OPLA4.Visible = False
        '
        'OPLA3
        '
        Me.OPLA3.BackColor = System.Drawing.Color.Transparent
        Me.OPLA3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPLA3.Font = New System.Drawing.Font("Calibri", 15.75!)
        Me.OPLA3.ForeColor = System.Drawing.Color.White
        Me.OPLA3.Location = New System.Drawing.Point(350, 61)
        Me.OPLA3.Name = "OPLA3"
        Me.OPLA3.Size = New System.Drawing.Size(800, 25)
        Me.OPLA3.TabIndex = 10
        Me.OPLA3.Text = "OPLA3"
        Me.OPLA3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OPLA3.Visible = False
        '
        'OPLA2
        '
        Me.OPLA2.BackColor = System.Drawing.Color.Transparent
        Me.OPLA2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPLA2.Font = New System.Drawing.Font("Calibri", 15.75!)
        Me.OPLA2.ForeColor = System.Drawing.Color.White
        Me.OPLA2.Location = New System.Drawing.Point(350, 36)
        Me.OPLA2.Name = "OPLA2"
        Me.OPLA2.Size = New System.Drawing.Size(800, 25)
        Me.OPLA2.TabIndex = 9
        Me.OPLA2.Text = "OPLA2"
        Me.OPLA2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OPLA2.Visible = False
        '
        'DialogLabel
        '
        Me.DialogLabel.BackColor = System.Drawing.Color.Transparent
        Me.DialogLabel.Font = New System.Drawing.Font("Calibri", 15.75!)
        Me.DialogLabel.ForeColor = System.Drawing.Color.White
        Me.DialogLabel.Location = New System.Drawing.Point(3, 7)
        Me.DialogLabel.Name = "DialogLabel"
        Me.DialogLabel.Size = New System.Drawing.Size(1174, 105)
        Me.DialogLabel.TabIndex = 2
        Me.DialogLabel.Text = "Label2"
        '
        'FrontPicBox
        '
        Me.FrontPicBox.BackColor = System.Drawing.Color.Transparent
        Me.FrontPicBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.FrontPicBox.Location = New System.Drawing.Point(290, 100)
        Me.FrontPicBox.Name = "FrontPicBox"
        Me.FrontPicBox.Size = New System.Drawing.Size(700, 500)
        Me.FrontPicBox.TabIndex = 10
        Me.FrontPicBox.TabStop = False
        '
        'NXButton
        '
        Me.NXButton.BackColor = System.Drawing.Color.Transparent
        Me.NXButton.BackgroundImage = CType(resources.GetObject("NXButton.BackgroundImage"), System.Drawing.Image)
        Me.NXButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NXButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NXButton.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NXButton.ForeColor = System.Drawing.Color.White
        Me.NXButton.Location = New System.Drawing.Point(1110, 560)
        Me.NXButton.Name = "NXButton"
        Me.NXButton.Size = New System.Drawing.Size(120, 40)
        Me.NXButton.TabIndex = 13
        Me.NXButton.Text = ">>"
        Me.NXButton.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1280, 720)
        Me.Controls.Add(Me.DBG_Panel)
        Me.Controls.Add(Me.MPanel)
        Me.Controls.Add(Me.NamePanel)
        Me.Controls.Add(Me.DialogPanel)
        Me.Controls.Add(Me.Mmenubutton)
        Me.Controls.Add(Me.FrontPicBox)
        Me.Controls.Add(Me.NXButton)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1296, 759)
        Me.MinimumSize = New System.Drawing.Size(1296, 759)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GarteVex - DiEngine"
        Me.DBG_Panel.ResumeLayout(False)
        Me.DBG_Panel.PerformLayout()
        Me.MPanel.ResumeLayout(False)
        Me.MPanel.PerformLayout()
        Me.MOPanel2.ResumeLayout(False)
        Me.MOPanel2.PerformLayout()
        Me.MOPanel3.ResumeLayout(False)
        Me.MOPanel3.PerformLayout()
        CType(Me.MTrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTrackBarM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MOPanel4.ResumeLayout(False)
        Me.MOPanel4.PerformLayout()
        CType(Me.eastereggbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MOPanel1.ResumeLayout(False)
        Me.MOPanel1.PerformLayout()
        Me.MDesignPanel.ResumeLayout(False)
        Me.MDesignPanel.PerformLayout()
        CType(Me.MAxWindowsMediaPlayerM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NamePanel.ResumeLayout(False)
        Me.DialogPanel.ResumeLayout(False)
        Me.DialogPanel.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrontPicBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FrontPicBox As System.Windows.Forms.PictureBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NamePanel As System.Windows.Forms.Panel
    Friend WithEvents DialogPanel As System.Windows.Forms.Panel
    Friend WithEvents OPLA4 As System.Windows.Forms.Label
    Friend WithEvents OPLA3 As System.Windows.Forms.Label
    Friend WithEvents OPLA2 As System.Windows.Forms.Label
    Friend WithEvents OPLA1 As System.Windows.Forms.Label
    Friend WithEvents DialogLabel As System.Windows.Forms.Label
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MPanel As System.Windows.Forms.Panel
    Friend WithEvents MLabel As System.Windows.Forms.Label
    Friend WithEvents MDesignPanel As System.Windows.Forms.Panel
    Friend WithEvents MButton4 As System.Windows.Forms.Button
    Friend WithEvents MButton3 As System.Windows.Forms.Button
    Friend WithEvents MButton2 As System.Windows.Forms.Button
    Friend WithEvents MButton1 As System.Windows.Forms.Button
    Friend WithEvents MLabelVersion As System.Windows.Forms.Label
    Friend WithEvents MOPanel1 As System.Windows.Forms.Panel
    Friend WithEvents MOLabel1 As System.Windows.Forms.Label
    Friend WithEvents MOPanel2 As System.Windows.Forms.Panel
    Friend WithEvents MOLabel2 As System.Windows.Forms.Label
    Friend WithEvents MOPanel3 As System.Windows.Forms.Panel
    Friend WithEvents MTrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents MTrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents MOLabel3 As System.Windows.Forms.Label
    Friend WithEvents MOPanel4 As System.Windows.Forms.Panel
    Friend WithEvents MOLabel4 As System.Windows.Forms.Label
    Friend WithEvents MButton6 As System.Windows.Forms.Button
    Friend WithEvents MButton5 As System.Windows.Forms.Button
    Friend WithEvents MListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents MTrackBarM As System.Windows.Forms.TrackBar
    Friend WithEvents MAxWindowsMediaPlayerM As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents MButton5_1 As System.Windows.Forms.Button
    Friend WithEvents Mmenubutton As System.Windows.Forms.Button
    Friend WithEvents READERtimer As System.Windows.Forms.Timer
    Friend WithEvents MListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NXButton As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MTrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents eastereggbox As System.Windows.Forms.PictureBox

    '   Dieser Abschnitt dient dem DEBUGGING
    Friend WithEvents DBG_Panel As System.Windows.Forms.Panel
    Friend WithEvents DBG_RAM_WERT As System.Windows.Forms.Label
    Friend WithEvents DBG_RAM_TXT As System.Windows.Forms.Label
    Friend WithEvents DBG_CPU_WERT As System.Windows.Forms.Label
    Friend WithEvents DBG_CPU_TXT As System.Windows.Forms.Label
    Friend WithEvents DBG_TIMER_1 As System.Windows.Forms.Timer
    Friend WithEvents DBG_OS_VERS_WERT As System.Windows.Forms.Label
    Friend WithEvents DBG_OS_NAME_WERT As System.Windows.Forms.Label
    Friend WithEvents DBG_Label3 As System.Windows.Forms.Label
    Friend WithEvents DBG_Label2 As System.Windows.Forms.Label
    Friend WithEvents DBG_Button2 As System.Windows.Forms.Button
    Friend WithEvents DBG_Button1 As System.Windows.Forms.Button
    Friend WithEvents DBG_TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DBG_TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DBG_Label1 As System.Windows.Forms.Label
    Friend WithEvents DBG_SYS_TXT As System.Windows.Forms.Label
    Friend WithEvents DBG_LINE_WERT As System.Windows.Forms.TextBox
    Friend WithEvents DBG_WERT_AKB As System.Windows.Forms.Label
    Friend WithEvents DBG_WERT_CharPos As System.Windows.Forms.Label

End Class
