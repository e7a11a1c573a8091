<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.GBox1 = New System.Windows.Forms.GroupBox
        Me.LblTX1 = New System.Windows.Forms.Label
        Me.LblRX1 = New System.Windows.Forms.Label
        Me.ListaTxStati = New System.Windows.Forms.ImageList(Me.components)
        Me.ListaRxStati = New System.Windows.Forms.ImageList(Me.components)
        Me.GBox2 = New System.Windows.Forms.GroupBox
        Me.LblTX2 = New System.Windows.Forms.Label
        Me.LblRX2 = New System.Windows.Forms.Label
        Me.GBox3 = New System.Windows.Forms.GroupBox
        Me.LblTX3 = New System.Windows.Forms.Label
        Me.LblRX3 = New System.Windows.Forms.Label
        Me.GBox4 = New System.Windows.Forms.GroupBox
        Me.LblTX4 = New System.Windows.Forms.Label
        Me.LblRX4 = New System.Windows.Forms.Label
        Me.GBox5 = New System.Windows.Forms.GroupBox
        Me.LblTX5 = New System.Windows.Forms.Label
        Me.LblRX5 = New System.Windows.Forms.Label
        Me.GBox6 = New System.Windows.Forms.GroupBox
        Me.LblTX6 = New System.Windows.Forms.Label
        Me.LblRX6 = New System.Windows.Forms.Label
        Me.GBox7 = New System.Windows.Forms.GroupBox
        Me.LblTX7 = New System.Windows.Forms.Label
        Me.LblRX7 = New System.Windows.Forms.Label
        Me.GBox8 = New System.Windows.Forms.GroupBox
        Me.LblTX8 = New System.Windows.Forms.Label
        Me.LblRX8 = New System.Windows.Forms.Label
        Me.TmGrafica = New System.Windows.Forms.Timer(Me.components)
        Me.BtnConnetti = New System.Windows.Forms.Button
        Me.ChkConfig1 = New System.Windows.Forms.CheckBox
        Me.ChkConfig2 = New System.Windows.Forms.CheckBox
        Me.ChkConfig3 = New System.Windows.Forms.CheckBox
        Me.ChkConfig4 = New System.Windows.Forms.CheckBox
        Me.ChkConfig8 = New System.Windows.Forms.CheckBox
        Me.ChkConfig7 = New System.Windows.Forms.CheckBox
        Me.ChkConfig6 = New System.Windows.Forms.CheckBox
        Me.ChkConfig5 = New System.Windows.Forms.CheckBox
        Me.MenuMain = New System.Windows.Forms.MenuStrip
        Me.MenuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuLoadConfig = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSaveConfiguration = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuFileSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtIPPort = New System.Windows.Forms.TextBox
        Me.LblIPPorta = New System.Windows.Forms.Label
        Me.TxtIPAddress = New System.Windows.Forms.TextBox
        Me.LblIPAddress = New System.Windows.Forms.Label
        Me.LblName1 = New System.Windows.Forms.Label
        Me.LblName2 = New System.Windows.Forms.Label
        Me.LblName3 = New System.Windows.Forms.Label
        Me.LblName4 = New System.Windows.Forms.Label
        Me.LblName5 = New System.Windows.Forms.Label
        Me.LblName6 = New System.Windows.Forms.Label
        Me.LblName7 = New System.Windows.Forms.Label
        Me.LblName8 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Tx8 = New System.Windows.Forms.Button()
        Me.Rx8 = New System.Windows.Forms.Button()
        Me.Tx7 = New System.Windows.Forms.Button()
        Me.Rx7 = New System.Windows.Forms.Button()
        Me.Tx6 = New System.Windows.Forms.Button()
        Me.Rx6 = New System.Windows.Forms.Button()
        Me.Tx5 = New System.Windows.Forms.Button()
        Me.Rx5 = New System.Windows.Forms.Button()
        Me.Tx4 = New System.Windows.Forms.Button()
        Me.Rx4 = New System.Windows.Forms.Button()
        Me.Tx3 = New System.Windows.Forms.Button()
        Me.Rx3 = New System.Windows.Forms.Button()
        Me.Tx2 = New System.Windows.Forms.Button()
        Me.Rx2 = New System.Windows.Forms.Button()
        Me.Tx1 = New System.Windows.Forms.Button()
        Me.Rx1 = New System.Windows.Forms.Button()
        Me.ImgLog1 = New System.Windows.Forms.PictureBox()
        Me.ImgLog2 = New System.Windows.Forms.PictureBox()
        Me.ImgLog3 = New System.Windows.Forms.PictureBox()
        Me.ImgLog4 = New System.Windows.Forms.PictureBox()
        Me.ImgLog5 = New System.Windows.Forms.PictureBox()
        Me.ImgLog6 = New System.Windows.Forms.PictureBox()
        Me.ImgLog7 = New System.Windows.Forms.PictureBox()
        Me.ImgLog8 = New System.Windows.Forms.PictureBox()
        Me.GBox1.SuspendLayout()
        Me.GBox2.SuspendLayout()
        Me.GBox3.SuspendLayout()
        Me.GBox4.SuspendLayout()
        Me.GBox5.SuspendLayout()
        Me.GBox6.SuspendLayout()
        Me.GBox7.SuspendLayout()
        Me.GBox8.SuspendLayout()
        Me.MenuMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ImgLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgLog2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgLog3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgLog4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgLog5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgLog6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgLog7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgLog8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GBox1
        '
        Me.GBox1.Controls.Add(Me.LblTX1)
        Me.GBox1.Controls.Add(Me.LblRX1)
        Me.GBox1.Controls.Add(Me.Tx1)
        Me.GBox1.Controls.Add(Me.Rx1)
        Me.GBox1.Controls.Add(Me.ImgLog1)
        Me.GBox1.Enabled = False
        Me.GBox1.Location = New System.Drawing.Point(8, 123)
        Me.GBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GBox1.Name = "GBox1"
        Me.GBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GBox1.Size = New System.Drawing.Size(188, 147)
        Me.GBox1.TabIndex = 1
        Me.GBox1.TabStop = False
        '
        'LblTX1
        '
        Me.LblTX1.AutoSize = True
        Me.LblTX1.Location = New System.Drawing.Point(124, 127)
        Me.LblTX1.Name = "LblTX1"
        Me.LblTX1.Size = New System.Drawing.Size(25, 16)
        Me.LblTX1.TabIndex = 12
        Me.LblTX1.Text = "TX"
        '
        'LblRX1
        '
        Me.LblRX1.AutoSize = True
        Me.LblRX1.Location = New System.Drawing.Point(37, 127)
        Me.LblRX1.Name = "LblRX1"
        Me.LblRX1.Size = New System.Drawing.Size(26, 16)
        Me.LblRX1.TabIndex = 11
        Me.LblRX1.Text = "RX"
        '
        'ListaTxStati
        '
        Me.ListaTxStati.ImageStream = CType(resources.GetObject("ListaTxStati.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ListaTxStati.TransparentColor = System.Drawing.Color.Transparent
        Me.ListaTxStati.Images.SetKeyName(0, "MWDaveTxRiposo.png")
        Me.ListaTxStati.Images.SetKeyName(1, "MWDaveTxPreAllarme.png")
        Me.ListaTxStati.Images.SetKeyName(2, "MWDaveTxAllarme.png")
        '
        'ListaRxStati
        '
        Me.ListaRxStati.ImageStream = CType(resources.GetObject("ListaRxStati.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ListaRxStati.TransparentColor = System.Drawing.Color.Transparent
        Me.ListaRxStati.Images.SetKeyName(0, "MWDaveRxRiposo.png")
        Me.ListaRxStati.Images.SetKeyName(1, "MWDaveRxPreAllarme.png")
        Me.ListaRxStati.Images.SetKeyName(2, "MWDaveRxAllarme.png")
        '
        'GBox2
        '
        Me.GBox2.Controls.Add(Me.LblTX2)
        Me.GBox2.Controls.Add(Me.LblRX2)
        Me.GBox2.Controls.Add(Me.Tx2)
        Me.GBox2.Controls.Add(Me.Rx2)
        Me.GBox2.Controls.Add(Me.ImgLog2)
        Me.GBox2.Enabled = False
        Me.GBox2.Location = New System.Drawing.Point(197, 123)
        Me.GBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GBox2.Name = "GBox2"
        Me.GBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GBox2.Size = New System.Drawing.Size(188, 147)
        Me.GBox2.TabIndex = 2
        Me.GBox2.TabStop = False
        '
        'LblTX2
        '
        Me.LblTX2.AutoSize = True
        Me.LblTX2.Location = New System.Drawing.Point(124, 127)
        Me.LblTX2.Name = "LblTX2"
        Me.LblTX2.Size = New System.Drawing.Size(25, 16)
        Me.LblTX2.TabIndex = 17
        Me.LblTX2.Text = "TX"
        '
        'LblRX2
        '
        Me.LblRX2.AutoSize = True
        Me.LblRX2.Location = New System.Drawing.Point(37, 127)
        Me.LblRX2.Name = "LblRX2"
        Me.LblRX2.Size = New System.Drawing.Size(26, 16)
        Me.LblRX2.TabIndex = 16
        Me.LblRX2.Text = "RX"
        '
        'GBox3
        '
        Me.GBox3.Controls.Add(Me.LblTX3)
        Me.GBox3.Controls.Add(Me.LblRX3)
        Me.GBox3.Controls.Add(Me.Tx3)
        Me.GBox3.Controls.Add(Me.Rx3)
        Me.GBox3.Controls.Add(Me.ImgLog3)
        Me.GBox3.Enabled = False
        Me.GBox3.Location = New System.Drawing.Point(386, 123)
        Me.GBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GBox3.Name = "GBox3"
        Me.GBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GBox3.Size = New System.Drawing.Size(188, 147)
        Me.GBox3.TabIndex = 3
        Me.GBox3.TabStop = False
        '
        'LblTX3
        '
        Me.LblTX3.AutoSize = True
        Me.LblTX3.Location = New System.Drawing.Point(124, 127)
        Me.LblTX3.Name = "LblTX3"
        Me.LblTX3.Size = New System.Drawing.Size(25, 16)
        Me.LblTX3.TabIndex = 18
        Me.LblTX3.Text = "TX"
        '
        'LblRX3
        '
        Me.LblRX3.AutoSize = True
        Me.LblRX3.Location = New System.Drawing.Point(37, 127)
        Me.LblRX3.Name = "LblRX3"
        Me.LblRX3.Size = New System.Drawing.Size(26, 16)
        Me.LblRX3.TabIndex = 17
        Me.LblRX3.Text = "RX"
        '
        'GBox4
        '
        Me.GBox4.Controls.Add(Me.LblTX4)
        Me.GBox4.Controls.Add(Me.Tx4)
        Me.GBox4.Controls.Add(Me.LblRX4)
        Me.GBox4.Controls.Add(Me.Rx4)
        Me.GBox4.Controls.Add(Me.ImgLog4)
        Me.GBox4.Enabled = False
        Me.GBox4.Location = New System.Drawing.Point(575, 123)
        Me.GBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GBox4.Name = "GBox4"
        Me.GBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GBox4.Size = New System.Drawing.Size(188, 147)
        Me.GBox4.TabIndex = 4
        Me.GBox4.TabStop = False
        '
        'LblTX4
        '
        Me.LblTX4.AutoSize = True
        Me.LblTX4.Location = New System.Drawing.Point(124, 127)
        Me.LblTX4.Name = "LblTX4"
        Me.LblTX4.Size = New System.Drawing.Size(25, 16)
        Me.LblTX4.TabIndex = 20
        Me.LblTX4.Text = "TX"
        '
        'LblRX4
        '
        Me.LblRX4.AutoSize = True
        Me.LblRX4.Location = New System.Drawing.Point(37, 127)
        Me.LblRX4.Name = "LblRX4"
        Me.LblRX4.Size = New System.Drawing.Size(26, 16)
        Me.LblRX4.TabIndex = 19
        Me.LblRX4.Text = "RX"
        '
        'GBox5
        '
        Me.GBox5.Controls.Add(Me.LblTX5)
        Me.GBox5.Controls.Add(Me.LblRX5)
        Me.GBox5.Controls.Add(Me.Tx5)
        Me.GBox5.Controls.Add(Me.Rx5)
        Me.GBox5.Controls.Add(Me.ImgLog5)
        Me.GBox5.Enabled = False
        Me.GBox5.Location = New System.Drawing.Point(8, 302)
        Me.GBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GBox5.Name = "GBox5"
        Me.GBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GBox5.Size = New System.Drawing.Size(188, 147)
        Me.GBox5.TabIndex = 5
        Me.GBox5.TabStop = False
        '
        'LblTX5
        '
        Me.LblTX5.AutoSize = True
        Me.LblTX5.Location = New System.Drawing.Point(124, 127)
        Me.LblTX5.Name = "LblTX5"
        Me.LblTX5.Size = New System.Drawing.Size(25, 16)
        Me.LblTX5.TabIndex = 20
        Me.LblTX5.Text = "TX"
        '
        'LblRX5
        '
        Me.LblRX5.AutoSize = True
        Me.LblRX5.Location = New System.Drawing.Point(37, 127)
        Me.LblRX5.Name = "LblRX5"
        Me.LblRX5.Size = New System.Drawing.Size(26, 16)
        Me.LblRX5.TabIndex = 19
        Me.LblRX5.Text = "RX"
        '
        'GBox6
        '
        Me.GBox6.Controls.Add(Me.LblTX6)
        Me.GBox6.Controls.Add(Me.LblRX6)
        Me.GBox6.Controls.Add(Me.Tx6)
        Me.GBox6.Controls.Add(Me.Rx6)
        Me.GBox6.Controls.Add(Me.ImgLog6)
        Me.GBox6.Enabled = False
        Me.GBox6.Location = New System.Drawing.Point(197, 302)
        Me.GBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GBox6.Name = "GBox6"
        Me.GBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GBox6.Size = New System.Drawing.Size(188, 147)
        Me.GBox6.TabIndex = 6
        Me.GBox6.TabStop = False
        '
        'LblTX6
        '
        Me.LblTX6.AutoSize = True
        Me.LblTX6.Location = New System.Drawing.Point(124, 127)
        Me.LblTX6.Name = "LblTX6"
        Me.LblTX6.Size = New System.Drawing.Size(25, 16)
        Me.LblTX6.TabIndex = 22
        Me.LblTX6.Text = "TX"
        '
        'LblRX6
        '
        Me.LblRX6.AutoSize = True
        Me.LblRX6.Location = New System.Drawing.Point(37, 127)
        Me.LblRX6.Name = "LblRX6"
        Me.LblRX6.Size = New System.Drawing.Size(26, 16)
        Me.LblRX6.TabIndex = 21
        Me.LblRX6.Text = "RX"
        '
        'GBox7
        '
        Me.GBox7.Controls.Add(Me.LblTX7)
        Me.GBox7.Controls.Add(Me.LblRX7)
        Me.GBox7.Controls.Add(Me.Tx7)
        Me.GBox7.Controls.Add(Me.Rx7)
        Me.GBox7.Controls.Add(Me.ImgLog7)
        Me.GBox7.Enabled = False
        Me.GBox7.Location = New System.Drawing.Point(386, 302)
        Me.GBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GBox7.Name = "GBox7"
        Me.GBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GBox7.Size = New System.Drawing.Size(188, 147)
        Me.GBox7.TabIndex = 7
        Me.GBox7.TabStop = False
        '
        'LblTX7
        '
        Me.LblTX7.AutoSize = True
        Me.LblTX7.Location = New System.Drawing.Point(124, 127)
        Me.LblTX7.Name = "LblTX7"
        Me.LblTX7.Size = New System.Drawing.Size(25, 16)
        Me.LblTX7.TabIndex = 24
        Me.LblTX7.Text = "TX"
        '
        'LblRX7
        '
        Me.LblRX7.AutoSize = True
        Me.LblRX7.Location = New System.Drawing.Point(37, 127)
        Me.LblRX7.Name = "LblRX7"
        Me.LblRX7.Size = New System.Drawing.Size(26, 16)
        Me.LblRX7.TabIndex = 23
        Me.LblRX7.Text = "RX"
        '
        'GBox8
        '
        Me.GBox8.Controls.Add(Me.LblTX8)
        Me.GBox8.Controls.Add(Me.LblRX8)
        Me.GBox8.Controls.Add(Me.Button1)
        Me.GBox8.Controls.Add(Me.Tx8)
        Me.GBox8.Controls.Add(Me.Rx8)
        Me.GBox8.Controls.Add(Me.ImgLog8)
        Me.GBox8.Enabled = False
        Me.GBox8.Location = New System.Drawing.Point(575, 302)
        Me.GBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GBox8.Name = "GBox8"
        Me.GBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GBox8.Size = New System.Drawing.Size(188, 147)
        Me.GBox8.TabIndex = 8
        Me.GBox8.TabStop = False
        '
        'LblTX8
        '
        Me.LblTX8.AutoSize = True
        Me.LblTX8.Location = New System.Drawing.Point(124, 127)
        Me.LblTX8.Name = "LblTX8"
        Me.LblTX8.Size = New System.Drawing.Size(25, 16)
        Me.LblTX8.TabIndex = 26
        Me.LblTX8.Text = "TX"
        '
        'LblRX8
        '
        Me.LblRX8.AutoSize = True
        Me.LblRX8.Location = New System.Drawing.Point(37, 127)
        Me.LblRX8.Name = "LblRX8"
        Me.LblRX8.Size = New System.Drawing.Size(26, 16)
        Me.LblRX8.TabIndex = 25
        Me.LblRX8.Text = "RX"
        '
        'TmGrafica
        '
        Me.TmGrafica.Interval = 1000
        '
        'BtnConnetti
        '
        Me.BtnConnetti.Location = New System.Drawing.Point(396, 18)
        Me.BtnConnetti.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnConnetti.Name = "BtnConnetti"
        Me.BtnConnetti.Size = New System.Drawing.Size(145, 32)
        Me.BtnConnetti.TabIndex = 4
        Me.BtnConnetti.Text = "&Connect"
        Me.BtnConnetti.UseVisualStyleBackColor = True
        '
        'ChkConfig1
        '
        Me.ChkConfig1.AutoSize = True
        Me.ChkConfig1.Enabled = False
        Me.ChkConfig1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ChkConfig1.Location = New System.Drawing.Point(8, 109)
        Me.ChkConfig1.Name = "ChkConfig1"
        Me.ChkConfig1.Size = New System.Drawing.Size(15, 14)
        Me.ChkConfig1.TabIndex = 14
        Me.ChkConfig1.UseVisualStyleBackColor = True
        '
        'ChkConfig2
        '
        Me.ChkConfig2.AutoSize = True
        Me.ChkConfig2.Enabled = False
        Me.ChkConfig2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ChkConfig2.Location = New System.Drawing.Point(197, 109)
        Me.ChkConfig2.Name = "ChkConfig2"
        Me.ChkConfig2.Size = New System.Drawing.Size(15, 14)
        Me.ChkConfig2.TabIndex = 15
        Me.ChkConfig2.UseVisualStyleBackColor = True
        '
        'ChkConfig3
        '
        Me.ChkConfig3.AutoSize = True
        Me.ChkConfig3.Enabled = False
        Me.ChkConfig3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ChkConfig3.Location = New System.Drawing.Point(386, 109)
        Me.ChkConfig3.Name = "ChkConfig3"
        Me.ChkConfig3.Size = New System.Drawing.Size(15, 14)
        Me.ChkConfig3.TabIndex = 16
        Me.ChkConfig3.UseVisualStyleBackColor = True
        '
        'ChkConfig4
        '
        Me.ChkConfig4.AutoSize = True
        Me.ChkConfig4.Enabled = False
        Me.ChkConfig4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ChkConfig4.Location = New System.Drawing.Point(575, 109)
        Me.ChkConfig4.Name = "ChkConfig4"
        Me.ChkConfig4.Size = New System.Drawing.Size(15, 14)
        Me.ChkConfig4.TabIndex = 17
        Me.ChkConfig4.UseVisualStyleBackColor = True
        '
        'ChkConfig8
        '
        Me.ChkConfig8.AutoSize = True
        Me.ChkConfig8.Enabled = False
        Me.ChkConfig8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ChkConfig8.Location = New System.Drawing.Point(575, 286)
        Me.ChkConfig8.Name = "ChkConfig8"
        Me.ChkConfig8.Size = New System.Drawing.Size(15, 14)
        Me.ChkConfig8.TabIndex = 21
        Me.ChkConfig8.UseVisualStyleBackColor = True
        '
        'ChkConfig7
        '
        Me.ChkConfig7.AutoSize = True
        Me.ChkConfig7.Enabled = False
        Me.ChkConfig7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ChkConfig7.Location = New System.Drawing.Point(386, 286)
        Me.ChkConfig7.Name = "ChkConfig7"
        Me.ChkConfig7.Size = New System.Drawing.Size(15, 14)
        Me.ChkConfig7.TabIndex = 20
        Me.ChkConfig7.UseVisualStyleBackColor = True
        '
        'ChkConfig6
        '
        Me.ChkConfig6.AutoSize = True
        Me.ChkConfig6.Enabled = False
        Me.ChkConfig6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ChkConfig6.Location = New System.Drawing.Point(197, 286)
        Me.ChkConfig6.Name = "ChkConfig6"
        Me.ChkConfig6.Size = New System.Drawing.Size(15, 14)
        Me.ChkConfig6.TabIndex = 19
        Me.ChkConfig6.UseVisualStyleBackColor = True
        '
        'ChkConfig5
        '
        Me.ChkConfig5.AutoSize = True
        Me.ChkConfig5.Enabled = False
        Me.ChkConfig5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ChkConfig5.Location = New System.Drawing.Point(8, 286)
        Me.ChkConfig5.Name = "ChkConfig5"
        Me.ChkConfig5.Size = New System.Drawing.Size(15, 14)
        Me.ChkConfig5.TabIndex = 18
        Me.ChkConfig5.UseVisualStyleBackColor = True
        '
        'MenuMain
        '
        Me.MenuMain.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MenuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFile})
        Me.MenuMain.Location = New System.Drawing.Point(0, 0)
        Me.MenuMain.Name = "MenuMain"
        Me.MenuMain.Size = New System.Drawing.Size(772, 24)
        Me.MenuMain.TabIndex = 0
        Me.MenuMain.Text = "MenuStrip1"
        '
        'MenuFile
        '
        Me.MenuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuLoadConfig, Me.MenuSaveConfiguration, Me.MenuFileSep1, Me.MenuExit})
        Me.MenuFile.Name = "MenuFile"
        Me.MenuFile.Size = New System.Drawing.Size(44, 20)
        Me.MenuFile.Text = "&File"
        '
        'MenuLoadConfig
        '
        Me.MenuLoadConfig.Name = "MenuLoadConfig"
        Me.MenuLoadConfig.Size = New System.Drawing.Size(206, 22)
        Me.MenuLoadConfig.Text = "Load configuration"
        '
        'MenuSaveConfiguration
        '
        Me.MenuSaveConfiguration.Name = "MenuSaveConfiguration"
        Me.MenuSaveConfiguration.Size = New System.Drawing.Size(206, 22)
        Me.MenuSaveConfiguration.Text = "Save configuration"
        '
        'MenuFileSep1
        '
        Me.MenuFileSep1.Name = "MenuFileSep1"
        Me.MenuFileSep1.Size = New System.Drawing.Size(203, 6)
        '
        'MenuExit
        '
        Me.MenuExit.Name = "MenuExit"
        Me.MenuExit.Size = New System.Drawing.Size(206, 22)
        Me.MenuExit.Text = "&Exit"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtIPPort)
        Me.GroupBox1.Controls.Add(Me.LblIPPorta)
        Me.GroupBox1.Controls.Add(Me.TxtIPAddress)
        Me.GroupBox1.Controls.Add(Me.LblIPAddress)
        Me.GroupBox1.Controls.Add(Me.BtnConnetti)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(755, 60)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "IP config"
        '
        'TxtIPPort
        '
        Me.TxtIPPort.Location = New System.Drawing.Point(288, 23)
        Me.TxtIPPort.Name = "TxtIPPort"
        Me.TxtIPPort.Size = New System.Drawing.Size(87, 22)
        Me.TxtIPPort.TabIndex = 3
        Me.TxtIPPort.Visible = False
        '
        'LblIPPorta
        '
        Me.LblIPPorta.AutoSize = True
        Me.LblIPPorta.Location = New System.Drawing.Point(248, 26)
        Me.LblIPPorta.Name = "LblIPPorta"
        Me.LblIPPorta.Size = New System.Drawing.Size(34, 16)
        Me.LblIPPorta.TabIndex = 2
        Me.LblIPPorta.Text = "Port"
        Me.LblIPPorta.Visible = False
        '
        'TxtIPAddress
        '
        Me.TxtIPAddress.Location = New System.Drawing.Point(87, 23)
        Me.TxtIPAddress.Name = "TxtIPAddress"
        Me.TxtIPAddress.Size = New System.Drawing.Size(141, 22)
        Me.TxtIPAddress.TabIndex = 1
        '
        'LblIPAddress
        '
        Me.LblIPAddress.AutoSize = True
        Me.LblIPAddress.Location = New System.Drawing.Point(7, 26)
        Me.LblIPAddress.Name = "LblIPAddress"
        Me.LblIPAddress.Size = New System.Drawing.Size(58, 16)
        Me.LblIPAddress.TabIndex = 0
        Me.LblIPAddress.Text = "Address"
        '
        'LblName1
        '
        Me.LblName1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblName1.Location = New System.Drawing.Point(29, 108)
        Me.LblName1.Name = "LblName1"
        Me.LblName1.Size = New System.Drawing.Size(167, 18)
        Me.LblName1.TabIndex = 22
        Me.LblName1.Tag = "0"
        Me.LblName1.Text = "Pair 1"
        '
        'LblName2
        '
        Me.LblName2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblName2.Location = New System.Drawing.Point(213, 108)
        Me.LblName2.Name = "LblName2"
        Me.LblName2.Size = New System.Drawing.Size(167, 18)
        Me.LblName2.TabIndex = 23
        Me.LblName2.Tag = "1"
        Me.LblName2.Text = "Pair 2"
        '
        'LblName3
        '
        Me.LblName3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblName3.Location = New System.Drawing.Point(407, 108)
        Me.LblName3.Name = "LblName3"
        Me.LblName3.Size = New System.Drawing.Size(167, 18)
        Me.LblName3.TabIndex = 24
        Me.LblName3.Tag = "2"
        Me.LblName3.Text = "Pair 3"
        '
        'LblName4
        '
        Me.LblName4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblName4.Location = New System.Drawing.Point(596, 108)
        Me.LblName4.Name = "LblName4"
        Me.LblName4.Size = New System.Drawing.Size(167, 18)
        Me.LblName4.TabIndex = 25
        Me.LblName4.Tag = "3"
        Me.LblName4.Text = "Pair 4"
        '
        'LblName5
        '
        Me.LblName5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblName5.Location = New System.Drawing.Point(29, 285)
        Me.LblName5.Name = "LblName5"
        Me.LblName5.Size = New System.Drawing.Size(167, 18)
        Me.LblName5.TabIndex = 26
        Me.LblName5.Tag = "4"
        Me.LblName5.Text = "Pair 5"
        '
        'LblName6
        '
        Me.LblName6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblName6.Location = New System.Drawing.Point(218, 285)
        Me.LblName6.Name = "LblName6"
        Me.LblName6.Size = New System.Drawing.Size(167, 18)
        Me.LblName6.TabIndex = 27
        Me.LblName6.Tag = "5"
        Me.LblName6.Text = "Pair 6"
        '
        'LblName7
        '
        Me.LblName7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblName7.Location = New System.Drawing.Point(401, 285)
        Me.LblName7.Name = "LblName7"
        Me.LblName7.Size = New System.Drawing.Size(167, 18)
        Me.LblName7.TabIndex = 28
        Me.LblName7.Tag = "6"
        Me.LblName7.Text = "Pair 7"
        '
        'LblName8
        '
        Me.LblName8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblName8.Location = New System.Drawing.Point(591, 285)
        Me.LblName8.Name = "LblName8"
        Me.LblName8.Size = New System.Drawing.Size(167, 18)
        Me.LblName8.TabIndex = 29
        Me.LblName8.Tag = "7"
        Me.LblName8.Text = "Pair 8"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(-378, -154)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 103)
        Me.Button1.TabIndex = 10
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Tx8
        '
        Me.Tx8.Enabled = False
        Me.Tx8.ImageIndex = 0
        Me.Tx8.ImageList = Me.ListaTxStati
        Me.Tx8.Location = New System.Drawing.Point(103, 19)
        Me.Tx8.Margin = New System.Windows.Forms.Padding(4)
        Me.Tx8.Name = "Tx8"
        Me.Tx8.Size = New System.Drawing.Size(80, 103)
        Me.Tx8.TabIndex = 12
        Me.Tx8.UseVisualStyleBackColor = True
        '
        'Rx8
        '
        Me.Rx8.Enabled = False
        Me.Rx8.ImageIndex = 0
        Me.Rx8.ImageList = Me.ListaRxStati
        Me.Rx8.Location = New System.Drawing.Point(10, 19)
        Me.Rx8.Margin = New System.Windows.Forms.Padding(4)
        Me.Rx8.Name = "Rx8"
        Me.Rx8.Size = New System.Drawing.Size(80, 103)
        Me.Rx8.TabIndex = 11
        Me.Rx8.UseVisualStyleBackColor = True
        '
        'Tx7
        '
        Me.Tx7.Enabled = False
        Me.Tx7.ImageIndex = 0
        Me.Tx7.ImageList = Me.ListaTxStati
        Me.Tx7.Location = New System.Drawing.Point(103, 19)
        Me.Tx7.Margin = New System.Windows.Forms.Padding(4)
        Me.Tx7.Name = "Tx7"
        Me.Tx7.Size = New System.Drawing.Size(80, 103)
        Me.Tx7.TabIndex = 12
        Me.Tx7.UseVisualStyleBackColor = True
        '
        'Rx7
        '
        Me.Rx7.Enabled = False
        Me.Rx7.ImageIndex = 0
        Me.Rx7.ImageList = Me.ListaRxStati
        Me.Rx7.Location = New System.Drawing.Point(10, 19)
        Me.Rx7.Margin = New System.Windows.Forms.Padding(4)
        Me.Rx7.Name = "Rx7"
        Me.Rx7.Size = New System.Drawing.Size(80, 103)
        Me.Rx7.TabIndex = 11
        Me.Rx7.UseVisualStyleBackColor = True
        '
        'Tx6
        '
        Me.Tx6.Enabled = False
        Me.Tx6.ImageIndex = 0
        Me.Tx6.ImageList = Me.ListaTxStati
        Me.Tx6.Location = New System.Drawing.Point(103, 19)
        Me.Tx6.Margin = New System.Windows.Forms.Padding(4)
        Me.Tx6.Name = "Tx6"
        Me.Tx6.Size = New System.Drawing.Size(80, 103)
        Me.Tx6.TabIndex = 12
        Me.Tx6.UseVisualStyleBackColor = True
        '
        'Rx6
        '
        Me.Rx6.Enabled = False
        Me.Rx6.ImageIndex = 0
        Me.Rx6.ImageList = Me.ListaRxStati
        Me.Rx6.Location = New System.Drawing.Point(10, 19)
        Me.Rx6.Margin = New System.Windows.Forms.Padding(4)
        Me.Rx6.Name = "Rx6"
        Me.Rx6.Size = New System.Drawing.Size(80, 103)
        Me.Rx6.TabIndex = 11
        Me.Rx6.UseVisualStyleBackColor = True
        '
        'Tx5
        '
        Me.Tx5.Enabled = False
        Me.Tx5.ImageIndex = 0
        Me.Tx5.ImageList = Me.ListaTxStati
        Me.Tx5.Location = New System.Drawing.Point(103, 19)
        Me.Tx5.Margin = New System.Windows.Forms.Padding(4)
        Me.Tx5.Name = "Tx5"
        Me.Tx5.Size = New System.Drawing.Size(80, 103)
        Me.Tx5.TabIndex = 12
        Me.Tx5.UseVisualStyleBackColor = True
        '
        'Rx5
        '
        Me.Rx5.Enabled = False
        Me.Rx5.ImageIndex = 0
        Me.Rx5.ImageList = Me.ListaRxStati
        Me.Rx5.Location = New System.Drawing.Point(10, 19)
        Me.Rx5.Margin = New System.Windows.Forms.Padding(4)
        Me.Rx5.Name = "Rx5"
        Me.Rx5.Size = New System.Drawing.Size(80, 103)
        Me.Rx5.TabIndex = 11
        Me.Rx5.UseVisualStyleBackColor = True
        '
        'Tx4
        '
        Me.Tx4.Enabled = False
        Me.Tx4.ImageIndex = 0
        Me.Tx4.ImageList = Me.ListaTxStati
        Me.Tx4.Location = New System.Drawing.Point(103, 19)
        Me.Tx4.Margin = New System.Windows.Forms.Padding(4)
        Me.Tx4.Name = "Tx4"
        Me.Tx4.Size = New System.Drawing.Size(80, 103)
        Me.Tx4.TabIndex = 12
        Me.Tx4.UseVisualStyleBackColor = True
        '
        'Rx4
        '
        Me.Rx4.Enabled = False
        Me.Rx4.ImageIndex = 0
        Me.Rx4.ImageList = Me.ListaRxStati
        Me.Rx4.Location = New System.Drawing.Point(10, 19)
        Me.Rx4.Margin = New System.Windows.Forms.Padding(4)
        Me.Rx4.Name = "Rx4"
        Me.Rx4.Size = New System.Drawing.Size(80, 103)
        Me.Rx4.TabIndex = 11
        Me.Rx4.UseVisualStyleBackColor = True
        '
        'Tx3
        '
        Me.Tx3.Enabled = False
        Me.Tx3.ImageIndex = 0
        Me.Tx3.ImageList = Me.ListaTxStati
        Me.Tx3.Location = New System.Drawing.Point(103, 19)
        Me.Tx3.Margin = New System.Windows.Forms.Padding(4)
        Me.Tx3.Name = "Tx3"
        Me.Tx3.Size = New System.Drawing.Size(80, 103)
        Me.Tx3.TabIndex = 12
        Me.Tx3.UseVisualStyleBackColor = True
        '
        'Rx3
        '
        Me.Rx3.Enabled = False
        Me.Rx3.ImageIndex = 0
        Me.Rx3.ImageList = Me.ListaRxStati
        Me.Rx3.Location = New System.Drawing.Point(10, 19)
        Me.Rx3.Margin = New System.Windows.Forms.Padding(4)
        Me.Rx3.Name = "Rx3"
        Me.Rx3.Size = New System.Drawing.Size(80, 103)
        Me.Rx3.TabIndex = 11
        Me.Rx3.UseVisualStyleBackColor = True
        '
        'Tx2
        '
        Me.Tx2.Enabled = False
        Me.Tx2.ImageIndex = 0
        Me.Tx2.ImageList = Me.ListaTxStati
        Me.Tx2.Location = New System.Drawing.Point(103, 19)
        Me.Tx2.Margin = New System.Windows.Forms.Padding(4)
        Me.Tx2.Name = "Tx2"
        Me.Tx2.Size = New System.Drawing.Size(80, 103)
        Me.Tx2.TabIndex = 12
        Me.Tx2.UseVisualStyleBackColor = True
        '
        'Rx2
        '
        Me.Rx2.Enabled = False
        Me.Rx2.ImageIndex = 0
        Me.Rx2.ImageList = Me.ListaRxStati
        Me.Rx2.Location = New System.Drawing.Point(10, 19)
        Me.Rx2.Margin = New System.Windows.Forms.Padding(4)
        Me.Rx2.Name = "Rx2"
        Me.Rx2.Size = New System.Drawing.Size(80, 103)
        Me.Rx2.TabIndex = 11
        Me.Rx2.UseVisualStyleBackColor = True
        '
        'Tx1
        '
        Me.Tx1.Enabled = False
        Me.Tx1.ImageIndex = 0
        Me.Tx1.ImageList = Me.ListaTxStati
        Me.Tx1.Location = New System.Drawing.Point(101, 19)
        Me.Tx1.Margin = New System.Windows.Forms.Padding(4)
        Me.Tx1.Name = "Tx1"
        Me.Tx1.Size = New System.Drawing.Size(80, 103)
        Me.Tx1.TabIndex = 10
        Me.Tx1.UseVisualStyleBackColor = True
        '
        'Rx1
        '
        Me.Rx1.BackColor = System.Drawing.SystemColors.Control
        Me.Rx1.Enabled = False
        Me.Rx1.ImageIndex = 0
        Me.Rx1.ImageList = Me.ListaRxStati
        Me.Rx1.Location = New System.Drawing.Point(8, 19)
        Me.Rx1.Margin = New System.Windows.Forms.Padding(4)
        Me.Rx1.Name = "Rx1"
        Me.Rx1.Size = New System.Drawing.Size(80, 103)
        Me.Rx1.TabIndex = 9
        Me.Rx1.UseVisualStyleBackColor = True
        '
        'ImgLog1
        '
        Me.ImgLog1.BackColor = System.Drawing.Color.Transparent
        Me.ImgLog1.Image = My.Resources.Resources.database_add_48
        Me.ImgLog1.Location = New System.Drawing.Point(83, 114)
        Me.ImgLog1.Name = "ImgLog1"
        Me.ImgLog1.Size = New System.Drawing.Size(22, 37)
        Me.ImgLog1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImgLog1.TabIndex = 30
        Me.ImgLog1.TabStop = False
        Me.ImgLog1.Visible = False
        '
        'ImgLog2
        '
        Me.ImgLog2.BackColor = System.Drawing.Color.Transparent
        Me.ImgLog2.Image = My.Resources.Resources.database_add_48
        Me.ImgLog2.Location = New System.Drawing.Point(83, 114)
        Me.ImgLog2.Name = "ImgLog2"
        Me.ImgLog2.Size = New System.Drawing.Size(22, 37)
        Me.ImgLog2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImgLog2.TabIndex = 31
        Me.ImgLog2.TabStop = False
        Me.ImgLog2.Visible = False
        '
        'ImgLog3
        '
        Me.ImgLog3.BackColor = System.Drawing.Color.Transparent
        Me.ImgLog3.Image = My.Resources.Resources.database_add_48
        Me.ImgLog3.Location = New System.Drawing.Point(83, 114)
        Me.ImgLog3.Name = "ImgLog3"
        Me.ImgLog3.Size = New System.Drawing.Size(22, 37)
        Me.ImgLog3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImgLog3.TabIndex = 31
        Me.ImgLog3.TabStop = False
        Me.ImgLog3.Visible = False
        '
        'ImgLog4
        '
        Me.ImgLog4.BackColor = System.Drawing.Color.Transparent
        Me.ImgLog4.Image = My.Resources.Resources.database_add_48
        Me.ImgLog4.Location = New System.Drawing.Point(83, 114)
        Me.ImgLog4.Name = "ImgLog4"
        Me.ImgLog4.Size = New System.Drawing.Size(22, 37)
        Me.ImgLog4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImgLog4.TabIndex = 31
        Me.ImgLog4.TabStop = False
        Me.ImgLog4.Visible = False
        '
        'ImgLog5
        '
        Me.ImgLog5.BackColor = System.Drawing.Color.Transparent
        Me.ImgLog5.Image = My.Resources.Resources.database_add_48
        Me.ImgLog5.Location = New System.Drawing.Point(83, 114)
        Me.ImgLog5.Name = "ImgLog5"
        Me.ImgLog5.Size = New System.Drawing.Size(22, 37)
        Me.ImgLog5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImgLog5.TabIndex = 31
        Me.ImgLog5.TabStop = False
        Me.ImgLog5.Visible = False
        '
        'ImgLog6
        '
        Me.ImgLog6.BackColor = System.Drawing.Color.Transparent
        Me.ImgLog6.Image = My.Resources.Resources.database_add_48
        Me.ImgLog6.Location = New System.Drawing.Point(83, 114)
        Me.ImgLog6.Name = "ImgLog6"
        Me.ImgLog6.Size = New System.Drawing.Size(22, 37)
        Me.ImgLog6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImgLog6.TabIndex = 31
        Me.ImgLog6.TabStop = False
        Me.ImgLog6.Visible = False
        '
        'ImgLog7
        '
        Me.ImgLog7.BackColor = System.Drawing.Color.Transparent
        Me.ImgLog7.Image = My.Resources.Resources.database_add_48
        Me.ImgLog7.Location = New System.Drawing.Point(83, 114)
        Me.ImgLog7.Name = "ImgLog7"
        Me.ImgLog7.Size = New System.Drawing.Size(22, 37)
        Me.ImgLog7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImgLog7.TabIndex = 31
        Me.ImgLog7.TabStop = False
        Me.ImgLog7.Visible = False
        '
        'ImgLog8
        '
        Me.ImgLog8.BackColor = System.Drawing.Color.Transparent
        Me.ImgLog8.Image = My.Resources.Resources.database_add_48
        Me.ImgLog8.Location = New System.Drawing.Point(83, 114)
        Me.ImgLog8.Name = "ImgLog8"
        Me.ImgLog8.Size = New System.Drawing.Size(22, 37)
        Me.ImgLog8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImgLog8.TabIndex = 31
        Me.ImgLog8.TabStop = False
        Me.ImgLog8.Visible = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 455)
        Me.Controls.Add(Me.LblName8)
        Me.Controls.Add(Me.LblName7)
        Me.Controls.Add(Me.LblName6)
        Me.Controls.Add(Me.LblName5)
        Me.Controls.Add(Me.LblName4)
        Me.Controls.Add(Me.LblName3)
        Me.Controls.Add(Me.LblName2)
        Me.Controls.Add(Me.LblName1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GBox8)
        Me.Controls.Add(Me.ChkConfig1)
        Me.Controls.Add(Me.ChkConfig8)
        Me.Controls.Add(Me.GBox7)
        Me.Controls.Add(Me.ChkConfig7)
        Me.Controls.Add(Me.ChkConfig6)
        Me.Controls.Add(Me.ChkConfig5)
        Me.Controls.Add(Me.ChkConfig3)
        Me.Controls.Add(Me.ChkConfig4)
        Me.Controls.Add(Me.ChkConfig2)
        Me.Controls.Add(Me.GBox6)
        Me.Controls.Add(Me.GBox5)
        Me.Controls.Add(Me.GBox4)
        Me.Controls.Add(Me.GBox3)
        Me.Controls.Add(Me.GBox2)
        Me.Controls.Add(Me.GBox1)
        Me.Controls.Add(Me.MenuMain)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuMain
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IxmeRix"
        Me.GBox1.ResumeLayout(False)
        Me.GBox1.PerformLayout()
        Me.GBox2.ResumeLayout(False)
        Me.GBox2.PerformLayout()
        Me.GBox3.ResumeLayout(False)
        Me.GBox3.PerformLayout()
        Me.GBox4.ResumeLayout(False)
        Me.GBox4.PerformLayout()
        Me.GBox5.ResumeLayout(False)
        Me.GBox5.PerformLayout()
        Me.GBox6.ResumeLayout(False)
        Me.GBox6.PerformLayout()
        Me.GBox7.ResumeLayout(False)
        Me.GBox7.PerformLayout()
        Me.GBox8.ResumeLayout(False)
        Me.GBox8.PerformLayout()
        Me.MenuMain.ResumeLayout(False)
        Me.MenuMain.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ImgLog1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgLog2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgLog3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgLog4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgLog5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgLog6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgLog7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgLog8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Tx1 As System.Windows.Forms.Button
    Friend WithEvents Rx1 As System.Windows.Forms.Button
    Friend WithEvents TmGrafica As System.Windows.Forms.Timer
    Friend WithEvents Tx2 As System.Windows.Forms.Button
    Friend WithEvents Rx2 As System.Windows.Forms.Button
    Friend WithEvents Tx3 As System.Windows.Forms.Button
    Friend WithEvents Rx3 As System.Windows.Forms.Button
    Friend WithEvents Tx4 As System.Windows.Forms.Button
    Friend WithEvents Rx4 As System.Windows.Forms.Button
    Friend WithEvents Tx5 As System.Windows.Forms.Button
    Friend WithEvents Rx5 As System.Windows.Forms.Button
    Friend WithEvents Tx6 As System.Windows.Forms.Button
    Friend WithEvents Rx6 As System.Windows.Forms.Button
    Friend WithEvents Tx7 As System.Windows.Forms.Button
    Friend WithEvents Rx7 As System.Windows.Forms.Button
    Friend WithEvents Tx8 As System.Windows.Forms.Button
    Friend WithEvents Rx8 As System.Windows.Forms.Button
    Friend WithEvents BtnConnetti As System.Windows.Forms.Button
    Friend WithEvents ChkConfig1 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkConfig2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkConfig3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkConfig4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkConfig8 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkConfig7 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkConfig6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkConfig5 As System.Windows.Forms.CheckBox
    Friend WithEvents MenuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtIPPort As System.Windows.Forms.TextBox
    Friend WithEvents LblIPPorta As System.Windows.Forms.Label
    Friend WithEvents TxtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents LblIPAddress As System.Windows.Forms.Label
    Friend WithEvents ListaRxStati As System.Windows.Forms.ImageList
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListaTxStati As System.Windows.Forms.ImageList
    Friend WithEvents LblTX1 As System.Windows.Forms.Label
    Friend WithEvents LblRX1 As System.Windows.Forms.Label
    Friend WithEvents LblTX2 As System.Windows.Forms.Label
    Friend WithEvents LblRX2 As System.Windows.Forms.Label
    Friend WithEvents LblTX3 As System.Windows.Forms.Label
    Friend WithEvents LblRX3 As System.Windows.Forms.Label
    Friend WithEvents LblTX4 As System.Windows.Forms.Label
    Friend WithEvents LblRX4 As System.Windows.Forms.Label
    Friend WithEvents LblTX5 As System.Windows.Forms.Label
    Friend WithEvents LblRX5 As System.Windows.Forms.Label
    Friend WithEvents LblTX6 As System.Windows.Forms.Label
    Friend WithEvents LblRX6 As System.Windows.Forms.Label
    Friend WithEvents LblTX7 As System.Windows.Forms.Label
    Friend WithEvents LblRX7 As System.Windows.Forms.Label
    Friend WithEvents LblTX8 As System.Windows.Forms.Label
    Friend WithEvents LblRX8 As System.Windows.Forms.Label
    Friend WithEvents LblName1 As System.Windows.Forms.Label
    Friend WithEvents LblName2 As System.Windows.Forms.Label
    Friend WithEvents LblName3 As System.Windows.Forms.Label
    Friend WithEvents LblName4 As System.Windows.Forms.Label
    Friend WithEvents LblName5 As System.Windows.Forms.Label
    Friend WithEvents LblName6 As System.Windows.Forms.Label
    Friend WithEvents LblName7 As System.Windows.Forms.Label
    Friend WithEvents LblName8 As System.Windows.Forms.Label
    Friend WithEvents MenuLoadConfig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSaveConfiguration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFileSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImgLog1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImgLog2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImgLog3 As System.Windows.Forms.PictureBox
    Friend WithEvents ImgLog4 As System.Windows.Forms.PictureBox
    Friend WithEvents ImgLog5 As System.Windows.Forms.PictureBox
    Friend WithEvents ImgLog6 As System.Windows.Forms.PictureBox
    Friend WithEvents ImgLog7 As System.Windows.Forms.PictureBox
    Friend WithEvents ImgLog8 As System.Windows.Forms.PictureBox

End Class
