Partial Class ueber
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
        Me.label_programmname = New System.Windows.Forms.Label()
        Me.label_version = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'label_programmname
        '
        Me.label_programmname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label_programmname.Location = New System.Drawing.Point(12, 12)
        Me.label_programmname.Name = "label_programmname"
        Me.label_programmname.Size = New System.Drawing.Size(300, 23)
        Me.label_programmname.TabIndex = 1
        Me.label_programmname.Text = "Versnummerierungs-Converter für theWord"
        '
        'label_version
        '
        Me.label_version.Location = New System.Drawing.Point(12, 40)
        Me.label_version.Name = "label_version"
        Me.label_version.Size = New System.Drawing.Size(300, 23)
        Me.label_version.TabIndex = 2
        '
        'ueber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 75)
        Me.Controls.Add(Me.label_version)
        Me.Controls.Add(Me.label_programmname)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ueber"
        Me.Text = "Über"
        Me.ResumeLayout(False)

    End Sub
    Private label_programmname As System.Windows.Forms.Label
    Private label_version As System.Windows.Forms.Label
End Class
