Partial Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	''' <summary>
	''' Disposes resources used by the form.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	Protected Overrides Sub Dispose(disposing As Boolean)
		If disposing Then
			If components IsNot Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	''' <summary>
	''' This method is required for Windows Forms designer support.
	''' Do not change the method contents inside the source code editor. The Forms designer might
	''' not be able to load this method if it was changed manually.
	''' </summary>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
		Me.tb_eingabe = New System.Windows.Forms.TextBox()
		Me.label1 = New System.Windows.Forms.Label()
		Me.tb_URL = New System.Windows.Forms.TextBox()
		Me.chkb_direkt_in_zwischenablage_kopieren = New System.Windows.Forms.CheckBox()
		Me.chkb_ausgabe_zu_beginn_leeren = New System.Windows.Forms.CheckBox()
		Me.label7 = New System.Windows.Forms.Label()
		Me.label6 = New System.Windows.Forms.Label()
		Me.numericUpDown_kapitelnummer = New System.Windows.Forms.NumericUpDown()
		Me.numericUpDown_buchnummer = New System.Windows.Forms.NumericUpDown()
		Me.label5 = New System.Windows.Forms.Label()
		Me.label4 = New System.Windows.Forms.Label()
		Me.label3 = New System.Windows.Forms.Label()
		Me.label2 = New System.Windows.Forms.Label()
		Me.tb_ausgabe = New System.Windows.Forms.TextBox()
		Me.progressbar = New System.Windows.Forms.ProgressBar()
		Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
		Me.dateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ontBereinigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.alleNummerierungenEntfernenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.beendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.hilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.bedienungsanleitungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.quelltextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ueberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.combobox_leerschlag = New System.Windows.Forms.ComboBox()
		Me.bn_neuer_inhalt_in_neue_datei_speichern = New System.Windows.Forms.Button()
		Me.groupBox1 = New System.Windows.Forms.GroupBox()
		Me.label10 = New System.Windows.Forms.Label()
		Me.label9 = New System.Windows.Forms.Label()
		Me.label8 = New System.Windows.Forms.Label()
		Me.rb_manuelle_eingabe_buch_kapitelnummerierung = New System.Windows.Forms.RadioButton()
		Me.rb_automatische_erkennung_buch_kapitelnummerierung = New System.Windows.Forms.RadioButton()
		Me.bn_datei_auswaehlen = New System.Windows.Forms.Button()
		Me.bn_textdatei_einlesen = New System.Windows.Forms.Button()
		Me.bn_durcharbeiten = New System.Windows.Forms.Button()
		Me.bn_alles_zuruecksetzen = New System.Windows.Forms.Button()
		Me.bn_ausgabe_in_zwischenablage = New System.Windows.Forms.Button()
		Me.bn_datei_ueberschreiben = New System.Windows.Forms.Button()
		Me.label11 = New System.Windows.Forms.Label()
		Me.label12 = New System.Windows.Forms.Label()
		Me.chkb_leerzeilen_entfernen = New System.Windows.Forms.CheckBox()
		CType(Me.numericUpDown_kapitelnummer,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.numericUpDown_buchnummer,System.ComponentModel.ISupportInitialize).BeginInit
		Me.menuStrip1.SuspendLayout
		Me.groupBox1.SuspendLayout
		Me.SuspendLayout
		'
		'tb_eingabe
		'
		Me.tb_eingabe.Location = New System.Drawing.Point(12, 33)
		Me.tb_eingabe.MaxLength = 1000000000
		Me.tb_eingabe.Multiline = true
		Me.tb_eingabe.Name = "tb_eingabe"
		Me.tb_eingabe.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.tb_eingabe.Size = New System.Drawing.Size(579, 148)
		Me.tb_eingabe.TabIndex = 1
		Me.tb_eingabe.WordWrap = false
		'
		'label1
		'
		Me.label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label1.Location = New System.Drawing.Point(12, 184)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(100, 23)
		Me.label1.TabIndex = 13
		Me.label1.Text = "Pfad zur Datei"
		Me.label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'tb_URL
		'
		Me.tb_URL.Location = New System.Drawing.Point(12, 216)
		Me.tb_URL.Name = "tb_URL"
		Me.tb_URL.ReadOnly = true
		Me.tb_URL.Size = New System.Drawing.Size(580, 20)
		Me.tb_URL.TabIndex = 10
		Me.tb_URL.Text = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen"
		'
		'chkb_direkt_in_zwischenablage_kopieren
		'
		Me.chkb_direkt_in_zwischenablage_kopieren.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.chkb_direkt_in_zwischenablage_kopieren.Location = New System.Drawing.Point(12, 322)
		Me.chkb_direkt_in_zwischenablage_kopieren.Name = "chkb_direkt_in_zwischenablage_kopieren"
		Me.chkb_direkt_in_zwischenablage_kopieren.Size = New System.Drawing.Size(280, 24)
		Me.chkb_direkt_in_zwischenablage_kopieren.TabIndex = 8
		Me.chkb_direkt_in_zwischenablage_kopieren.Text = "Nach Durchlauf direkt in Zwischenablage kopieren"
		Me.chkb_direkt_in_zwischenablage_kopieren.UseVisualStyleBackColor = true
		'
		'chkb_ausgabe_zu_beginn_leeren
		'
		Me.chkb_ausgabe_zu_beginn_leeren.Checked = true
		Me.chkb_ausgabe_zu_beginn_leeren.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkb_ausgabe_zu_beginn_leeren.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.chkb_ausgabe_zu_beginn_leeren.Location = New System.Drawing.Point(12, 350)
		Me.chkb_ausgabe_zu_beginn_leeren.Name = "chkb_ausgabe_zu_beginn_leeren"
		Me.chkb_ausgabe_zu_beginn_leeren.Size = New System.Drawing.Size(227, 24)
		Me.chkb_ausgabe_zu_beginn_leeren.TabIndex = 6
		Me.chkb_ausgabe_zu_beginn_leeren.Text = "Ausgabefeld jeweils zu Beginn leeren"
		Me.chkb_ausgabe_zu_beginn_leeren.UseVisualStyleBackColor = true
		'
		'label7
		'
		Me.label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label7.Location = New System.Drawing.Point(295, 45)
		Me.label7.Name = "label7"
		Me.label7.Size = New System.Drawing.Size(79, 23)
		Me.label7.TabIndex = 32
		Me.label7.Text = "Kapitelnummer"
		Me.label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'label6
		'
		Me.label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label6.Location = New System.Drawing.Point(154, 44)
		Me.label6.Name = "label6"
		Me.label6.Size = New System.Drawing.Size(73, 24)
		Me.label6.TabIndex = 31
		Me.label6.Text = "Buchnummer"
		Me.label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'numericUpDown_kapitelnummer
		'
		Me.numericUpDown_kapitelnummer.Enabled = false
		Me.numericUpDown_kapitelnummer.Location = New System.Drawing.Point(380, 48)
		Me.numericUpDown_kapitelnummer.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
		Me.numericUpDown_kapitelnummer.Name = "numericUpDown_kapitelnummer"
		Me.numericUpDown_kapitelnummer.Size = New System.Drawing.Size(56, 20)
		Me.numericUpDown_kapitelnummer.TabIndex = 5
		'
		'numericUpDown_buchnummer
		'
		Me.numericUpDown_buchnummer.Enabled = false
		Me.numericUpDown_buchnummer.Location = New System.Drawing.Point(233, 48)
		Me.numericUpDown_buchnummer.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
		Me.numericUpDown_buchnummer.Name = "numericUpDown_buchnummer"
		Me.numericUpDown_buchnummer.Size = New System.Drawing.Size(56, 20)
		Me.numericUpDown_buchnummer.TabIndex = 4
		'
		'label5
		'
		Me.label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label5.Location = New System.Drawing.Point(86, 400)
		Me.label5.Name = "label5"
		Me.label5.Size = New System.Drawing.Size(373, 23)
		Me.label5.TabIndex = 28
		Me.label5.Text = "<RXLeerschlagBuch.Kapitel.Vers>LeerschlagTextZeilenumbruch"
		Me.label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'label4
		'
		Me.label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label4.Location = New System.Drawing.Point(9, 400)
		Me.label4.Name = "label4"
		Me.label4.Size = New System.Drawing.Size(100, 23)
		Me.label4.TabIndex = 27
		Me.label4.Text = "Ausgabeformat"
		Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'label3
		'
		Me.label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label3.Location = New System.Drawing.Point(86, 377)
		Me.label3.Name = "label3"
		Me.label3.Size = New System.Drawing.Size(215, 23)
		Me.label3.TabIndex = 26
		Me.label3.Text = "Vers.LeerschlagTextZeilenumbruch"
		Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'label2
		'
		Me.label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.label2.Location = New System.Drawing.Point(9, 377)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(100, 23)
		Me.label2.TabIndex = 25
		Me.label2.Text = "Eingabeformat"
		Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'tb_ausgabe
		'
		Me.tb_ausgabe.Location = New System.Drawing.Point(12, 426)
		Me.tb_ausgabe.MaxLength = 1000000000
		Me.tb_ausgabe.Multiline = true
		Me.tb_ausgabe.Name = "tb_ausgabe"
		Me.tb_ausgabe.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.tb_ausgabe.Size = New System.Drawing.Size(579, 148)
		Me.tb_ausgabe.TabIndex = 21
		Me.tb_ausgabe.WordWrap = false
		'
		'progressbar
		'
		Me.progressbar.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.progressbar.Location = New System.Drawing.Point(423, 350)
		Me.progressbar.Name = "progressbar"
		Me.progressbar.Size = New System.Drawing.Size(168, 23)
		Me.progressbar.TabIndex = 37
		'
		'menuStrip1
		'
		Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dateiToolStripMenuItem, Me.hilfeToolStripMenuItem})
		Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.menuStrip1.Name = "menuStrip1"
		Me.menuStrip1.Size = New System.Drawing.Size(603, 24)
		Me.menuStrip1.TabIndex = 39
		Me.menuStrip1.Text = "menuStrip1"
		'
		'dateiToolStripMenuItem
		'
		Me.dateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ontBereinigenToolStripMenuItem, Me.alleNummerierungenEntfernenToolStripMenuItem, Me.beendenToolStripMenuItem})
		Me.dateiToolStripMenuItem.Name = "dateiToolStripMenuItem"
		Me.dateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
		Me.dateiToolStripMenuItem.Text = "Datei"
		'
		'ontBereinigenToolStripMenuItem
		'
		Me.ontBereinigenToolStripMenuItem.Name = "ontBereinigenToolStripMenuItem"
		Me.ontBereinigenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B),System.Windows.Forms.Keys)
		Me.ontBereinigenToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
		Me.ontBereinigenToolStripMenuItem.Text = ".ont bereinigen"
		AddHandler Me.ontBereinigenToolStripMenuItem.Click, AddressOf Me.OntBereinigenToolStripMenuItemClick
		'
		'alleNummerierungenEntfernenToolStripMenuItem
		'
		Me.alleNummerierungenEntfernenToolStripMenuItem.Name = "alleNummerierungenEntfernenToolStripMenuItem"
		Me.alleNummerierungenEntfernenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E),System.Windows.Forms.Keys)
		Me.alleNummerierungenEntfernenToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
		Me.alleNummerierungenEntfernenToolStripMenuItem.Text = "alle Nummerierungen entfernen"
		AddHandler Me.alleNummerierungenEntfernenToolStripMenuItem.Click, AddressOf Me.AlleNummerierungenEntfernenToolStripMenuItemClick
		'
		'beendenToolStripMenuItem
		'
		Me.beendenToolStripMenuItem.Name = "beendenToolStripMenuItem"
		Me.beendenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4),System.Windows.Forms.Keys)
		Me.beendenToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
		Me.beendenToolStripMenuItem.Text = "Beenden"
		AddHandler Me.beendenToolStripMenuItem.Click, AddressOf Me.BeendenToolStripMenuItemClick
		'
		'hilfeToolStripMenuItem
		'
		Me.hilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bedienungsanleitungToolStripMenuItem, Me.quelltextToolStripMenuItem, Me.ueberToolStripMenuItem})
		Me.hilfeToolStripMenuItem.Name = "hilfeToolStripMenuItem"
		Me.hilfeToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
		Me.hilfeToolStripMenuItem.Text = "Hilfe"
		'
		'bedienungsanleitungToolStripMenuItem
		'
		Me.bedienungsanleitungToolStripMenuItem.Name = "bedienungsanleitungToolStripMenuItem"
		Me.bedienungsanleitungToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
		Me.bedienungsanleitungToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.bedienungsanleitungToolStripMenuItem.Text = "Bedienungsanleitung"
		AddHandler Me.bedienungsanleitungToolStripMenuItem.Click, AddressOf Me.BedienungsanleitungToolStripMenuItemClick
		'
		'quelltextToolStripMenuItem
		'
		Me.quelltextToolStripMenuItem.Name = "quelltextToolStripMenuItem"
		Me.quelltextToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
		Me.quelltextToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.quelltextToolStripMenuItem.Text = "Quelltext"
		AddHandler Me.quelltextToolStripMenuItem.Click, AddressOf Me.QuelltextToolStripMenuItemClick
		'
		'ueberToolStripMenuItem
		'
		Me.ueberToolStripMenuItem.Name = "ueberToolStripMenuItem"
		Me.ueberToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
		Me.ueberToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.ueberToolStripMenuItem.Text = "Über"
		AddHandler Me.ueberToolStripMenuItem.Click, AddressOf Me.UeberToolStripMenuItemClick
		'
		'combobox_leerschlag
		'
		Me.combobox_leerschlag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.combobox_leerschlag.FormattingEnabled = true
		Me.combobox_leerschlag.Items.AddRange(New Object() {"Leerschlag bei allen Versen weglassen", "Leerschlag bei allen Versen hinzufügen", "automatisch Leerschlag nur bei Vers 1 weglassen"})
		Me.combobox_leerschlag.Location = New System.Drawing.Point(288, 325)
		Me.combobox_leerschlag.Name = "combobox_leerschlag"
		Me.combobox_leerschlag.Size = New System.Drawing.Size(303, 21)
		Me.combobox_leerschlag.TabIndex = 40
		'
		'bn_neuer_inhalt_in_neue_datei_speichern
		'
		Me.bn_neuer_inhalt_in_neue_datei_speichern.Location = New System.Drawing.Point(380, 580)
		Me.bn_neuer_inhalt_in_neue_datei_speichern.Name = "bn_neuer_inhalt_in_neue_datei_speichern"
		Me.bn_neuer_inhalt_in_neue_datei_speichern.Size = New System.Drawing.Size(212, 23)
		Me.bn_neuer_inhalt_in_neue_datei_speichern.TabIndex = 54
		Me.bn_neuer_inhalt_in_neue_datei_speichern.Text = "Neuer Inhalt in neue Datei abspeichern"
		Me.bn_neuer_inhalt_in_neue_datei_speichern.UseVisualStyleBackColor = true
		AddHandler Me.bn_neuer_inhalt_in_neue_datei_speichern.Click, AddressOf Me.Bn_neuer_inhalt_in_neue_datei_speichernClick
		'
		'groupBox1
		'
		Me.groupBox1.Controls.Add(Me.label10)
		Me.groupBox1.Controls.Add(Me.label9)
		Me.groupBox1.Controls.Add(Me.label8)
		Me.groupBox1.Controls.Add(Me.rb_manuelle_eingabe_buch_kapitelnummerierung)
		Me.groupBox1.Controls.Add(Me.rb_automatische_erkennung_buch_kapitelnummerierung)
		Me.groupBox1.Controls.Add(Me.label7)
		Me.groupBox1.Controls.Add(Me.numericUpDown_buchnummer)
		Me.groupBox1.Controls.Add(Me.numericUpDown_kapitelnummer)
		Me.groupBox1.Controls.Add(Me.label6)
		Me.groupBox1.Location = New System.Drawing.Point(12, 242)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(447, 74)
		Me.groupBox1.TabIndex = 56
		Me.groupBox1.TabStop = false
		Me.groupBox1.Text = "Buch- und Kapitelnummerierung"
		'
		'label10
		'
		Me.label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label10.Location = New System.Drawing.Point(353, 27)
		Me.label10.Name = "label10"
		Me.label10.Size = New System.Drawing.Size(88, 18)
		Me.label10.TabIndex = 58
		Me.label10.Text = "z.B.      ::46.1"
		Me.label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'label9
		'
		Me.label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label9.Location = New System.Drawing.Point(350, 8)
		Me.label9.Name = "label9"
		Me.label9.Size = New System.Drawing.Size(91, 23)
		Me.label9.TabIndex = 58
		Me.label9.Text = "::Buch.Kapitel"
		Me.label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'label8
		'
		Me.label8.Location = New System.Drawing.Point(154, 17)
		Me.label8.Name = "label8"
		Me.label8.Size = New System.Drawing.Size(187, 23)
		Me.label8.TabIndex = 58
		Me.label8.Text = "Syntax Kapitel vorhergehender Zeile:"
		Me.label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'rb_manuelle_eingabe_buch_kapitelnummerierung
		'
		Me.rb_manuelle_eingabe_buch_kapitelnummerierung.Location = New System.Drawing.Point(10, 44)
		Me.rb_manuelle_eingabe_buch_kapitelnummerierung.Name = "rb_manuelle_eingabe_buch_kapitelnummerierung"
		Me.rb_manuelle_eingabe_buch_kapitelnummerierung.Size = New System.Drawing.Size(147, 24)
		Me.rb_manuelle_eingabe_buch_kapitelnummerierung.TabIndex = 57
		Me.rb_manuelle_eingabe_buch_kapitelnummerierung.Text = "manuelle Eingabe"
		Me.rb_manuelle_eingabe_buch_kapitelnummerierung.UseVisualStyleBackColor = true
		AddHandler Me.rb_manuelle_eingabe_buch_kapitelnummerierung.CheckedChanged, AddressOf Me.Rb_manuelle_eingabe_buch_kapitelnummerierungCheckedChanged
		'
		'rb_automatische_erkennung_buch_kapitelnummerierung
		'
		Me.rb_automatische_erkennung_buch_kapitelnummerierung.Checked = true
		Me.rb_automatische_erkennung_buch_kapitelnummerierung.Location = New System.Drawing.Point(10, 16)
		Me.rb_automatische_erkennung_buch_kapitelnummerierung.Name = "rb_automatische_erkennung_buch_kapitelnummerierung"
		Me.rb_automatische_erkennung_buch_kapitelnummerierung.Size = New System.Drawing.Size(148, 24)
		Me.rb_automatische_erkennung_buch_kapitelnummerierung.TabIndex = 33
		Me.rb_automatische_erkennung_buch_kapitelnummerierung.TabStop = true
		Me.rb_automatische_erkennung_buch_kapitelnummerierung.Text = "automatische Erkennung"
		Me.rb_automatische_erkennung_buch_kapitelnummerierung.UseVisualStyleBackColor = true
		AddHandler Me.rb_automatische_erkennung_buch_kapitelnummerierung.CheckedChanged, AddressOf Me.Rb_automatische_erkennung_buch_kapitelnummerierungCheckedChanged
		'
		'bn_datei_auswaehlen
		'
		Me.bn_datei_auswaehlen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_datei_auswaehlen.Location = New System.Drawing.Point(333, 188)
		Me.bn_datei_auswaehlen.Name = "bn_datei_auswaehlen"
		Me.bn_datei_auswaehlen.Size = New System.Drawing.Size(126, 23)
		Me.bn_datei_auswaehlen.TabIndex = 59
		Me.bn_datei_auswaehlen.Text = "Datei auswählen"
		Me.bn_datei_auswaehlen.UseVisualStyleBackColor = true
		AddHandler Me.bn_datei_auswaehlen.Click, AddressOf Me.Bn_datei_auswaehlenClick
		'
		'bn_textdatei_einlesen
		'
		Me.bn_textdatei_einlesen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_textdatei_einlesen.Location = New System.Drawing.Point(463, 188)
		Me.bn_textdatei_einlesen.Name = "bn_textdatei_einlesen"
		Me.bn_textdatei_einlesen.Size = New System.Drawing.Size(128, 23)
		Me.bn_textdatei_einlesen.TabIndex = 60
		Me.bn_textdatei_einlesen.Text = "Textdatei einlesen"
		Me.bn_textdatei_einlesen.UseVisualStyleBackColor = true
		AddHandler Me.bn_textdatei_einlesen.Click, AddressOf Me.Bn_textdatei_einlesenClick
		'
		'bn_durcharbeiten
		'
		Me.bn_durcharbeiten.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_durcharbeiten.Location = New System.Drawing.Point(466, 247)
		Me.bn_durcharbeiten.Name = "bn_durcharbeiten"
		Me.bn_durcharbeiten.Size = New System.Drawing.Size(126, 23)
		Me.bn_durcharbeiten.TabIndex = 61
		Me.bn_durcharbeiten.Text = "Durcharbeiten"
		Me.bn_durcharbeiten.UseVisualStyleBackColor = true
		AddHandler Me.bn_durcharbeiten.Click, AddressOf Me.Bn_durcharbeitenClick
		'
		'bn_alles_zuruecksetzen
		'
		Me.bn_alles_zuruecksetzen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_alles_zuruecksetzen.Location = New System.Drawing.Point(466, 293)
		Me.bn_alles_zuruecksetzen.Name = "bn_alles_zuruecksetzen"
		Me.bn_alles_zuruecksetzen.Size = New System.Drawing.Size(126, 23)
		Me.bn_alles_zuruecksetzen.TabIndex = 62
		Me.bn_alles_zuruecksetzen.Text = "alles zurücksetzen"
		Me.bn_alles_zuruecksetzen.UseVisualStyleBackColor = true
		AddHandler Me.bn_alles_zuruecksetzen.Click, AddressOf Me.Bn_alles_zuruecksetzenClick
		'
		'bn_ausgabe_in_zwischenablage
		'
		Me.bn_ausgabe_in_zwischenablage.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_ausgabe_in_zwischenablage.Location = New System.Drawing.Point(9, 580)
		Me.bn_ausgabe_in_zwischenablage.Name = "bn_ausgabe_in_zwischenablage"
		Me.bn_ausgabe_in_zwischenablage.Size = New System.Drawing.Size(165, 23)
		Me.bn_ausgabe_in_zwischenablage.TabIndex = 63
		Me.bn_ausgabe_in_zwischenablage.Text = "Ausgabe in Zwischenablage"
		Me.bn_ausgabe_in_zwischenablage.UseVisualStyleBackColor = true
		AddHandler Me.bn_ausgabe_in_zwischenablage.Click, AddressOf Me.Bn_ausgabe_in_zwischenablageClick
		'
		'bn_datei_ueberschreiben
		'
		Me.bn_datei_ueberschreiben.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_datei_ueberschreiben.Location = New System.Drawing.Point(184, 580)
		Me.bn_datei_ueberschreiben.Name = "bn_datei_ueberschreiben"
		Me.bn_datei_ueberschreiben.Size = New System.Drawing.Size(190, 23)
		Me.bn_datei_ueberschreiben.TabIndex = 64
		Me.bn_datei_ueberschreiben.Text = "Datei mit neuem Inhalt überschreiben"
		Me.bn_datei_ueberschreiben.UseVisualStyleBackColor = true
		AddHandler Me.bn_datei_ueberschreiben.Click, AddressOf Me.Bn_datei_ueberschreibenClick
		'
		'label11
		'
		Me.label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label11.Location = New System.Drawing.Point(313, 382)
		Me.label11.Name = "label11"
		Me.label11.Size = New System.Drawing.Size(283, 15)
		Me.label11.TabIndex = 65
		Me.label11.Text = "25. Denn wer sein Leben erhalten will, der wird's verlieren;"
		'
		'label12
		'
		Me.label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label12.Location = New System.Drawing.Point(463, 397)
		Me.label12.Name = "label12"
		Me.label12.Size = New System.Drawing.Size(129, 21)
		Me.label12.TabIndex = 65
		Me.label12.Text = "<RX 40.16.25> Denn wer"
		Me.label12.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'chkb_leerzeilen_entfernen
		'
		Me.chkb_leerzeilen_entfernen.Location = New System.Drawing.Point(288, 350)
		Me.chkb_leerzeilen_entfernen.Name = "chkb_leerzeilen_entfernen"
		Me.chkb_leerzeilen_entfernen.Size = New System.Drawing.Size(129, 24)
		Me.chkb_leerzeilen_entfernen.TabIndex = 66
		Me.chkb_leerzeilen_entfernen.Text = "Leerzeilen entfernen"
		Me.chkb_leerzeilen_entfernen.UseVisualStyleBackColor = true
		'
		'MainForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(603, 612)
		Me.Controls.Add(Me.chkb_leerzeilen_entfernen)
		Me.Controls.Add(Me.label12)
		Me.Controls.Add(Me.label11)
		Me.Controls.Add(Me.bn_datei_ueberschreiben)
		Me.Controls.Add(Me.bn_ausgabe_in_zwischenablage)
		Me.Controls.Add(Me.bn_alles_zuruecksetzen)
		Me.Controls.Add(Me.bn_durcharbeiten)
		Me.Controls.Add(Me.bn_textdatei_einlesen)
		Me.Controls.Add(Me.bn_datei_auswaehlen)
		Me.Controls.Add(Me.groupBox1)
		Me.Controls.Add(Me.bn_neuer_inhalt_in_neue_datei_speichern)
		Me.Controls.Add(Me.combobox_leerschlag)
		Me.Controls.Add(Me.menuStrip1)
		Me.Controls.Add(Me.progressbar)
		Me.Controls.Add(Me.chkb_direkt_in_zwischenablage_kopieren)
		Me.Controls.Add(Me.chkb_ausgabe_zu_beginn_leeren)
		Me.Controls.Add(Me.label5)
		Me.Controls.Add(Me.label4)
		Me.Controls.Add(Me.label3)
		Me.Controls.Add(Me.label2)
		Me.Controls.Add(Me.tb_ausgabe)
		Me.Controls.Add(Me.label1)
		Me.Controls.Add(Me.tb_URL)
		Me.Controls.Add(Me.tb_eingabe)
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.MainMenuStrip = Me.menuStrip1
		Me.MaximizeBox = false
		Me.Name = "MainForm"
		Me.Text = "Versnummerierungs-Converter für theWord"
		CType(Me.numericUpDown_kapitelnummer,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.numericUpDown_buchnummer,System.ComponentModel.ISupportInitialize).EndInit
		Me.menuStrip1.ResumeLayout(false)
		Me.menuStrip1.PerformLayout
		Me.groupBox1.ResumeLayout(false)
		Me.ResumeLayout(false)
		Me.PerformLayout
	End Sub
	Private chkb_leerzeilen_entfernen As System.Windows.Forms.CheckBox
	Private alleNummerierungenEntfernenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private label12 As System.Windows.Forms.Label
	Private label11 As System.Windows.Forms.Label
	Private label10 As System.Windows.Forms.Label
	Private bn_datei_auswaehlen As System.Windows.Forms.Button
	Private rb_automatische_erkennung_buch_kapitelnummerierung As System.Windows.Forms.RadioButton
	Private rb_manuelle_eingabe_buch_kapitelnummerierung As System.Windows.Forms.RadioButton
	Private label8 As System.Windows.Forms.Label
	Private label9 As System.Windows.Forms.Label
	Private groupBox1 As System.Windows.Forms.GroupBox
	Private bn_neuer_inhalt_in_neue_datei_speichern As System.Windows.Forms.Button
	Private combobox_leerschlag As System.Windows.Forms.ComboBox
	Private ontBereinigenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private hilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private quelltextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private bedienungsanleitungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private ueberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private beendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private dateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private menuStrip1 As System.Windows.Forms.MenuStrip
	Private bn_ausgabe_in_zwischenablage As System.Windows.Forms.Button
	Private bn_datei_ueberschreiben As System.Windows.Forms.Button
	Private progressbar As System.Windows.Forms.ProgressBar
	Private tb_ausgabe As System.Windows.Forms.TextBox
	Private bn_durcharbeiten As System.Windows.Forms.Button
	Private bn_alles_zuruecksetzen As System.Windows.Forms.Button
	Private label2 As System.Windows.Forms.Label
	Private label3 As System.Windows.Forms.Label
	Private label4 As System.Windows.Forms.Label
	Private label5 As System.Windows.Forms.Label
	Private numericUpDown_buchnummer As System.Windows.Forms.NumericUpDown
	Private numericUpDown_kapitelnummer As System.Windows.Forms.NumericUpDown
	Private label6 As System.Windows.Forms.Label
	Private label7 As System.Windows.Forms.Label
	Private chkb_ausgabe_zu_beginn_leeren As System.Windows.Forms.CheckBox
	Private chkb_direkt_in_zwischenablage_kopieren As System.Windows.Forms.CheckBox
	Private tb_URL As System.Windows.Forms.TextBox
	Private bn_textdatei_einlesen As System.Windows.Forms.Button
	Private label1 As System.Windows.Forms.Label
	Private tb_eingabe As System.Windows.Forms.TextBox
End Class
