Partial Class alle_nummerierungen_entfernen
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	''' <summary>
	''' Disposes resources used by the form.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
           Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(alle_nummerierungen_entfernen))
           Me.tb_ausgabe = New System.Windows.Forms.TextBox()
           Me.tb_eingabe = New System.Windows.Forms.TextBox()
           Me.bn_neuer_inhalt_in_neue_datei_speichern = New System.Windows.Forms.Button()
           Me.bn_datei_ueberschreiben = New System.Windows.Forms.Button()
           Me.bn_ausgabe_in_zwischenablage = New System.Windows.Forms.Button()
           Me.progressbar = New System.Windows.Forms.ProgressBar()
           Me.bn_durcharbeiten = New System.Windows.Forms.Button()
           Me.bn_alles_zuruecksetzen = New System.Windows.Forms.Button()
           Me.chkb_leerzeilen_entfernen = New System.Windows.Forms.CheckBox()
           Me.bn_textdatei_einlesen = New System.Windows.Forms.Button()
           Me.bn_datei_auswaehlen = New System.Windows.Forms.Button()
           Me.tb_URL = New System.Windows.Forms.TextBox()
           Me.SuspendLayout()
           '
           'tb_ausgabe
           '
           Me.tb_ausgabe.Location = New System.Drawing.Point(12, 184)
           Me.tb_ausgabe.MaxLength = 1000000000
           Me.tb_ausgabe.Multiline = True
           Me.tb_ausgabe.Name = "tb_ausgabe"
           Me.tb_ausgabe.ScrollBars = System.Windows.Forms.ScrollBars.Both
           Me.tb_ausgabe.Size = New System.Drawing.Size(817, 118)
           Me.tb_ausgabe.TabIndex = 3
           Me.tb_ausgabe.WordWrap = False
           '
           'tb_eingabe
           '
           Me.tb_eingabe.Location = New System.Drawing.Point(12, 47)
           Me.tb_eingabe.MaxLength = 1000000000
           Me.tb_eingabe.Multiline = True
           Me.tb_eingabe.Name = "tb_eingabe"
           Me.tb_eingabe.ScrollBars = System.Windows.Forms.ScrollBars.Both
           Me.tb_eingabe.Size = New System.Drawing.Size(645, 118)
           Me.tb_eingabe.TabIndex = 2
           Me.tb_eingabe.WordWrap = False
           '
           'bn_neuer_inhalt_in_neue_datei_speichern
           '
           Me.bn_neuer_inhalt_in_neue_datei_speichern.Location = New System.Drawing.Point(629, 308)
           Me.bn_neuer_inhalt_in_neue_datei_speichern.Name = "bn_neuer_inhalt_in_neue_datei_speichern"
           Me.bn_neuer_inhalt_in_neue_datei_speichern.Size = New System.Drawing.Size(201, 23)
           Me.bn_neuer_inhalt_in_neue_datei_speichern.TabIndex = 57
           Me.bn_neuer_inhalt_in_neue_datei_speichern.Text = "Neuer Inhalt in neue Datei abspeichern"
           Me.bn_neuer_inhalt_in_neue_datei_speichern.UseVisualStyleBackColor = True
           AddHandler Me.bn_neuer_inhalt_in_neue_datei_speichern.Click, AddressOf Me.Bn_neuer_inhalt_in_neue_datei_speichernClick
           '
           'bn_datei_ueberschreiben
           '
           Me.bn_datei_ueberschreiben.ImeMode = System.Windows.Forms.ImeMode.NoControl
           Me.bn_datei_ueberschreiben.Location = New System.Drawing.Point(428, 308)
           Me.bn_datei_ueberschreiben.Name = "bn_datei_ueberschreiben"
           Me.bn_datei_ueberschreiben.Size = New System.Drawing.Size(194, 23)
           Me.bn_datei_ueberschreiben.TabIndex = 56
           Me.bn_datei_ueberschreiben.Text = "Datei mit neuem Inhalt überschreiben"
           Me.bn_datei_ueberschreiben.UseVisualStyleBackColor = True
           AddHandler Me.bn_datei_ueberschreiben.Click, AddressOf Me.Bn_datei_ueberschreibenClick
           '
           'bn_ausgabe_in_zwischenablage
           '
           Me.bn_ausgabe_in_zwischenablage.ImeMode = System.Windows.Forms.ImeMode.NoControl
           Me.bn_ausgabe_in_zwischenablage.Location = New System.Drawing.Point(268, 308)
           Me.bn_ausgabe_in_zwischenablage.Name = "bn_ausgabe_in_zwischenablage"
           Me.bn_ausgabe_in_zwischenablage.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.bn_ausgabe_in_zwischenablage.Size = New System.Drawing.Size(154, 23)
           Me.bn_ausgabe_in_zwischenablage.TabIndex = 55
           Me.bn_ausgabe_in_zwischenablage.Text = "Ausgabe in Zwischenablage"
           Me.bn_ausgabe_in_zwischenablage.UseVisualStyleBackColor = True
           AddHandler Me.bn_ausgabe_in_zwischenablage.Click, AddressOf Me.Bn_ausgabe_in_zwischenablageClick
           '
           'progressbar
           '
           Me.progressbar.ImeMode = System.Windows.Forms.ImeMode.NoControl
           Me.progressbar.Location = New System.Drawing.Point(12, 308)
           Me.progressbar.Name = "progressbar"
           Me.progressbar.Size = New System.Drawing.Size(250, 23)
           Me.progressbar.TabIndex = 54
           '
           'bn_durcharbeiten
           '
           Me.bn_durcharbeiten.ImeMode = System.Windows.Forms.ImeMode.NoControl
           Me.bn_durcharbeiten.Location = New System.Drawing.Point(662, 113)
           Me.bn_durcharbeiten.Name = "bn_durcharbeiten"
           Me.bn_durcharbeiten.Size = New System.Drawing.Size(166, 23)
           Me.bn_durcharbeiten.TabIndex = 60
           Me.bn_durcharbeiten.Text = "Durcharbeiten"
           Me.bn_durcharbeiten.UseVisualStyleBackColor = True
           AddHandler Me.bn_durcharbeiten.Click, AddressOf Me.Bn_durcharbeitenClick
           '
           'bn_alles_zuruecksetzen
           '
           Me.bn_alles_zuruecksetzen.ImeMode = System.Windows.Forms.ImeMode.NoControl
           Me.bn_alles_zuruecksetzen.Location = New System.Drawing.Point(662, 142)
           Me.bn_alles_zuruecksetzen.Name = "bn_alles_zuruecksetzen"
           Me.bn_alles_zuruecksetzen.Size = New System.Drawing.Size(166, 23)
           Me.bn_alles_zuruecksetzen.TabIndex = 59
           Me.bn_alles_zuruecksetzen.Text = "alles zurücksetzen"
           Me.bn_alles_zuruecksetzen.UseVisualStyleBackColor = True
           AddHandler Me.bn_alles_zuruecksetzen.Click, AddressOf Me.Bn_alles_zuruecksetzenClick
           '
           'chkb_leerzeilen_entfernen
           '
           Me.chkb_leerzeilen_entfernen.Location = New System.Drawing.Point(662, 47)
           Me.chkb_leerzeilen_entfernen.Name = "chkb_leerzeilen_entfernen"
           Me.chkb_leerzeilen_entfernen.Size = New System.Drawing.Size(165, 24)
           Me.chkb_leerzeilen_entfernen.TabIndex = 58
           Me.chkb_leerzeilen_entfernen.Text = "Leerzeilen entfernen"
           Me.chkb_leerzeilen_entfernen.UseVisualStyleBackColor = True
           '
           'bn_textdatei_einlesen
           '
           Me.bn_textdatei_einlesen.ImeMode = System.Windows.Forms.ImeMode.NoControl
           Me.bn_textdatei_einlesen.Location = New System.Drawing.Point(698, 12)
           Me.bn_textdatei_einlesen.Name = "bn_textdatei_einlesen"
           Me.bn_textdatei_einlesen.Size = New System.Drawing.Size(131, 23)
           Me.bn_textdatei_einlesen.TabIndex = 63
           Me.bn_textdatei_einlesen.Text = "Textdatei einlesen"
           Me.bn_textdatei_einlesen.UseVisualStyleBackColor = True
           AddHandler Me.bn_textdatei_einlesen.Click, AddressOf Me.Bn_textdatei_einlesenClick
           '
           'bn_datei_auswaehlen
           '
           Me.bn_datei_auswaehlen.ImeMode = System.Windows.Forms.ImeMode.NoControl
           Me.bn_datei_auswaehlen.Location = New System.Drawing.Point(12, 12)
           Me.bn_datei_auswaehlen.Name = "bn_datei_auswaehlen"
           Me.bn_datei_auswaehlen.Size = New System.Drawing.Size(126, 23)
           Me.bn_datei_auswaehlen.TabIndex = 62
           Me.bn_datei_auswaehlen.Text = "Datei auswählen"
           Me.bn_datei_auswaehlen.UseVisualStyleBackColor = True
           AddHandler Me.bn_datei_auswaehlen.Click, AddressOf Me.Bn_datei_auswaehlenClick
           '
           'tb_URL
           '
           Me.tb_URL.Location = New System.Drawing.Point(144, 14)
           Me.tb_URL.Name = "tb_URL"
           Me.tb_URL.ReadOnly = True
           Me.tb_URL.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.tb_URL.Size = New System.Drawing.Size(548, 20)
           Me.tb_URL.TabIndex = 61
           Me.tb_URL.Text = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen"
           '
           'alle_nummerierungen_entfernen
           '
           Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
           Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
           Me.ClientSize = New System.Drawing.Size(837, 342)
           Me.Controls.Add(Me.bn_textdatei_einlesen)
           Me.Controls.Add(Me.bn_datei_auswaehlen)
           Me.Controls.Add(Me.tb_URL)
           Me.Controls.Add(Me.bn_durcharbeiten)
           Me.Controls.Add(Me.bn_alles_zuruecksetzen)
           Me.Controls.Add(Me.chkb_leerzeilen_entfernen)
           Me.Controls.Add(Me.bn_neuer_inhalt_in_neue_datei_speichern)
           Me.Controls.Add(Me.bn_datei_ueberschreiben)
           Me.Controls.Add(Me.bn_ausgabe_in_zwischenablage)
           Me.Controls.Add(Me.progressbar)
           Me.Controls.Add(Me.tb_ausgabe)
           Me.Controls.Add(Me.tb_eingabe)
           Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
           Me.Name = "alle_nummerierungen_entfernen"
           Me.Text = "alle Nummerierungen entfernen bei Versen mit der Nummerierung <RX ??.??.??>"
           Me.ResumeLayout(False)
           Me.PerformLayout()

       End Sub
	Private tb_URL As System.Windows.Forms.TextBox
	Private bn_datei_auswaehlen As System.Windows.Forms.Button
	Private bn_textdatei_einlesen As System.Windows.Forms.Button
	Private chkb_leerzeilen_entfernen As System.Windows.Forms.CheckBox
	Private bn_alles_zuruecksetzen As System.Windows.Forms.Button
	Private bn_durcharbeiten As System.Windows.Forms.Button
	Private progressbar As System.Windows.Forms.ProgressBar
	Private bn_ausgabe_in_zwischenablage As System.Windows.Forms.Button
	Private bn_datei_ueberschreiben As System.Windows.Forms.Button
	Private bn_neuer_inhalt_in_neue_datei_speichern As System.Windows.Forms.Button
	Private tb_eingabe As System.Windows.Forms.TextBox
	Private tb_ausgabe As System.Windows.Forms.TextBox
	 
End Class
