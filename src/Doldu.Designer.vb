Partial Class Doldu
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Agslinkleri1 As AgsLinkleri.Agslinkleri
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Agslinkleri1 = New AgsLinkleri.Agslinkleri
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 56)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "AgsFlash has to be bought to go on using it."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Agslinkleri1
        '
        Me.Agslinkleri1.Link_Adi = "Buy AgsFlash"
        Me.Agslinkleri1.Link_Url = "http://vendor.example"
        Me.Agslinkleri1.Link_YaziRengi = System.Drawing.SystemColors.ControlText
        Me.Agslinkleri1.Location = New System.Drawing.Point(88, 72)
        Me.Agslinkleri1.Name = "Agslinkleri1"
        Me.Agslinkleri1.Size = New System.Drawing.Size(96, 16)
        Me.Agslinkleri1.TabIndex = 1
        '
        'Doldu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(266, 96)
        Me.Controls.Add(Me.Agslinkleri1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Doldu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ags Flash Control"
        Me.ResumeLayout(False)

    End Sub

End Class
