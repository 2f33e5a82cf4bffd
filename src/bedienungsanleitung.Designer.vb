Partial Class bedienungsanleitung
    Inherits System.Windows.Forms.Form
    
    '''<summary>
    ''' Designer variable used to keep track of non-visual components.
    '''</summary>
    Private components As System.ComponentModel.IContainer

    '''<summary>
    ''' Disposes resources used by the form.
    '''</summary>
    '''<param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '''<summary>
    ''' This method is required for Windows Forms designer support.
    ''' Do not change the method contents inside the source code editor. The Forms designer might
    ''' not be able to load this method if it was changed manually.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(bedienungsanleitung))
        Me.pictureBox_bedienungsanleitung = New System.Windows.Forms.PictureBox()
        Me.cb_bild_auswaehlen = New System.Windows.Forms.ComboBox()
        CType(Me.pictureBox_bedienungsanleitung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pictureBox_bedienungsanleitung
        '
        Me.pictureBox_bedienungsanleitung.Location = New System.Drawing.Point(13, 39)
        Me.pictureBox_bedienungsanleitung.Name = "pictureBox_bedienungsanleitung"
        Me.pictureBox_bedienungsanleitung.Size = New System.Drawing.Size(619, 555)
        Me.pictureBox_bedienungsanleitung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureBox_bedienungsanleitung.TabIndex = 2
        Me.pictureBox_bedienungsanleitung.TabStop = False
        '
        'cb_bild_auswaehlen
        '
        Me.cb_bild_auswaehlen.FormattingEnabled = True
        Me.cb_bild_auswaehlen.Items.AddRange(New Object() {"Hauptanwendung - Verse vom Format '?. Verstext' ins Format '<RX ??.??.??> Verstext'" & _
                    " bringen", ".ont-Datei bereinigen - Verse in Format '<RX ??.??.??> Verstext' bereinigen (Leerzeichen" & _
                    "/Leerzeilen entfernen)", "alle Nummerierungen entfernen - bei Versen in Format '<RX ??.??.??> Verstext' alle " & _
                    "Versnummerierungen entfernen - z.B. für Export in andere Formate"})
        Me.cb_bild_auswaehlen.Location = New System.Drawing.Point(12, 12)
        Me.cb_bild_auswaehlen.Name = "cb_bild_auswaehlen"
        Me.cb_bild_auswaehlen.Size = New System.Drawing.Size(620, 21)
        Me.cb_bild_auswaehlen.TabIndex = 4
        AddHandler Me.cb_bild_auswaehlen.SelectedIndexChanged, AddressOf Me.Cb_bild_auswaehlenSelectedIndexChanged
        '
        'bedienungsanleitung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 606)
        Me.Controls.Add(Me.cb_bild_auswaehlen)
        Me.Controls.Add(Me.pictureBox_bedienungsanleitung)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "bedienungsanleitung"
        Me.Text = "Bedienungsanleitung / Beispielnutzung"
        CType(Me.pictureBox_bedienungsanleitung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private cb_bild_auswaehlen As System.Windows.Forms.ComboBox
    Private pictureBox_bedienungsanleitung As System.Windows.Forms.PictureBox
End Class
