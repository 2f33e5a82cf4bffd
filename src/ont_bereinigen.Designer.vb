Partial Class ont_bereinigen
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ont_bereinigen))
		Me.tb_eingabe = New System.Windows.Forms.TextBox()
		Me.rb_kein_leerzeichen = New System.Windows.Forms.RadioButton()
		Me.rb_ein_leerzeichen = New System.Windows.Forms.RadioButton()
		Me.groupBox1 = New System.Windows.Forms.GroupBox()
		Me.label2 = New System.Windows.Forms.Label()
		Me.label1 = New System.Windows.Forms.Label()
		Me.tb_URL = New System.Windows.Forms.TextBox()
		Me.tb_ausgabe = New System.Windows.Forms.TextBox()
		Me.progressbar = New System.Windows.Forms.ProgressBar()
		Me.chkb_leerzeilen_entfernen = New System.Windows.Forms.CheckBox()
		Me.bn_datei_auswaehlen = New System.Windows.Forms.Button()
		Me.bn_textdatei_einlesen = New System.Windows.Forms.Button()
		Me.bn_alles_zuruecksetzen = New System.Windows.Forms.Button()
		Me.bn_durcharbeiten = New System.Windows.Forms.Button()
		Me.bn_ausgabe_in_zwischenablage = New System.Windows.Forms.Button()
		Me.bn_datei_ueberschreiben = New System.Windows.Forms.Button()
		Me.bn_neuer_inhalt_in_neue_datei_speichern = New System.Windows.Forms.Button()
		Me.groupBox1.SuspendLayout
		Me.SuspendLayout
		'
		'tb_eingabe
		'
		Me.tb_eingabe.Location = New System.Drawing.Point(12, 146)
		Me.tb_eingabe.MaxLength = 1000000000
		Me.tb_eingabe.Multiline = true
		Me.tb_eingabe.Name = "tb_eingabe"
		Me.tb_eingabe.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.tb_eingabe.Size = New System.Drawing.Size(645, 118)
		Me.tb_eingabe.TabIndex = 1
		Me.tb_eingabe.WordWrap = false
		'
		'rb_kein_leerzeichen
		'
		Me.rb_kein_leerzeichen.Checked = true
		Me.rb_kein_leerzeichen.Location = New System.Drawing.Point(17, 19)
		Me.rb_kein_leerzeichen.Name = "rb_kein_leerzeichen"
		Me.rb_kein_leerzeichen.Size = New System.Drawing.Size(363, 24)
		Me.rb_kein_leerzeichen.TabIndex = 3
		Me.rb_kein_leerzeichen.TabStop = true
		Me.rb_kein_leerzeichen.Text = "KEIN Leerzeichen nach der Versdefinition von theWord <RX ??.??.??>"
		Me.rb_kein_leerzeichen.UseVisualStyleBackColor = true
		'
		'rb_ein_leerzeichen
		'
		Me.rb_ein_leerzeichen.Location = New System.Drawing.Point(414, 19)
		Me.rb_ein_leerzeichen.Name = "rb_ein_leerzeichen"
		Me.rb_ein_leerzeichen.Size = New System.Drawing.Size(363, 24)
		Me.rb_ein_leerzeichen.TabIndex = 4
		Me.rb_ein_leerzeichen.Text = "  EIN Leerzeichen nach der Versdefinition von theWord <RX ??.??.??>"
		Me.rb_ein_leerzeichen.UseVisualStyleBackColor = true
		'
		'groupBox1
		'
		Me.groupBox1.Controls.Add(Me.label2)
		Me.groupBox1.Controls.Add(Me.label1)
		Me.groupBox1.Controls.Add(Me.rb_kein_leerzeichen)
		Me.groupBox1.Controls.Add(Me.rb_ein_leerzeichen)
		Me.groupBox1.Location = New System.Drawing.Point(12, 12)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(817, 99)
		Me.groupBox1.TabIndex = 5
		Me.groupBox1.TabStop = false
		Me.groupBox1.Text = "Gewünschtes Endformat auswählen"
		'
		'label2
		'
		Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label2.Location = New System.Drawing.Point(412, 46)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(402, 50)
		Me.label2.TabIndex = 5
		Me.label2.Text = resources.GetString("label2.Text")
		'
		'label1
		'
		Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label1.Location = New System.Drawing.Point(17, 46)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(402, 50)
		Me.label1.TabIndex = 5
		Me.label1.Text = resources.GetString("label1.Text")
		'
		'tb_URL
		'
		Me.tb_URL.Location = New System.Drawing.Point(144, 119)
		Me.tb_URL.Name = "tb_URL"
		Me.tb_URL.ReadOnly = true
		Me.tb_URL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb_URL.Size = New System.Drawing.Size(548, 20)
		Me.tb_URL.TabIndex = 7
		Me.tb_URL.Text = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen"
		'
		'tb_ausgabe
		'
		Me.tb_ausgabe.Location = New System.Drawing.Point(12, 286)
		Me.tb_ausgabe.MaxLength = 1000000000
		Me.tb_ausgabe.Multiline = true
		Me.tb_ausgabe.Name = "tb_ausgabe"
		Me.tb_ausgabe.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.tb_ausgabe.Size = New System.Drawing.Size(817, 118)
		Me.tb_ausgabe.TabIndex = 1
		Me.tb_ausgabe.WordWrap = false
		'
		'progressbar
		'
		Me.progressbar.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.progressbar.Location = New System.Drawing.Point(12, 410)
		Me.progressbar.Name = "progressbar"
		Me.progressbar.Size = New System.Drawing.Size(250, 23)
		Me.progressbar.TabIndex = 40
		'
		'chkb_leerzeilen_entfernen
		'
		Me.chkb_leerzeilen_entfernen.Location = New System.Drawing.Point(664, 146)
		Me.chkb_leerzeilen_entfernen.Name = "chkb_leerzeilen_entfernen"
		Me.chkb_leerzeilen_entfernen.Size = New System.Drawing.Size(165, 24)
		Me.chkb_leerzeilen_entfernen.TabIndex = 45
		Me.chkb_leerzeilen_entfernen.Text = "Leerzeilen entfernen"
		Me.chkb_leerzeilen_entfernen.UseVisualStyleBackColor = true
		'
		'bn_datei_auswaehlen
		'
		Me.bn_datei_auswaehlen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_datei_auswaehlen.Location = New System.Drawing.Point(12, 117)
		Me.bn_datei_auswaehlen.Name = "bn_datei_auswaehlen"
		Me.bn_datei_auswaehlen.Size = New System.Drawing.Size(126, 23)
		Me.bn_datei_auswaehlen.TabIndex = 47
		Me.bn_datei_auswaehlen.Text = "Datei auswählen"
		Me.bn_datei_auswaehlen.UseVisualStyleBackColor = true
		AddHandler Me.bn_datei_auswaehlen.Click, AddressOf Me.Bn_datei_auswaehlenClick
		'
		'bn_textdatei_einlesen
		'
		Me.bn_textdatei_einlesen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_textdatei_einlesen.Location = New System.Drawing.Point(698, 117)
		Me.bn_textdatei_einlesen.Name = "bn_textdatei_einlesen"
		Me.bn_textdatei_einlesen.Size = New System.Drawing.Size(131, 23)
		Me.bn_textdatei_einlesen.TabIndex = 48
		Me.bn_textdatei_einlesen.Text = "Textdatei einlesen"
		Me.bn_textdatei_einlesen.UseVisualStyleBackColor = true
		AddHandler Me.bn_textdatei_einlesen.Click, AddressOf Me.Bn_textdatei_einlesenClick
		'
		'bn_alles_zuruecksetzen
		'
		Me.bn_alles_zuruecksetzen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_alles_zuruecksetzen.Location = New System.Drawing.Point(664, 241)
		Me.bn_alles_zuruecksetzen.Name = "bn_alles_zuruecksetzen"
		Me.bn_alles_zuruecksetzen.Size = New System.Drawing.Size(166, 23)
		Me.bn_alles_zuruecksetzen.TabIndex = 49
		Me.bn_alles_zuruecksetzen.Text = "alles zurücksetzen"
		Me.bn_alles_zuruecksetzen.UseVisualStyleBackColor = true
		AddHandler Me.bn_alles_zuruecksetzen.Click, AddressOf Me.Bn_alles_zuruecksetzenClick
		'
		'bn_durcharbeiten
		'
		Me.bn_durcharbeiten.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_durcharbeiten.Location = New System.Drawing.Point(664, 212)
		Me.bn_durcharbeiten.Name = "bn_durcharbeiten"
		Me.bn_durcharbeiten.Size = New System.Drawing.Size(166, 23)
		Me.bn_durcharbeiten.TabIndex = 50
		Me.bn_durcharbeiten.Text = "Durcharbeiten"
		Me.bn_durcharbeiten.UseVisualStyleBackColor = true
		AddHandler Me.bn_durcharbeiten.Click, AddressOf Me.Bn_durcharbeitenClick
		'
		'bn_ausgabe_in_zwischenablage
		'
		Me.bn_ausgabe_in_zwischenablage.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_ausgabe_in_zwischenablage.Location = New System.Drawing.Point(268, 410)
		Me.bn_ausgabe_in_zwischenablage.Name = "bn_ausgabe_in_zwischenablage"
		Me.bn_ausgabe_in_zwischenablage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn_ausgabe_in_zwischenablage.Size = New System.Drawing.Size(154, 23)
		Me.bn_ausgabe_in_zwischenablage.TabIndex = 51
		Me.bn_ausgabe_in_zwischenablage.Text = "Ausgabe in Zwischenablage"
		Me.bn_ausgabe_in_zwischenablage.UseVisualStyleBackColor = true
		AddHandler Me.bn_ausgabe_in_zwischenablage.Click, AddressOf Me.Bn_ausgabe_in_zwischenablageClick
		'
		'bn_datei_ueberschreiben
		'
		Me.bn_datei_ueberschreiben.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.bn_datei_ueberschreiben.Location = New System.Drawing.Point(428, 410)
		Me.bn_datei_ueberschreiben.Name = "bn_datei_ueberschreiben"
		Me.bn_datei_ueberschreiben.Size = New System.Drawing.Size(194, 23)
		Me.bn_datei_ueberschreiben.TabIndex = 52
		Me.bn_datei_ueberschreiben.Text = "Datei mit neuem Inhalt überschreiben"
		Me.bn_datei_ueberschreiben.UseVisualStyleBackColor = true
		AddHandler Me.bn_datei_ueberschreiben.Click, AddressOf Me.Bn_datei_ueberschreibenClick
		'
		'bn_neuer_inhalt_in_neue_datei_speichern
		'
		Me.bn_neuer_inhalt_in_neue_datei_speichern.Location = New System.Drawing.Point(629, 410)
		Me.bn_neuer_inhalt_in_neue_datei_speichern.Name = "bn_neuer_inhalt_in_neue_datei_speichern"
		Me.bn_neuer_inhalt_in_neue_datei_speichern.Size = New System.Drawing.Size(201, 23)
		Me.bn_neuer_inhalt_in_neue_datei_speichern.TabIndex = 53
		Me.bn_neuer_inhalt_in_neue_datei_speichern.Text = "Neuer Inhalt in neue Datei abspeichern"
		Me.bn_neuer_inhalt_in_neue_datei_speichern.UseVisualStyleBackColor = true
		AddHandler Me.bn_neuer_inhalt_in_neue_datei_speichern.Click, AddressOf Me.Bn_neuer_inhalt_in_neue_datei_speichernClick
		'
		'ont_bereinigen
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(837, 445)
		Me.Controls.Add(Me.bn_neuer_inhalt_in_neue_datei_speichern)
		Me.Controls.Add(Me.bn_datei_ueberschreiben)
		Me.Controls.Add(Me.bn_ausgabe_in_zwischenablage)
		Me.Controls.Add(Me.bn_durcharbeiten)
		Me.Controls.Add(Me.bn_alles_zuruecksetzen)
		Me.Controls.Add(Me.bn_textdatei_einlesen)
		Me.Controls.Add(Me.bn_datei_auswaehlen)
		Me.Controls.Add(Me.chkb_leerzeilen_entfernen)
		Me.Controls.Add(Me.progressbar)
		Me.Controls.Add(Me.tb_URL)
		Me.Controls.Add(Me.groupBox1)
		Me.Controls.Add(Me.tb_ausgabe)
		Me.Controls.Add(Me.tb_eingabe)
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.MaximizeBox = false
		Me.MinimizeBox = false
		Me.Name = "ont_bereinigen"
		Me.Text = ".ont-Datei bereinigen"
		Me.groupBox1.ResumeLayout(false)
		Me.ResumeLayout(false)
		Me.PerformLayout
	End Sub
	Private bn_datei_ueberschreiben As System.Windows.Forms.Button
	Private bn_ausgabe_in_zwischenablage As System.Windows.Forms.Button
	Private progressbar As System.Windows.Forms.ProgressBar
	Private chkb_leerzeilen_entfernen As System.Windows.Forms.CheckBox
	Private bn_durcharbeiten As System.Windows.Forms.Button
	Private bn_alles_zuruecksetzen As System.Windows.Forms.Button
	Private rb_ein_leerzeichen As System.Windows.Forms.RadioButton
	Private bn_textdatei_einlesen As System.Windows.Forms.Button
	Private bn_neuer_inhalt_in_neue_datei_speichern As System.Windows.Forms.Button
	Private groupBox1 As System.Windows.Forms.GroupBox
	Private label2 As System.Windows.Forms.Label
	Private label1 As System.Windows.Forms.Label
	Private tb_eingabe As System.Windows.Forms.TextBox
	Private rb_kein_leerzeichen As System.Windows.Forms.RadioButton
	Private bn_datei_auswaehlen As System.Windows.Forms.Button
	Private tb_ausgabe As System.Windows.Forms.TextBox
	Private tb_URL As System.Windows.Forms.TextBox
End Class
