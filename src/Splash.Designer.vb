<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Splash
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BoxNome = New System.Windows.Forms.TextBox()
        Me.BtSingleplayer = New System.Windows.Forms.Button()
        Me.BtOnline = New System.Windows.Forms.Button()
        Me.BtAbout = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BoxNome
        '
        Me.BoxNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.BoxNome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxNome.ForeColor = System.Drawing.Color.White
        Me.BoxNome.Location = New System.Drawing.Point(92, 40)
        Me.BoxNome.Name = "BoxNome"
        Me.BoxNome.Size = New System.Drawing.Size(200, 26)
        Me.BoxNome.TabIndex = 0
        Me.BoxNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtSingleplayer
        '
        Me.BtSingleplayer.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtSingleplayer.FlatAppearance.BorderSize = 0
        Me.BtSingleplayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtSingleplayer.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSingleplayer.Location = New System.Drawing.Point(92, 100)
        Me.BtSingleplayer.Name = "BtSingleplayer"
        Me.BtSingleplayer.Size = New System.Drawing.Size(200, 50)
        Me.BtSingleplayer.TabIndex = 1
        Me.BtSingleplayer.Text = "SINGLEPLAYER"
        Me.BtSingleplayer.UseVisualStyleBackColor = False
        '
        'BtOnline
        '
        Me.BtOnline.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.BtOnline.FlatAppearance.BorderSize = 0
        Me.BtOnline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOnline.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtOnline.Location = New System.Drawing.Point(92, 170)
        Me.BtOnline.Name = "BtOnline"
        Me.BtOnline.Size = New System.Drawing.Size(200, 40)
        Me.BtOnline.TabIndex = 2
        Me.BtOnline.Text = "ONLINE"
        Me.BtOnline.UseVisualStyleBackColor = False
        '
        'BtAbout
        '
        Me.BtAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.BtAbout.FlatAppearance.BorderSize = 0
        Me.BtAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtAbout.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAbout.Location = New System.Drawing.Point(92, 230)
        Me.BtAbout.Name = "BtAbout"
        Me.BtAbout.Size = New System.Drawing.Size(200, 40)
        Me.BtAbout.TabIndex = 3
        Me.BtAbout.Text = "ABOUT"
        Me.BtAbout.UseVisualStyleBackColor = False
        '
        'Splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(384, 311)
        Me.Controls.Add(Me.BtAbout)
        Me.Controls.Add(Me.BtOnline)
        Me.Controls.Add(Me.BtSingleplayer)
        Me.Controls.Add(Me.BoxNome)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 350)
        Me.MinimumSize = New System.Drawing.Size(400, 350)
        Me.Name = "Splash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OX2000"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BoxNome As System.Windows.Forms.TextBox
    Friend WithEvents BtSingleplayer As System.Windows.Forms.Button
    Friend WithEvents BtOnline As System.Windows.Forms.Button
    Friend WithEvents BtAbout As System.Windows.Forms.Button
End Class
