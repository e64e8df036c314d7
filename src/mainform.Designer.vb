<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.bntBereken = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdbE12 = New System.Windows.Forms.RadioButton
        Me.rdbE24 = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAantal = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtLedSpanning = New System.Windows.Forms.TextBox
        Me.txtLedStroom = New System.Windows.Forms.TextBox
        Me.txtSpanning = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCRSpanning = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.bntCBereken = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtCGStroom = New System.Windows.Forms.TextBox
        Me.txtCGSpanning = New System.Windows.Forms.TextBox
        Me.txtCFrequentie = New System.Windows.Forms.TextBox
        Me.txtCVSpannng = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.weerstand = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdbRBoven = New System.Windows.Forms.RadioButton
        Me.rdbROnder = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbRE12 = New System.Windows.Forms.RadioButton
        Me.rdbRE24 = New System.Windows.Forms.RadioButton
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtRBSpanning = New System.Windows.Forms.TextBox
        Me.txtRBStroom = New System.Windows.Forms.TextBox
        Me.txtRVSpanning = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.bntKleiner = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuBestand = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBestandSluiten = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpUpdates = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.EreeksenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KleurcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoOverDitProgrammaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LedvoorschakelR = New System.Windows.Forms.Panel
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtBestVermogen = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblWeerstandFout = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblRing4 = New System.Windows.Forms.Label
        Me.lblRing3 = New System.Windows.Forms.Label
        Me.lblRing2 = New System.Windows.Forms.Label
        Me.lblRing1 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.PicSchemaR = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblEWeerst = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtEVermogen = New System.Windows.Forms.TextBox
        Me.txtEStroom = New System.Windows.Forms.TextBox
        Me.txtEafgerondeweerstand = New System.Windows.Forms.TextBox
        Me.txtVermogen = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtExacteweerstand = New System.Windows.Forms.TextBox
        Me.lblGeenschema = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.VoorschakelC = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtCBEstWerkU = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtCWerkspanning = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtCWaarde = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtCImpedantie = New System.Windows.Forms.TextBox
        Me.txtCSpanning = New System.Windows.Forms.TextBox
        Me.txtCVermogenR = New System.Windows.Forms.TextBox
        Me.txtCSerieR = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.lblAuteur1 = New System.Windows.Forms.Label
        Me.lblAuteur2 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtBestCap = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.weerstand.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.LedvoorschakelR.SuspendLayout()
        CType(Me.PicSchemaR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VoorschakelC.SuspendLayout()
        Me.SuspendLayout()
        '
        'bntBereken
        '
        Me.bntBereken.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.bntBereken.Location = New System.Drawing.Point(192, 333)
        Me.bntBereken.Name = "bntBereken"
        Me.bntBereken.Size = New System.Drawing.Size(100, 23)
        Me.bntBereken.TabIndex = 5
        Me.bntBereken.Text = "Bereken"
        Me.bntBereken.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.weerstand)
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(360, 419)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtAantal)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtLedSpanning)
        Me.TabPage1.Controls.Add(Me.txtLedStroom)
        Me.TabPage1.Controls.Add(Me.txtSpanning)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.bntBereken)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(352, 393)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Led voorschakel  weerstand"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdbE12)
        Me.GroupBox3.Controls.Add(Me.rdbE24)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 344)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(105, 43)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Afronden naar:"
        '
        'rdbE12
        '
        Me.rdbE12.AutoSize = True
        Me.rdbE12.Checked = True
        Me.rdbE12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdbE12.Location = New System.Drawing.Point(6, 19)
        Me.rdbE12.Name = "rdbE12"
        Me.rdbE12.Size = New System.Drawing.Size(44, 17)
        Me.rdbE12.TabIndex = 14
        Me.rdbE12.TabStop = True
        Me.rdbE12.Text = "E12"
        Me.rdbE12.UseVisualStyleBackColor = True
        '
        'rdbE24
        '
        Me.rdbE24.AutoSize = True
        Me.rdbE24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdbE24.Location = New System.Drawing.Point(56, 19)
        Me.rdbE24.Name = "rdbE24"
        Me.rdbE24.Size = New System.Drawing.Size(44, 17)
        Me.rdbE24.TabIndex = 15
        Me.rdbE24.Text = "E24"
        Me.rdbE24.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(298, 282)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "V"
        '
        'txtAantal
        '
        Me.txtAantal.Location = New System.Drawing.Point(192, 307)
        Me.txtAantal.Name = "txtAantal"
        Me.txtAantal.Size = New System.Drawing.Size(100, 20)
        Me.txtAantal.TabIndex = 4
        Me.txtAantal.Text = "1"
        Me.txtAantal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(115, 282)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Led spanning"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(88, 310)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Aantal leds in serie:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(295, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "mA"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(127, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Led stroom"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(298, 230)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "V"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(92, 230)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Voedingsspanning"
        '
        'txtLedSpanning
        '
        Me.txtLedSpanning.Location = New System.Drawing.Point(193, 279)
        Me.txtLedSpanning.Name = "txtLedSpanning"
        Me.txtLedSpanning.Size = New System.Drawing.Size(100, 20)
        Me.txtLedSpanning.TabIndex = 3
        Me.txtLedSpanning.Text = "2,1"
        Me.txtLedSpanning.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLedStroom
        '
        Me.txtLedStroom.Location = New System.Drawing.Point(193, 253)
        Me.txtLedStroom.Name = "txtLedStroom"
        Me.txtLedStroom.Size = New System.Drawing.Size(100, 20)
        Me.txtLedStroom.TabIndex = 2
        Me.txtLedStroom.Text = "20"
        Me.txtLedStroom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpanning
        '
        Me.txtSpanning.Location = New System.Drawing.Point(192, 227)
        Me.txtSpanning.Name = "txtSpanning"
        Me.txtSpanning.Size = New System.Drawing.Size(100, 20)
        Me.txtSpanning.TabIndex = 1
        Me.txtSpanning.Text = "12"
        Me.txtSpanning.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.led
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.InitialImage = My.Resources.Resources.led
        Me.PictureBox1.Location = New System.Drawing.Point(-4, -14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(356, 235)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtCRSpanning)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.bntCBereken)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.txtCGStroom)
        Me.TabPage2.Controls.Add(Me.txtCGSpanning)
        Me.TabPage2.Controls.Add(Me.txtCFrequentie)
        Me.TabPage2.Controls.Add(Me.txtCVSpannng)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(352, 393)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Condensator"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(331, 332)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "V"
        '
        'txtCRSpanning
        '
        Me.txtCRSpanning.Location = New System.Drawing.Point(225, 329)
        Me.txtCRSpanning.Name = "txtCRSpanning"
        Me.txtCRSpanning.Size = New System.Drawing.Size(100, 20)
        Me.txtCRSpanning.TabIndex = 31
        Me.txtCRSpanning.Text = "40"
        Me.txtCRSpanning.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(25, 332)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(194, 13)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Gewenste spanningval over Weerstand"
        '
        'bntCBereken
        '
        Me.bntCBereken.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.bntCBereken.Location = New System.Drawing.Point(225, 363)
        Me.bntCBereken.Name = "bntCBereken"
        Me.bntCBereken.Size = New System.Drawing.Size(100, 23)
        Me.bntCBereken.TabIndex = 29
        Me.bntCBereken.Text = "Bereken"
        Me.bntCBereken.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(332, 306)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "A"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(331, 280)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 13)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "V"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(325, 251)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Hz"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(331, 231)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "V"
        '
        'txtCGStroom
        '
        Me.txtCGStroom.Location = New System.Drawing.Point(225, 303)
        Me.txtCGStroom.Name = "txtCGStroom"
        Me.txtCGStroom.Size = New System.Drawing.Size(100, 20)
        Me.txtCGStroom.TabIndex = 24
        Me.txtCGStroom.Text = "0,02"
        Me.txtCGStroom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCGSpanning
        '
        Me.txtCGSpanning.Location = New System.Drawing.Point(225, 277)
        Me.txtCGSpanning.Name = "txtCGSpanning"
        Me.txtCGSpanning.Size = New System.Drawing.Size(100, 20)
        Me.txtCGSpanning.TabIndex = 23
        Me.txtCGSpanning.Text = "18"
        Me.txtCGSpanning.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCFrequentie
        '
        Me.txtCFrequentie.Location = New System.Drawing.Point(225, 251)
        Me.txtCFrequentie.Name = "txtCFrequentie"
        Me.txtCFrequentie.Size = New System.Drawing.Size(100, 20)
        Me.txtCFrequentie.TabIndex = 22
        Me.txtCFrequentie.Text = "50"
        Me.txtCFrequentie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVSpannng
        '
        Me.txtCVSpannng.Location = New System.Drawing.Point(225, 225)
        Me.txtCVSpannng.Name = "txtCVSpannng"
        Me.txtCVSpannng.Size = New System.Drawing.Size(100, 20)
        Me.txtCVSpannng.TabIndex = 21
        Me.txtCVSpannng.Text = "230"
        Me.txtCVSpannng.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(130, 306)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Gewenste stroom"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(118, 280)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Gewenste spanning"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(162, 254)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Frequentie"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(125, 228)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Voedingsspanning"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Cdrop
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.InitialImage = My.Resources.Resources.led
        Me.PictureBox3.Location = New System.Drawing.Point(-4, -10)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(356, 235)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 16
        Me.PictureBox3.TabStop = False
        '
        'weerstand
        '
        Me.weerstand.Controls.Add(Me.PictureBox2)
        Me.weerstand.Controls.Add(Me.GroupBox2)
        Me.weerstand.Controls.Add(Me.GroupBox1)
        Me.weerstand.Controls.Add(Me.Label48)
        Me.weerstand.Controls.Add(Me.Label49)
        Me.weerstand.Controls.Add(Me.Label50)
        Me.weerstand.Controls.Add(Me.Label52)
        Me.weerstand.Controls.Add(Me.Label53)
        Me.weerstand.Controls.Add(Me.Label54)
        Me.weerstand.Controls.Add(Me.Label55)
        Me.weerstand.Controls.Add(Me.txtRBSpanning)
        Me.weerstand.Controls.Add(Me.txtRBStroom)
        Me.weerstand.Controls.Add(Me.txtRVSpanning)
        Me.weerstand.Controls.Add(Me.Button1)
        Me.weerstand.Location = New System.Drawing.Point(4, 22)
        Me.weerstand.Name = "weerstand"
        Me.weerstand.Padding = New System.Windows.Forms.Padding(3)
        Me.weerstand.Size = New System.Drawing.Size(352, 393)
        Me.weerstand.TabIndex = 2
        Me.weerstand.Text = "Weerstand"
        Me.weerstand.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Rdrop3
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.InitialImage = My.Resources.Resources.led
        Me.PictureBox2.Location = New System.Drawing.Point(0, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(356, 205)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdbRBoven)
        Me.GroupBox2.Controls.Add(Me.rdbROnder)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 329)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(129, 35)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Boven / Onder"
        '
        'rdbRBoven
        '
        Me.rdbRBoven.AutoSize = True
        Me.rdbRBoven.Checked = True
        Me.rdbRBoven.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdbRBoven.Location = New System.Drawing.Point(6, 18)
        Me.rdbRBoven.Name = "rdbRBoven"
        Me.rdbRBoven.Size = New System.Drawing.Size(56, 17)
        Me.rdbRBoven.TabIndex = 32
        Me.rdbRBoven.TabStop = True
        Me.rdbRBoven.Text = "Boven"
        Me.rdbRBoven.UseVisualStyleBackColor = True
        '
        'rdbROnder
        '
        Me.rdbROnder.AutoSize = True
        Me.rdbROnder.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdbROnder.Location = New System.Drawing.Point(68, 18)
        Me.rdbROnder.Name = "rdbROnder"
        Me.rdbROnder.Size = New System.Drawing.Size(54, 17)
        Me.rdbROnder.TabIndex = 33
        Me.rdbROnder.Text = "Onder"
        Me.rdbROnder.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbRE12)
        Me.GroupBox1.Controls.Add(Me.rdbRE24)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 285)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 35)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reeks"
        '
        'rdbRE12
        '
        Me.rdbRE12.AutoSize = True
        Me.rdbRE12.Checked = True
        Me.rdbRE12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdbRE12.Location = New System.Drawing.Point(6, 18)
        Me.rdbRE12.Name = "rdbRE12"
        Me.rdbRE12.Size = New System.Drawing.Size(44, 17)
        Me.rdbRE12.TabIndex = 32
        Me.rdbRE12.TabStop = True
        Me.rdbRE12.Text = "E12"
        Me.rdbRE12.UseVisualStyleBackColor = True
        '
        'rdbRE24
        '
        Me.rdbRE24.AutoSize = True
        Me.rdbRE24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdbRE24.Location = New System.Drawing.Point(68, 18)
        Me.rdbRE24.Name = "rdbRE24"
        Me.rdbRE24.Size = New System.Drawing.Size(44, 17)
        Me.rdbRE24.TabIndex = 33
        Me.rdbRE24.Text = "E24"
        Me.rdbRE24.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(6, 269)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 13)
        Me.Label48.TabIndex = 34
        Me.Label48.Text = "Afronden naar:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(321, 269)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(14, 13)
        Me.Label49.TabIndex = 31
        Me.Label49.Text = "V"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(110, 269)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(100, 13)
        Me.Label50.TabIndex = 29
        Me.Label50.Text = "Spanning belasting:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(318, 243)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 13)
        Me.Label52.TabIndex = 27
        Me.Label52.Text = "mA"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(121, 243)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(88, 13)
        Me.Label53.TabIndex = 26
        Me.Label53.Text = "Stroom belasting:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(321, 217)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 13)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "V"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(112, 217)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(97, 13)
        Me.Label55.TabIndex = 24
        Me.Label55.Text = "Voedingsspanning:"
        '
        'txtRBSpanning
        '
        Me.txtRBSpanning.Location = New System.Drawing.Point(216, 266)
        Me.txtRBSpanning.Name = "txtRBSpanning"
        Me.txtRBSpanning.Size = New System.Drawing.Size(100, 20)
        Me.txtRBSpanning.TabIndex = 23
        Me.txtRBSpanning.Text = "2,1"
        Me.txtRBSpanning.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRBStroom
        '
        Me.txtRBStroom.Location = New System.Drawing.Point(216, 240)
        Me.txtRBStroom.Name = "txtRBStroom"
        Me.txtRBStroom.Size = New System.Drawing.Size(100, 20)
        Me.txtRBStroom.TabIndex = 22
        Me.txtRBStroom.Text = "20"
        Me.txtRBStroom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRVSpanning
        '
        Me.txtRVSpanning.Location = New System.Drawing.Point(215, 214)
        Me.txtRVSpanning.Name = "txtRVSpanning"
        Me.txtRVSpanning.Size = New System.Drawing.Size(100, 20)
        Me.txtRVSpanning.TabIndex = 21
        Me.txtRVSpanning.Text = "12"
        Me.txtRVSpanning.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(215, 341)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Bereken"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bntKleiner
        '
        Me.bntKleiner.Location = New System.Drawing.Point(555, 452)
        Me.bntKleiner.Name = "bntKleiner"
        Me.bntKleiner.Size = New System.Drawing.Size(75, 23)
        Me.bntKleiner.TabIndex = 22
        Me.bntKleiner.Text = "OK"
        Me.bntKleiner.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBestand, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(927, 24)
        Me.MenuStrip1.TabIndex = 23
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuBestand
        '
        Me.mnuBestand.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBestandSluiten})
        Me.mnuBestand.Name = "mnuBestand"
        Me.mnuBestand.Size = New System.Drawing.Size(58, 20)
        Me.mnuBestand.Text = "Bestand"
        '
        'mnuBestandSluiten
        '
        Me.mnuBestandSluiten.Name = "mnuBestandSluiten"
        Me.mnuBestandSluiten.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.mnuBestandSluiten.Size = New System.Drawing.Size(157, 22)
        Me.mnuBestandSluiten.Text = "Sluiten"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpUpdates, Me.mnuHelpInfo})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "Help"
        '
        'mnuHelpUpdates
        '
        Me.mnuHelpUpdates.Name = "mnuHelpUpdates"
        Me.mnuHelpUpdates.Size = New System.Drawing.Size(199, 22)
        Me.mnuHelpUpdates.Text = "Controleren op updates"
        '
        'mnuHelpInfo
        '
        Me.mnuHelpInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EreeksenToolStripMenuItem, Me.KleurcodeToolStripMenuItem, Me.InfoOverDitProgrammaToolStripMenuItem})
        Me.mnuHelpInfo.Name = "mnuHelpInfo"
        Me.mnuHelpInfo.Size = New System.Drawing.Size(199, 22)
        Me.mnuHelpInfo.Text = "Info"
        '
        'EreeksenToolStripMenuItem
        '
        Me.EreeksenToolStripMenuItem.Name = "EreeksenToolStripMenuItem"
        Me.EreeksenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.EreeksenToolStripMenuItem.Text = "E-reeksen"
        '
        'KleurcodeToolStripMenuItem
        '
        Me.KleurcodeToolStripMenuItem.Name = "KleurcodeToolStripMenuItem"
        Me.KleurcodeToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.KleurcodeToolStripMenuItem.Text = "Kleurcode"
        '
        'InfoOverDitProgrammaToolStripMenuItem
        '
        Me.InfoOverDitProgrammaToolStripMenuItem.Name = "InfoOverDitProgrammaToolStripMenuItem"
        Me.InfoOverDitProgrammaToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.InfoOverDitProgrammaToolStripMenuItem.Text = "Info over dit programma"
        '
        'LedvoorschakelR
        '
        Me.LedvoorschakelR.Controls.Add(Me.Label51)
        Me.LedvoorschakelR.Controls.Add(Me.txtBestVermogen)
        Me.LedvoorschakelR.Controls.Add(Me.Label8)
        Me.LedvoorschakelR.Controls.Add(Me.lblWeerstandFout)
        Me.LedvoorschakelR.Controls.Add(Me.Label34)
        Me.LedvoorschakelR.Controls.Add(Me.Label33)
        Me.LedvoorschakelR.Controls.Add(Me.lblRing4)
        Me.LedvoorschakelR.Controls.Add(Me.lblRing3)
        Me.LedvoorschakelR.Controls.Add(Me.lblRing2)
        Me.LedvoorschakelR.Controls.Add(Me.lblRing1)
        Me.LedvoorschakelR.Controls.Add(Me.Label31)
        Me.LedvoorschakelR.Controls.Add(Me.PicSchemaR)
        Me.LedvoorschakelR.Controls.Add(Me.Label30)
        Me.LedvoorschakelR.Controls.Add(Me.Label27)
        Me.LedvoorschakelR.Controls.Add(Me.Label29)
        Me.LedvoorschakelR.Controls.Add(Me.Label28)
        Me.LedvoorschakelR.Controls.Add(Me.Label26)
        Me.LedvoorschakelR.Controls.Add(Me.Label25)
        Me.LedvoorschakelR.Controls.Add(Me.Label24)
        Me.LedvoorschakelR.Controls.Add(Me.Label22)
        Me.LedvoorschakelR.Controls.Add(Me.Label23)
        Me.LedvoorschakelR.Controls.Add(Me.lblEWeerst)
        Me.LedvoorschakelR.Controls.Add(Me.Label21)
        Me.LedvoorschakelR.Controls.Add(Me.Label20)
        Me.LedvoorschakelR.Controls.Add(Me.txtEVermogen)
        Me.LedvoorschakelR.Controls.Add(Me.txtEStroom)
        Me.LedvoorschakelR.Controls.Add(Me.txtEafgerondeweerstand)
        Me.LedvoorschakelR.Controls.Add(Me.txtVermogen)
        Me.LedvoorschakelR.Controls.Add(Me.Label19)
        Me.LedvoorschakelR.Controls.Add(Me.txtExacteweerstand)
        Me.LedvoorschakelR.Controls.Add(Me.lblGeenschema)
        Me.LedvoorschakelR.Controls.Add(Me.Label32)
        Me.LedvoorschakelR.Location = New System.Drawing.Point(366, 27)
        Me.LedvoorschakelR.Name = "LedvoorschakelR"
        Me.LedvoorschakelR.Size = New System.Drawing.Size(276, 415)
        Me.LedvoorschakelR.TabIndex = 24
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(228, 154)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 13)
        Me.Label51.TabIndex = 33
        Me.Label51.Text = "Watt"
        '
        'txtBestVermogen
        '
        Me.txtBestVermogen.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtBestVermogen.Location = New System.Drawing.Point(158, 147)
        Me.txtBestVermogen.Name = "txtBestVermogen"
        Me.txtBestVermogen.ReadOnly = True
        Me.txtBestVermogen.Size = New System.Drawing.Size(68, 20)
        Me.txtBestVermogen.TabIndex = 32
        Me.txtBestVermogen.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(149, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Bestaande waarde vermogen:"
        '
        'lblWeerstandFout
        '
        Me.lblWeerstandFout.Location = New System.Drawing.Point(6, 322)
        Me.lblWeerstandFout.Name = "lblWeerstandFout"
        Me.lblWeerstandFout.Size = New System.Drawing.Size(265, 54)
        Me.lblWeerstandFout.TabIndex = 29
        Me.lblWeerstandFout.Text = "Fout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Een Weerstand van xx Ohm bestaat niet."
        Me.lblWeerstandFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWeerstandFout.Visible = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Black
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(213, 341)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(51, 10)
        Me.Label34.TabIndex = 28
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Black
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(12, 342)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 10)
        Me.Label33.TabIndex = 27
        '
        'lblRing4
        '
        Me.lblRing4.Location = New System.Drawing.Point(186, 322)
        Me.lblRing4.Name = "lblRing4"
        Me.lblRing4.Size = New System.Drawing.Size(14, 51)
        Me.lblRing4.TabIndex = 25
        '
        'lblRing3
        '
        Me.lblRing3.Location = New System.Drawing.Point(141, 322)
        Me.lblRing3.Name = "lblRing3"
        Me.lblRing3.Size = New System.Drawing.Size(14, 51)
        Me.lblRing3.TabIndex = 24
        '
        'lblRing2
        '
        Me.lblRing2.Location = New System.Drawing.Point(108, 322)
        Me.lblRing2.Name = "lblRing2"
        Me.lblRing2.Size = New System.Drawing.Size(13, 51)
        Me.lblRing2.TabIndex = 23
        '
        'lblRing1
        '
        Me.lblRing1.Location = New System.Drawing.Point(76, 322)
        Me.lblRing1.Name = "lblRing1"
        Me.lblRing1.Size = New System.Drawing.Size(14, 51)
        Me.lblRing1.TabIndex = 22
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(3, 299)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 13)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Kleurcode:"
        '
        'PicSchemaR
        '
        Me.PicSchemaR.BackColor = System.Drawing.Color.White
        Me.PicSchemaR.Image = My.Resources.Resources._1LED
        Me.PicSchemaR.Location = New System.Drawing.Point(6, 198)
        Me.PicSchemaR.Name = "PicSchemaR"
        Me.PicSchemaR.Size = New System.Drawing.Size(265, 100)
        Me.PicSchemaR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSchemaR.TabIndex = 19
        Me.PicSchemaR.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(3, 181)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(49, 13)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Schema:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(228, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 13)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "Watt"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(228, 124)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 13)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Watt"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(228, 98)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 13)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "Ampere"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(228, 76)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 13)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Ohm"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(228, 14)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 13)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "Ohm"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 124)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(149, 13)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "Het gedissipeerd vermogen is:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(2, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "De stroom bij die weerstand is:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(83, 76)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 13)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "weerstand is:"
        '
        'lblEWeerst
        '
        Me.lblEWeerst.AutoSize = True
        Me.lblEWeerst.Location = New System.Drawing.Point(54, 76)
        Me.lblEWeerst.Name = "lblEWeerst"
        Me.lblEWeerst.Size = New System.Drawing.Size(26, 13)
        Me.lblEWeerst.TabIndex = 10
        Me.lblEWeerst.Text = "E12"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(129, 13)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "De naar boven afgeronde"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(31, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 13)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Gedissipeerd vermogen:"
        '
        'txtEVermogen
        '
        Me.txtEVermogen.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtEVermogen.Location = New System.Drawing.Point(158, 121)
        Me.txtEVermogen.Name = "txtEVermogen"
        Me.txtEVermogen.ReadOnly = True
        Me.txtEVermogen.Size = New System.Drawing.Size(68, 20)
        Me.txtEVermogen.TabIndex = 5
        Me.txtEVermogen.TabStop = False
        '
        'txtEStroom
        '
        Me.txtEStroom.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtEStroom.Location = New System.Drawing.Point(158, 95)
        Me.txtEStroom.Name = "txtEStroom"
        Me.txtEStroom.ReadOnly = True
        Me.txtEStroom.Size = New System.Drawing.Size(68, 20)
        Me.txtEStroom.TabIndex = 4
        Me.txtEStroom.TabStop = False
        '
        'txtEafgerondeweerstand
        '
        Me.txtEafgerondeweerstand.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtEafgerondeweerstand.Location = New System.Drawing.Point(158, 69)
        Me.txtEafgerondeweerstand.Name = "txtEafgerondeweerstand"
        Me.txtEafgerondeweerstand.ReadOnly = True
        Me.txtEafgerondeweerstand.Size = New System.Drawing.Size(68, 20)
        Me.txtEafgerondeweerstand.TabIndex = 3
        Me.txtEafgerondeweerstand.TabStop = False
        '
        'txtVermogen
        '
        Me.txtVermogen.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtVermogen.Location = New System.Drawing.Point(158, 37)
        Me.txtVermogen.Name = "txtVermogen"
        Me.txtVermogen.ReadOnly = True
        Me.txtVermogen.Size = New System.Drawing.Size(68, 20)
        Me.txtVermogen.TabIndex = 2
        Me.txtVermogen.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(54, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Exacte Weerstand:"
        '
        'txtExacteweerstand
        '
        Me.txtExacteweerstand.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtExacteweerstand.Location = New System.Drawing.Point(158, 11)
        Me.txtExacteweerstand.Name = "txtExacteweerstand"
        Me.txtExacteweerstand.ReadOnly = True
        Me.txtExacteweerstand.Size = New System.Drawing.Size(68, 20)
        Me.txtExacteweerstand.TabIndex = 0
        Me.txtExacteweerstand.TabStop = False
        '
        'lblGeenschema
        '
        Me.lblGeenschema.Location = New System.Drawing.Point(3, 198)
        Me.lblGeenschema.Name = "lblGeenschema"
        Me.lblGeenschema.Size = New System.Drawing.Size(268, 98)
        Me.lblGeenschema.TabIndex = 20
        Me.lblGeenschema.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(63, 322)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(150, 51)
        Me.Label32.TabIndex = 26
        '
        'VoorschakelC
        '
        Me.VoorschakelC.Controls.Add(Me.Label59)
        Me.VoorschakelC.Controls.Add(Me.Label60)
        Me.VoorschakelC.Controls.Add(Me.txtBestCap)
        Me.VoorschakelC.Controls.Add(Me.Label56)
        Me.VoorschakelC.Controls.Add(Me.Label57)
        Me.VoorschakelC.Controls.Add(Me.Label58)
        Me.VoorschakelC.Controls.Add(Me.txtCBEstWerkU)
        Me.VoorschakelC.Controls.Add(Me.Label47)
        Me.VoorschakelC.Controls.Add(Me.Label46)
        Me.VoorschakelC.Controls.Add(Me.Label45)
        Me.VoorschakelC.Controls.Add(Me.Label44)
        Me.VoorschakelC.Controls.Add(Me.Label43)
        Me.VoorschakelC.Controls.Add(Me.Label42)
        Me.VoorschakelC.Controls.Add(Me.Label41)
        Me.VoorschakelC.Controls.Add(Me.Label40)
        Me.VoorschakelC.Controls.Add(Me.txtCWerkspanning)
        Me.VoorschakelC.Controls.Add(Me.Label39)
        Me.VoorschakelC.Controls.Add(Me.txtCWaarde)
        Me.VoorschakelC.Controls.Add(Me.Label38)
        Me.VoorschakelC.Controls.Add(Me.Label37)
        Me.VoorschakelC.Controls.Add(Me.Label36)
        Me.VoorschakelC.Controls.Add(Me.txtCImpedantie)
        Me.VoorschakelC.Controls.Add(Me.txtCSpanning)
        Me.VoorschakelC.Controls.Add(Me.txtCVermogenR)
        Me.VoorschakelC.Controls.Add(Me.txtCSerieR)
        Me.VoorschakelC.Controls.Add(Me.Label35)
        Me.VoorschakelC.Location = New System.Drawing.Point(648, 27)
        Me.VoorschakelC.Name = "VoorschakelC"
        Me.VoorschakelC.Size = New System.Drawing.Size(276, 415)
        Me.VoorschakelC.TabIndex = 29
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(231, 201)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(25, 13)
        Me.Label56.TabIndex = 35
        Me.Label56.Text = "Volt"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(83, 205)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(69, 13)
        Me.Label57.TabIndex = 34
        Me.Label57.Text = "condensator:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(25, 192)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(127, 13)
        Me.Label58.TabIndex = 33
        Me.Label58.Text = "Bestaande werkspanning"
        '
        'txtCBEstWerkU
        '
        Me.txtCBEstWerkU.Location = New System.Drawing.Point(158, 198)
        Me.txtCBEstWerkU.Name = "txtCBEstWerkU"
        Me.txtCBEstWerkU.Size = New System.Drawing.Size(68, 20)
        Me.txtCBEstWerkU.TabIndex = 32
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(231, 170)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(25, 13)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Volt"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(232, 118)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "µF"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(232, 92)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 13)
        Me.Label45.TabIndex = 16
        Me.Label45.Text = "Ohm"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(232, 66)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 13)
        Me.Label44.TabIndex = 15
        Me.Label44.Text = "Volt"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(231, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 13)
        Me.Label43.TabIndex = 14
        Me.Label43.Text = "Watt"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(232, 14)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 13)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "Ohm"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(83, 174)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(69, 13)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "condensator:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(35, 161)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(117, 13)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = "Minimale werkspanning"
        '
        'txtCWerkspanning
        '
        Me.txtCWerkspanning.Location = New System.Drawing.Point(158, 167)
        Me.txtCWerkspanning.Name = "txtCWerkspanning"
        Me.txtCWerkspanning.Size = New System.Drawing.Size(68, 20)
        Me.txtCWerkspanning.TabIndex = 10
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(95, 118)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 13)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "Capaciteit:"
        '
        'txtCWaarde
        '
        Me.txtCWaarde.Location = New System.Drawing.Point(158, 115)
        Me.txtCWaarde.Name = "txtCWaarde"
        Me.txtCWaarde.Size = New System.Drawing.Size(68, 20)
        Me.txtCWaarde.TabIndex = 8
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(28, 92)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(124, 13)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "Impedantie condensator:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(11, 66)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(141, 13)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Spanning over condensator:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(20, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(132, 13)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Vermogen serieweerstand:"
        '
        'txtCImpedantie
        '
        Me.txtCImpedantie.Location = New System.Drawing.Point(158, 89)
        Me.txtCImpedantie.Name = "txtCImpedantie"
        Me.txtCImpedantie.Size = New System.Drawing.Size(68, 20)
        Me.txtCImpedantie.TabIndex = 4
        '
        'txtCSpanning
        '
        Me.txtCSpanning.Location = New System.Drawing.Point(158, 63)
        Me.txtCSpanning.Name = "txtCSpanning"
        Me.txtCSpanning.Size = New System.Drawing.Size(68, 20)
        Me.txtCSpanning.TabIndex = 3
        '
        'txtCVermogenR
        '
        Me.txtCVermogenR.Location = New System.Drawing.Point(158, 37)
        Me.txtCVermogenR.Name = "txtCVermogenR"
        Me.txtCVermogenR.Size = New System.Drawing.Size(68, 20)
        Me.txtCVermogenR.TabIndex = 2
        '
        'txtCSerieR
        '
        Me.txtCSerieR.Location = New System.Drawing.Point(158, 11)
        Me.txtCSerieR.Name = "txtCSerieR"
        Me.txtCSerieR.Size = New System.Drawing.Size(68, 20)
        Me.txtCSerieR.TabIndex = 1
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(30, 14)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(122, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Waarde serieweerstand:"
        '
        'lblAuteur1
        '
        Me.lblAuteur1.AutoSize = True
        Me.lblAuteur1.Location = New System.Drawing.Point(114, 449)
        Me.lblAuteur1.Name = "lblAuteur1"
        Me.lblAuteur1.Size = New System.Drawing.Size(131, 13)
        Me.lblAuteur1.TabIndex = 30
        Me.lblAuteur1.Text = "Programma gemaakt door:"
        '
        'lblAuteur2
        '
        Me.lblAuteur2.AutoSize = True
        Me.lblAuteur2.Location = New System.Drawing.Point(113, 462)
        Me.lblAuteur2.Name = "lblAuteur2"
        Me.lblAuteur2.Size = New System.Drawing.Size(129, 13)
        Me.lblAuteur2.TabIndex = 31
        Me.lblAuteur2.Text = "Jan Peeters 1ELO/ELO1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(232, 144)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(19, 13)
        Me.Label59.TabIndex = 38
        Me.Label59.Text = "µF"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(42, 144)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(110, 13)
        Me.Label60.TabIndex = 37
        Me.Label60.Text = "Bestannde capaciteit:"
        '
        'txtBestCap
        '
        Me.txtBestCap.Location = New System.Drawing.Point(158, 141)
        Me.txtBestCap.Name = "txtBestCap"
        Me.txtBestCap.Size = New System.Drawing.Size(68, 20)
        Me.txtBestCap.TabIndex = 36
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 483)
        Me.Controls.Add(Me.bntKleiner)
        Me.Controls.Add(Me.lblAuteur2)
        Me.Controls.Add(Me.lblAuteur1)
        Me.Controls.Add(Me.VoorschakelC)
        Me.Controls.Add(Me.LedvoorschakelR)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "mainForm"
        Me.Text = "RC-Calc www.rc-rekenhulp.example"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.weerstand.ResumeLayout(False)
        Me.weerstand.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.LedvoorschakelR.ResumeLayout(False)
        Me.LedvoorschakelR.PerformLayout()
        CType(Me.PicSchemaR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoorschakelC.ResumeLayout(False)
        Me.VoorschakelC.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtLedSpanning As System.Windows.Forms.TextBox
    Friend WithEvents txtLedStroom As System.Windows.Forms.TextBox
    Friend WithEvents txtSpanning As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAantal As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rdbE24 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbE12 As System.Windows.Forms.RadioButton
    Friend WithEvents weerstand As System.Windows.Forms.TabPage
    Public WithEvents bntBereken As System.Windows.Forms.Button
    Friend WithEvents bntCBereken As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtCGStroom As System.Windows.Forms.TextBox
    Friend WithEvents txtCGSpanning As System.Windows.Forms.TextBox
    Friend WithEvents txtCFrequentie As System.Windows.Forms.TextBox
    Friend WithEvents txtCVSpannng As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents bntKleiner As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuBestand As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBestandSluiten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCRSpanning As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LedvoorschakelR As System.Windows.Forms.Panel
    Friend WithEvents txtExacteweerstand As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblEWeerst As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtEVermogen As System.Windows.Forms.TextBox
    Friend WithEvents txtEStroom As System.Windows.Forms.TextBox
    Friend WithEvents txtEafgerondeweerstand As System.Windows.Forms.TextBox
    Friend WithEvents txtVermogen As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PicSchemaR As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblGeenschema As System.Windows.Forms.Label
    Friend WithEvents lblRing1 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblRing4 As System.Windows.Forms.Label
    Friend WithEvents lblRing3 As System.Windows.Forms.Label
    Friend WithEvents lblRing2 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents VoorschakelC As System.Windows.Forms.Panel
    Friend WithEvents txtCImpedantie As System.Windows.Forms.TextBox
    Friend WithEvents txtCSpanning As System.Windows.Forms.TextBox
    Friend WithEvents txtCVermogenR As System.Windows.Forms.TextBox
    Friend WithEvents txtCSerieR As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtCWerkspanning As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtCWaarde As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents rdbRE24 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRE12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtRBSpanning As System.Windows.Forms.TextBox
    Friend WithEvents txtRBStroom As System.Windows.Forms.TextBox
    Friend WithEvents txtRVSpanning As System.Windows.Forms.TextBox
    Public WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbRBoven As System.Windows.Forms.RadioButton
    Friend WithEvents rdbROnder As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAuteur1 As System.Windows.Forms.Label
    Friend WithEvents lblAuteur2 As System.Windows.Forms.Label
    Friend WithEvents lblWeerstandFout As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents EreeksenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KleurcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoOverDitProgrammaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtBestVermogen As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtCBEstWerkU As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtBestCap As System.Windows.Forms.TextBox

End Class
