<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OnlineMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OnlineMenu))
        Me.MiniLogo = New System.Windows.Forms.PictureBox()
        Me.ConnectScreen = New System.Windows.Forms.PictureBox()
        Me.BtConnect = New System.Windows.Forms.Button()
        Me.BtHost = New System.Windows.Forms.Button()
        Me.BoxAddress = New System.Windows.Forms.TextBox()
        Me.LbStatus = New System.Windows.Forms.Label()
        CType(Me.MiniLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConnectScreen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MiniLogo
        '
        Me.MiniLogo.Image = CType(resources.GetObject("MiniLogo.Image"), System.Drawing.Image)
        Me.MiniLogo.Location = New System.Drawing.Point(217, 35)
        Me.MiniLogo.Name = "MiniLogo"
        Me.MiniLogo.Size = New System.Drawing.Size(350, 50)
        Me.MiniLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MiniLogo.TabIndex = 0
        Me.MiniLogo.TabStop = False
        '
        'ConnectScreen
        '
        Me.ConnectScreen.Image = CType(resources.GetObject("ConnectScreen.Image"), System.Drawing.Image)
        Me.ConnectScreen.Location = New System.Drawing.Point(217, 104)
        Me.ConnectScreen.Name = "ConnectScreen"
        Me.ConnectScreen.Size = New System.Drawing.Size(350, 200)
        Me.ConnectScreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ConnectScreen.TabIndex = 1
        Me.ConnectScreen.TabStop = False
        '
        'BtConnect
        '
        Me.BtConnect.AutoSize = True
        Me.BtConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.BtConnect.FlatAppearance.BorderSize = 0
        Me.BtConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtConnect.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtConnect.Location = New System.Drawing.Point(283, 278)
        Me.BtConnect.Name = "BtConnect"
        Me.BtConnect.Size = New System.Drawing.Size(218, 50)
        Me.BtConnect.TabIndex = 8
        Me.BtConnect.TabStop = False
        Me.BtConnect.Text = "CONNECT NOW"
        Me.BtConnect.UseVisualStyleBackColor = False
        '
        'BtHost
        '
        Me.BtHost.AutoSize = True
        Me.BtHost.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.BtHost.FlatAppearance.BorderSize = 0
        Me.BtHost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtHost.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtHost.Location = New System.Drawing.Point(319, 391)
        Me.BtHost.Name = "BtHost"
        Me.BtHost.Size = New System.Drawing.Size(146, 40)
        Me.BtHost.TabIndex = 9
        Me.BtHost.TabStop = False
        Me.BtHost.Text = "HOST GAME"
        Me.BtHost.UseVisualStyleBackColor = False
        '
        'BoxAddress
        '
        Me.BoxAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BoxAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BoxAddress.ForeColor = System.Drawing.Color.White
        Me.BoxAddress.Location = New System.Drawing.Point(245, 223)
        Me.BoxAddress.MaxLength = 25
        Me.BoxAddress.Name = "BoxAddress"
        Me.BoxAddress.Size = New System.Drawing.Size(293, 19)
        Me.BoxAddress.TabIndex = 10
        Me.BoxAddress.TabStop = False
        Me.BoxAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LbStatus
        '
        Me.LbStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.LbStatus.ForeColor = System.Drawing.Color.White
        Me.LbStatus.Location = New System.Drawing.Point(242, 341)
        Me.LbStatus.Margin = New System.Windows.Forms.Padding(10)
        Me.LbStatus.Name = "LbStatus"
        Me.LbStatus.Size = New System.Drawing.Size(307, 37)
        Me.LbStatus.TabIndex = 11
        Me.LbStatus.Text = "Connecting, please wait..."
        Me.LbStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbStatus.Visible = False
        '
        'OnlineMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.LbStatus)
        Me.Controls.Add(Me.BoxAddress)
        Me.Controls.Add(Me.BtHost)
        Me.Controls.Add(Me.BtConnect)
        Me.Controls.Add(Me.ConnectScreen)
        Me.Controls.Add(Me.MiniLogo)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 500)
        Me.Name = "OnlineMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OX2000 Connector"
        CType(Me.MiniLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConnectScreen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MiniLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ConnectScreen As System.Windows.Forms.PictureBox
    Friend WithEvents BtConnect As System.Windows.Forms.Button
    Friend WithEvents BtHost As System.Windows.Forms.Button
    Friend WithEvents BoxAddress As System.Windows.Forms.TextBox
    Friend WithEvents LbStatus As System.Windows.Forms.Label
End Class
