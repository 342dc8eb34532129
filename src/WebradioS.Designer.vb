Partial Public Class WebradioS
    Inherits System.Windows.Forms.Form

    'Designeränderungen
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WebradioS))
        Me.Auslesen1 = New System.Windows.Forms.Label()
        Me.ErrorAuslesen = New System.Windows.Forms.Label()
        Me.Hilfe_Menü_Passwortabfrage = New System.Windows.Forms.Button()
        Me.Ende = New System.Windows.Forms.Button()
        Me.Minus = New System.Windows.Forms.Button()
        Me.Plus = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Play_Stop_Musikplay = New System.Windows.Forms.Button()
        Me.Meine_Version = New System.Windows.Forms.Label()
        Me.Programm_Ende = New System.Windows.Forms.Button()
        Me.Alle_Links_Löschen = New System.Windows.Forms.Button()
        Me.Link_Hinzufügen = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Auslesen2 = New System.Windows.Forms.Label()
        Me.Timer_Fehler_Auslesen = New System.Windows.Forms.Timer(Me.components)
        Me.Trackbarmessung = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TechnoBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Radio7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DanceTimeFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FanasticRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Charivari98WürzburgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioGong1069WürzburgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kronehits90sDanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Energy90sToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Just90sToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioHamburgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KronehitsGreatestHitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N_JoyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LifeRadioTirolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RockAntenneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MDRJumpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HappyFamilyRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PlayStopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.System_Tray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Spende = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LautstärkeTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PlayStopRadioTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.AxRadioPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Radiosender = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RadioLinks = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WebRadioPfad = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LadekontrollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Schalter_Button = New System.Windows.Forms.Button()
        Me.PayPalSpende = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TextBoxCleaner = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.InternetTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.AxRadioPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Auslesen1
        '
        Me.Auslesen1.AutoSize = True
        Me.Auslesen1.BackColor = System.Drawing.Color.Transparent
        Me.Auslesen1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auslesen1.ForeColor = System.Drawing.Color.Yellow
        Me.Auslesen1.Location = New System.Drawing.Point(0, 0)
        Me.Auslesen1.Name = "Auslesen1"
        Me.Auslesen1.Size = New System.Drawing.Size(349, 13)
        Me.Auslesen1.TabIndex = 80
        Me.Auslesen1.Text = "Das Webradio empfängt in moment keine Daten von Radiosender."
        Me.Auslesen1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ErrorAuslesen
        '
        Me.ErrorAuslesen.AutoSize = True
        Me.ErrorAuslesen.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorAuslesen.ForeColor = System.Drawing.Color.Red
        Me.ErrorAuslesen.Location = New System.Drawing.Point(61, 11)
        Me.ErrorAuslesen.Name = "ErrorAuslesen"
        Me.ErrorAuslesen.Size = New System.Drawing.Size(203, 23)
        Me.ErrorAuslesen.TabIndex = 81
        Me.ErrorAuslesen.Text = "ERROR MESSAGE!!!"
        Me.ErrorAuslesen.Visible = False
        '
        'Hilfe_Menü_Passwortabfrage
        '
        Me.Hilfe_Menü_Passwortabfrage.BackColor = System.Drawing.Color.Transparent
        Me.Hilfe_Menü_Passwortabfrage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hilfe_Menü_Passwortabfrage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hilfe_Menü_Passwortabfrage.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_Menü_Passwortabfrage.ForeColor = System.Drawing.Color.Gold
        Me.Hilfe_Menü_Passwortabfrage.Location = New System.Drawing.Point(132, 93)
        Me.Hilfe_Menü_Passwortabfrage.Name = "Hilfe_Menü_Passwortabfrage"
        Me.Hilfe_Menü_Passwortabfrage.Size = New System.Drawing.Size(100, 23)
        Me.Hilfe_Menü_Passwortabfrage.TabIndex = 114
        Me.Hilfe_Menü_Passwortabfrage.Text = "H i l f e  M e n ü"
        Me.Hilfe_Menü_Passwortabfrage.UseVisualStyleBackColor = False
        '
        'Ende
        '
        Me.Ende.BackColor = System.Drawing.Color.Black
        Me.Ende.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ende.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ende.Location = New System.Drawing.Point(729, 31)
        Me.Ende.Name = "Ende"
        Me.Ende.Size = New System.Drawing.Size(40, 33)
        Me.Ende.TabIndex = 125
        Me.Ende.Text = "Ende"
        Me.Ende.UseVisualStyleBackColor = False
        '
        'Minus
        '
        Me.Minus.BackColor = System.Drawing.Color.Transparent
        Me.Minus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Minus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Minus.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minus.ForeColor = System.Drawing.Color.Red
        Me.Minus.Location = New System.Drawing.Point(0, 121)
        Me.Minus.Name = "Minus"
        Me.Minus.Size = New System.Drawing.Size(30, 30)
        Me.Minus.TabIndex = 107
        Me.Minus.Text = "-"
        Me.Minus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Minus.UseVisualStyleBackColor = False
        '
        'Plus
        '
        Me.Plus.BackColor = System.Drawing.Color.Transparent
        Me.Plus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Plus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Plus.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plus.ForeColor = System.Drawing.Color.LimeGreen
        Me.Plus.Location = New System.Drawing.Point(202, 121)
        Me.Plus.Name = "Plus"
        Me.Plus.Size = New System.Drawing.Size(30, 30)
        Me.Plus.TabIndex = 108
        Me.Plus.Text = "+"
        Me.Plus.UseVisualStyleBackColor = False
        '
        'TrackBar1
        '
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBar1.Location = New System.Drawing.Point(47, 115)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(130, 45)
        Me.TrackBar1.TabIndex = 95
        Me.TrackBar1.TickFrequency = 5
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar1.Value = 50
        '
        'Play_Stop_Musikplay
        '
        Me.Play_Stop_Musikplay.BackColor = System.Drawing.Color.Green
        Me.Play_Stop_Musikplay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Play_Stop_Musikplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Play_Stop_Musikplay.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Play_Stop_Musikplay.ForeColor = System.Drawing.Color.Gold
        Me.Play_Stop_Musikplay.Location = New System.Drawing.Point(232, 93)
        Me.Play_Stop_Musikplay.Name = "Play_Stop_Musikplay"
        Me.Play_Stop_Musikplay.Size = New System.Drawing.Size(66, 36)
        Me.Play_Stop_Musikplay.TabIndex = 106
        Me.Play_Stop_Musikplay.Text = "Play"
        Me.Play_Stop_Musikplay.UseVisualStyleBackColor = False
        '
        'Meine_Version
        '
        Me.Meine_Version.AutoSize = True
        Me.Meine_Version.BackColor = System.Drawing.Color.Transparent
        Me.Meine_Version.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meine_Version.Location = New System.Drawing.Point(550, 1)
        Me.Meine_Version.Name = "Meine_Version"
        Me.Meine_Version.Size = New System.Drawing.Size(217, 12)
        Me.Meine_Version.TabIndex = 91
        Me.Meine_Version.Text = "Final v2.04 am 02.11.2018 release by Max Beispiel"
        '
        'Programm_Ende
        '
        Me.Programm_Ende.BackColor = System.Drawing.Color.Transparent
        Me.Programm_Ende.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Programm_Ende.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Programm_Ende.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Programm_Ende.ForeColor = System.Drawing.Color.Gold
        Me.Programm_Ende.Location = New System.Drawing.Point(232, 128)
        Me.Programm_Ende.Name = "Programm_Ende"
        Me.Programm_Ende.Size = New System.Drawing.Size(66, 25)
        Me.Programm_Ende.TabIndex = 105
        Me.Programm_Ende.Text = "Beenden"
        Me.Programm_Ende.UseVisualStyleBackColor = False
        '
        'Alle_Links_Löschen
        '
        Me.Alle_Links_Löschen.BackColor = System.Drawing.Color.Transparent
        Me.Alle_Links_Löschen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Alle_Links_Löschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Alle_Links_Löschen.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alle_Links_Löschen.ForeColor = System.Drawing.Color.Gold
        Me.Alle_Links_Löschen.Location = New System.Drawing.Point(650, 513)
        Me.Alle_Links_Löschen.Name = "Alle_Links_Löschen"
        Me.Alle_Links_Löschen.Size = New System.Drawing.Size(118, 24)
        Me.Alle_Links_Löschen.TabIndex = 115
        Me.Alle_Links_Löschen.Text = "Alle Links Löschen"
        Me.Alle_Links_Löschen.UseVisualStyleBackColor = False
        '
        'Link_Hinzufügen
        '
        Me.Link_Hinzufügen.BackColor = System.Drawing.Color.Transparent
        Me.Link_Hinzufügen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Link_Hinzufügen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Link_Hinzufügen.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_Hinzufügen.ForeColor = System.Drawing.Color.Gold
        Me.Link_Hinzufügen.Location = New System.Drawing.Point(540, 513)
        Me.Link_Hinzufügen.Name = "Link_Hinzufügen"
        Me.Link_Hinzufügen.Size = New System.Drawing.Size(110, 24)
        Me.Link_Hinzufügen.TabIndex = 112
        Me.Link_Hinzufügen.Text = "Link Hinzufügen"
        Me.Link_Hinzufügen.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DarkBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(400, 536)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 18)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "http://"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(609, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 19)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Eigene Playliste:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Auslesen2
        '
        Me.Auslesen2.AutoSize = True
        Me.Auslesen2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auslesen2.ForeColor = System.Drawing.Color.Gold
        Me.Auslesen2.Location = New System.Drawing.Point(0, 20)
        Me.Auslesen2.Name = "Auslesen2"
        Me.Auslesen2.Size = New System.Drawing.Size(16, 13)
        Me.Auslesen2.TabIndex = 127
        Me.Auslesen2.Text = "..."
        '
        'Timer_Fehler_Auslesen
        '
        Me.Timer_Fehler_Auslesen.Enabled = True
        Me.Timer_Fehler_Auslesen.Interval = 2000
        '
        'Trackbarmessung
        '
        Me.Trackbarmessung.AutoSize = True
        Me.Trackbarmessung.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trackbarmessung.ForeColor = System.Drawing.Color.Yellow
        Me.Trackbarmessung.Location = New System.Drawing.Point(95, 106)
        Me.Trackbarmessung.Name = "Trackbarmessung"
        Me.Trackbarmessung.Size = New System.Drawing.Size(29, 13)
        Me.Trackbarmessung.TabIndex = 128
        Me.Trackbarmessung.Text = "50%"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.Black
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TechnoBaseToolStripMenuItem, Me.Radio7ToolStripMenuItem, Me.DanceTimeFMToolStripMenuItem, Me.FanasticRadioToolStripMenuItem, Me.Charivari98WürzburgToolStripMenuItem, Me.LiveToolStripMenuItem, Me.RadioGong1069WürzburgToolStripMenuItem, Me.Kronehits90sDanceToolStripMenuItem, Me.Energy90sToolStripMenuItem, Me.Just90sToolStripMenuItem, Me.RTLToolStripMenuItem, Me.RadioHamburgToolStripMenuItem, Me.KronehitsGreatestHitsToolStripMenuItem, Me.N_JoyToolStripMenuItem, Me.LifeRadioTirolToolStripMenuItem, Me.RockAntenneToolStripMenuItem, Me.MDRJumpToolStripMenuItem, Me.HappyFamilyRadioToolStripMenuItem, Me.ToolStripMenuItem1, Me.ÖffnenToolStripMenuItem, Me.ToolStripMenuItem2, Me.PlayStopToolStripMenuItem, Me.ToolStripMenuItem3, Me.SchließenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(226, 484)
        '
        'TechnoBaseToolStripMenuItem
        '
        Me.TechnoBaseToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechnoBaseToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.TechnoBaseToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_TechnoBaseFM
        Me.TechnoBaseToolStripMenuItem.Name = "TechnoBaseToolStripMenuItem"
        Me.TechnoBaseToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.TechnoBaseToolStripMenuItem.Text = "TechnoBase"
        '
        'Radio7ToolStripMenuItem
        '
        Me.Radio7ToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio7ToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.Radio7ToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_7
        Me.Radio7ToolStripMenuItem.Name = "Radio7ToolStripMenuItem"
        Me.Radio7ToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.Radio7ToolStripMenuItem.Text = "Radio 7"
        '
        'DanceTimeFMToolStripMenuItem
        '
        Me.DanceTimeFMToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DanceTimeFMToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DanceTimeFMToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.DanceTimeFMToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_DanceTIME_FM
        Me.DanceTimeFMToolStripMenuItem.Name = "DanceTimeFMToolStripMenuItem"
        Me.DanceTimeFMToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.DanceTimeFMToolStripMenuItem.Text = "DanceTime.FM"
        '
        'FanasticRadioToolStripMenuItem
        '
        Me.FanasticRadioToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.FanasticRadioToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FanasticRadioToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.FanasticRadioToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_FantasticRadio
        Me.FanasticRadioToolStripMenuItem.Name = "FanasticRadioToolStripMenuItem"
        Me.FanasticRadioToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.FanasticRadioToolStripMenuItem.Text = "Fanastic Radio"
        '
        'Charivari98WürzburgToolStripMenuItem
        '
        Me.Charivari98WürzburgToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.Charivari98WürzburgToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Charivari98WürzburgToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.Charivari98WürzburgToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_Charivari_fm_98
        Me.Charivari98WürzburgToolStripMenuItem.Name = "Charivari98WürzburgToolStripMenuItem"
        Me.Charivari98WürzburgToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.Charivari98WürzburgToolStripMenuItem.Text = "Charivari 98 Würburg"
        '
        'LiveToolStripMenuItem
        '
        Me.LiveToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.LiveToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiveToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.LiveToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_1Live
        Me.LiveToolStripMenuItem.Name = "LiveToolStripMenuItem"
        Me.LiveToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.LiveToolStripMenuItem.Text = "1 Live"
        '
        'RadioGong1069WürzburgToolStripMenuItem
        '
        Me.RadioGong1069WürzburgToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RadioGong1069WürzburgToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGong1069WürzburgToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.RadioGong1069WürzburgToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_Gong_106_9
        Me.RadioGong1069WürzburgToolStripMenuItem.Name = "RadioGong1069WürzburgToolStripMenuItem"
        Me.RadioGong1069WürzburgToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.RadioGong1069WürzburgToolStripMenuItem.Text = "Radio Gong 106,9 Würburg"
        '
        'Kronehits90sDanceToolStripMenuItem
        '
        Me.Kronehits90sDanceToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.Kronehits90sDanceToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kronehits90sDanceToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.Kronehits90sDanceToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_KroneHit_90s_Dance
        Me.Kronehits90sDanceToolStripMenuItem.Name = "Kronehits90sDanceToolStripMenuItem"
        Me.Kronehits90sDanceToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.Kronehits90sDanceToolStripMenuItem.Text = "Kronehits90s Dance"
        '
        'Energy90sToolStripMenuItem
        '
        Me.Energy90sToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.Energy90sToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Energy90sToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.Energy90sToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_ENERGY_90s
        Me.Energy90sToolStripMenuItem.Name = "Energy90sToolStripMenuItem"
        Me.Energy90sToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.Energy90sToolStripMenuItem.Text = "Energy90s"
        '
        'Just90sToolStripMenuItem
        '
        Me.Just90sToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.Just90sToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Just90sToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.Just90sToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_laut_fm_just90s
        Me.Just90sToolStripMenuItem.Name = "Just90sToolStripMenuItem"
        Me.Just90sToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.Just90sToolStripMenuItem.Text = "Just90s"
        '
        'RTLToolStripMenuItem
        '
        Me.RTLToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RTLToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTLToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.RTLToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_89_0_RTL
        Me.RTLToolStripMenuItem.Name = "RTLToolStripMenuItem"
        Me.RTLToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.RTLToolStripMenuItem.Text = "89.0 RTL"
        '
        'RadioHamburgToolStripMenuItem
        '
        Me.RadioHamburgToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RadioHamburgToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioHamburgToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.RadioHamburgToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_Hamburg
        Me.RadioHamburgToolStripMenuItem.Name = "RadioHamburgToolStripMenuItem"
        Me.RadioHamburgToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.RadioHamburgToolStripMenuItem.Text = "Radio Hamburg"
        '
        'KronehitsGreatestHitsToolStripMenuItem
        '
        Me.KronehitsGreatestHitsToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.KronehitsGreatestHitsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KronehitsGreatestHitsToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.KronehitsGreatestHitsToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_KRONEHIT_Greatest_Hits
        Me.KronehitsGreatestHitsToolStripMenuItem.Name = "KronehitsGreatestHitsToolStripMenuItem"
        Me.KronehitsGreatestHitsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.KronehitsGreatestHitsToolStripMenuItem.Text = "Kronehits Greatest Hits"
        '
        'N_JoyToolStripMenuItem
        '
        Me.N_JoyToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.N_JoyToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_JoyToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.N_JoyToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_N_JOY
        Me.N_JoyToolStripMenuItem.Name = "N_JoyToolStripMenuItem"
        Me.N_JoyToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.N_JoyToolStripMenuItem.Text = "N_Joy"
        '
        'LifeRadioTirolToolStripMenuItem
        '
        Me.LifeRadioTirolToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.LifeRadioTirolToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LifeRadioTirolToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.LifeRadioTirolToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_Life_Radio_Tirol
        Me.LifeRadioTirolToolStripMenuItem.Name = "LifeRadioTirolToolStripMenuItem"
        Me.LifeRadioTirolToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.LifeRadioTirolToolStripMenuItem.Text = "Life Radio Tirol"
        '
        'RockAntenneToolStripMenuItem
        '
        Me.RockAntenneToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RockAntenneToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RockAntenneToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.RockAntenneToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_Rock_Antenne
        Me.RockAntenneToolStripMenuItem.Name = "RockAntenneToolStripMenuItem"
        Me.RockAntenneToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.RockAntenneToolStripMenuItem.Text = "Rock Antenne"
        '
        'MDRJumpToolStripMenuItem
        '
        Me.MDRJumpToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.MDRJumpToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MDRJumpToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.MDRJumpToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_MDR_JUMP
        Me.MDRJumpToolStripMenuItem.Name = "MDRJumpToolStripMenuItem"
        Me.MDRJumpToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.MDRJumpToolStripMenuItem.Text = "MDR Jump"
        '
        'HappyFamilyRadioToolStripMenuItem
        '
        Me.HappyFamilyRadioToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.HappyFamilyRadioToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HappyFamilyRadioToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.HappyFamilyRadioToolStripMenuItem.Image = My.Resources.Resources.Web_Radio_Elektroradio
        Me.HappyFamilyRadioToolStripMenuItem.Name = "HappyFamilyRadioToolStripMenuItem"
        Me.HappyFamilyRadioToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.HappyFamilyRadioToolStripMenuItem.Text = "Elektroradio"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(222, 6)
        '
        'ÖffnenToolStripMenuItem
        '
        Me.ÖffnenToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ÖffnenToolStripMenuItem.ForeColor = System.Drawing.Color.Lime
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ÖffnenToolStripMenuItem.Text = "Öffnen"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(222, 6)
        '
        'PlayStopToolStripMenuItem
        '
        Me.PlayStopToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStopToolStripMenuItem.ForeColor = System.Drawing.Color.Cyan
        Me.PlayStopToolStripMenuItem.Name = "PlayStopToolStripMenuItem"
        Me.PlayStopToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.PlayStopToolStripMenuItem.Text = "Pause"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(222, 6)
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchließenToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'System_Tray
        '
        Me.System_Tray.ContextMenuStrip = Me.ContextMenuStrip1
        Me.System_Tray.Icon = CType(resources.GetObject("System_Tray.Icon"), System.Drawing.Icon)
        Me.System_Tray.Text = "WebradioS"
        Me.System_Tray.Visible = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox1.ForeColor = System.Drawing.Color.Gold
        Me.TextBox1.Location = New System.Drawing.Point(444, 536)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(303, 20)
        Me.TextBox1.TabIndex = 129
        '
        'Spende
        '
        Me.Spende.BackColor = System.Drawing.Color.Red
        Me.Spende.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spende.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Spende.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Spende.Font = New System.Drawing.Font("Times New Roman", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Spende.ForeColor = System.Drawing.Color.Gold
        Me.Spende.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Spende.Location = New System.Drawing.Point(297, 128)
        Me.Spende.Name = "Spende"
        Me.Spende.Size = New System.Drawing.Size(75, 25)
        Me.Spende.TabIndex = 123
        Me.Spende.Text = "Spenden Info"
        Me.Spende.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(169, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "100%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(32, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "0%"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(0, 92)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 62)
        Me.Panel1.TabIndex = 148
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Lime
        Me.Label8.Location = New System.Drawing.Point(374, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 161
        Me.Label8.Text = "    "
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(374, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 160
        Me.Label7.Text = "    "
        '
        'LautstärkeTimer
        '
        Me.LautstärkeTimer.Enabled = True
        '
        'PlayStopRadioTimer
        '
        Me.PlayStopRadioTimer.Enabled = True
        Me.PlayStopRadioTimer.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 10
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Green
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Gold
        Me.Button33.Location = New System.Drawing.Point(400, 35)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(105, 25)
        Me.Button33.TabIndex = 153
        Me.Button33.Text = "Aufnahme Start"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Red
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.Gold
        Me.Button34.Location = New System.Drawing.Point(505, 35)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(105, 25)
        Me.Button34.TabIndex = 154
        Me.Button34.Text = "Aufnahme Stop"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button34.UseVisualStyleBackColor = False
        Me.Button34.Visible = False
        '
        'AxRadioPlayer1
        '
        Me.AxRadioPlayer1.Enabled = True
        Me.AxRadioPlayer1.Location = New System.Drawing.Point(0, 9)
        Me.AxRadioPlayer1.Name = "AxRadioPlayer1"
        Me.AxRadioPlayer1.OcxState = CType(resources.GetObject("AxRadioPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxRadioPlayer1.Size = New System.Drawing.Size(400, 128)
        Me.AxRadioPlayer1.TabIndex = 155
        '
        'ListView1
        '
        Me.ListView1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.AllowDrop = True
        Me.ListView1.BackColor = System.Drawing.Color.Black
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Radiosender, Me.RadioLinks})
        Me.ListView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.Gold
        Me.ListView1.FullRowSelect = True
        Me.ListView1.LabelEdit = True
        Me.ListView1.Location = New System.Drawing.Point(400, 62)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(369, 451)
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabIndex = 156
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Radiosender
        '
        Me.Radiosender.Text = "Radiosender:"
        Me.Radiosender.Width = 128
        '
        'RadioLinks
        '
        Me.RadioLinks.Text = "RadioLinks"
        Me.RadioLinks.Width = 297
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(406, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 157
        Me.Label5.Text = """ """
        Me.Label5.Visible = False
        '
        'WebRadioPfad
        '
        Me.WebRadioPfad.BackColor = System.Drawing.Color.Transparent
        Me.WebRadioPfad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebRadioPfad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebRadioPfad.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebRadioPfad.ForeColor = System.Drawing.Color.Gold
        Me.WebRadioPfad.Location = New System.Drawing.Point(400, 513)
        Me.WebRadioPfad.Name = "WebRadioPfad"
        Me.WebRadioPfad.Size = New System.Drawing.Size(140, 24)
        Me.WebRadioPfad.TabIndex = 158
        Me.WebRadioPfad.Text = "Webradio Pfad öffnen"
        Me.WebRadioPfad.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(406, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 159
        Me.Label6.Text = """ """
        Me.Label6.Visible = False
        '
        'LadekontrollTimer
        '
        Me.LadekontrollTimer.Enabled = True
        Me.LadekontrollTimer.Interval = 500
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.Web_Radio_DanceTIME_FM
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(200, 154)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 50)
        Me.Button3.TabIndex = 89
        Me.Button3.Text = " "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.Web_Radio_FantasticRadio
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(300, 154)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 50)
        Me.Button4.TabIndex = 87
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.Web_Radio_TechnoBaseFM
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(0, 154)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 50)
        Me.Button1.TabIndex = 90
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.Web_Radio_7
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(100, 154)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 50)
        Me.Button2.TabIndex = 88
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Schalter_Button
        '
        Me.Schalter_Button.BackColor = System.Drawing.Color.Black
        Me.Schalter_Button.BackgroundImage = My.Resources.Resources.Pfeil_links_oben
        Me.Schalter_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Schalter_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Schalter_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Schalter_Button.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Schalter_Button.ForeColor = System.Drawing.Color.Black
        Me.Schalter_Button.Location = New System.Drawing.Point(372, 128)
        Me.Schalter_Button.Name = "Schalter_Button"
        Me.Schalter_Button.Size = New System.Drawing.Size(28, 23)
        Me.Schalter_Button.TabIndex = 147
        Me.Schalter_Button.UseVisualStyleBackColor = False
        '
        'PayPalSpende
        '
        Me.PayPalSpende.BackColor = System.Drawing.Color.White
        Me.PayPalSpende.BackgroundImage = My.Resources.Resources.PaypalSpende
        Me.PayPalSpende.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PayPalSpende.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PayPalSpende.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PayPalSpende.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPalSpende.ForeColor = System.Drawing.Color.Gold
        Me.PayPalSpende.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PayPalSpende.Location = New System.Drawing.Point(297, 93)
        Me.PayPalSpende.Name = "PayPalSpende"
        Me.PayPalSpende.Size = New System.Drawing.Size(75, 35)
        Me.PayPalSpende.TabIndex = 122
        Me.PayPalSpende.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackgroundImage = My.Resources.Resources.Web_Radio_RADIO_fresh80s
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Cyan
        Me.Button29.Location = New System.Drawing.Point(0, 504)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(100, 50)
        Me.Button29.TabIndex = 140
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.BackgroundImage = My.Resources.Resources.Web_Radio_YOU_FM
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.Cyan
        Me.Button30.Location = New System.Drawing.Point(100, 504)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(100, 50)
        Me.Button30.TabIndex = 141
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.BackgroundImage = My.Resources.Resources.Web_Radio_TopHit_Radio
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Cyan
        Me.Button31.Location = New System.Drawing.Point(200, 504)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(100, 50)
        Me.Button31.TabIndex = 142
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.BackgroundImage = My.Resources.Resources.Web_Radio_RSD_Radio
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Cyan
        Me.Button32.Location = New System.Drawing.Point(300, 504)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(100, 50)
        Me.Button32.TabIndex = 143
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.BackgroundImage = My.Resources.Resources.Web_Radio_Limit_FM
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.Cyan
        Me.Button28.Location = New System.Drawing.Point(300, 454)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(100, 50)
        Me.Button28.TabIndex = 139
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.BackgroundImage = My.Resources.Resources.Web_Radio_Lifelandsstation
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.Cyan
        Me.Button27.Location = New System.Drawing.Point(200, 454)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(100, 50)
        Me.Button27.TabIndex = 138
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.BackgroundImage = My.Resources.Resources.Web_Radio_Hotmix_Radio_Dance
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.Cyan
        Me.Button26.Location = New System.Drawing.Point(100, 454)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(100, 50)
        Me.Button26.TabIndex = 137
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.BackgroundImage = My.Resources.Resources.Web_Radio_Wunschradio_FM_Dance
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.Cyan
        Me.Button25.Location = New System.Drawing.Point(0, 454)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(100, 50)
        Me.Button25.TabIndex = 136
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.BackgroundImage = My.Resources.Resources.Web_Radio_Gong_97_1
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Cyan
        Me.Button24.Location = New System.Drawing.Point(300, 404)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(100, 50)
        Me.Button24.TabIndex = 135
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.BackgroundImage = My.Resources.Resources.Web_Radio_Hotmix_Radio_Funky
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Cyan
        Me.Button23.Location = New System.Drawing.Point(200, 404)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(100, 50)
        Me.Button23.TabIndex = 134
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackgroundImage = My.Resources.Resources.Web_Radio_102_2_Radio_essen
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Cyan
        Me.Button22.Location = New System.Drawing.Point(100, 404)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(100, 50)
        Me.Button22.TabIndex = 133
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackgroundImage = My.Resources.Resources.Web_Radio_Emsvechtewelle
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Cyan
        Me.Button21.Location = New System.Drawing.Point(0, 404)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(100, 50)
        Me.Button21.TabIndex = 132
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.BackgroundImage = My.Resources.Resources.Web_Radio_NDR1
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Cyan
        Me.Button20.Location = New System.Drawing.Point(300, 354)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(100, 50)
        Me.Button20.TabIndex = 131
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.BackgroundImage = My.Resources.Resources.Web_Radio_FFN
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Cyan
        Me.Button19.Location = New System.Drawing.Point(200, 354)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(100, 50)
        Me.Button19.TabIndex = 130
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackgroundImage = My.Resources.Resources.Web_Radio_MDR_JUMP
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Cyan
        Me.Button17.Location = New System.Drawing.Point(0, 354)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(100, 50)
        Me.Button17.TabIndex = 103
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.BackgroundImage = My.Resources.Resources.Web_Radio_Elektroradio
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Cyan
        Me.Button18.Location = New System.Drawing.Point(100, 354)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(100, 50)
        Me.Button18.TabIndex = 101
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.BackgroundImage = My.Resources.Resources.Web_Radio_Rock_Antenne
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Cyan
        Me.Button16.Location = New System.Drawing.Point(300, 304)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(100, 50)
        Me.Button16.TabIndex = 104
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TextBoxCleaner
        '
        Me.TextBoxCleaner.BackColor = System.Drawing.Color.Transparent
        Me.TextBoxCleaner.BackgroundImage = My.Resources.Resources.Gelber_Pfeil_Zeigt_Nach_Links
        Me.TextBoxCleaner.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TextBoxCleaner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBoxCleaner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextBoxCleaner.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCleaner.ForeColor = System.Drawing.Color.Gold
        Me.TextBoxCleaner.Location = New System.Drawing.Point(745, 536)
        Me.TextBoxCleaner.Name = "TextBoxCleaner"
        Me.TextBoxCleaner.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxCleaner.TabIndex = 121
        Me.TextBoxCleaner.Text = "<"
        Me.TextBoxCleaner.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackgroundImage = My.Resources.Resources.Web_Radio_Life_Radio_Tirol
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Cyan
        Me.Button15.Location = New System.Drawing.Point(200, 304)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(100, 50)
        Me.Button15.TabIndex = 102
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackgroundImage = My.Resources.Resources.Web_Radio_N_JOY
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Cyan
        Me.Button14.Location = New System.Drawing.Point(100, 304)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(100, 50)
        Me.Button14.TabIndex = 100
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackgroundImage = My.Resources.Resources.Web_Radio_KRONEHIT_Greatest_Hits
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Cyan
        Me.Button13.Location = New System.Drawing.Point(0, 304)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 50)
        Me.Button13.TabIndex = 99
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.Web_Radio_Hamburg
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Cyan
        Me.Button12.Location = New System.Drawing.Point(300, 254)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 50)
        Me.Button12.TabIndex = 98
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackgroundImage = My.Resources.Resources.Web_Radio_89_0_RTL
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Cyan
        Me.Button11.Location = New System.Drawing.Point(200, 254)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 50)
        Me.Button11.TabIndex = 97
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.Web_Radio_laut_fm_just90s
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Cyan
        Me.Button10.Location = New System.Drawing.Point(100, 254)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 50)
        Me.Button10.TabIndex = 96
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.Web_Radio_ENERGY_90s
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(0, 254)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 50)
        Me.Button9.TabIndex = 94
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.Web_Radio_Gong_106_9
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(100, 204)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 50)
        Me.Button6.TabIndex = 86
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources.Web_Radio_KroneHit_90s_Dance
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(300, 204)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 50)
        Me.Button8.TabIndex = 93
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.Web_Radio_1Live
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(200, 204)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 50)
        Me.Button7.TabIndex = 92
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.Web_Radio_Charivari_fm_98
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(0, 204)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 50)
        Me.Button5.TabIndex = 85
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label9.Location = New System.Drawing.Point(0, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 34)
        Me.Label9.TabIndex = 160
        Me.Label9.Text = "Bereit"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label10.Location = New System.Drawing.Point(349, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "00:00:00"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Transparent
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Gold
        Me.Button35.Location = New System.Drawing.Point(0, 93)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(45, 23)
        Me.Button35.TabIndex = 162
        Me.Button35.Text = "I n f o"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button35.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(3, 20)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(256, 55)
        Me.TextBox2.TabIndex = 163
        Me.TextBox2.Visible = False
        '
        'Button36
        '
        Me.Button36.ForeColor = System.Drawing.Color.DarkBlue
        Me.Button36.Location = New System.Drawing.Point(184, 52)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(75, 23)
        Me.Button36.TabIndex = 164
        Me.Button36.Text = "Button36"
        Me.Button36.UseVisualStyleBackColor = True
        Me.Button36.Visible = False
        '
        'InternetTimer
        '
        Me.InternetTimer.Interval = 10000
        '
        'WebradioS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 653)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.WebRadioPfad)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Hilfe_Menü_Passwortabfrage)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Auslesen2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Spende)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Schalter_Button)
        Me.Controls.Add(Me.Plus)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Trackbarmessung)
        Me.Controls.Add(Me.Minus)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.PayPalSpende)
        Me.Controls.Add(Me.Play_Stop_Musikplay)
        Me.Controls.Add(Me.Programm_Ende)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Auslesen1)
        Me.Controls.Add(Me.ErrorAuslesen)
        Me.Controls.Add(Me.Ende)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.TextBoxCleaner)
        Me.Controls.Add(Me.Alle_Links_Löschen)
        Me.Controls.Add(Me.Link_Hinzufügen)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Meine_Version)
        Me.Controls.Add(Me.AxRadioPlayer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Cyan
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "WebradioS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Webradio_S 410; 185"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.AxRadioPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
