Partial Class quelltext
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
        Me.cb_datei_auswaehlen = New System.Windows.Forms.ComboBox()
        Me.tb_quelltext = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'cb_datei_auswaehlen
        '
        Me.cb_datei_auswaehlen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_datei_auswaehlen.FormattingEnabled = True
        Me.cb_datei_auswaehlen.Items.AddRange(New Object() {"MainForm.vb", "ont_bereinigen.vb", "alle_nummerierungen_entfernen.vb", "bedienungsanleitung.vb", "Programmweite_Funktionen.vb"})
        Me.cb_datei_auswaehlen.Location = New System.Drawing.Point(12, 12)
        Me.cb_datei_auswaehlen.Name = "cb_datei_auswaehlen"
        Me.cb_datei_auswaehlen.Size = New System.Drawing.Size(620, 21)
        Me.cb_datei_auswaehlen.TabIndex = 1
        AddHandler Me.cb_datei_auswaehlen.SelectedIndexChanged, AddressOf Me.Cb_datei_auswaehlenSelectedIndexChanged
        '
        'tb_quelltext
        '
        Me.tb_quelltext.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.tb_quelltext.Location = New System.Drawing.Point(12, 39)
        Me.tb_quelltext.MaxLength = 1000000000
        Me.tb_quelltext.Multiline = True
        Me.tb_quelltext.Name = "tb_quelltext"
        Me.tb_quelltext.ReadOnly = True
        Me.tb_quelltext.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_quelltext.Size = New System.Drawing.Size(620, 555)
        Me.tb_quelltext.TabIndex = 2
        Me.tb_quelltext.WordWrap = False
        '
        'quelltext
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 606)
        Me.Controls.Add(Me.tb_quelltext)
        Me.Controls.Add(Me.cb_datei_auswaehlen)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "quelltext"
        Me.Text = "Quelltext"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private cb_datei_auswaehlen As System.Windows.Forms.ComboBox
    Private tb_quelltext As System.Windows.Forms.TextBox
End Class
