<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Singleplayer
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
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Singleplayer))
        Me.Griglia = New System.Windows.Forms.PictureBox()
        Me.LbNomeGiocatore = New System.Windows.Forms.Label()
        Me.LbNomeComputer = New System.Windows.Forms.Label()
        Me.C0 = New System.Windows.Forms.PictureBox()
        Me.C1 = New System.Windows.Forms.PictureBox()
        Me.C2 = New System.Windows.Forms.PictureBox()
        Me.C3 = New System.Windows.Forms.PictureBox()
        Me.C4 = New System.Windows.Forms.PictureBox()
        Me.C5 = New System.Windows.Forms.PictureBox()
        Me.C6 = New System.Windows.Forms.PictureBox()
        Me.C7 = New System.Windows.Forms.PictureBox()
        Me.C8 = New System.Windows.Forms.PictureBox()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.LED1 = New System.Windows.Forms.Label()
        Me.LED2 = New System.Windows.Forms.Label()
        Me.LbAvviso = New System.Windows.Forms.Label()
        Me.TimerAvviso = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Griglia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Griglia
        '
        Me.Griglia.Image = CType(resources.GetObject("Griglia.Image"), System.Drawing.Image)
        Me.Griglia.Location = New System.Drawing.Point(170, 12)
        Me.Griglia.Name = "Griglia"
        Me.Griglia.Size = New System.Drawing.Size(445, 389)
        Me.Griglia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Griglia.TabIndex = 0
        Me.Griglia.TabStop = False
        '
        'LbNomeGiocatore
        '
        Me.LbNomeGiocatore.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbNomeGiocatore.Location = New System.Drawing.Point(9, 12)
        Me.LbNomeGiocatore.Name = "LbNomeGiocatore"
        Me.LbNomeGiocatore.Size = New System.Drawing.Size(149, 176)
        Me.LbNomeGiocatore.TabIndex = 9
        Me.LbNomeGiocatore.Text = "Player"
        Me.LbNomeGiocatore.UseMnemonic = False
        '
        'LbNomeComputer
        '
        Me.LbNomeComputer.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbNomeComputer.Location = New System.Drawing.Point(626, 12)
        Me.LbNomeComputer.Name = "LbNomeComputer"
        Me.LbNomeComputer.Size = New System.Drawing.Size(149, 176)
        Me.LbNomeComputer.TabIndex = 10
        Me.LbNomeComputer.Text = "Computer"
        Me.LbNomeComputer.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LbNomeComputer.UseMnemonic = False
        '
        'C0
        '
        Me.C0.Location = New System.Drawing.Point(211, 26)
        Me.C0.Name = "C0"
        Me.C0.Size = New System.Drawing.Size(100, 100)
        Me.C0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C0.TabIndex = 11
        Me.C0.TabStop = False
        '
        'C1
        '
        Me.C1.Location = New System.Drawing.Point(341, 26)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(100, 100)
        Me.C1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1.TabIndex = 12
        Me.C1.TabStop = False
        '
        'C2
        '
        Me.C2.Location = New System.Drawing.Point(470, 26)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(100, 100)
        Me.C2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C2.TabIndex = 13
        Me.C2.TabStop = False
        '
        'C3
        '
        Me.C3.Location = New System.Drawing.Point(211, 154)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(100, 100)
        Me.C3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C3.TabIndex = 14
        Me.C3.TabStop = False
        '
        'C4
        '
        Me.C4.Location = New System.Drawing.Point(341, 154)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(100, 100)
        Me.C4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C4.TabIndex = 15
        Me.C4.TabStop = False
        '
        'C5
        '
        Me.C5.Location = New System.Drawing.Point(470, 154)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(100, 100)
        Me.C5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C5.TabIndex = 16
        Me.C5.TabStop = False
        '
        'C6
        '
        Me.C6.Location = New System.Drawing.Point(211, 282)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(100, 100)
        Me.C6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C6.TabIndex = 17
        Me.C6.TabStop = False
        '
        'C7
        '
        Me.C7.Location = New System.Drawing.Point(341, 282)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(100, 100)
        Me.C7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C7.TabIndex = 18
        Me.C7.TabStop = False
        '
        'C8
        '
        Me.C8.Location = New System.Drawing.Point(470, 282)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(100, 100)
        Me.C8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C8.TabIndex = 19
        Me.C8.TabStop = False
        '
        'Timer
        '
        Me.Timer.Enabled = True
        Me.Timer.Interval = 1000
        '
        'LED1
        '
        Me.LED1.BackColor = System.Drawing.Color.Black
        Me.LED1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LED1.Font = New System.Drawing.Font("Calibri Light", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LED1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.LED1.Location = New System.Drawing.Point(12, 412)
        Me.LED1.Name = "LED1"
        Me.LED1.Size = New System.Drawing.Size(107, 40)
        Me.LED1.TabIndex = 20
        Me.LED1.Text = "0"
        Me.LED1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LED2
        '
        Me.LED2.BackColor = System.Drawing.Color.Black
        Me.LED2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LED2.Font = New System.Drawing.Font("Calibri Light", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LED2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LED2.Location = New System.Drawing.Point(668, 409)
        Me.LED2.Name = "LED2"
        Me.LED2.Size = New System.Drawing.Size(107, 40)
        Me.LED2.TabIndex = 21
        Me.LED2.Text = "0"
        Me.LED2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LbAvviso
        '
        Me.LbAvviso.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.LbAvviso.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LbAvviso.ForeColor = System.Drawing.Color.White
        Me.LbAvviso.Location = New System.Drawing.Point(167, 412)
        Me.LbAvviso.Name = "LbAvviso"
        Me.LbAvviso.Size = New System.Drawing.Size(448, 37)
        Me.LbAvviso.TabIndex = 22
        Me.LbAvviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LbAvviso.Visible = False
        '
        'TimerAvviso
        '
        Me.TimerAvviso.Enabled = True
        Me.TimerAvviso.Interval = 1000
        '
        'Singleplayer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.LbAvviso)
        Me.Controls.Add(Me.LED2)
        Me.Controls.Add(Me.LED1)
        Me.Controls.Add(Me.C8)
        Me.Controls.Add(Me.C7)
        Me.Controls.Add(Me.C6)
        Me.Controls.Add(Me.C5)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.C0)
        Me.Controls.Add(Me.LbNomeComputer)
        Me.Controls.Add(Me.LbNomeGiocatore)
        Me.Controls.Add(Me.Griglia)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 500)
        Me.Name = "Singleplayer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OX2000 Singleplayer"
        CType(Me.Griglia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Griglia As System.Windows.Forms.PictureBox
    Friend WithEvents LbNomeGiocatore As Label
    Friend WithEvents LbNomeComputer As Label
    Friend WithEvents C0 As PictureBox
    Friend WithEvents C1 As PictureBox
    Friend WithEvents C2 As PictureBox
    Friend WithEvents C3 As PictureBox
    Friend WithEvents C4 As PictureBox
    Friend WithEvents C5 As PictureBox
    Friend WithEvents C6 As PictureBox
    Friend WithEvents C7 As PictureBox
    Friend WithEvents C8 As PictureBox
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents LED1 As Label
    Friend WithEvents LED2 As Label
    Friend WithEvents LbAvviso As Label
    Friend WithEvents TimerAvviso As System.Windows.Forms.Timer
End Class
