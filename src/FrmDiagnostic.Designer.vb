Partial Class FrmDiagnostic
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDiagnostic))
        Me.GBoxRxDiagn = New System.Windows.Forms.GroupBox
        Me.BtnLogging = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.BtnInviaRx = New System.Windows.Forms.Button
        Me.TxtRxASens = New TCS.TCSEdit2005
        Me.TxtRxADTime = New TCS.TCSEdit2005
        Me.LblRxASens = New System.Windows.Forms.Label
        Me.LblRxADTime = New System.Windows.Forms.Label
        Me.RBtnRxFreq4 = New System.Windows.Forms.RadioButton
        Me.RBtnRxFreq3 = New System.Windows.Forms.RadioButton
        Me.RBtnRxFreq2 = New System.Windows.Forms.RadioButton
        Me.RBtnRxFreq1 = New System.Windows.Forms.RadioButton
        Me.ChkRxSeOff = New System.Windows.Forms.CheckBox
        Me.ChkRxSeTest = New System.Windows.Forms.CheckBox
        Me.ChkRxSeLSens = New System.Windows.Forms.CheckBox
        Me.ChkRxSeBalIn = New System.Windows.Forms.CheckBox
        Me.ChkRxSeUDTest = New System.Windows.Forms.CheckBox
        Me.ChkRxSeBatCon = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PBRxStBatErr = New System.Windows.Forms.PictureBox
        Me.PBRxStSupErr = New System.Windows.Forms.PictureBox
        Me.PBRxStError = New System.Windows.Forms.PictureBox
        Me.PBRxStTamper = New System.Windows.Forms.PictureBox
        Me.PBRxStAllarm = New System.Windows.Forms.PictureBox
        Me.PBRxStWFreq = New System.Windows.Forms.PictureBox
        Me.PBRxStInterf = New System.Windows.Forms.PictureBox
        Me.PBRxStLowSens = New System.Windows.Forms.PictureBox
        Me.LblRxStAllarm = New System.Windows.Forms.Label
        Me.LblRxStWFreq = New System.Windows.Forms.Label
        Me.LblRxStInterf = New System.Windows.Forms.Label
        Me.LblRxStBatErr = New System.Windows.Forms.Label
        Me.LblRxStLowSens = New System.Windows.Forms.Label
        Me.LblRxStSupErr = New System.Windows.Forms.Label
        Me.LblRxStError = New System.Windows.Forms.Label
        Me.LblRxStTamper = New System.Windows.Forms.Label
        Me.BtnAnalisi = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.InRxSeFreq = New System.Windows.Forms.Label
        Me.PBRxSeBatConn = New System.Windows.Forms.PictureBox
        Me.PBRxSeUDTest = New System.Windows.Forms.PictureBox
        Me.PBRxSeBalIn = New System.Windows.Forms.PictureBox
        Me.PBRxSeLSens = New System.Windows.Forms.PictureBox
        Me.PBRxSeTest = New System.Windows.Forms.PictureBox
        Me.PBRxSeRxOff = New System.Windows.Forms.PictureBox
        Me.LblRxSeFreq = New System.Windows.Forms.Label
        Me.LblRxSeBatConn = New System.Windows.Forms.Label
        Me.LblRxSeUDTest = New System.Windows.Forms.Label
        Me.LblRxSeBalIn = New System.Windows.Forms.Label
        Me.LblRxSeTest = New System.Windows.Forms.Label
        Me.LblRxSeLSens = New System.Windows.Forms.Label
        Me.LblRxSeRxOff = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.InRxAvTemp = New System.Windows.Forms.Label
        Me.InRxAvSens = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.InRxAvDTime = New System.Windows.Forms.Label
        Me.LblRxAvTemp = New System.Windows.Forms.Label
        Me.InRxAvASens = New System.Windows.Forms.Label
        Me.InRxAvADTime = New System.Windows.Forms.Label
        Me.InRxAvAGC = New System.Windows.Forms.Label
        Me.InRxAvBatVol = New System.Windows.Forms.Label
        Me.InRxAvSupVol = New System.Windows.Forms.Label
        Me.InRxAvASupVol = New System.Windows.Forms.Label
        Me.InRxAvRefVol = New System.Windows.Forms.Label
        Me.InRxAvInVol = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LblRxAvSens = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LblRxAvDtime = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.InRxAVFreq = New System.Windows.Forms.Label
        Me.LblRxAvASens = New System.Windows.Forms.Label
        Me.LblRxAvADTime = New System.Windows.Forms.Label
        Me.LblRxAvAGC = New System.Windows.Forms.Label
        Me.LblRxAvBatVol = New System.Windows.Forms.Label
        Me.LblRxAvSupVol = New System.Windows.Forms.Label
        Me.LblRxAvASupVol = New System.Windows.Forms.Label
        Me.LblRxAvRefVol = New System.Windows.Forms.Label
        Me.LblRxAvInVol = New System.Windows.Forms.Label
        Me.LblRxAVFreq = New System.Windows.Forms.Label
        Me.TabColonnine = New System.Windows.Forms.TabControl
        Me.TPageDiagnostica = New System.Windows.Forms.TabPage
        Me.GBoxTxDiagn = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.RBtnTxFreq4 = New System.Windows.Forms.RadioButton
        Me.RBtnTxFreq3 = New System.Windows.Forms.RadioButton
        Me.RBtnTxFreq2 = New System.Windows.Forms.RadioButton
        Me.RBtnTxFreq1 = New System.Windows.Forms.RadioButton
        Me.ChkTxSeOnOff = New System.Windows.Forms.CheckBox
        Me.ChkTxSeBatCon = New System.Windows.Forms.CheckBox
        Me.BtnInviaTx = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.PBTxStBatErr = New System.Windows.Forms.PictureBox
        Me.PBTxStSupErr = New System.Windows.Forms.PictureBox
        Me.PBTxStError = New System.Windows.Forms.PictureBox
        Me.PBTxStTamper = New System.Windows.Forms.PictureBox
        Me.PBTxStExtOff = New System.Windows.Forms.PictureBox
        Me.PBTxStOutErr = New System.Windows.Forms.PictureBox
        Me.LblTxStExtOff = New System.Windows.Forms.Label
        Me.LblTxStOutErr = New System.Windows.Forms.Label
        Me.LblTxStBatErr = New System.Windows.Forms.Label
        Me.LblTxStSupErr = New System.Windows.Forms.Label
        Me.LblTxStError = New System.Windows.Forms.Label
        Me.LblTxStTamper = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.InTxAVTemp = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.LblTxAVTemp = New System.Windows.Forms.Label
        Me.InTxAVBatVol = New System.Windows.Forms.Label
        Me.InTxAVSupVol = New System.Windows.Forms.Label
        Me.InTxAVModSup = New System.Windows.Forms.Label
        Me.InTxAVSAnt = New System.Windows.Forms.Label
        Me.InTxAVFAnt = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.InTxAVOutVol = New System.Windows.Forms.Label
        Me.LblTxAVBatVol = New System.Windows.Forms.Label
        Me.LblTxAVSupVol = New System.Windows.Forms.Label
        Me.LblTxAVModSup = New System.Windows.Forms.Label
        Me.LblTxAVSAnt = New System.Windows.Forms.Label
        Me.LblTxAVFAnt = New System.Windows.Forms.Label
        Me.LblTxAVOutVol = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.InTxSeFreq = New System.Windows.Forms.Label
        Me.PBTxSeBatConn = New System.Windows.Forms.PictureBox
        Me.PBTxSeSAnt = New System.Windows.Forms.PictureBox
        Me.PBTxSeTxOff = New System.Windows.Forms.PictureBox
        Me.LblTxSeFreq = New System.Windows.Forms.Label
        Me.LblTxSeBatConn = New System.Windows.Forms.Label
        Me.LblTxSeSAnt = New System.Windows.Forms.Label
        Me.LblTxSeTxOff = New System.Windows.Forms.Label
        Me.ListaLed = New System.Windows.Forms.ImageList(Me.components)
        Me.TmGrafica = New System.Windows.Forms.Timer(Me.components)
        Me.PBoxTx = New System.Windows.Forms.PictureBox
        Me.PBoxRx = New System.Windows.Forms.PictureBox
        Me.GBoxRxDiagn.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PBRxStBatErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxStSupErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxStError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxStTamper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxStAllarm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxStWFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxStInterf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxStLowSens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PBRxSeBatConn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxSeUDTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxSeBalIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxSeLSens, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxSeTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRxSeRxOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabColonnine.SuspendLayout()
        Me.TPageDiagnostica.SuspendLayout()
        Me.GBoxTxDiagn.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PBTxStBatErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTxStSupErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTxStError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTxStTamper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTxStExtOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTxStOutErr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PBTxSeBatConn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTxSeSAnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBTxSeTxOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxRx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GBoxRxDiagn
        '
        Me.GBoxRxDiagn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GBoxRxDiagn.Controls.Add(Me.BtnLogging)
        Me.GBoxRxDiagn.Controls.Add(Me.GroupBox12)
        Me.GBoxRxDiagn.Controls.Add(Me.GroupBox1)
        Me.GBoxRxDiagn.Controls.Add(Me.BtnAnalisi)
        Me.GBoxRxDiagn.Controls.Add(Me.GroupBox2)
        Me.GBoxRxDiagn.Controls.Add(Me.GroupBox3)
        Me.GBoxRxDiagn.Location = New System.Drawing.Point(6, 0)
        Me.GBoxRxDiagn.Name = "GBoxRxDiagn"
        Me.GBoxRxDiagn.Size = New System.Drawing.Size(430, 596)
        Me.GBoxRxDiagn.TabIndex = 0
        Me.GBoxRxDiagn.TabStop = False
        Me.GBoxRxDiagn.Text = "Rx"
        '
        'BtnLogging
        '
        Me.BtnLogging.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLogging.Image = My.Resources.Resources.database_add_48
        Me.BtnLogging.Location = New System.Drawing.Point(289, 457)
        Me.BtnLogging.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnLogging.Name = "BtnLogging"
        Me.BtnLogging.Size = New System.Drawing.Size(123, 62)
        Me.BtnLogging.TabIndex = 72
        Me.BtnLogging.Text = "&Start logging"
        Me.BtnLogging.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnLogging.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.BtnInviaRx)
        Me.GroupBox12.Controls.Add(Me.TxtRxASens)
        Me.GroupBox12.Controls.Add(Me.TxtRxADTime)
        Me.GroupBox12.Controls.Add(Me.LblRxASens)
        Me.GroupBox12.Controls.Add(Me.LblRxADTime)
        Me.GroupBox12.Controls.Add(Me.RBtnRxFreq4)
        Me.GroupBox12.Controls.Add(Me.RBtnRxFreq3)
        Me.GroupBox12.Controls.Add(Me.RBtnRxFreq2)
        Me.GroupBox12.Controls.Add(Me.RBtnRxFreq1)
        Me.GroupBox12.Controls.Add(Me.ChkRxSeOff)
        Me.GroupBox12.Controls.Add(Me.ChkRxSeTest)
        Me.GroupBox12.Controls.Add(Me.ChkRxSeLSens)
        Me.GroupBox12.Controls.Add(Me.ChkRxSeBalIn)
        Me.GroupBox12.Controls.Add(Me.ChkRxSeUDTest)
        Me.GroupBox12.Controls.Add(Me.ChkRxSeBatCon)
        Me.GroupBox12.Location = New System.Drawing.Point(269, 16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(161, 402)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Configuration"
        '
        'BtnInviaRx
        '
        Me.BtnInviaRx.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInviaRx.Image = My.Resources.Resources.disks
        Me.BtnInviaRx.Location = New System.Drawing.Point(20, 342)
        Me.BtnInviaRx.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnInviaRx.Name = "BtnInviaRx"
        Me.BtnInviaRx.Size = New System.Drawing.Size(123, 46)
        Me.BtnInviaRx.TabIndex = 0
        Me.BtnInviaRx.Text = "&Send"
        Me.BtnInviaRx.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnInviaRx.UseVisualStyleBackColor = True
        '
        'TxtRxASens
        '
        Me.TxtRxASens.CaratteriConsentiti = Nothing
        Me.TxtRxASens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxtRxASens.Location = New System.Drawing.Point(98, 300)
        Me.TxtRxASens.Name = "TxtRxASens"
        Me.TxtRxASens.Numerico = True
        Me.TxtRxASens.Size = New System.Drawing.Size(57, 20)
        Me.TxtRxASens.TabIndex = 70
        Me.TxtRxASens.TestValori = True
        Me.TxtRxASens.ValoreMassimo = 100
        '
        'TxtRxADTime
        '
        Me.TxtRxADTime.CaratteriConsentiti = Nothing
        Me.TxtRxADTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxtRxADTime.Location = New System.Drawing.Point(98, 268)
        Me.TxtRxADTime.Name = "TxtRxADTime"
        Me.TxtRxADTime.Numerico = True
        Me.TxtRxADTime.Size = New System.Drawing.Size(57, 20)
        Me.TxtRxADTime.TabIndex = 69
        Me.TxtRxADTime.TestValori = True
        Me.TxtRxADTime.ValoreMassimo = 99999
        '
        'LblRxASens
        '
        Me.LblRxASens.BackColor = System.Drawing.Color.Transparent
        Me.LblRxASens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblRxASens.Location = New System.Drawing.Point(1, 302)
        Me.LblRxASens.Name = "LblRxASens"
        Me.LblRxASens.Size = New System.Drawing.Size(101, 16)
        Me.LblRxASens.TabIndex = 68
        Me.LblRxASens.Tag = "60"
        Me.LblRxASens.Text = "Sensitivity (%)"
        '
        'LblRxADTime
        '
        Me.LblRxADTime.BackColor = System.Drawing.Color.Transparent
        Me.LblRxADTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblRxADTime.Location = New System.Drawing.Point(1, 270)
        Me.LblRxADTime.Name = "LblRxADTime"
        Me.LblRxADTime.Size = New System.Drawing.Size(101, 16)
        Me.LblRxADTime.TabIndex = 67
        Me.LblRxADTime.Tag = "15"
        Me.LblRxADTime.Text = "Delay time (ms)"
        '
        'RBtnRxFreq4
        '
        Me.RBtnRxFreq4.AutoSize = True
        Me.RBtnRxFreq4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RBtnRxFreq4.Location = New System.Drawing.Point(7, 242)
        Me.RBtnRxFreq4.Name = "RBtnRxFreq4"
        Me.RBtnRxFreq4.Size = New System.Drawing.Size(65, 17)
        Me.RBtnRxFreq4.TabIndex = 21
        Me.RBtnRxFreq4.TabStop = True
        Me.RBtnRxFreq4.Text = "Freq. 4"
        Me.RBtnRxFreq4.UseVisualStyleBackColor = True
        '
        'RBtnRxFreq3
        '
        Me.RBtnRxFreq3.AutoSize = True
        Me.RBtnRxFreq3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RBtnRxFreq3.Location = New System.Drawing.Point(7, 219)
        Me.RBtnRxFreq3.Name = "RBtnRxFreq3"
        Me.RBtnRxFreq3.Size = New System.Drawing.Size(65, 17)
        Me.RBtnRxFreq3.TabIndex = 20
        Me.RBtnRxFreq3.TabStop = True
        Me.RBtnRxFreq3.Text = "Freq. 3"
        Me.RBtnRxFreq3.UseVisualStyleBackColor = True
        '
        'RBtnRxFreq2
        '
        Me.RBtnRxFreq2.AutoSize = True
        Me.RBtnRxFreq2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RBtnRxFreq2.Location = New System.Drawing.Point(7, 196)
        Me.RBtnRxFreq2.Name = "RBtnRxFreq2"
        Me.RBtnRxFreq2.Size = New System.Drawing.Size(65, 17)
        Me.RBtnRxFreq2.TabIndex = 19
        Me.RBtnRxFreq2.TabStop = True
        Me.RBtnRxFreq2.Text = "Freq. 2"
        Me.RBtnRxFreq2.UseVisualStyleBackColor = True
        '
        'RBtnRxFreq1
        '
        Me.RBtnRxFreq1.AutoSize = True
        Me.RBtnRxFreq1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RBtnRxFreq1.Location = New System.Drawing.Point(7, 173)
        Me.RBtnRxFreq1.Name = "RBtnRxFreq1"
        Me.RBtnRxFreq1.Size = New System.Drawing.Size(65, 17)
        Me.RBtnRxFreq1.TabIndex = 18
        Me.RBtnRxFreq1.TabStop = True
        Me.RBtnRxFreq1.Text = "Freq. 1"
        Me.RBtnRxFreq1.UseVisualStyleBackColor = True
        '
        'ChkRxSeOff
        '
        Me.ChkRxSeOff.AutoSize = True
        Me.ChkRxSeOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChkRxSeOff.Location = New System.Drawing.Point(7, 21)
        Me.ChkRxSeOff.Name = "ChkRxSeOff"
        Me.ChkRxSeOff.Size = New System.Drawing.Size(43, 17)
        Me.ChkRxSeOff.TabIndex = 12
        Me.ChkRxSeOff.Text = "Off"
        Me.ChkRxSeOff.UseVisualStyleBackColor = True
        '
        'ChkRxSeTest
        '
        Me.ChkRxSeTest.AutoSize = True
        Me.ChkRxSeTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChkRxSeTest.Location = New System.Drawing.Point(7, 46)
        Me.ChkRxSeTest.Name = "ChkRxSeTest"
        Me.ChkRxSeTest.Size = New System.Drawing.Size(51, 17)
        Me.ChkRxSeTest.TabIndex = 13
        Me.ChkRxSeTest.Text = "Test"
        Me.ChkRxSeTest.UseVisualStyleBackColor = True
        '
        'ChkRxSeLSens
        '
        Me.ChkRxSeLSens.AutoSize = True
        Me.ChkRxSeLSens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChkRxSeLSens.Location = New System.Drawing.Point(7, 72)
        Me.ChkRxSeLSens.Name = "ChkRxSeLSens"
        Me.ChkRxSeLSens.Size = New System.Drawing.Size(109, 17)
        Me.ChkRxSeLSens.TabIndex = 14
        Me.ChkRxSeLSens.Text = "Low sensitivity"
        Me.ChkRxSeLSens.UseVisualStyleBackColor = True
        '
        'ChkRxSeBalIn
        '
        Me.ChkRxSeBalIn.AutoSize = True
        Me.ChkRxSeBalIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChkRxSeBalIn.Location = New System.Drawing.Point(7, 98)
        Me.ChkRxSeBalIn.Name = "ChkRxSeBalIn"
        Me.ChkRxSeBalIn.Size = New System.Drawing.Size(111, 17)
        Me.ChkRxSeBalIn.TabIndex = 15
        Me.ChkRxSeBalIn.Text = "Balanced input"
        Me.ChkRxSeBalIn.UseVisualStyleBackColor = True
        '
        'ChkRxSeUDTest
        '
        Me.ChkRxSeUDTest.AutoSize = True
        Me.ChkRxSeUDTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChkRxSeUDTest.Location = New System.Drawing.Point(7, 124)
        Me.ChkRxSeUDTest.Name = "ChkRxSeUDTest"
        Me.ChkRxSeUDTest.Size = New System.Drawing.Size(101, 17)
        Me.ChkRxSeUDTest.TabIndex = 16
        Me.ChkRxSeUDTest.Text = "Up-down test"
        Me.ChkRxSeUDTest.UseVisualStyleBackColor = True
        '
        'ChkRxSeBatCon
        '
        Me.ChkRxSeBatCon.AutoSize = True
        Me.ChkRxSeBatCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChkRxSeBatCon.Location = New System.Drawing.Point(7, 150)
        Me.ChkRxSeBatCon.Name = "ChkRxSeBatCon"
        Me.ChkRxSeBatCon.Size = New System.Drawing.Size(116, 17)
        Me.ChkRxSeBatCon.TabIndex = 17
        Me.ChkRxSeBatCon.Text = "Battery connect"
        Me.ChkRxSeBatCon.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PBRxStBatErr)
        Me.GroupBox1.Controls.Add(Me.PBRxStSupErr)
        Me.GroupBox1.Controls.Add(Me.PBRxStError)
        Me.GroupBox1.Controls.Add(Me.PBRxStTamper)
        Me.GroupBox1.Controls.Add(Me.PBRxStAllarm)
        Me.GroupBox1.Controls.Add(Me.PBRxStWFreq)
        Me.GroupBox1.Controls.Add(Me.PBRxStInterf)
        Me.GroupBox1.Controls.Add(Me.PBRxStLowSens)
        Me.GroupBox1.Controls.Add(Me.LblRxStAllarm)
        Me.GroupBox1.Controls.Add(Me.LblRxStWFreq)
        Me.GroupBox1.Controls.Add(Me.LblRxStInterf)
        Me.GroupBox1.Controls.Add(Me.LblRxStBatErr)
        Me.GroupBox1.Controls.Add(Me.LblRxStLowSens)
        Me.GroupBox1.Controls.Add(Me.LblRxStSupErr)
        Me.GroupBox1.Controls.Add(Me.LblRxStError)
        Me.GroupBox1.Controls.Add(Me.LblRxStTamper)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 125)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status"
        '
        'PBRxStBatErr
        '
        Me.PBRxStBatErr.Location = New System.Drawing.Point(104, 98)
        Me.PBRxStBatErr.Name = "PBRxStBatErr"
        Me.PBRxStBatErr.Size = New System.Drawing.Size(16, 16)
        Me.PBRxStBatErr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxStBatErr.TabIndex = 68
        Me.PBRxStBatErr.TabStop = False
        '
        'PBRxStSupErr
        '
        Me.PBRxStSupErr.Location = New System.Drawing.Point(104, 73)
        Me.PBRxStSupErr.Name = "PBRxStSupErr"
        Me.PBRxStSupErr.Size = New System.Drawing.Size(16, 16)
        Me.PBRxStSupErr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxStSupErr.TabIndex = 66
        Me.PBRxStSupErr.TabStop = False
        '
        'PBRxStError
        '
        Me.PBRxStError.Location = New System.Drawing.Point(104, 47)
        Me.PBRxStError.Name = "PBRxStError"
        Me.PBRxStError.Size = New System.Drawing.Size(16, 16)
        Me.PBRxStError.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxStError.TabIndex = 64
        Me.PBRxStError.TabStop = False
        '
        'PBRxStTamper
        '
        Me.PBRxStTamper.Location = New System.Drawing.Point(104, 21)
        Me.PBRxStTamper.Name = "PBRxStTamper"
        Me.PBRxStTamper.Size = New System.Drawing.Size(16, 16)
        Me.PBRxStTamper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxStTamper.TabIndex = 62
        Me.PBRxStTamper.TabStop = False
        '
        'PBRxStAllarm
        '
        Me.PBRxStAllarm.Location = New System.Drawing.Point(243, 98)
        Me.PBRxStAllarm.Name = "PBRxStAllarm"
        Me.PBRxStAllarm.Size = New System.Drawing.Size(16, 16)
        Me.PBRxStAllarm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxStAllarm.TabIndex = 60
        Me.PBRxStAllarm.TabStop = False
        '
        'PBRxStWFreq
        '
        Me.PBRxStWFreq.Location = New System.Drawing.Point(243, 72)
        Me.PBRxStWFreq.Name = "PBRxStWFreq"
        Me.PBRxStWFreq.Size = New System.Drawing.Size(16, 16)
        Me.PBRxStWFreq.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxStWFreq.TabIndex = 58
        Me.PBRxStWFreq.TabStop = False
        '
        'PBRxStInterf
        '
        Me.PBRxStInterf.Location = New System.Drawing.Point(243, 46)
        Me.PBRxStInterf.Name = "PBRxStInterf"
        Me.PBRxStInterf.Size = New System.Drawing.Size(16, 16)
        Me.PBRxStInterf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxStInterf.TabIndex = 56
        Me.PBRxStInterf.TabStop = False
        '
        'PBRxStLowSens
        '
        Me.PBRxStLowSens.Location = New System.Drawing.Point(243, 21)
        Me.PBRxStLowSens.Name = "PBRxStLowSens"
        Me.PBRxStLowSens.Size = New System.Drawing.Size(16, 16)
        Me.PBRxStLowSens.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxStLowSens.TabIndex = 54
        Me.PBRxStLowSens.TabStop = False
        '
        'LblRxStAllarm
        '
        Me.LblRxStAllarm.BackColor = System.Drawing.Color.Transparent
        Me.LblRxStAllarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxStAllarm.Location = New System.Drawing.Point(141, 98)
        Me.LblRxStAllarm.Name = "LblRxStAllarm"
        Me.LblRxStAllarm.Size = New System.Drawing.Size(105, 16)
        Me.LblRxStAllarm.TabIndex = 53
        Me.LblRxStAllarm.Tag = "8"
        Me.LblRxStAllarm.Text = "Alarm"
        '
        'LblRxStWFreq
        '
        Me.LblRxStWFreq.BackColor = System.Drawing.Color.Transparent
        Me.LblRxStWFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxStWFreq.Location = New System.Drawing.Point(141, 72)
        Me.LblRxStWFreq.Name = "LblRxStWFreq"
        Me.LblRxStWFreq.Size = New System.Drawing.Size(105, 16)
        Me.LblRxStWFreq.TabIndex = 52
        Me.LblRxStWFreq.Tag = "7"
        Me.LblRxStWFreq.Text = "Wrong freq."
        '
        'LblRxStInterf
        '
        Me.LblRxStInterf.BackColor = System.Drawing.Color.Transparent
        Me.LblRxStInterf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxStInterf.Location = New System.Drawing.Point(141, 46)
        Me.LblRxStInterf.Name = "LblRxStInterf"
        Me.LblRxStInterf.Size = New System.Drawing.Size(105, 16)
        Me.LblRxStInterf.TabIndex = 51
        Me.LblRxStInterf.Tag = "6"
        Me.LblRxStInterf.Text = "Interference"
        '
        'LblRxStBatErr
        '
        Me.LblRxStBatErr.BackColor = System.Drawing.Color.Transparent
        Me.LblRxStBatErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxStBatErr.Location = New System.Drawing.Point(6, 98)
        Me.LblRxStBatErr.Name = "LblRxStBatErr"
        Me.LblRxStBatErr.Size = New System.Drawing.Size(105, 16)
        Me.LblRxStBatErr.TabIndex = 49
        Me.LblRxStBatErr.Tag = "4"
        Me.LblRxStBatErr.Text = "Battery error"
        '
        'LblRxStLowSens
        '
        Me.LblRxStLowSens.BackColor = System.Drawing.Color.Transparent
        Me.LblRxStLowSens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxStLowSens.Location = New System.Drawing.Point(141, 21)
        Me.LblRxStLowSens.Name = "LblRxStLowSens"
        Me.LblRxStLowSens.Size = New System.Drawing.Size(96, 16)
        Me.LblRxStLowSens.TabIndex = 50
        Me.LblRxStLowSens.Tag = "5"
        Me.LblRxStLowSens.Text = "Low sensitivity"
        '
        'LblRxStSupErr
        '
        Me.LblRxStSupErr.BackColor = System.Drawing.Color.Transparent
        Me.LblRxStSupErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxStSupErr.Location = New System.Drawing.Point(6, 72)
        Me.LblRxStSupErr.Name = "LblRxStSupErr"
        Me.LblRxStSupErr.Size = New System.Drawing.Size(105, 16)
        Me.LblRxStSupErr.TabIndex = 48
        Me.LblRxStSupErr.Tag = "3"
        Me.LblRxStSupErr.Text = "Supply error"
        '
        'LblRxStError
        '
        Me.LblRxStError.BackColor = System.Drawing.Color.Transparent
        Me.LblRxStError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxStError.Location = New System.Drawing.Point(6, 46)
        Me.LblRxStError.Name = "LblRxStError"
        Me.LblRxStError.Size = New System.Drawing.Size(105, 16)
        Me.LblRxStError.TabIndex = 47
        Me.LblRxStError.Tag = "2"
        Me.LblRxStError.Text = "Error"
        '
        'LblRxStTamper
        '
        Me.LblRxStTamper.BackColor = System.Drawing.Color.Transparent
        Me.LblRxStTamper.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxStTamper.Location = New System.Drawing.Point(6, 20)
        Me.LblRxStTamper.Name = "LblRxStTamper"
        Me.LblRxStTamper.Size = New System.Drawing.Size(105, 16)
        Me.LblRxStTamper.TabIndex = 46
        Me.LblRxStTamper.Tag = "1"
        Me.LblRxStTamper.Text = "Tamper"
        '
        'BtnAnalisi
        '
        Me.BtnAnalisi.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAnalisi.Location = New System.Drawing.Point(289, 527)
        Me.BtnAnalisi.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnAnalisi.Name = "BtnAnalisi"
        Me.BtnAnalisi.Size = New System.Drawing.Size(123, 62)
        Me.BtnAnalisi.TabIndex = 71
        Me.BtnAnalisi.Text = "&Intrusion analysis"
        Me.BtnAnalisi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnAnalisi.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.InRxSeFreq)
        Me.GroupBox2.Controls.Add(Me.PBRxSeBatConn)
        Me.GroupBox2.Controls.Add(Me.PBRxSeUDTest)
        Me.GroupBox2.Controls.Add(Me.PBRxSeBalIn)
        Me.GroupBox2.Controls.Add(Me.PBRxSeLSens)
        Me.GroupBox2.Controls.Add(Me.PBRxSeTest)
        Me.GroupBox2.Controls.Add(Me.PBRxSeRxOff)
        Me.GroupBox2.Controls.Add(Me.LblRxSeFreq)
        Me.GroupBox2.Controls.Add(Me.LblRxSeBatConn)
        Me.GroupBox2.Controls.Add(Me.LblRxSeUDTest)
        Me.GroupBox2.Controls.Add(Me.LblRxSeBalIn)
        Me.GroupBox2.Controls.Add(Me.LblRxSeTest)
        Me.GroupBox2.Controls.Add(Me.LblRxSeLSens)
        Me.GroupBox2.Controls.Add(Me.LblRxSeRxOff)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 142)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(270, 121)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Setup"
        '
        'InRxSeFreq
        '
        Me.InRxSeFreq.BackColor = System.Drawing.Color.White
        Me.InRxSeFreq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxSeFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxSeFreq.Location = New System.Drawing.Point(243, 73)
        Me.InRxSeFreq.Name = "InRxSeFreq"
        Me.InRxSeFreq.Size = New System.Drawing.Size(16, 16)
        Me.InRxSeFreq.TabIndex = 86
        Me.InRxSeFreq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PBRxSeBatConn
        '
        Me.PBRxSeBatConn.Location = New System.Drawing.Point(243, 47)
        Me.PBRxSeBatConn.Name = "PBRxSeBatConn"
        Me.PBRxSeBatConn.Size = New System.Drawing.Size(16, 16)
        Me.PBRxSeBatConn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxSeBatConn.TabIndex = 80
        Me.PBRxSeBatConn.TabStop = False
        '
        'PBRxSeUDTest
        '
        Me.PBRxSeUDTest.Location = New System.Drawing.Point(243, 21)
        Me.PBRxSeUDTest.Name = "PBRxSeUDTest"
        Me.PBRxSeUDTest.Size = New System.Drawing.Size(16, 16)
        Me.PBRxSeUDTest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxSeUDTest.TabIndex = 78
        Me.PBRxSeUDTest.TabStop = False
        '
        'PBRxSeBalIn
        '
        Me.PBRxSeBalIn.Location = New System.Drawing.Point(104, 98)
        Me.PBRxSeBalIn.Name = "PBRxSeBalIn"
        Me.PBRxSeBalIn.Size = New System.Drawing.Size(16, 16)
        Me.PBRxSeBalIn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxSeBalIn.TabIndex = 76
        Me.PBRxSeBalIn.TabStop = False
        '
        'PBRxSeLSens
        '
        Me.PBRxSeLSens.Location = New System.Drawing.Point(104, 72)
        Me.PBRxSeLSens.Name = "PBRxSeLSens"
        Me.PBRxSeLSens.Size = New System.Drawing.Size(16, 16)
        Me.PBRxSeLSens.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxSeLSens.TabIndex = 74
        Me.PBRxSeLSens.TabStop = False
        '
        'PBRxSeTest
        '
        Me.PBRxSeTest.Location = New System.Drawing.Point(104, 46)
        Me.PBRxSeTest.Name = "PBRxSeTest"
        Me.PBRxSeTest.Size = New System.Drawing.Size(16, 16)
        Me.PBRxSeTest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxSeTest.TabIndex = 72
        Me.PBRxSeTest.TabStop = False
        '
        'PBRxSeRxOff
        '
        Me.PBRxSeRxOff.Location = New System.Drawing.Point(104, 20)
        Me.PBRxSeRxOff.Name = "PBRxSeRxOff"
        Me.PBRxSeRxOff.Size = New System.Drawing.Size(16, 16)
        Me.PBRxSeRxOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBRxSeRxOff.TabIndex = 70
        Me.PBRxSeRxOff.TabStop = False
        '
        'LblRxSeFreq
        '
        Me.LblRxSeFreq.BackColor = System.Drawing.Color.Transparent
        Me.LblRxSeFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxSeFreq.Location = New System.Drawing.Point(141, 73)
        Me.LblRxSeFreq.Name = "LblRxSeFreq"
        Me.LblRxSeFreq.Size = New System.Drawing.Size(105, 16)
        Me.LblRxSeFreq.TabIndex = 62
        Me.LblRxSeFreq.Tag = "100"
        Me.LblRxSeFreq.Text = "Frequency"
        '
        'LblRxSeBatConn
        '
        Me.LblRxSeBatConn.BackColor = System.Drawing.Color.Transparent
        Me.LblRxSeBatConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxSeBatConn.Location = New System.Drawing.Point(141, 47)
        Me.LblRxSeBatConn.Name = "LblRxSeBatConn"
        Me.LblRxSeBatConn.Size = New System.Drawing.Size(105, 16)
        Me.LblRxSeBatConn.TabIndex = 61
        Me.LblRxSeBatConn.Tag = "5"
        Me.LblRxSeBatConn.Text = "Battery connect"
        '
        'LblRxSeUDTest
        '
        Me.LblRxSeUDTest.BackColor = System.Drawing.Color.Transparent
        Me.LblRxSeUDTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxSeUDTest.Location = New System.Drawing.Point(141, 21)
        Me.LblRxSeUDTest.Name = "LblRxSeUDTest"
        Me.LblRxSeUDTest.Size = New System.Drawing.Size(105, 16)
        Me.LblRxSeUDTest.TabIndex = 60
        Me.LblRxSeUDTest.Tag = "70"
        Me.LblRxSeUDTest.Text = "Up/down test"
        '
        'LblRxSeBalIn
        '
        Me.LblRxSeBalIn.BackColor = System.Drawing.Color.Transparent
        Me.LblRxSeBalIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxSeBalIn.Location = New System.Drawing.Point(6, 98)
        Me.LblRxSeBalIn.Name = "LblRxSeBalIn"
        Me.LblRxSeBalIn.Size = New System.Drawing.Size(105, 16)
        Me.LblRxSeBalIn.TabIndex = 59
        Me.LblRxSeBalIn.Tag = "1"
        Me.LblRxSeBalIn.Text = "Balanced input"
        '
        'LblRxSeTest
        '
        Me.LblRxSeTest.BackColor = System.Drawing.Color.Transparent
        Me.LblRxSeTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxSeTest.Location = New System.Drawing.Point(6, 46)
        Me.LblRxSeTest.Name = "LblRxSeTest"
        Me.LblRxSeTest.Size = New System.Drawing.Size(105, 16)
        Me.LblRxSeTest.TabIndex = 57
        Me.LblRxSeTest.Tag = "10"
        Me.LblRxSeTest.Text = "Test"
        '
        'LblRxSeLSens
        '
        Me.LblRxSeLSens.BackColor = System.Drawing.Color.Transparent
        Me.LblRxSeLSens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxSeLSens.Location = New System.Drawing.Point(6, 72)
        Me.LblRxSeLSens.Name = "LblRxSeLSens"
        Me.LblRxSeLSens.Size = New System.Drawing.Size(105, 16)
        Me.LblRxSeLSens.TabIndex = 58
        Me.LblRxSeLSens.Tag = "50"
        Me.LblRxSeLSens.Text = "Low sensitivity"
        '
        'LblRxSeRxOff
        '
        Me.LblRxSeRxOff.BackColor = System.Drawing.Color.Transparent
        Me.LblRxSeRxOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxSeRxOff.Location = New System.Drawing.Point(6, 20)
        Me.LblRxSeRxOff.Name = "LblRxSeRxOff"
        Me.LblRxSeRxOff.Size = New System.Drawing.Size(105, 16)
        Me.LblRxSeRxOff.TabIndex = 56
        Me.LblRxSeRxOff.Tag = "20"
        Me.LblRxSeRxOff.Text = "RX Off"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.InRxAvTemp)
        Me.GroupBox3.Controls.Add(Me.InRxAvSens)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.InRxAvDTime)
        Me.GroupBox3.Controls.Add(Me.LblRxAvTemp)
        Me.GroupBox3.Controls.Add(Me.InRxAvASens)
        Me.GroupBox3.Controls.Add(Me.InRxAvADTime)
        Me.GroupBox3.Controls.Add(Me.InRxAvAGC)
        Me.GroupBox3.Controls.Add(Me.InRxAvBatVol)
        Me.GroupBox3.Controls.Add(Me.InRxAvSupVol)
        Me.GroupBox3.Controls.Add(Me.InRxAvASupVol)
        Me.GroupBox3.Controls.Add(Me.InRxAvRefVol)
        Me.GroupBox3.Controls.Add(Me.InRxAvInVol)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.LblRxAvSens)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.LblRxAvDtime)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.InRxAVFreq)
        Me.GroupBox3.Controls.Add(Me.LblRxAvASens)
        Me.GroupBox3.Controls.Add(Me.LblRxAvADTime)
        Me.GroupBox3.Controls.Add(Me.LblRxAvAGC)
        Me.GroupBox3.Controls.Add(Me.LblRxAvBatVol)
        Me.GroupBox3.Controls.Add(Me.LblRxAvSupVol)
        Me.GroupBox3.Controls.Add(Me.LblRxAvASupVol)
        Me.GroupBox3.Controls.Add(Me.LblRxAvRefVol)
        Me.GroupBox3.Controls.Add(Me.LblRxAvInVol)
        Me.GroupBox3.Controls.Add(Me.LblRxAVFreq)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 264)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(270, 327)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Analog values"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(230, 306)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 16)
        Me.Label2.TabIndex = 107
        Me.Label2.Tag = "8"
        Me.Label2.Text = "%"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(230, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 16)
        Me.Label1.TabIndex = 106
        Me.Label1.Tag = "8"
        Me.Label1.Text = "ms"
        '
        'InRxAvTemp
        '
        Me.InRxAvTemp.BackColor = System.Drawing.Color.White
        Me.InRxAvTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvTemp.Location = New System.Drawing.Point(148, 254)
        Me.InRxAvTemp.Name = "InRxAvTemp"
        Me.InRxAvTemp.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvTemp.TabIndex = 105
        Me.InRxAvTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InRxAvSens
        '
        Me.InRxAvSens.BackColor = System.Drawing.Color.White
        Me.InRxAvSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvSens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvSens.Location = New System.Drawing.Point(148, 306)
        Me.InRxAvSens.Name = "InRxAvSens"
        Me.InRxAvSens.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvSens.TabIndex = 85
        Me.InRxAvSens.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(230, 254)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(31, 16)
        Me.Label30.TabIndex = 104
        Me.Label30.Tag = "8"
        Me.Label30.Text = "°C"
        '
        'InRxAvDTime
        '
        Me.InRxAvDTime.BackColor = System.Drawing.Color.White
        Me.InRxAvDTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvDTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvDTime.Location = New System.Drawing.Point(148, 280)
        Me.InRxAvDTime.Name = "InRxAvDTime"
        Me.InRxAvDTime.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvDTime.TabIndex = 84
        Me.InRxAvDTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblRxAvTemp
        '
        Me.LblRxAvTemp.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvTemp.Location = New System.Drawing.Point(6, 254)
        Me.LblRxAvTemp.Name = "LblRxAvTemp"
        Me.LblRxAvTemp.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvTemp.TabIndex = 103
        Me.LblRxAvTemp.Tag = "8"
        Me.LblRxAvTemp.Text = "Temperature"
        '
        'InRxAvASens
        '
        Me.InRxAvASens.BackColor = System.Drawing.Color.White
        Me.InRxAvASens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvASens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvASens.Location = New System.Drawing.Point(148, 228)
        Me.InRxAvASens.Name = "InRxAvASens"
        Me.InRxAvASens.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvASens.TabIndex = 102
        Me.InRxAvASens.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InRxAvADTime
        '
        Me.InRxAvADTime.BackColor = System.Drawing.Color.White
        Me.InRxAvADTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvADTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvADTime.Location = New System.Drawing.Point(148, 202)
        Me.InRxAvADTime.Name = "InRxAvADTime"
        Me.InRxAvADTime.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvADTime.TabIndex = 101
        Me.InRxAvADTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InRxAvAGC
        '
        Me.InRxAvAGC.BackColor = System.Drawing.Color.White
        Me.InRxAvAGC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvAGC.Location = New System.Drawing.Point(148, 176)
        Me.InRxAvAGC.Name = "InRxAvAGC"
        Me.InRxAvAGC.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvAGC.TabIndex = 100
        Me.InRxAvAGC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InRxAvBatVol
        '
        Me.InRxAvBatVol.BackColor = System.Drawing.Color.White
        Me.InRxAvBatVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvBatVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvBatVol.Location = New System.Drawing.Point(148, 150)
        Me.InRxAvBatVol.Name = "InRxAvBatVol"
        Me.InRxAvBatVol.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvBatVol.TabIndex = 99
        Me.InRxAvBatVol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InRxAvSupVol
        '
        Me.InRxAvSupVol.BackColor = System.Drawing.Color.White
        Me.InRxAvSupVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvSupVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvSupVol.Location = New System.Drawing.Point(148, 124)
        Me.InRxAvSupVol.Name = "InRxAvSupVol"
        Me.InRxAvSupVol.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvSupVol.TabIndex = 98
        Me.InRxAvSupVol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InRxAvASupVol
        '
        Me.InRxAvASupVol.BackColor = System.Drawing.Color.White
        Me.InRxAvASupVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvASupVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvASupVol.Location = New System.Drawing.Point(148, 98)
        Me.InRxAvASupVol.Name = "InRxAvASupVol"
        Me.InRxAvASupVol.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvASupVol.TabIndex = 97
        Me.InRxAvASupVol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InRxAvRefVol
        '
        Me.InRxAvRefVol.BackColor = System.Drawing.Color.White
        Me.InRxAvRefVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvRefVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvRefVol.Location = New System.Drawing.Point(148, 72)
        Me.InRxAvRefVol.Name = "InRxAvRefVol"
        Me.InRxAvRefVol.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvRefVol.TabIndex = 96
        Me.InRxAvRefVol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InRxAvInVol
        '
        Me.InRxAvInVol.BackColor = System.Drawing.Color.White
        Me.InRxAvInVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAvInVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAvInVol.Location = New System.Drawing.Point(148, 46)
        Me.InRxAvInVol.Name = "InRxAvInVol"
        Me.InRxAvInVol.Size = New System.Drawing.Size(76, 16)
        Me.InRxAvInVol.TabIndex = 95
        Me.InRxAvInVol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(230, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 16)
        Me.Label5.TabIndex = 94
        Me.Label5.Tag = "8"
        Me.Label5.Text = "%"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(230, 202)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 16)
        Me.Label6.TabIndex = 93
        Me.Label6.Tag = "42"
        Me.Label6.Text = "ms"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(230, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 16)
        Me.Label7.TabIndex = 92
        Me.Label7.Tag = "23"
        Me.Label7.Text = "%"
        '
        'LblRxAvSens
        '
        Me.LblRxAvSens.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvSens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvSens.Location = New System.Drawing.Point(6, 306)
        Me.LblRxAvSens.Name = "LblRxAvSens"
        Me.LblRxAvSens.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvSens.TabIndex = 64
        Me.LblRxAvSens.Tag = "60"
        Me.LblRxAvSens.Text = "Sensitivity"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(230, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 16)
        Me.Label8.TabIndex = 91
        Me.Label8.Tag = "100"
        Me.Label8.Text = "V"
        '
        'LblRxAvDtime
        '
        Me.LblRxAvDtime.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvDtime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvDtime.Location = New System.Drawing.Point(6, 280)
        Me.LblRxAvDtime.Name = "LblRxAvDtime"
        Me.LblRxAvDtime.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvDtime.TabIndex = 63
        Me.LblRxAvDtime.Tag = "15"
        Me.LblRxAvDtime.Text = "Delay time"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(230, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 16)
        Me.Label9.TabIndex = 90
        Me.Label9.Tag = "68"
        Me.Label9.Text = "V"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(230, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 16)
        Me.Label10.TabIndex = 89
        Me.Label10.Tag = "93"
        Me.Label10.Text = "V"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(230, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 16)
        Me.Label11.TabIndex = 88
        Me.Label11.Tag = "52"
        Me.Label11.Text = "V"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(230, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 16)
        Me.Label12.TabIndex = 87
        Me.Label12.Tag = "27"
        Me.Label12.Text = "V"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(230, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 16)
        Me.Label4.TabIndex = 86
        Me.Label4.Tag = "86"
        Me.Label4.Text = "Hz"
        '
        'InRxAVFreq
        '
        Me.InRxAVFreq.BackColor = System.Drawing.Color.White
        Me.InRxAVFreq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InRxAVFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InRxAVFreq.Location = New System.Drawing.Point(148, 20)
        Me.InRxAVFreq.Name = "InRxAVFreq"
        Me.InRxAVFreq.Size = New System.Drawing.Size(76, 16)
        Me.InRxAVFreq.TabIndex = 85
        Me.InRxAVFreq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblRxAvASens
        '
        Me.LblRxAvASens.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvASens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvASens.Location = New System.Drawing.Point(6, 228)
        Me.LblRxAvASens.Name = "LblRxAvASens"
        Me.LblRxAvASens.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvASens.TabIndex = 74
        Me.LblRxAvASens.Tag = "8"
        Me.LblRxAvASens.Text = "Alarm sensitivity value"
        '
        'LblRxAvADTime
        '
        Me.LblRxAvADTime.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvADTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvADTime.Location = New System.Drawing.Point(6, 202)
        Me.LblRxAvADTime.Name = "LblRxAvADTime"
        Me.LblRxAvADTime.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvADTime.TabIndex = 73
        Me.LblRxAvADTime.Tag = "42"
        Me.LblRxAvADTime.Text = "Alarm delay time value"
        '
        'LblRxAvAGC
        '
        Me.LblRxAvAGC.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvAGC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvAGC.Location = New System.Drawing.Point(6, 176)
        Me.LblRxAvAGC.Name = "LblRxAvAGC"
        Me.LblRxAvAGC.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvAGC.TabIndex = 72
        Me.LblRxAvAGC.Tag = "23"
        Me.LblRxAvAGC.Text = "AGC"
        '
        'LblRxAvBatVol
        '
        Me.LblRxAvBatVol.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvBatVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvBatVol.Location = New System.Drawing.Point(6, 150)
        Me.LblRxAvBatVol.Name = "LblRxAvBatVol"
        Me.LblRxAvBatVol.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvBatVol.TabIndex = 71
        Me.LblRxAvBatVol.Tag = "100"
        Me.LblRxAvBatVol.Text = "Battery voltage"
        '
        'LblRxAvSupVol
        '
        Me.LblRxAvSupVol.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvSupVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvSupVol.Location = New System.Drawing.Point(6, 124)
        Me.LblRxAvSupVol.Name = "LblRxAvSupVol"
        Me.LblRxAvSupVol.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvSupVol.TabIndex = 70
        Me.LblRxAvSupVol.Tag = "68"
        Me.LblRxAvSupVol.Text = "Supply voltage"
        '
        'LblRxAvASupVol
        '
        Me.LblRxAvASupVol.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvASupVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvASupVol.Location = New System.Drawing.Point(6, 98)
        Me.LblRxAvASupVol.Name = "LblRxAvASupVol"
        Me.LblRxAvASupVol.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvASupVol.TabIndex = 69
        Me.LblRxAvASupVol.Tag = "93"
        Me.LblRxAvASupVol.Text = "Analog supply voltage"
        '
        'LblRxAvRefVol
        '
        Me.LblRxAvRefVol.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvRefVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvRefVol.Location = New System.Drawing.Point(6, 72)
        Me.LblRxAvRefVol.Name = "LblRxAvRefVol"
        Me.LblRxAvRefVol.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvRefVol.TabIndex = 68
        Me.LblRxAvRefVol.Tag = "52"
        Me.LblRxAvRefVol.Text = "Reference voltage"
        '
        'LblRxAvInVol
        '
        Me.LblRxAvInVol.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAvInVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAvInVol.Location = New System.Drawing.Point(6, 46)
        Me.LblRxAvInVol.Name = "LblRxAvInVol"
        Me.LblRxAvInVol.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAvInVol.TabIndex = 67
        Me.LblRxAvInVol.Tag = "27"
        Me.LblRxAvInVol.Text = "Input voltage"
        '
        'LblRxAVFreq
        '
        Me.LblRxAVFreq.BackColor = System.Drawing.Color.Transparent
        Me.LblRxAVFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRxAVFreq.Location = New System.Drawing.Point(6, 20)
        Me.LblRxAVFreq.Name = "LblRxAVFreq"
        Me.LblRxAVFreq.Size = New System.Drawing.Size(136, 16)
        Me.LblRxAVFreq.TabIndex = 66
        Me.LblRxAVFreq.Tag = "86"
        Me.LblRxAVFreq.Text = "Frequency"
        '
        'TabColonnine
        '
        Me.TabColonnine.Controls.Add(Me.TPageDiagnostica)
        Me.TabColonnine.Location = New System.Drawing.Point(60, 2)
        Me.TabColonnine.Name = "TabColonnine"
        Me.TabColonnine.SelectedIndex = 0
        Me.TabColonnine.Size = New System.Drawing.Size(895, 634)
        Me.TabColonnine.TabIndex = 0
        '
        'TPageDiagnostica
        '
        Me.TPageDiagnostica.Controls.Add(Me.GBoxTxDiagn)
        Me.TPageDiagnostica.Controls.Add(Me.GBoxRxDiagn)
        Me.TPageDiagnostica.Location = New System.Drawing.Point(4, 25)
        Me.TPageDiagnostica.Name = "TPageDiagnostica"
        Me.TPageDiagnostica.Padding = New System.Windows.Forms.Padding(3)
        Me.TPageDiagnostica.Size = New System.Drawing.Size(887, 605)
        Me.TPageDiagnostica.TabIndex = 1
        Me.TPageDiagnostica.Text = "Diagnostic"
        Me.TPageDiagnostica.UseVisualStyleBackColor = True
        '
        'GBoxTxDiagn
        '
        Me.GBoxTxDiagn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GBoxTxDiagn.Controls.Add(Me.GroupBox13)
        Me.GBoxTxDiagn.Controls.Add(Me.GroupBox4)
        Me.GBoxTxDiagn.Controls.Add(Me.GroupBox6)
        Me.GBoxTxDiagn.Controls.Add(Me.GroupBox5)
        Me.GBoxTxDiagn.Location = New System.Drawing.Point(452, 0)
        Me.GBoxTxDiagn.Name = "GBoxTxDiagn"
        Me.GBoxTxDiagn.Size = New System.Drawing.Size(430, 596)
        Me.GBoxTxDiagn.TabIndex = 1
        Me.GBoxTxDiagn.TabStop = False
        Me.GBoxTxDiagn.Text = "Tx"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RBtnTxFreq4)
        Me.GroupBox13.Controls.Add(Me.RBtnTxFreq3)
        Me.GroupBox13.Controls.Add(Me.RBtnTxFreq2)
        Me.GroupBox13.Controls.Add(Me.RBtnTxFreq1)
        Me.GroupBox13.Controls.Add(Me.ChkTxSeOnOff)
        Me.GroupBox13.Controls.Add(Me.ChkTxSeBatCon)
        Me.GroupBox13.Controls.Add(Me.BtnInviaTx)
        Me.GroupBox13.Location = New System.Drawing.Point(269, 16)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(161, 578)
        Me.GroupBox13.TabIndex = 3
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Configuration"
        '
        'RBtnTxFreq4
        '
        Me.RBtnTxFreq4.AutoSize = True
        Me.RBtnTxFreq4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RBtnTxFreq4.Location = New System.Drawing.Point(7, 242)
        Me.RBtnTxFreq4.Name = "RBtnTxFreq4"
        Me.RBtnTxFreq4.Size = New System.Drawing.Size(65, 17)
        Me.RBtnTxFreq4.TabIndex = 77
        Me.RBtnTxFreq4.TabStop = True
        Me.RBtnTxFreq4.Text = "Freq. 4"
        Me.RBtnTxFreq4.UseVisualStyleBackColor = True
        '
        'RBtnTxFreq3
        '
        Me.RBtnTxFreq3.AutoSize = True
        Me.RBtnTxFreq3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RBtnTxFreq3.Location = New System.Drawing.Point(7, 219)
        Me.RBtnTxFreq3.Name = "RBtnTxFreq3"
        Me.RBtnTxFreq3.Size = New System.Drawing.Size(65, 17)
        Me.RBtnTxFreq3.TabIndex = 76
        Me.RBtnTxFreq3.TabStop = True
        Me.RBtnTxFreq3.Text = "Freq. 3"
        Me.RBtnTxFreq3.UseVisualStyleBackColor = True
        '
        'RBtnTxFreq2
        '
        Me.RBtnTxFreq2.AutoSize = True
        Me.RBtnTxFreq2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RBtnTxFreq2.Location = New System.Drawing.Point(7, 196)
        Me.RBtnTxFreq2.Name = "RBtnTxFreq2"
        Me.RBtnTxFreq2.Size = New System.Drawing.Size(65, 17)
        Me.RBtnTxFreq2.TabIndex = 75
        Me.RBtnTxFreq2.TabStop = True
        Me.RBtnTxFreq2.Text = "Freq. 2"
        Me.RBtnTxFreq2.UseVisualStyleBackColor = True
        '
        'RBtnTxFreq1
        '
        Me.RBtnTxFreq1.AutoSize = True
        Me.RBtnTxFreq1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RBtnTxFreq1.Location = New System.Drawing.Point(7, 173)
        Me.RBtnTxFreq1.Name = "RBtnTxFreq1"
        Me.RBtnTxFreq1.Size = New System.Drawing.Size(65, 17)
        Me.RBtnTxFreq1.TabIndex = 74
        Me.RBtnTxFreq1.TabStop = True
        Me.RBtnTxFreq1.Text = "Freq. 1"
        Me.RBtnTxFreq1.UseVisualStyleBackColor = True
        '
        'ChkTxSeOnOff
        '
        Me.ChkTxSeOnOff.AutoSize = True
        Me.ChkTxSeOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChkTxSeOnOff.Location = New System.Drawing.Point(7, 21)
        Me.ChkTxSeOnOff.Name = "ChkTxSeOnOff"
        Me.ChkTxSeOnOff.Size = New System.Drawing.Size(43, 17)
        Me.ChkTxSeOnOff.TabIndex = 72
        Me.ChkTxSeOnOff.Text = "Off"
        Me.ChkTxSeOnOff.UseVisualStyleBackColor = True
        '
        'ChkTxSeBatCon
        '
        Me.ChkTxSeBatCon.AutoSize = True
        Me.ChkTxSeBatCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChkTxSeBatCon.Location = New System.Drawing.Point(7, 46)
        Me.ChkTxSeBatCon.Name = "ChkTxSeBatCon"
        Me.ChkTxSeBatCon.Size = New System.Drawing.Size(116, 17)
        Me.ChkTxSeBatCon.TabIndex = 73
        Me.ChkTxSeBatCon.Text = "Battery connect"
        Me.ChkTxSeBatCon.UseVisualStyleBackColor = True
        '
        'BtnInviaTx
        '
        Me.BtnInviaTx.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInviaTx.Image = My.Resources.Resources.disks
        Me.BtnInviaTx.Location = New System.Drawing.Point(20, 342)
        Me.BtnInviaTx.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnInviaTx.Name = "BtnInviaTx"
        Me.BtnInviaTx.Size = New System.Drawing.Size(123, 46)
        Me.BtnInviaTx.TabIndex = 0
        Me.BtnInviaTx.Text = "&Send"
        Me.BtnInviaTx.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnInviaTx.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PBTxStBatErr)
        Me.GroupBox4.Controls.Add(Me.PBTxStSupErr)
        Me.GroupBox4.Controls.Add(Me.PBTxStError)
        Me.GroupBox4.Controls.Add(Me.PBTxStTamper)
        Me.GroupBox4.Controls.Add(Me.PBTxStExtOff)
        Me.GroupBox4.Controls.Add(Me.PBTxStOutErr)
        Me.GroupBox4.Controls.Add(Me.LblTxStExtOff)
        Me.GroupBox4.Controls.Add(Me.LblTxStOutErr)
        Me.GroupBox4.Controls.Add(Me.LblTxStBatErr)
        Me.GroupBox4.Controls.Add(Me.LblTxStSupErr)
        Me.GroupBox4.Controls.Add(Me.LblTxStError)
        Me.GroupBox4.Controls.Add(Me.LblTxStTamper)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(270, 125)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Status"
        '
        'PBTxStBatErr
        '
        Me.PBTxStBatErr.Location = New System.Drawing.Point(95, 98)
        Me.PBTxStBatErr.Name = "PBTxStBatErr"
        Me.PBTxStBatErr.Size = New System.Drawing.Size(16, 16)
        Me.PBTxStBatErr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxStBatErr.TabIndex = 68
        Me.PBTxStBatErr.TabStop = False
        '
        'PBTxStSupErr
        '
        Me.PBTxStSupErr.Location = New System.Drawing.Point(95, 73)
        Me.PBTxStSupErr.Name = "PBTxStSupErr"
        Me.PBTxStSupErr.Size = New System.Drawing.Size(16, 16)
        Me.PBTxStSupErr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxStSupErr.TabIndex = 66
        Me.PBTxStSupErr.TabStop = False
        '
        'PBTxStError
        '
        Me.PBTxStError.Location = New System.Drawing.Point(95, 47)
        Me.PBTxStError.Name = "PBTxStError"
        Me.PBTxStError.Size = New System.Drawing.Size(16, 16)
        Me.PBTxStError.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxStError.TabIndex = 64
        Me.PBTxStError.TabStop = False
        '
        'PBTxStTamper
        '
        Me.PBTxStTamper.Location = New System.Drawing.Point(95, 21)
        Me.PBTxStTamper.Name = "PBTxStTamper"
        Me.PBTxStTamper.Size = New System.Drawing.Size(16, 16)
        Me.PBTxStTamper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxStTamper.TabIndex = 62
        Me.PBTxStTamper.TabStop = False
        '
        'PBTxStExtOff
        '
        Me.PBTxStExtOff.Location = New System.Drawing.Point(243, 47)
        Me.PBTxStExtOff.Name = "PBTxStExtOff"
        Me.PBTxStExtOff.Size = New System.Drawing.Size(16, 16)
        Me.PBTxStExtOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxStExtOff.TabIndex = 56
        Me.PBTxStExtOff.TabStop = False
        '
        'PBTxStOutErr
        '
        Me.PBTxStOutErr.Location = New System.Drawing.Point(243, 21)
        Me.PBTxStOutErr.Name = "PBTxStOutErr"
        Me.PBTxStOutErr.Size = New System.Drawing.Size(16, 16)
        Me.PBTxStOutErr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxStOutErr.TabIndex = 54
        Me.PBTxStOutErr.TabStop = False
        '
        'LblTxStExtOff
        '
        Me.LblTxStExtOff.BackColor = System.Drawing.Color.Transparent
        Me.LblTxStExtOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxStExtOff.Location = New System.Drawing.Point(139, 46)
        Me.LblTxStExtOff.Name = "LblTxStExtOff"
        Me.LblTxStExtOff.Size = New System.Drawing.Size(105, 16)
        Me.LblTxStExtOff.TabIndex = 51
        Me.LblTxStExtOff.Tag = "6"
        Me.LblTxStExtOff.Text = "External off"
        '
        'LblTxStOutErr
        '
        Me.LblTxStOutErr.BackColor = System.Drawing.Color.Transparent
        Me.LblTxStOutErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxStOutErr.Location = New System.Drawing.Point(139, 20)
        Me.LblTxStOutErr.Name = "LblTxStOutErr"
        Me.LblTxStOutErr.Size = New System.Drawing.Size(105, 16)
        Me.LblTxStOutErr.TabIndex = 50
        Me.LblTxStOutErr.Tag = "5"
        Me.LblTxStOutErr.Text = "Output error"
        '
        'LblTxStBatErr
        '
        Me.LblTxStBatErr.BackColor = System.Drawing.Color.Transparent
        Me.LblTxStBatErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxStBatErr.Location = New System.Drawing.Point(6, 98)
        Me.LblTxStBatErr.Name = "LblTxStBatErr"
        Me.LblTxStBatErr.Size = New System.Drawing.Size(81, 16)
        Me.LblTxStBatErr.TabIndex = 49
        Me.LblTxStBatErr.Tag = "4"
        Me.LblTxStBatErr.Text = "Battery error"
        '
        'LblTxStSupErr
        '
        Me.LblTxStSupErr.BackColor = System.Drawing.Color.Transparent
        Me.LblTxStSupErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxStSupErr.Location = New System.Drawing.Point(6, 72)
        Me.LblTxStSupErr.Name = "LblTxStSupErr"
        Me.LblTxStSupErr.Size = New System.Drawing.Size(81, 16)
        Me.LblTxStSupErr.TabIndex = 48
        Me.LblTxStSupErr.Tag = "3"
        Me.LblTxStSupErr.Text = "Supply error"
        '
        'LblTxStError
        '
        Me.LblTxStError.BackColor = System.Drawing.Color.Transparent
        Me.LblTxStError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxStError.Location = New System.Drawing.Point(6, 46)
        Me.LblTxStError.Name = "LblTxStError"
        Me.LblTxStError.Size = New System.Drawing.Size(81, 16)
        Me.LblTxStError.TabIndex = 47
        Me.LblTxStError.Tag = "2"
        Me.LblTxStError.Text = "Error"
        '
        'LblTxStTamper
        '
        Me.LblTxStTamper.BackColor = System.Drawing.Color.Transparent
        Me.LblTxStTamper.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxStTamper.Location = New System.Drawing.Point(6, 20)
        Me.LblTxStTamper.Name = "LblTxStTamper"
        Me.LblTxStTamper.Size = New System.Drawing.Size(81, 16)
        Me.LblTxStTamper.TabIndex = 46
        Me.LblTxStTamper.Tag = "1"
        Me.LblTxStTamper.Text = "Tamper"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.InTxAVTemp)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.LblTxAVTemp)
        Me.GroupBox6.Controls.Add(Me.InTxAVBatVol)
        Me.GroupBox6.Controls.Add(Me.InTxAVSupVol)
        Me.GroupBox6.Controls.Add(Me.InTxAVModSup)
        Me.GroupBox6.Controls.Add(Me.InTxAVSAnt)
        Me.GroupBox6.Controls.Add(Me.InTxAVFAnt)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.InTxAVOutVol)
        Me.GroupBox6.Controls.Add(Me.LblTxAVBatVol)
        Me.GroupBox6.Controls.Add(Me.LblTxAVSupVol)
        Me.GroupBox6.Controls.Add(Me.LblTxAVModSup)
        Me.GroupBox6.Controls.Add(Me.LblTxAVSAnt)
        Me.GroupBox6.Controls.Add(Me.LblTxAVFAnt)
        Me.GroupBox6.Controls.Add(Me.LblTxAVOutVol)
        Me.GroupBox6.Location = New System.Drawing.Point(0, 264)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(270, 327)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Analog values"
        '
        'InTxAVTemp
        '
        Me.InTxAVTemp.BackColor = System.Drawing.Color.White
        Me.InTxAVTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InTxAVTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InTxAVTemp.Location = New System.Drawing.Point(148, 176)
        Me.InTxAVTemp.Name = "InTxAVTemp"
        Me.InTxAVTemp.Size = New System.Drawing.Size(76, 16)
        Me.InTxAVTemp.TabIndex = 108
        Me.InTxAVTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(230, 176)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 16)
        Me.Label42.TabIndex = 107
        Me.Label42.Tag = "8"
        Me.Label42.Text = "°C"
        '
        'LblTxAVTemp
        '
        Me.LblTxAVTemp.BackColor = System.Drawing.Color.Transparent
        Me.LblTxAVTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxAVTemp.Location = New System.Drawing.Point(6, 176)
        Me.LblTxAVTemp.Name = "LblTxAVTemp"
        Me.LblTxAVTemp.Size = New System.Drawing.Size(125, 16)
        Me.LblTxAVTemp.TabIndex = 106
        Me.LblTxAVTemp.Tag = "8"
        Me.LblTxAVTemp.Text = "Temperature"
        '
        'InTxAVBatVol
        '
        Me.InTxAVBatVol.BackColor = System.Drawing.Color.White
        Me.InTxAVBatVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InTxAVBatVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InTxAVBatVol.Location = New System.Drawing.Point(148, 150)
        Me.InTxAVBatVol.Name = "InTxAVBatVol"
        Me.InTxAVBatVol.Size = New System.Drawing.Size(76, 16)
        Me.InTxAVBatVol.TabIndex = 99
        Me.InTxAVBatVol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InTxAVSupVol
        '
        Me.InTxAVSupVol.BackColor = System.Drawing.Color.White
        Me.InTxAVSupVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InTxAVSupVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InTxAVSupVol.Location = New System.Drawing.Point(148, 124)
        Me.InTxAVSupVol.Name = "InTxAVSupVol"
        Me.InTxAVSupVol.Size = New System.Drawing.Size(76, 16)
        Me.InTxAVSupVol.TabIndex = 98
        Me.InTxAVSupVol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InTxAVModSup
        '
        Me.InTxAVModSup.BackColor = System.Drawing.Color.White
        Me.InTxAVModSup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InTxAVModSup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InTxAVModSup.Location = New System.Drawing.Point(148, 98)
        Me.InTxAVModSup.Name = "InTxAVModSup"
        Me.InTxAVModSup.Size = New System.Drawing.Size(76, 16)
        Me.InTxAVModSup.TabIndex = 97
        Me.InTxAVModSup.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InTxAVSAnt
        '
        Me.InTxAVSAnt.BackColor = System.Drawing.Color.White
        Me.InTxAVSAnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InTxAVSAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InTxAVSAnt.Location = New System.Drawing.Point(148, 72)
        Me.InTxAVSAnt.Name = "InTxAVSAnt"
        Me.InTxAVSAnt.Size = New System.Drawing.Size(76, 16)
        Me.InTxAVSAnt.TabIndex = 96
        Me.InTxAVSAnt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InTxAVFAnt
        '
        Me.InTxAVFAnt.BackColor = System.Drawing.Color.White
        Me.InTxAVFAnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InTxAVFAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InTxAVFAnt.Location = New System.Drawing.Point(148, 46)
        Me.InTxAVFAnt.Name = "InTxAVFAnt"
        Me.InTxAVFAnt.Size = New System.Drawing.Size(76, 16)
        Me.InTxAVFAnt.TabIndex = 95
        Me.InTxAVFAnt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(230, 150)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 91
        Me.Label44.Tag = "100"
        Me.Label44.Text = "V"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(230, 124)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 16)
        Me.Label45.TabIndex = 90
        Me.Label45.Tag = "68"
        Me.Label45.Text = "V"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(230, 98)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 16)
        Me.Label46.TabIndex = 89
        Me.Label46.Tag = "93"
        Me.Label46.Text = "V p/p"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(230, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 16)
        Me.Label47.TabIndex = 88
        Me.Label47.Tag = "52"
        Me.Label47.Text = "mA"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(230, 46)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 16)
        Me.Label48.TabIndex = 87
        Me.Label48.Tag = "27"
        Me.Label48.Text = "mA"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(230, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 16)
        Me.Label49.TabIndex = 86
        Me.Label49.Tag = "86"
        Me.Label49.Text = " V p/p"
        '
        'InTxAVOutVol
        '
        Me.InTxAVOutVol.BackColor = System.Drawing.Color.White
        Me.InTxAVOutVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InTxAVOutVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InTxAVOutVol.Location = New System.Drawing.Point(148, 20)
        Me.InTxAVOutVol.Name = "InTxAVOutVol"
        Me.InTxAVOutVol.Size = New System.Drawing.Size(76, 16)
        Me.InTxAVOutVol.TabIndex = 85
        Me.InTxAVOutVol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblTxAVBatVol
        '
        Me.LblTxAVBatVol.BackColor = System.Drawing.Color.Transparent
        Me.LblTxAVBatVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxAVBatVol.Location = New System.Drawing.Point(6, 150)
        Me.LblTxAVBatVol.Name = "LblTxAVBatVol"
        Me.LblTxAVBatVol.Size = New System.Drawing.Size(125, 16)
        Me.LblTxAVBatVol.TabIndex = 71
        Me.LblTxAVBatVol.Tag = "100"
        Me.LblTxAVBatVol.Text = "Battery voltage"
        '
        'LblTxAVSupVol
        '
        Me.LblTxAVSupVol.BackColor = System.Drawing.Color.Transparent
        Me.LblTxAVSupVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxAVSupVol.Location = New System.Drawing.Point(6, 124)
        Me.LblTxAVSupVol.Name = "LblTxAVSupVol"
        Me.LblTxAVSupVol.Size = New System.Drawing.Size(125, 16)
        Me.LblTxAVSupVol.TabIndex = 70
        Me.LblTxAVSupVol.Tag = "68"
        Me.LblTxAVSupVol.Text = "Supply voltage"
        '
        'LblTxAVModSup
        '
        Me.LblTxAVModSup.BackColor = System.Drawing.Color.Transparent
        Me.LblTxAVModSup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxAVModSup.Location = New System.Drawing.Point(6, 98)
        Me.LblTxAVModSup.Name = "LblTxAVModSup"
        Me.LblTxAVModSup.Size = New System.Drawing.Size(125, 16)
        Me.LblTxAVModSup.TabIndex = 69
        Me.LblTxAVModSup.Tag = "93"
        Me.LblTxAVModSup.Text = "Modulator supply"
        '
        'LblTxAVSAnt
        '
        Me.LblTxAVSAnt.BackColor = System.Drawing.Color.Transparent
        Me.LblTxAVSAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxAVSAnt.Location = New System.Drawing.Point(6, 72)
        Me.LblTxAVSAnt.Name = "LblTxAVSAnt"
        Me.LblTxAVSAnt.Size = New System.Drawing.Size(125, 16)
        Me.LblTxAVSAnt.TabIndex = 68
        Me.LblTxAVSAnt.Tag = "52"
        Me.LblTxAVSAnt.Text = "2nd antenna current"
        '
        'LblTxAVFAnt
        '
        Me.LblTxAVFAnt.BackColor = System.Drawing.Color.Transparent
        Me.LblTxAVFAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxAVFAnt.Location = New System.Drawing.Point(6, 46)
        Me.LblTxAVFAnt.Name = "LblTxAVFAnt"
        Me.LblTxAVFAnt.Size = New System.Drawing.Size(125, 16)
        Me.LblTxAVFAnt.TabIndex = 67
        Me.LblTxAVFAnt.Tag = "27"
        Me.LblTxAVFAnt.Text = "1st antenna current"
        '
        'LblTxAVOutVol
        '
        Me.LblTxAVOutVol.BackColor = System.Drawing.Color.Transparent
        Me.LblTxAVOutVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxAVOutVol.Location = New System.Drawing.Point(6, 20)
        Me.LblTxAVOutVol.Name = "LblTxAVOutVol"
        Me.LblTxAVOutVol.Size = New System.Drawing.Size(125, 16)
        Me.LblTxAVOutVol.TabIndex = 66
        Me.LblTxAVOutVol.Tag = "86"
        Me.LblTxAVOutVol.Text = "Output voltage"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.InTxSeFreq)
        Me.GroupBox5.Controls.Add(Me.PBTxSeBatConn)
        Me.GroupBox5.Controls.Add(Me.PBTxSeSAnt)
        Me.GroupBox5.Controls.Add(Me.PBTxSeTxOff)
        Me.GroupBox5.Controls.Add(Me.LblTxSeFreq)
        Me.GroupBox5.Controls.Add(Me.LblTxSeBatConn)
        Me.GroupBox5.Controls.Add(Me.LblTxSeSAnt)
        Me.GroupBox5.Controls.Add(Me.LblTxSeTxOff)
        Me.GroupBox5.Location = New System.Drawing.Point(0, 142)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(270, 121)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Setup"
        '
        'InTxSeFreq
        '
        Me.InTxSeFreq.BackColor = System.Drawing.Color.White
        Me.InTxSeFreq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InTxSeFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InTxSeFreq.Location = New System.Drawing.Point(243, 73)
        Me.InTxSeFreq.Name = "InTxSeFreq"
        Me.InTxSeFreq.Size = New System.Drawing.Size(16, 16)
        Me.InTxSeFreq.TabIndex = 86
        Me.InTxSeFreq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PBTxSeBatConn
        '
        Me.PBTxSeBatConn.Location = New System.Drawing.Point(243, 20)
        Me.PBTxSeBatConn.Name = "PBTxSeBatConn"
        Me.PBTxSeBatConn.Size = New System.Drawing.Size(16, 16)
        Me.PBTxSeBatConn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxSeBatConn.TabIndex = 80
        Me.PBTxSeBatConn.TabStop = False
        '
        'PBTxSeSAnt
        '
        Me.PBTxSeSAnt.Location = New System.Drawing.Point(95, 46)
        Me.PBTxSeSAnt.Name = "PBTxSeSAnt"
        Me.PBTxSeSAnt.Size = New System.Drawing.Size(16, 16)
        Me.PBTxSeSAnt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxSeSAnt.TabIndex = 72
        Me.PBTxSeSAnt.TabStop = False
        '
        'PBTxSeTxOff
        '
        Me.PBTxSeTxOff.Location = New System.Drawing.Point(95, 20)
        Me.PBTxSeTxOff.Name = "PBTxSeTxOff"
        Me.PBTxSeTxOff.Size = New System.Drawing.Size(16, 16)
        Me.PBTxSeTxOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBTxSeTxOff.TabIndex = 70
        Me.PBTxSeTxOff.TabStop = False
        '
        'LblTxSeFreq
        '
        Me.LblTxSeFreq.BackColor = System.Drawing.Color.Transparent
        Me.LblTxSeFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxSeFreq.Location = New System.Drawing.Point(139, 72)
        Me.LblTxSeFreq.Name = "LblTxSeFreq"
        Me.LblTxSeFreq.Size = New System.Drawing.Size(105, 16)
        Me.LblTxSeFreq.TabIndex = 62
        Me.LblTxSeFreq.Tag = "100"
        Me.LblTxSeFreq.Text = "Frequency"
        '
        'LblTxSeBatConn
        '
        Me.LblTxSeBatConn.BackColor = System.Drawing.Color.Transparent
        Me.LblTxSeBatConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxSeBatConn.Location = New System.Drawing.Point(139, 20)
        Me.LblTxSeBatConn.Name = "LblTxSeBatConn"
        Me.LblTxSeBatConn.Size = New System.Drawing.Size(105, 16)
        Me.LblTxSeBatConn.TabIndex = 61
        Me.LblTxSeBatConn.Tag = "5"
        Me.LblTxSeBatConn.Text = "Battery connect"
        '
        'LblTxSeSAnt
        '
        Me.LblTxSeSAnt.BackColor = System.Drawing.Color.Transparent
        Me.LblTxSeSAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxSeSAnt.Location = New System.Drawing.Point(6, 46)
        Me.LblTxSeSAnt.Name = "LblTxSeSAnt"
        Me.LblTxSeSAnt.Size = New System.Drawing.Size(81, 16)
        Me.LblTxSeSAnt.TabIndex = 57
        Me.LblTxSeSAnt.Tag = "10"
        Me.LblTxSeSAnt.Text = "2nd antenna"
        '
        'LblTxSeTxOff
        '
        Me.LblTxSeTxOff.BackColor = System.Drawing.Color.Transparent
        Me.LblTxSeTxOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxSeTxOff.Location = New System.Drawing.Point(6, 20)
        Me.LblTxSeTxOff.Name = "LblTxSeTxOff"
        Me.LblTxSeTxOff.Size = New System.Drawing.Size(81, 16)
        Me.LblTxSeTxOff.TabIndex = 56
        Me.LblTxSeTxOff.Tag = "20"
        Me.LblTxSeTxOff.Text = "TX Off"
        '
        'ListaLed
        '
        Me.ListaLed.ImageStream = CType(resources.GetObject("ListaLed.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ListaLed.TransparentColor = System.Drawing.Color.Transparent
        Me.ListaLed.Images.SetKeyName(0, "ledred.png")
        Me.ListaLed.Images.SetKeyName(1, "ledgreen.png")
        Me.ListaLed.Images.SetKeyName(2, "check.png")
        '
        'TmGrafica
        '
        Me.TmGrafica.Interval = 1000
        '
        'PBoxTx
        '
        Me.PBoxTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PBoxTx.Image = My.Resources.Resources.MWDaveTxAllAllarme
        Me.PBoxTx.Location = New System.Drawing.Point(957, 27)
        Me.PBoxTx.Margin = New System.Windows.Forms.Padding(4)
        Me.PBoxTx.Name = "PBoxTx"
        Me.PBoxTx.Size = New System.Drawing.Size(58, 124)
        Me.PBoxTx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBoxTx.TabIndex = 1
        Me.PBoxTx.TabStop = False
        '
        'PBoxRx
        '
        Me.PBoxRx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PBoxRx.Image = My.Resources.Resources.MWDaveRxAllRiposo
        Me.PBoxRx.Location = New System.Drawing.Point(1, 27)
        Me.PBoxRx.Margin = New System.Windows.Forms.Padding(4)
        Me.PBoxRx.Name = "PBoxRx"
        Me.PBoxRx.Size = New System.Drawing.Size(58, 124)
        Me.PBoxRx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBoxRx.TabIndex = 0
        Me.PBoxRx.TabStop = False
        '
        'FrmDiagnostic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1016, 638)
        Me.Controls.Add(Me.TabColonnine)
        Me.Controls.Add(Me.PBoxTx)
        Me.Controls.Add(Me.PBoxRx)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "FrmDiagnostic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Diagnostic / Setup page"
        Me.GBoxRxDiagn.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PBRxStBatErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxStSupErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxStError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxStTamper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxStAllarm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxStWFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxStInterf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxStLowSens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PBRxSeBatConn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxSeUDTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxSeBalIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxSeLSens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxSeTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRxSeRxOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.TabColonnine.ResumeLayout(False)
        Me.TPageDiagnostica.ResumeLayout(False)
        Me.GBoxTxDiagn.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PBTxStBatErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTxStSupErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTxStError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTxStTamper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTxStExtOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTxStOutErr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PBTxSeBatConn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTxSeSAnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBTxSeTxOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxRx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
