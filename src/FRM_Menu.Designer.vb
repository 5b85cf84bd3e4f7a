<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Menu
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Menu))
        Me.LBL_Codifica = New System.Windows.Forms.Label()
        Me.TXT_LOG = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusBar_COM = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusBar_Segnale = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusBar_Ora = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer_DataOra = New System.Windows.Forms.Timer(Me.components)
        Me.BT_PulisciLOG = New System.Windows.Forms.Button()
        Me.Sfondo = New System.Windows.Forms.PictureBox()
        Me.DIP1 = New System.Windows.Forms.PictureBox()
        Me.DIP2 = New System.Windows.Forms.PictureBox()
        Me.DIP4 = New System.Windows.Forms.PictureBox()
        Me.DIP3 = New System.Windows.Forms.PictureBox()
        Me.DIP6 = New System.Windows.Forms.PictureBox()
        Me.DIP5 = New System.Windows.Forms.PictureBox()
        Me.DIP8 = New System.Windows.Forms.PictureBox()
        Me.DIP7 = New System.Windows.Forms.PictureBox()
        Me.DIP9 = New System.Windows.Forms.PictureBox()
        Me.DIP12 = New System.Windows.Forms.PictureBox()
        Me.DIP11 = New System.Windows.Forms.PictureBox()
        Me.DIP10 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LBL_Zero = New System.Windows.Forms.Label()
        Me.LBL_Meno = New System.Windows.Forms.Label()
        Me.LBL_Piu = New System.Windows.Forms.Label()
        Me.LBL_12 = New System.Windows.Forms.Label()
        Me.LBL_11 = New System.Windows.Forms.Label()
        Me.LBL_10 = New System.Windows.Forms.Label()
        Me.LBL_9 = New System.Windows.Forms.Label()
        Me.LBL_8 = New System.Windows.Forms.Label()
        Me.LBL_7 = New System.Windows.Forms.Label()
        Me.LBL_6 = New System.Windows.Forms.Label()
        Me.LBL_5 = New System.Windows.Forms.Label()
        Me.LBL_4 = New System.Windows.Forms.Label()
        Me.LBL_3 = New System.Windows.Forms.Label()
        Me.LBL_2 = New System.Windows.Forms.Label()
        Me.LBL_1 = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.CMB_COM = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CMB_Baud = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BT_ApriCOM = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Timer_Segnale = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Sfondo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIP10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'LBL_Codifica
        '
        Me.LBL_Codifica.BackColor = System.Drawing.SystemColors.Control
        Me.LBL_Codifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Codifica.Location = New System.Drawing.Point(11, 16)
        Me.LBL_Codifica.Name = "LBL_Codifica"
        Me.LBL_Codifica.Size = New System.Drawing.Size(508, 21)
        Me.LBL_Codifica.TabIndex = 2
        Me.LBL_Codifica.Text = "MM53200"
        Me.LBL_Codifica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_LOG
        '
        Me.TXT_LOG.Location = New System.Drawing.Point(6, 19)
        Me.TXT_LOG.Multiline = True
        Me.TXT_LOG.Name = "TXT_LOG"
        Me.TXT_LOG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_LOG.Size = New System.Drawing.Size(513, 110)
        Me.TXT_LOG.TabIndex = 1
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBar_COM, Me.StatusBar_Segnale, Me.StatusBar_Ora})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 437)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(554, 20)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusBar_COM
        '
        Me.StatusBar_COM.AutoSize = False
        Me.StatusBar_COM.Name = "StatusBar_COM"
        Me.StatusBar_COM.Size = New System.Drawing.Size(210, 15)
        Me.StatusBar_COM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusBar_Segnale
        '
        Me.StatusBar_Segnale.AutoSize = False
        Me.StatusBar_Segnale.Name = "StatusBar_Segnale"
        Me.StatusBar_Segnale.Size = New System.Drawing.Size(225, 15)
        '
        'StatusBar_Ora
        '
        Me.StatusBar_Ora.AutoSize = False
        Me.StatusBar_Ora.Name = "StatusBar_Ora"
        Me.StatusBar_Ora.Size = New System.Drawing.Size(115, 15)
        Me.StatusBar_Ora.Text = "Data/Ora"
        Me.StatusBar_Ora.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer_DataOra
        '
        Me.Timer_DataOra.Enabled = True
        '
        'BT_PulisciLOG
        '
        Me.BT_PulisciLOG.Location = New System.Drawing.Point(6, 135)
        Me.BT_PulisciLOG.Name = "BT_PulisciLOG"
        Me.BT_PulisciLOG.Size = New System.Drawing.Size(513, 26)
        Me.BT_PulisciLOG.TabIndex = 3
        Me.BT_PulisciLOG.Text = "Pulisci LOG"
        Me.BT_PulisciLOG.UseVisualStyleBackColor = True
        '
        'Sfondo
        '
        Me.Sfondo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Sfondo.Image = CType(resources.GetObject("Sfondo.Image"), System.Drawing.Image)
        Me.Sfondo.Location = New System.Drawing.Point(11, 40)
        Me.Sfondo.Name = "Sfondo"
        Me.Sfondo.Size = New System.Drawing.Size(508, 147)
        Me.Sfondo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Sfondo.TabIndex = 4
        Me.Sfondo.TabStop = False
        '
        'DIP1
        '
        Me.DIP1.Location = New System.Drawing.Point(54, 69)
        Me.DIP1.Name = "DIP1"
        Me.DIP1.Size = New System.Drawing.Size(30, 89)
        Me.DIP1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP1.TabIndex = 5
        Me.DIP1.TabStop = False
        '
        'DIP2
        '
        Me.DIP2.Location = New System.Drawing.Point(90, 69)
        Me.DIP2.Name = "DIP2"
        Me.DIP2.Size = New System.Drawing.Size(30, 89)
        Me.DIP2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP2.TabIndex = 6
        Me.DIP2.TabStop = False
        '
        'DIP4
        '
        Me.DIP4.Location = New System.Drawing.Point(162, 69)
        Me.DIP4.Name = "DIP4"
        Me.DIP4.Size = New System.Drawing.Size(30, 89)
        Me.DIP4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP4.TabIndex = 8
        Me.DIP4.TabStop = False
        '
        'DIP3
        '
        Me.DIP3.Location = New System.Drawing.Point(126, 69)
        Me.DIP3.Name = "DIP3"
        Me.DIP3.Size = New System.Drawing.Size(30, 89)
        Me.DIP3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP3.TabIndex = 7
        Me.DIP3.TabStop = False
        '
        'DIP6
        '
        Me.DIP6.Location = New System.Drawing.Point(234, 69)
        Me.DIP6.Name = "DIP6"
        Me.DIP6.Size = New System.Drawing.Size(30, 89)
        Me.DIP6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP6.TabIndex = 10
        Me.DIP6.TabStop = False
        '
        'DIP5
        '
        Me.DIP5.Location = New System.Drawing.Point(198, 69)
        Me.DIP5.Name = "DIP5"
        Me.DIP5.Size = New System.Drawing.Size(30, 89)
        Me.DIP5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP5.TabIndex = 9
        Me.DIP5.TabStop = False
        '
        'DIP8
        '
        Me.DIP8.Location = New System.Drawing.Point(306, 69)
        Me.DIP8.Name = "DIP8"
        Me.DIP8.Size = New System.Drawing.Size(30, 89)
        Me.DIP8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP8.TabIndex = 12
        Me.DIP8.TabStop = False
        '
        'DIP7
        '
        Me.DIP7.Location = New System.Drawing.Point(270, 69)
        Me.DIP7.Name = "DIP7"
        Me.DIP7.Size = New System.Drawing.Size(30, 89)
        Me.DIP7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP7.TabIndex = 11
        Me.DIP7.TabStop = False
        '
        'DIP9
        '
        Me.DIP9.Location = New System.Drawing.Point(342, 69)
        Me.DIP9.Name = "DIP9"
        Me.DIP9.Size = New System.Drawing.Size(30, 89)
        Me.DIP9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP9.TabIndex = 13
        Me.DIP9.TabStop = False
        '
        'DIP12
        '
        Me.DIP12.Location = New System.Drawing.Point(450, 69)
        Me.DIP12.Name = "DIP12"
        Me.DIP12.Size = New System.Drawing.Size(30, 89)
        Me.DIP12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP12.TabIndex = 16
        Me.DIP12.TabStop = False
        '
        'DIP11
        '
        Me.DIP11.Location = New System.Drawing.Point(414, 69)
        Me.DIP11.Name = "DIP11"
        Me.DIP11.Size = New System.Drawing.Size(30, 89)
        Me.DIP11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP11.TabIndex = 15
        Me.DIP11.TabStop = False
        '
        'DIP10
        '
        Me.DIP10.Location = New System.Drawing.Point(378, 69)
        Me.DIP10.Name = "DIP10"
        Me.DIP10.Size = New System.Drawing.Size(30, 89)
        Me.DIP10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DIP10.TabIndex = 14
        Me.DIP10.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LBL_Codifica)
        Me.GroupBox1.Controls.Add(Me.LBL_Zero)
        Me.GroupBox1.Controls.Add(Me.LBL_Meno)
        Me.GroupBox1.Controls.Add(Me.LBL_Piu)
        Me.GroupBox1.Controls.Add(Me.LBL_12)
        Me.GroupBox1.Controls.Add(Me.LBL_11)
        Me.GroupBox1.Controls.Add(Me.LBL_10)
        Me.GroupBox1.Controls.Add(Me.LBL_9)
        Me.GroupBox1.Controls.Add(Me.LBL_8)
        Me.GroupBox1.Controls.Add(Me.LBL_7)
        Me.GroupBox1.Controls.Add(Me.LBL_6)
        Me.GroupBox1.Controls.Add(Me.LBL_5)
        Me.GroupBox1.Controls.Add(Me.LBL_4)
        Me.GroupBox1.Controls.Add(Me.LBL_3)
        Me.GroupBox1.Controls.Add(Me.LBL_2)
        Me.GroupBox1.Controls.Add(Me.LBL_1)
        Me.GroupBox1.Controls.Add(Me.DIP1)
        Me.GroupBox1.Controls.Add(Me.DIP12)
        Me.GroupBox1.Controls.Add(Me.DIP2)
        Me.GroupBox1.Controls.Add(Me.DIP11)
        Me.GroupBox1.Controls.Add(Me.DIP3)
        Me.GroupBox1.Controls.Add(Me.DIP10)
        Me.GroupBox1.Controls.Add(Me.DIP4)
        Me.GroupBox1.Controls.Add(Me.DIP9)
        Me.GroupBox1.Controls.Add(Me.DIP5)
        Me.GroupBox1.Controls.Add(Me.DIP8)
        Me.GroupBox1.Controls.Add(Me.DIP6)
        Me.GroupBox1.Controls.Add(Me.DIP7)
        Me.GroupBox1.Controls.Add(Me.Sfondo)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(531, 199)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'LBL_Zero
        '
        Me.LBL_Zero.BackColor = System.Drawing.Color.Transparent
        Me.LBL_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Zero.ForeColor = System.Drawing.Color.White
        Me.LBL_Zero.Image = CType(resources.GetObject("LBL_Zero.Image"), System.Drawing.Image)
        Me.LBL_Zero.Location = New System.Drawing.Point(18, 102)
        Me.LBL_Zero.Name = "LBL_Zero"
        Me.LBL_Zero.Size = New System.Drawing.Size(30, 23)
        Me.LBL_Zero.TabIndex = 32
        Me.LBL_Zero.Text = "0"
        Me.LBL_Zero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Meno
        '
        Me.LBL_Meno.BackColor = System.Drawing.Color.Transparent
        Me.LBL_Meno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Meno.ForeColor = System.Drawing.Color.White
        Me.LBL_Meno.Image = CType(resources.GetObject("LBL_Meno.Image"), System.Drawing.Image)
        Me.LBL_Meno.Location = New System.Drawing.Point(18, 135)
        Me.LBL_Meno.Name = "LBL_Meno"
        Me.LBL_Meno.Size = New System.Drawing.Size(30, 23)
        Me.LBL_Meno.TabIndex = 31
        Me.LBL_Meno.Text = "-"
        Me.LBL_Meno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Piu
        '
        Me.LBL_Piu.BackColor = System.Drawing.Color.Transparent
        Me.LBL_Piu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Piu.ForeColor = System.Drawing.Color.White
        Me.LBL_Piu.Image = CType(resources.GetObject("LBL_Piu.Image"), System.Drawing.Image)
        Me.LBL_Piu.Location = New System.Drawing.Point(18, 69)
        Me.LBL_Piu.Name = "LBL_Piu"
        Me.LBL_Piu.Size = New System.Drawing.Size(30, 23)
        Me.LBL_Piu.TabIndex = 30
        Me.LBL_Piu.Text = "+"
        Me.LBL_Piu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_12
        '
        Me.LBL_12.BackColor = System.Drawing.Color.Transparent
        Me.LBL_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_12.ForeColor = System.Drawing.Color.White
        Me.LBL_12.Image = CType(resources.GetObject("LBL_12.Image"), System.Drawing.Image)
        Me.LBL_12.Location = New System.Drawing.Point(450, 161)
        Me.LBL_12.Name = "LBL_12"
        Me.LBL_12.Size = New System.Drawing.Size(30, 23)
        Me.LBL_12.TabIndex = 29
        Me.LBL_12.Text = "12"
        Me.LBL_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_11
        '
        Me.LBL_11.BackColor = System.Drawing.Color.Transparent
        Me.LBL_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_11.ForeColor = System.Drawing.Color.White
        Me.LBL_11.Image = CType(resources.GetObject("LBL_11.Image"), System.Drawing.Image)
        Me.LBL_11.Location = New System.Drawing.Point(414, 161)
        Me.LBL_11.Name = "LBL_11"
        Me.LBL_11.Size = New System.Drawing.Size(30, 23)
        Me.LBL_11.TabIndex = 28
        Me.LBL_11.Text = "11"
        Me.LBL_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_10
        '
        Me.LBL_10.BackColor = System.Drawing.Color.Transparent
        Me.LBL_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_10.ForeColor = System.Drawing.Color.White
        Me.LBL_10.Image = CType(resources.GetObject("LBL_10.Image"), System.Drawing.Image)
        Me.LBL_10.Location = New System.Drawing.Point(378, 161)
        Me.LBL_10.Name = "LBL_10"
        Me.LBL_10.Size = New System.Drawing.Size(30, 23)
        Me.LBL_10.TabIndex = 27
        Me.LBL_10.Text = "10"
        Me.LBL_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_9
        '
        Me.LBL_9.BackColor = System.Drawing.Color.Transparent
        Me.LBL_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_9.ForeColor = System.Drawing.Color.White
        Me.LBL_9.Image = CType(resources.GetObject("LBL_9.Image"), System.Drawing.Image)
        Me.LBL_9.Location = New System.Drawing.Point(342, 161)
        Me.LBL_9.Name = "LBL_9"
        Me.LBL_9.Size = New System.Drawing.Size(30, 23)
        Me.LBL_9.TabIndex = 26
        Me.LBL_9.Text = "9"
        Me.LBL_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_8
        '
        Me.LBL_8.BackColor = System.Drawing.Color.Transparent
        Me.LBL_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_8.ForeColor = System.Drawing.Color.White
        Me.LBL_8.Image = CType(resources.GetObject("LBL_8.Image"), System.Drawing.Image)
        Me.LBL_8.Location = New System.Drawing.Point(306, 161)
        Me.LBL_8.Name = "LBL_8"
        Me.LBL_8.Size = New System.Drawing.Size(30, 23)
        Me.LBL_8.TabIndex = 25
        Me.LBL_8.Text = "8"
        Me.LBL_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_7
        '
        Me.LBL_7.BackColor = System.Drawing.Color.Transparent
        Me.LBL_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_7.ForeColor = System.Drawing.Color.White
        Me.LBL_7.Image = CType(resources.GetObject("LBL_7.Image"), System.Drawing.Image)
        Me.LBL_7.Location = New System.Drawing.Point(270, 161)
        Me.LBL_7.Name = "LBL_7"
        Me.LBL_7.Size = New System.Drawing.Size(30, 23)
        Me.LBL_7.TabIndex = 24
        Me.LBL_7.Text = "7"
        Me.LBL_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_6
        '
        Me.LBL_6.BackColor = System.Drawing.Color.Transparent
        Me.LBL_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_6.ForeColor = System.Drawing.Color.White
        Me.LBL_6.Image = CType(resources.GetObject("LBL_6.Image"), System.Drawing.Image)
        Me.LBL_6.Location = New System.Drawing.Point(234, 161)
        Me.LBL_6.Name = "LBL_6"
        Me.LBL_6.Size = New System.Drawing.Size(30, 23)
        Me.LBL_6.TabIndex = 23
        Me.LBL_6.Text = "6"
        Me.LBL_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_5
        '
        Me.LBL_5.BackColor = System.Drawing.Color.Transparent
        Me.LBL_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_5.ForeColor = System.Drawing.Color.White
        Me.LBL_5.Image = CType(resources.GetObject("LBL_5.Image"), System.Drawing.Image)
        Me.LBL_5.Location = New System.Drawing.Point(198, 161)
        Me.LBL_5.Name = "LBL_5"
        Me.LBL_5.Size = New System.Drawing.Size(30, 23)
        Me.LBL_5.TabIndex = 22
        Me.LBL_5.Text = "5"
        Me.LBL_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_4
        '
        Me.LBL_4.BackColor = System.Drawing.Color.Transparent
        Me.LBL_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_4.ForeColor = System.Drawing.Color.White
        Me.LBL_4.Image = CType(resources.GetObject("LBL_4.Image"), System.Drawing.Image)
        Me.LBL_4.Location = New System.Drawing.Point(162, 161)
        Me.LBL_4.Name = "LBL_4"
        Me.LBL_4.Size = New System.Drawing.Size(30, 23)
        Me.LBL_4.TabIndex = 21
        Me.LBL_4.Text = "4"
        Me.LBL_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_3
        '
        Me.LBL_3.BackColor = System.Drawing.Color.Transparent
        Me.LBL_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_3.ForeColor = System.Drawing.Color.White
        Me.LBL_3.Image = CType(resources.GetObject("LBL_3.Image"), System.Drawing.Image)
        Me.LBL_3.Location = New System.Drawing.Point(126, 161)
        Me.LBL_3.Name = "LBL_3"
        Me.LBL_3.Size = New System.Drawing.Size(30, 23)
        Me.LBL_3.TabIndex = 20
        Me.LBL_3.Text = "3"
        Me.LBL_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_2
        '
        Me.LBL_2.BackColor = System.Drawing.Color.Transparent
        Me.LBL_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_2.ForeColor = System.Drawing.Color.White
        Me.LBL_2.Image = CType(resources.GetObject("LBL_2.Image"), System.Drawing.Image)
        Me.LBL_2.Location = New System.Drawing.Point(90, 161)
        Me.LBL_2.Name = "LBL_2"
        Me.LBL_2.Size = New System.Drawing.Size(30, 23)
        Me.LBL_2.TabIndex = 19
        Me.LBL_2.Text = "2"
        Me.LBL_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_1
        '
        Me.LBL_1.BackColor = System.Drawing.Color.Transparent
        Me.LBL_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_1.ForeColor = System.Drawing.Color.White
        Me.LBL_1.Image = CType(resources.GetObject("LBL_1.Image"), System.Drawing.Image)
        Me.LBL_1.Location = New System.Drawing.Point(54, 161)
        Me.LBL_1.Name = "LBL_1"
        Me.LBL_1.Size = New System.Drawing.Size(30, 23)
        Me.LBL_1.TabIndex = 18
        Me.LBL_1.Text = "1"
        Me.LBL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SerialPort1
        '
        '
        'CMB_COM
        '
        Me.CMB_COM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_COM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_COM.FormattingEnabled = True
        Me.CMB_COM.Location = New System.Drawing.Point(88, 15)
        Me.CMB_COM.Name = "CMB_COM"
        Me.CMB_COM.Size = New System.Drawing.Size(103, 21)
        Me.CMB_COM.TabIndex = 32
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(10, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 20)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Porta COM"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Baud
        '
        Me.CMB_Baud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Baud.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Baud.FormattingEnabled = True
        Me.CMB_Baud.Items.AddRange(New Object() {"2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Me.CMB_Baud.Location = New System.Drawing.Point(307, 15)
        Me.CMB_Baud.Name = "CMB_Baud"
        Me.CMB_Baud.Size = New System.Drawing.Size(103, 21)
        Me.CMB_Baud.TabIndex = 30
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(215, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 20)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "BaudRate (bps)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_ApriCOM
        '
        Me.BT_ApriCOM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_ApriCOM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_ApriCOM.Location = New System.Drawing.Point(416, 14)
        Me.BT_ApriCOM.Name = "BT_ApriCOM"
        Me.BT_ApriCOM.Size = New System.Drawing.Size(101, 23)
        Me.BT_ApriCOM.TabIndex = 28
        Me.BT_ApriCOM.Text = "Connetti"
        Me.BT_ApriCOM.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.CMB_COM)
        Me.GroupBox2.Controls.Add(Me.BT_ApriCOM)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.CMB_Baud)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(531, 48)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comunicazione:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TXT_LOG)
        Me.GroupBox3.Controls.Add(Me.BT_PulisciLOG)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 264)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(531, 170)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Log Seriale:"
        '
        'Timer_Segnale
        '
        Me.Timer_Segnale.Enabled = True
        Me.Timer_Segnale.Interval = 200
        '
        'FRM_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 457)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FRM_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Decoder RF"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Sfondo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIP10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBL_Codifica As System.Windows.Forms.Label
    Friend WithEvents TXT_LOG As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusBar_COM As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusBar_Segnale As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusBar_Ora As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer_DataOra As System.Windows.Forms.Timer
    Friend WithEvents BT_PulisciLOG As System.Windows.Forms.Button
    Friend WithEvents Sfondo As System.Windows.Forms.PictureBox
    Friend WithEvents DIP1 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP2 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP4 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP3 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP6 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP5 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP8 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP7 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP9 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP12 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP11 As System.Windows.Forms.PictureBox
    Friend WithEvents DIP10 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_Zero As System.Windows.Forms.Label
    Friend WithEvents LBL_Meno As System.Windows.Forms.Label
    Friend WithEvents LBL_Piu As System.Windows.Forms.Label
    Friend WithEvents LBL_12 As System.Windows.Forms.Label
    Friend WithEvents LBL_11 As System.Windows.Forms.Label
    Friend WithEvents LBL_10 As System.Windows.Forms.Label
    Friend WithEvents LBL_9 As System.Windows.Forms.Label
    Friend WithEvents LBL_8 As System.Windows.Forms.Label
    Friend WithEvents LBL_7 As System.Windows.Forms.Label
    Friend WithEvents LBL_6 As System.Windows.Forms.Label
    Friend WithEvents LBL_5 As System.Windows.Forms.Label
    Friend WithEvents LBL_4 As System.Windows.Forms.Label
    Friend WithEvents LBL_3 As System.Windows.Forms.Label
    Friend WithEvents LBL_2 As System.Windows.Forms.Label
    Friend WithEvents LBL_1 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents CMB_COM As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMB_Baud As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BT_ApriCOM As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer_Segnale As System.Windows.Forms.Timer

End Class
