Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.butSalva1 = New System.Windows.Forms.Button
        Me.butCalcola2 = New System.Windows.Forms.Button
        Me.butCalcola1 = New System.Windows.Forms.Button
        Me.butSalva2 = New System.Windows.Forms.Button
        Me.grpTrasmittanza = New System.Windows.Forms.GroupBox
        Me.chkMedia = New System.Windows.Forms.CheckBox
        Me.txtRisultato = New System.Windows.Forms.TextBox
        Me.lblTrasmittanzaNetta = New System.Windows.Forms.Label
        Me.txtTrasmittanzaLorda = New System.Windows.Forms.TextBox
        Me.lblTrasmittanzaLorda = New System.Windows.Forms.Label
        Me.txtResistenzaTotale = New System.Windows.Forms.TextBox
        Me.lblResistenzaTotale = New System.Windows.Forms.Label
        Me.txtErrore = New System.Windows.Forms.TextBox
        Me.lblErrore = New System.Windows.Forms.Label
        Me.txtLimiteInferiore = New System.Windows.Forms.TextBox
        Me.lblLimiteInferiore = New System.Windows.Forms.Label
        Me.txtLimiteSuperiore = New System.Windows.Forms.TextBox
        Me.lblLimiteSuperiore = New System.Windows.Forms.Label
        Me.txtRelativaTotale = New System.Windows.Forms.TextBox
        Me.txtRelativaPonti = New System.Windows.Forms.TextBox
        Me.txtRelativaCordolature = New System.Windows.Forms.TextBox
        Me.lblRelativaTotale = New System.Windows.Forms.Label
        Me.txtRelativaPrincipale = New System.Windows.Forms.TextBox
        Me.lblRelativaPonti = New System.Windows.Forms.Label
        Me.lblRelativaCordolature = New System.Windows.Forms.Label
        Me.lblRelativaPrincipale = New System.Windows.Forms.Label
        Me.txtAreaTotale = New System.Windows.Forms.TextBox
        Me.txtAreaPonti = New System.Windows.Forms.TextBox
        Me.txtAreaCordolature = New System.Windows.Forms.TextBox
        Me.lblAreaTotale = New System.Windows.Forms.Label
        Me.txtAreaPrincipale = New System.Windows.Forms.TextBox
        Me.lblAreaPonti = New System.Windows.Forms.Label
        Me.lblAreaCordolature = New System.Windows.Forms.Label
        Me.lblAreaPrincipale = New System.Windows.Forms.Label
        Me.grpCorrezione = New System.Windows.Forms.GroupBox
        Me.chkCorrezione = New System.Windows.Forms.CheckBox
        Me.txtCorrezione = New System.Windows.Forms.TextBox
        Me.txtAreaFissaggio = New System.Windows.Forms.TextBox
        Me.txtLambdaAcciaio = New System.Windows.Forms.TextBox
        Me.lblCorrezione = New System.Windows.Forms.Label
        Me.lblAreaFissaggio = New System.Windows.Forms.Label
        Me.lblLambdaCollegamento = New System.Windows.Forms.Label
        Me.grpGeometriaPonti = New System.Windows.Forms.GroupBox
        Me.numLarghezzaPonti = New System.Windows.Forms.NumericUpDown
        Me.lblLarghezzaPonti = New System.Windows.Forms.Label
        Me.numSpessoreIpe = New System.Windows.Forms.NumericUpDown
        Me.lblSpessoreIpe = New System.Windows.Forms.Label
        Me.numAltezzaPonti = New System.Windows.Forms.NumericUpDown
        Me.lblAltezzaPonti = New System.Windows.Forms.Label
        Me.numPontiTermici = New System.Windows.Forms.NumericUpDown
        Me.lblPonti = New System.Windows.Forms.Label
        Me.grpStratigrafiaPonti = New System.Windows.Forms.GroupBox
        Me.txtPonti5 = New System.Windows.Forms.TextBox
        Me.txtPonti4 = New System.Windows.Forms.TextBox
        Me.txtPonti3 = New System.Windows.Forms.TextBox
        Me.txtPonti2 = New System.Windows.Forms.TextBox
        Me.txtPonti1 = New System.Windows.Forms.TextBox
        Me.lblLambdaPonti = New System.Windows.Forms.Label
        Me.lblPonti5 = New System.Windows.Forms.Label
        Me.lblPonti4 = New System.Windows.Forms.Label
        Me.lblPonti3 = New System.Windows.Forms.Label
        Me.lblPonti2 = New System.Windows.Forms.Label
        Me.lblPonti1 = New System.Windows.Forms.Label
        Me.lblEsternoPonti = New System.Windows.Forms.Label
        Me.lblInternoPonti = New System.Windows.Forms.Label
        Me.grpGeometria = New System.Windows.Forms.GroupBox
        Me.numLarghezzaNervatureVerticali = New System.Windows.Forms.NumericUpDown
        Me.lbllarghezzaNervatureVerticali = New System.Windows.Forms.Label
        Me.numLarghezzaCordolatureVerticali = New System.Windows.Forms.NumericUpDown
        Me.lblLarghezzaCordolatureVerticali = New System.Windows.Forms.Label
        Me.numLarghezzaNervatureOrizzontali = New System.Windows.Forms.NumericUpDown
        Me.numNervatureVerticali = New System.Windows.Forms.NumericUpDown
        Me.numNervatureOrizzontali = New System.Windows.Forms.NumericUpDown
        Me.lblLarghezzaNervatureOrizzontali = New System.Windows.Forms.Label
        Me.lblNervatureVerticali = New System.Windows.Forms.Label
        Me.lblNervatureOrizzontali = New System.Windows.Forms.Label
        Me.numLarghezzaCordolatureOrizzontali = New System.Windows.Forms.NumericUpDown
        Me.lblLarghezzaCordolatureOrizzontali = New System.Windows.Forms.Label
        Me.numAltezzaPannello = New System.Windows.Forms.NumericUpDown
        Me.lblAltezzaPannello = New System.Windows.Forms.Label
        Me.numLarghezzaPannello = New System.Windows.Forms.NumericUpDown
        Me.lblLarghezzaPannello = New System.Windows.Forms.Label
        Me.pctPannello = New System.Windows.Forms.PictureBox
        Me.grpStratigrafiaCordolature = New System.Windows.Forms.GroupBox
        Me.txtCordolature5 = New System.Windows.Forms.TextBox
        Me.txtCordolature4 = New System.Windows.Forms.TextBox
        Me.txtCordolature3 = New System.Windows.Forms.TextBox
        Me.txtCordolature2 = New System.Windows.Forms.TextBox
        Me.txtCordolature1 = New System.Windows.Forms.TextBox
        Me.lblLambdaCordolature = New System.Windows.Forms.Label
        Me.lblCordolature5 = New System.Windows.Forms.Label
        Me.lblCordolature4 = New System.Windows.Forms.Label
        Me.lblCordolature3 = New System.Windows.Forms.Label
        Me.lblCordolature2 = New System.Windows.Forms.Label
        Me.lblCordolature1 = New System.Windows.Forms.Label
        Me.lblEsternoCordolature = New System.Windows.Forms.Label
        Me.lblinternoCordolature = New System.Windows.Forms.Label
        Me.grpStratigrafiaPannello = New System.Windows.Forms.GroupBox
        Me.rdbTermico = New System.Windows.Forms.RadioButton
        Me.rdbStandard = New System.Windows.Forms.RadioButton
        Me.cmbStrato5 = New System.Windows.Forms.ComboBox
        Me.cmbStrato4 = New System.Windows.Forms.ComboBox
        Me.cmbStrato3 = New System.Windows.Forms.ComboBox
        Me.cmbStrato2 = New System.Windows.Forms.ComboBox
        Me.cmbStrato1 = New System.Windows.Forms.ComboBox
        Me.numSpessore5 = New System.Windows.Forms.NumericUpDown
        Me.numSpessore4 = New System.Windows.Forms.NumericUpDown
        Me.numSpessore3 = New System.Windows.Forms.NumericUpDown
        Me.numSpessore2 = New System.Windows.Forms.NumericUpDown
        Me.numSpessore1 = New System.Windows.Forms.NumericUpDown
        Me.lblSpessore = New System.Windows.Forms.Label
        Me.chkUni5 = New System.Windows.Forms.CheckBox
        Me.chkuni4 = New System.Windows.Forms.CheckBox
        Me.chkUni3 = New System.Windows.Forms.CheckBox
        Me.chkUni2 = New System.Windows.Forms.CheckBox
        Me.chkUni1 = New System.Windows.Forms.CheckBox
        Me.lblOrigineDati = New System.Windows.Forms.Label
        Me.txtM5 = New System.Windows.Forms.TextBox
        Me.txtLambda5 = New System.Windows.Forms.TextBox
        Me.txtLambdaM5 = New System.Windows.Forms.TextBox
        Me.txtM4 = New System.Windows.Forms.TextBox
        Me.txtLambda4 = New System.Windows.Forms.TextBox
        Me.txtLambdaM4 = New System.Windows.Forms.TextBox
        Me.txtM3 = New System.Windows.Forms.TextBox
        Me.txtLambda3 = New System.Windows.Forms.TextBox
        Me.txtLambdaM3 = New System.Windows.Forms.TextBox
        Me.txtM2 = New System.Windows.Forms.TextBox
        Me.txtLambda2 = New System.Windows.Forms.TextBox
        Me.txtLambdaM2 = New System.Windows.Forms.TextBox
        Me.txtM1 = New System.Windows.Forms.TextBox
        Me.lblM = New System.Windows.Forms.Label
        Me.txtLambda1 = New System.Windows.Forms.TextBox
        Me.lblLambda = New System.Windows.Forms.Label
        Me.txtLambdaM1 = New System.Windows.Forms.TextBox
        Me.lblLambdaM = New System.Windows.Forms.Label
        Me.lblEsterno = New System.Windows.Forms.Label
        Me.lblInterno = New System.Windows.Forms.Label
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpAcustica = New System.Windows.Forms.GroupBox
        Me.txtPotereFonoisolante = New System.Windows.Forms.TextBox
        Me.lblPotereFonoisolante = New System.Windows.Forms.Label
        Me.lblAcustica = New System.Windows.Forms.Label
        Me.cmbAcustica = New System.Windows.Forms.ComboBox
        Me.txtMassa = New System.Windows.Forms.TextBox
        Me.lblMassa = New System.Windows.Forms.Label
        Me.grpTrasmittanza.SuspendLayout()
        Me.grpCorrezione.SuspendLayout()
        Me.grpGeometriaPonti.SuspendLayout()
        CType(Me.numLarghezzaPonti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpessoreIpe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAltezzaPonti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPontiTermici, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStratigrafiaPonti.SuspendLayout()
        Me.grpGeometria.SuspendLayout()
        CType(Me.numLarghezzaNervatureVerticali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLarghezzaCordolatureVerticali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLarghezzaNervatureOrizzontali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNervatureVerticali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNervatureOrizzontali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLarghezzaCordolatureOrizzontali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAltezzaPannello, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLarghezzaPannello, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPannello, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStratigrafiaCordolature.SuspendLayout()
        Me.grpStratigrafiaPannello.SuspendLayout()
        CType(Me.numSpessore5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpessore4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpessore3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpessore2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpessore1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAcustica.SuspendLayout()
        Me.SuspendLayout()
        '
        'butSalva1
        '
        Me.butSalva1.AutoSize = True
        Me.butSalva1.BackgroundImage = CType(resources.GetObject("butSalva1.BackgroundImage"), System.Drawing.Image)
        Me.butSalva1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.butSalva1.Location = New System.Drawing.Point(16, 834)
        Me.butSalva1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.butSalva1.Name = "butSalva1"
        Me.butSalva1.Size = New System.Drawing.Size(56, 53)
        Me.butSalva1.TabIndex = 23
        Me.butSalva1.UseVisualStyleBackColor = True
        '
        'butCalcola2
        '
        Me.butCalcola2.AutoSize = True
        Me.butCalcola2.BackgroundImage = CType(resources.GetObject("butCalcola2.BackgroundImage"), System.Drawing.Image)
        Me.butCalcola2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.butCalcola2.Location = New System.Drawing.Point(31, 463)
        Me.butCalcola2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.butCalcola2.Name = "butCalcola2"
        Me.butCalcola2.Size = New System.Drawing.Size(71, 65)
        Me.butCalcola2.TabIndex = 22
        Me.butCalcola2.UseVisualStyleBackColor = True
        Me.butCalcola2.Visible = False
        '
        'butCalcola1
        '
        Me.butCalcola1.AutoSize = True
        Me.butCalcola1.BackgroundImage = CType(resources.GetObject("butCalcola1.BackgroundImage"), System.Drawing.Image)
        Me.butCalcola1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.butCalcola1.Location = New System.Drawing.Point(16, 778)
        Me.butCalcola1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.butCalcola1.Name = "butCalcola1"
        Me.butCalcola1.Size = New System.Drawing.Size(56, 53)
        Me.butCalcola1.TabIndex = 21
        Me.butCalcola1.UseVisualStyleBackColor = True
        '
        'butSalva2
        '
        Me.butSalva2.BackgroundImage = CType(resources.GetObject("butSalva2.BackgroundImage"), System.Drawing.Image)
        Me.butSalva2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.butSalva2.Location = New System.Drawing.Point(109, 463)
        Me.butSalva2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.butSalva2.Name = "butSalva2"
        Me.butSalva2.Size = New System.Drawing.Size(71, 65)
        Me.butSalva2.TabIndex = 20
        Me.butSalva2.UseVisualStyleBackColor = True
        Me.butSalva2.Visible = False
        '
        'grpTrasmittanza
        '
        Me.grpTrasmittanza.Controls.Add(Me.chkMedia)
        Me.grpTrasmittanza.Controls.Add(Me.txtRisultato)
        Me.grpTrasmittanza.Controls.Add(Me.lblTrasmittanzaNetta)
        Me.grpTrasmittanza.Controls.Add(Me.txtTrasmittanzaLorda)
        Me.grpTrasmittanza.Controls.Add(Me.lblTrasmittanzaLorda)
        Me.grpTrasmittanza.Controls.Add(Me.txtResistenzaTotale)
        Me.grpTrasmittanza.Controls.Add(Me.lblResistenzaTotale)
        Me.grpTrasmittanza.Controls.Add(Me.txtErrore)
        Me.grpTrasmittanza.Controls.Add(Me.lblErrore)
        Me.grpTrasmittanza.Controls.Add(Me.txtLimiteInferiore)
        Me.grpTrasmittanza.Controls.Add(Me.lblLimiteInferiore)
        Me.grpTrasmittanza.Controls.Add(Me.txtLimiteSuperiore)
        Me.grpTrasmittanza.Controls.Add(Me.lblLimiteSuperiore)
        Me.grpTrasmittanza.Controls.Add(Me.txtRelativaTotale)
        Me.grpTrasmittanza.Controls.Add(Me.txtRelativaPonti)
        Me.grpTrasmittanza.Controls.Add(Me.txtRelativaCordolature)
        Me.grpTrasmittanza.Controls.Add(Me.lblRelativaTotale)
        Me.grpTrasmittanza.Controls.Add(Me.txtRelativaPrincipale)
        Me.grpTrasmittanza.Controls.Add(Me.lblRelativaPonti)
        Me.grpTrasmittanza.Controls.Add(Me.lblRelativaCordolature)
        Me.grpTrasmittanza.Controls.Add(Me.lblRelativaPrincipale)
        Me.grpTrasmittanza.Controls.Add(Me.txtAreaTotale)
        Me.grpTrasmittanza.Controls.Add(Me.txtAreaPonti)
        Me.grpTrasmittanza.Controls.Add(Me.txtAreaCordolature)
        Me.grpTrasmittanza.Controls.Add(Me.lblAreaTotale)
        Me.grpTrasmittanza.Controls.Add(Me.txtAreaPrincipale)
        Me.grpTrasmittanza.Controls.Add(Me.lblAreaPonti)
        Me.grpTrasmittanza.Controls.Add(Me.lblAreaCordolature)
        Me.grpTrasmittanza.Controls.Add(Me.lblAreaPrincipale)
        Me.grpTrasmittanza.Location = New System.Drawing.Point(708, 448)
        Me.grpTrasmittanza.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpTrasmittanza.Name = "grpTrasmittanza"
        Me.grpTrasmittanza.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpTrasmittanza.Size = New System.Drawing.Size(631, 441)
        Me.grpTrasmittanza.TabIndex = 19
        Me.grpTrasmittanza.TabStop = False
        Me.grpTrasmittanza.Text = "Trasmittanza Termica Totale del Pannello secondo UNI EN ISO 6946"
        '
        'chkMedia
        '
        Me.chkMedia.AutoSize = True
        Me.chkMedia.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkMedia.Location = New System.Drawing.Point(20, 180)
        Me.chkMedia.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkMedia.Name = "chkMedia"
        Me.chkMedia.Size = New System.Drawing.Size(397, 21)
        Me.chkMedia.TabIndex = 74
        Me.chkMedia.Text = "Ometti correzione per media con resistenza limite inferiore"
        Me.chkMedia.UseVisualStyleBackColor = True
        '
        'txtRisultato
        '
        Me.txtRisultato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtRisultato.Location = New System.Drawing.Point(549, 409)
        Me.txtRisultato.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRisultato.Name = "txtRisultato"
        Me.txtRisultato.Size = New System.Drawing.Size(64, 23)
        Me.txtRisultato.TabIndex = 73
        Me.txtRisultato.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTrasmittanzaNetta
        '
        Me.lblTrasmittanzaNetta.AutoSize = True
        Me.lblTrasmittanzaNetta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTrasmittanzaNetta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTrasmittanzaNetta.Location = New System.Drawing.Point(16, 412)
        Me.lblTrasmittanzaNetta.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrasmittanzaNetta.Name = "lblTrasmittanzaNetta"
        Me.lblTrasmittanzaNetta.Size = New System.Drawing.Size(461, 17)
        Me.lblTrasmittanzaNetta.TabIndex = 72
        Me.lblTrasmittanzaNetta.Text = "Trasmittanza termica corretta al netto dei fissaggi Uc (W/mqK)"
        '
        'txtTrasmittanzaLorda
        '
        Me.txtTrasmittanzaLorda.Enabled = False
        Me.txtTrasmittanzaLorda.Location = New System.Drawing.Point(549, 363)
        Me.txtTrasmittanzaLorda.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtTrasmittanzaLorda.Name = "txtTrasmittanzaLorda"
        Me.txtTrasmittanzaLorda.Size = New System.Drawing.Size(64, 22)
        Me.txtTrasmittanzaLorda.TabIndex = 71
        Me.txtTrasmittanzaLorda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTrasmittanzaLorda
        '
        Me.lblTrasmittanzaLorda.AutoSize = True
        Me.lblTrasmittanzaLorda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTrasmittanzaLorda.Location = New System.Drawing.Point(16, 367)
        Me.lblTrasmittanzaLorda.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrasmittanzaLorda.Name = "lblTrasmittanzaLorda"
        Me.lblTrasmittanzaLorda.Size = New System.Drawing.Size(378, 17)
        Me.lblTrasmittanzaLorda.TabIndex = 70
        Me.lblTrasmittanzaLorda.Text = "Trasmittanza termica totale al lordo dei fissaggi U (W/mqK)"
        '
        'txtResistenzaTotale
        '
        Me.txtResistenzaTotale.Enabled = False
        Me.txtResistenzaTotale.Location = New System.Drawing.Point(549, 331)
        Me.txtResistenzaTotale.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtResistenzaTotale.Name = "txtResistenzaTotale"
        Me.txtResistenzaTotale.Size = New System.Drawing.Size(64, 22)
        Me.txtResistenzaTotale.TabIndex = 69
        Me.txtResistenzaTotale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblResistenzaTotale
        '
        Me.lblResistenzaTotale.AutoSize = True
        Me.lblResistenzaTotale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblResistenzaTotale.Location = New System.Drawing.Point(16, 335)
        Me.lblResistenzaTotale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblResistenzaTotale.Name = "lblResistenzaTotale"
        Me.lblResistenzaTotale.Size = New System.Drawing.Size(349, 17)
        Me.lblResistenzaTotale.TabIndex = 68
        Me.lblResistenzaTotale.Text = "Resistenza termica totale del componente Rt (mqK/W)"
        '
        'txtErrore
        '
        Me.txtErrore.Enabled = False
        Me.txtErrore.Location = New System.Drawing.Point(549, 278)
        Me.txtErrore.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtErrore.Name = "txtErrore"
        Me.txtErrore.Size = New System.Drawing.Size(64, 22)
        Me.txtErrore.TabIndex = 65
        Me.txtErrore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErrore
        '
        Me.lblErrore.AutoSize = True
        Me.lblErrore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblErrore.Location = New System.Drawing.Point(16, 282)
        Me.lblErrore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblErrore.Name = "lblErrore"
        Me.lblErrore.Size = New System.Drawing.Size(258, 17)
        Me.lblErrore.TabIndex = 64
        Me.lblErrore.Text = "Stima dell'errore relativo massimo e (%)"
        '
        'txtLimiteInferiore
        '
        Me.txtLimiteInferiore.Enabled = False
        Me.txtLimiteInferiore.Location = New System.Drawing.Point(549, 246)
        Me.txtLimiteInferiore.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLimiteInferiore.Name = "txtLimiteInferiore"
        Me.txtLimiteInferiore.Size = New System.Drawing.Size(64, 22)
        Me.txtLimiteInferiore.TabIndex = 63
        Me.txtLimiteInferiore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLimiteInferiore
        '
        Me.lblLimiteInferiore.AutoSize = True
        Me.lblLimiteInferiore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLimiteInferiore.Location = New System.Drawing.Point(16, 250)
        Me.lblLimiteInferiore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLimiteInferiore.Name = "lblLimiteInferiore"
        Me.lblLimiteInferiore.Size = New System.Drawing.Size(376, 17)
        Me.lblLimiteInferiore.TabIndex = 62
        Me.lblLimiteInferiore.Text = "Limite inferiore della resistenza termica totale R''t (mqK/W)"
        '
        'txtLimiteSuperiore
        '
        Me.txtLimiteSuperiore.Enabled = False
        Me.txtLimiteSuperiore.Location = New System.Drawing.Point(549, 214)
        Me.txtLimiteSuperiore.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLimiteSuperiore.Name = "txtLimiteSuperiore"
        Me.txtLimiteSuperiore.Size = New System.Drawing.Size(64, 22)
        Me.txtLimiteSuperiore.TabIndex = 61
        Me.txtLimiteSuperiore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLimiteSuperiore
        '
        Me.lblLimiteSuperiore.AutoSize = True
        Me.lblLimiteSuperiore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLimiteSuperiore.Location = New System.Drawing.Point(16, 218)
        Me.lblLimiteSuperiore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLimiteSuperiore.Name = "lblLimiteSuperiore"
        Me.lblLimiteSuperiore.Size = New System.Drawing.Size(381, 17)
        Me.lblLimiteSuperiore.TabIndex = 60
        Me.lblLimiteSuperiore.Text = "Limite superiore della resistenza termica totale R't (mqK/W)"
        '
        'txtRelativaTotale
        '
        Me.txtRelativaTotale.Enabled = False
        Me.txtRelativaTotale.Location = New System.Drawing.Point(549, 124)
        Me.txtRelativaTotale.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRelativaTotale.Name = "txtRelativaTotale"
        Me.txtRelativaTotale.Size = New System.Drawing.Size(64, 22)
        Me.txtRelativaTotale.TabIndex = 59
        Me.txtRelativaTotale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRelativaPonti
        '
        Me.txtRelativaPonti.Enabled = False
        Me.txtRelativaPonti.Location = New System.Drawing.Point(549, 92)
        Me.txtRelativaPonti.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRelativaPonti.Name = "txtRelativaPonti"
        Me.txtRelativaPonti.Size = New System.Drawing.Size(64, 22)
        Me.txtRelativaPonti.TabIndex = 58
        Me.txtRelativaPonti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRelativaCordolature
        '
        Me.txtRelativaCordolature.Enabled = False
        Me.txtRelativaCordolature.Location = New System.Drawing.Point(549, 60)
        Me.txtRelativaCordolature.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRelativaCordolature.Name = "txtRelativaCordolature"
        Me.txtRelativaCordolature.Size = New System.Drawing.Size(64, 22)
        Me.txtRelativaCordolature.TabIndex = 57
        Me.txtRelativaCordolature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRelativaTotale
        '
        Me.lblRelativaTotale.AutoSize = True
        Me.lblRelativaTotale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRelativaTotale.Location = New System.Drawing.Point(340, 128)
        Me.lblRelativaTotale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRelativaTotale.Name = "lblRelativaTotale"
        Me.lblRelativaTotale.Size = New System.Drawing.Size(146, 17)
        Me.lblRelativaTotale.TabIndex = 56
        Me.lblRelativaTotale.Text = "Area relativa pannello"
        '
        'txtRelativaPrincipale
        '
        Me.txtRelativaPrincipale.Enabled = False
        Me.txtRelativaPrincipale.Location = New System.Drawing.Point(549, 28)
        Me.txtRelativaPrincipale.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRelativaPrincipale.Name = "txtRelativaPrincipale"
        Me.txtRelativaPrincipale.Size = New System.Drawing.Size(64, 22)
        Me.txtRelativaPrincipale.TabIndex = 55
        Me.txtRelativaPrincipale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRelativaPonti
        '
        Me.lblRelativaPonti.AutoSize = True
        Me.lblRelativaPonti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRelativaPonti.Location = New System.Drawing.Point(340, 96)
        Me.lblRelativaPonti.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRelativaPonti.Name = "lblRelativaPonti"
        Me.lblRelativaPonti.Size = New System.Drawing.Size(168, 17)
        Me.lblRelativaPonti.TabIndex = 54
        Me.lblRelativaPonti.Text = "Area relativa ponti termici"
        '
        'lblRelativaCordolature
        '
        Me.lblRelativaCordolature.AutoSize = True
        Me.lblRelativaCordolature.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRelativaCordolature.Location = New System.Drawing.Point(340, 64)
        Me.lblRelativaCordolature.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRelativaCordolature.Name = "lblRelativaCordolature"
        Me.lblRelativaCordolature.Size = New System.Drawing.Size(211, 17)
        Me.lblRelativaCordolature.TabIndex = 53
        Me.lblRelativaCordolature.Text = "Area relativa cordoli e nervature"
        '
        'lblRelativaPrincipale
        '
        Me.lblRelativaPrincipale.AutoSize = True
        Me.lblRelativaPrincipale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRelativaPrincipale.Location = New System.Drawing.Point(340, 32)
        Me.lblRelativaPrincipale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRelativaPrincipale.Name = "lblRelativaPrincipale"
        Me.lblRelativaPrincipale.Size = New System.Drawing.Size(206, 17)
        Me.lblRelativaPrincipale.TabIndex = 52
        Me.lblRelativaPrincipale.Text = "Area relativa sezione principale"
        '
        'txtAreaTotale
        '
        Me.txtAreaTotale.Enabled = False
        Me.txtAreaTotale.Location = New System.Drawing.Point(224, 124)
        Me.txtAreaTotale.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAreaTotale.Name = "txtAreaTotale"
        Me.txtAreaTotale.Size = New System.Drawing.Size(64, 22)
        Me.txtAreaTotale.TabIndex = 51
        Me.txtAreaTotale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAreaPonti
        '
        Me.txtAreaPonti.Enabled = False
        Me.txtAreaPonti.Location = New System.Drawing.Point(224, 92)
        Me.txtAreaPonti.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAreaPonti.Name = "txtAreaPonti"
        Me.txtAreaPonti.Size = New System.Drawing.Size(64, 22)
        Me.txtAreaPonti.TabIndex = 50
        Me.txtAreaPonti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAreaCordolature
        '
        Me.txtAreaCordolature.Enabled = False
        Me.txtAreaCordolature.Location = New System.Drawing.Point(224, 60)
        Me.txtAreaCordolature.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAreaCordolature.Name = "txtAreaCordolature"
        Me.txtAreaCordolature.Size = New System.Drawing.Size(64, 22)
        Me.txtAreaCordolature.TabIndex = 49
        Me.txtAreaCordolature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaTotale
        '
        Me.lblAreaTotale.AutoSize = True
        Me.lblAreaTotale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAreaTotale.Location = New System.Drawing.Point(16, 128)
        Me.lblAreaTotale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaTotale.Name = "lblAreaTotale"
        Me.lblAreaTotale.Size = New System.Drawing.Size(168, 17)
        Me.lblAreaTotale.TabIndex = 48
        Me.lblAreaTotale.Text = "Area totale pannello (mq)"
        '
        'txtAreaPrincipale
        '
        Me.txtAreaPrincipale.Enabled = False
        Me.txtAreaPrincipale.Location = New System.Drawing.Point(224, 28)
        Me.txtAreaPrincipale.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAreaPrincipale.Name = "txtAreaPrincipale"
        Me.txtAreaPrincipale.Size = New System.Drawing.Size(64, 22)
        Me.txtAreaPrincipale.TabIndex = 47
        Me.txtAreaPrincipale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaPonti
        '
        Me.lblAreaPonti.AutoSize = True
        Me.lblAreaPonti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAreaPonti.Location = New System.Drawing.Point(16, 96)
        Me.lblAreaPonti.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaPonti.Name = "lblAreaPonti"
        Me.lblAreaPonti.Size = New System.Drawing.Size(151, 17)
        Me.lblAreaPonti.TabIndex = 42
        Me.lblAreaPonti.Text = "Area ponti termici (mq)"
        '
        'lblAreaCordolature
        '
        Me.lblAreaCordolature.AutoSize = True
        Me.lblAreaCordolature.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAreaCordolature.Location = New System.Drawing.Point(16, 64)
        Me.lblAreaCordolature.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaCordolature.Name = "lblAreaCordolature"
        Me.lblAreaCordolature.Size = New System.Drawing.Size(194, 17)
        Me.lblAreaCordolature.TabIndex = 40
        Me.lblAreaCordolature.Text = "Area cordoli e nervature (mq)"
        '
        'lblAreaPrincipale
        '
        Me.lblAreaPrincipale.AutoSize = True
        Me.lblAreaPrincipale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAreaPrincipale.Location = New System.Drawing.Point(16, 32)
        Me.lblAreaPrincipale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaPrincipale.Name = "lblAreaPrincipale"
        Me.lblAreaPrincipale.Size = New System.Drawing.Size(189, 17)
        Me.lblAreaPrincipale.TabIndex = 0
        Me.lblAreaPrincipale.Text = "Area sezione principale (mq)"
        '
        'grpCorrezione
        '
        Me.grpCorrezione.Controls.Add(Me.chkCorrezione)
        Me.grpCorrezione.Controls.Add(Me.txtCorrezione)
        Me.grpCorrezione.Controls.Add(Me.txtAreaFissaggio)
        Me.grpCorrezione.Controls.Add(Me.txtLambdaAcciaio)
        Me.grpCorrezione.Controls.Add(Me.lblCorrezione)
        Me.grpCorrezione.Controls.Add(Me.lblAreaFissaggio)
        Me.grpCorrezione.Controls.Add(Me.lblLambdaCollegamento)
        Me.grpCorrezione.Location = New System.Drawing.Point(1032, 283)
        Me.grpCorrezione.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpCorrezione.Name = "grpCorrezione"
        Me.grpCorrezione.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpCorrezione.Size = New System.Drawing.Size(307, 158)
        Me.grpCorrezione.TabIndex = 18
        Me.grpCorrezione.TabStop = False
        Me.grpCorrezione.Text = "Correzione fissaggio meccanico UNI 6946"
        '
        'chkCorrezione
        '
        Me.chkCorrezione.AutoSize = True
        Me.chkCorrezione.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkCorrezione.Location = New System.Drawing.Point(20, 27)
        Me.chkCorrezione.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkCorrezione.Name = "chkCorrezione"
        Me.chkCorrezione.Size = New System.Drawing.Size(273, 21)
        Me.chkCorrezione.TabIndex = 47
        Me.chkCorrezione.Text = "Ometti correzione fissaggio meccanico"
        Me.chkCorrezione.UseVisualStyleBackColor = True
        '
        'txtCorrezione
        '
        Me.txtCorrezione.Enabled = False
        Me.txtCorrezione.Location = New System.Drawing.Point(225, 119)
        Me.txtCorrezione.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCorrezione.Name = "txtCorrezione"
        Me.txtCorrezione.Size = New System.Drawing.Size(64, 22)
        Me.txtCorrezione.TabIndex = 46
        Me.txtCorrezione.Text = "0,00"
        Me.txtCorrezione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAreaFissaggio
        '
        Me.txtAreaFissaggio.Enabled = False
        Me.txtAreaFissaggio.Location = New System.Drawing.Point(225, 87)
        Me.txtAreaFissaggio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAreaFissaggio.Name = "txtAreaFissaggio"
        Me.txtAreaFissaggio.Size = New System.Drawing.Size(64, 22)
        Me.txtAreaFissaggio.TabIndex = 45
        Me.txtAreaFissaggio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambdaAcciaio
        '
        Me.txtLambdaAcciaio.Enabled = False
        Me.txtLambdaAcciaio.Location = New System.Drawing.Point(225, 55)
        Me.txtLambdaAcciaio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambdaAcciaio.Name = "txtLambdaAcciaio"
        Me.txtLambdaAcciaio.Size = New System.Drawing.Size(64, 22)
        Me.txtLambdaAcciaio.TabIndex = 44
        Me.txtLambdaAcciaio.Text = "52"
        Me.txtLambdaAcciaio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCorrezione
        '
        Me.lblCorrezione.AutoSize = True
        Me.lblCorrezione.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCorrezione.Location = New System.Drawing.Point(16, 123)
        Me.lblCorrezione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCorrezione.Name = "lblCorrezione"
        Me.lblCorrezione.Size = New System.Drawing.Size(196, 17)
        Me.lblCorrezione.TabIndex = 42
        Me.lblCorrezione.Text = "Correzione fissaggio (W/mqK)"
        '
        'lblAreaFissaggio
        '
        Me.lblAreaFissaggio.AutoSize = True
        Me.lblAreaFissaggio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAreaFissaggio.Location = New System.Drawing.Point(16, 91)
        Me.lblAreaFissaggio.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaFissaggio.Name = "lblAreaFissaggio"
        Me.lblAreaFissaggio.Size = New System.Drawing.Size(206, 17)
        Me.lblAreaFissaggio.TabIndex = 40
        Me.lblAreaFissaggio.Text = "Area sezione di fissaggio (cmq)"
        '
        'lblLambdaCollegamento
        '
        Me.lblLambdaCollegamento.AutoSize = True
        Me.lblLambdaCollegamento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLambdaCollegamento.Location = New System.Drawing.Point(16, 59)
        Me.lblLambdaCollegamento.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLambdaCollegamento.Name = "lblLambdaCollegamento"
        Me.lblLambdaCollegamento.Size = New System.Drawing.Size(181, 17)
        Me.lblLambdaCollegamento.TabIndex = 0
        Me.lblLambdaCollegamento.Text = "Conduttività acciaio (W/mK)"
        '
        'grpGeometriaPonti
        '
        Me.grpGeometriaPonti.Controls.Add(Me.numLarghezzaPonti)
        Me.grpGeometriaPonti.Controls.Add(Me.lblLarghezzaPonti)
        Me.grpGeometriaPonti.Controls.Add(Me.numSpessoreIpe)
        Me.grpGeometriaPonti.Controls.Add(Me.lblSpessoreIpe)
        Me.grpGeometriaPonti.Controls.Add(Me.numAltezzaPonti)
        Me.grpGeometriaPonti.Controls.Add(Me.lblAltezzaPonti)
        Me.grpGeometriaPonti.Controls.Add(Me.numPontiTermici)
        Me.grpGeometriaPonti.Controls.Add(Me.lblPonti)
        Me.grpGeometriaPonti.Location = New System.Drawing.Point(708, 283)
        Me.grpGeometriaPonti.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpGeometriaPonti.Name = "grpGeometriaPonti"
        Me.grpGeometriaPonti.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpGeometriaPonti.Size = New System.Drawing.Size(307, 158)
        Me.grpGeometriaPonti.TabIndex = 17
        Me.grpGeometriaPonti.TabStop = False
        Me.grpGeometriaPonti.Text = "Geometria Ponti Termici"
        '
        'numLarghezzaPonti
        '
        Me.numLarghezzaPonti.Location = New System.Drawing.Point(225, 86)
        Me.numLarghezzaPonti.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numLarghezzaPonti.Name = "numLarghezzaPonti"
        Me.numLarghezzaPonti.Size = New System.Drawing.Size(64, 22)
        Me.numLarghezzaPonti.TabIndex = 45
        Me.numLarghezzaPonti.Tag = "0"
        '
        'lblLarghezzaPonti
        '
        Me.lblLarghezzaPonti.AutoSize = True
        Me.lblLarghezzaPonti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLarghezzaPonti.Location = New System.Drawing.Point(16, 89)
        Me.lblLarghezzaPonti.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLarghezzaPonti.Name = "lblLarghezzaPonti"
        Me.lblLarghezzaPonti.Size = New System.Drawing.Size(142, 17)
        Me.lblLarghezzaPonti.TabIndex = 44
        Me.lblLarghezzaPonti.Text = "Larghezza ponti (cm)"
        '
        'numSpessoreIpe
        '
        Me.numSpessoreIpe.DecimalPlaces = 1
        Me.numSpessoreIpe.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numSpessoreIpe.Location = New System.Drawing.Point(225, 118)
        Me.numSpessoreIpe.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numSpessoreIpe.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numSpessoreIpe.Name = "numSpessoreIpe"
        Me.numSpessoreIpe.Size = New System.Drawing.Size(64, 22)
        Me.numSpessoreIpe.TabIndex = 43
        Me.numSpessoreIpe.Tag = "0"
        '
        'lblSpessoreIpe
        '
        Me.lblSpessoreIpe.AutoSize = True
        Me.lblSpessoreIpe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSpessoreIpe.Location = New System.Drawing.Point(16, 121)
        Me.lblSpessoreIpe.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSpessoreIpe.Name = "lblSpessoreIpe"
        Me.lblSpessoreIpe.Size = New System.Drawing.Size(171, 17)
        Me.lblSpessoreIpe.TabIndex = 42
        Me.lblSpessoreIpe.Text = "Spessore anima IPE (mm)"
        '
        'numAltezzaPonti
        '
        Me.numAltezzaPonti.Location = New System.Drawing.Point(225, 54)
        Me.numAltezzaPonti.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numAltezzaPonti.Name = "numAltezzaPonti"
        Me.numAltezzaPonti.Size = New System.Drawing.Size(64, 22)
        Me.numAltezzaPonti.TabIndex = 41
        Me.numAltezzaPonti.Tag = "0"
        '
        'lblAltezzaPonti
        '
        Me.lblAltezzaPonti.AutoSize = True
        Me.lblAltezzaPonti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAltezzaPonti.Location = New System.Drawing.Point(16, 57)
        Me.lblAltezzaPonti.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAltezzaPonti.Name = "lblAltezzaPonti"
        Me.lblAltezzaPonti.Size = New System.Drawing.Size(121, 17)
        Me.lblAltezzaPonti.TabIndex = 40
        Me.lblAltezzaPonti.Text = "Altezza ponti (cm)"
        '
        'numPontiTermici
        '
        Me.numPontiTermici.Location = New System.Drawing.Point(225, 22)
        Me.numPontiTermici.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numPontiTermici.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numPontiTermici.Name = "numPontiTermici"
        Me.numPontiTermici.Size = New System.Drawing.Size(64, 22)
        Me.numPontiTermici.TabIndex = 39
        Me.numPontiTermici.Tag = "0"
        '
        'lblPonti
        '
        Me.lblPonti.AutoSize = True
        Me.lblPonti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPonti.Location = New System.Drawing.Point(16, 25)
        Me.lblPonti.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPonti.Name = "lblPonti"
        Me.lblPonti.Size = New System.Drawing.Size(138, 17)
        Me.lblPonti.TabIndex = 0
        Me.lblPonti.Text = "Numero ponti termici"
        '
        'grpStratigrafiaPonti
        '
        Me.grpStratigrafiaPonti.Controls.Add(Me.txtPonti5)
        Me.grpStratigrafiaPonti.Controls.Add(Me.txtPonti4)
        Me.grpStratigrafiaPonti.Controls.Add(Me.txtPonti3)
        Me.grpStratigrafiaPonti.Controls.Add(Me.txtPonti2)
        Me.grpStratigrafiaPonti.Controls.Add(Me.txtPonti1)
        Me.grpStratigrafiaPonti.Controls.Add(Me.lblLambdaPonti)
        Me.grpStratigrafiaPonti.Controls.Add(Me.lblPonti5)
        Me.grpStratigrafiaPonti.Controls.Add(Me.lblPonti4)
        Me.grpStratigrafiaPonti.Controls.Add(Me.lblPonti3)
        Me.grpStratigrafiaPonti.Controls.Add(Me.lblPonti2)
        Me.grpStratigrafiaPonti.Controls.Add(Me.lblPonti1)
        Me.grpStratigrafiaPonti.Controls.Add(Me.lblEsternoPonti)
        Me.grpStratigrafiaPonti.Controls.Add(Me.lblInternoPonti)
        Me.grpStratigrafiaPonti.Location = New System.Drawing.Point(1032, 15)
        Me.grpStratigrafiaPonti.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpStratigrafiaPonti.Name = "grpStratigrafiaPonti"
        Me.grpStratigrafiaPonti.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpStratigrafiaPonti.Size = New System.Drawing.Size(307, 261)
        Me.grpStratigrafiaPonti.TabIndex = 16
        Me.grpStratigrafiaPonti.TabStop = False
        Me.grpStratigrafiaPonti.Text = "Stratigrafia Ponti Termici"
        '
        'txtPonti5
        '
        Me.txtPonti5.Enabled = False
        Me.txtPonti5.Location = New System.Drawing.Point(225, 187)
        Me.txtPonti5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPonti5.Name = "txtPonti5"
        Me.txtPonti5.Size = New System.Drawing.Size(64, 22)
        Me.txtPonti5.TabIndex = 23
        Me.txtPonti5.Text = "3,200"
        Me.txtPonti5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPonti4
        '
        Me.txtPonti4.Enabled = False
        Me.txtPonti4.Location = New System.Drawing.Point(225, 155)
        Me.txtPonti4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPonti4.Name = "txtPonti4"
        Me.txtPonti4.Size = New System.Drawing.Size(64, 22)
        Me.txtPonti4.TabIndex = 20
        Me.txtPonti4.Text = "2,075"
        Me.txtPonti4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPonti3
        '
        Me.txtPonti3.Enabled = False
        Me.txtPonti3.Location = New System.Drawing.Point(225, 123)
        Me.txtPonti3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPonti3.Name = "txtPonti3"
        Me.txtPonti3.Size = New System.Drawing.Size(64, 22)
        Me.txtPonti3.TabIndex = 17
        Me.txtPonti3.Text = "2,075"
        Me.txtPonti3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPonti2
        '
        Me.txtPonti2.Enabled = False
        Me.txtPonti2.Location = New System.Drawing.Point(225, 91)
        Me.txtPonti2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPonti2.Name = "txtPonti2"
        Me.txtPonti2.Size = New System.Drawing.Size(64, 22)
        Me.txtPonti2.TabIndex = 14
        Me.txtPonti2.Text = "1,909"
        Me.txtPonti2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPonti1
        '
        Me.txtPonti1.Enabled = False
        Me.txtPonti1.Location = New System.Drawing.Point(225, 60)
        Me.txtPonti1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPonti1.Name = "txtPonti1"
        Me.txtPonti1.Size = New System.Drawing.Size(64, 22)
        Me.txtPonti1.TabIndex = 10
        Me.txtPonti1.Text = "1,909"
        Me.txtPonti1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLambdaPonti
        '
        Me.lblLambdaPonti.AutoSize = True
        Me.lblLambdaPonti.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblLambdaPonti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLambdaPonti.Location = New System.Drawing.Point(221, 31)
        Me.lblLambdaPonti.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLambdaPonti.Name = "lblLambdaPonti"
        Me.lblLambdaPonti.Size = New System.Drawing.Size(66, 16)
        Me.lblLambdaPonti.TabIndex = 9
        Me.lblLambdaPonti.Text = "λ (W/mK)"
        Me.lblLambdaPonti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPonti5
        '
        Me.lblPonti5.AutoSize = True
        Me.lblPonti5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPonti5.Location = New System.Drawing.Point(16, 192)
        Me.lblPonti5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPonti5.Name = "lblPonti5"
        Me.lblPonti5.Size = New System.Drawing.Size(142, 17)
        Me.lblPonti5.TabIndex = 6
        Me.lblPonti5.Text = "Graniglia 2500 kg/mc"
        '
        'lblPonti4
        '
        Me.lblPonti4.AutoSize = True
        Me.lblPonti4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPonti4.Location = New System.Drawing.Point(16, 160)
        Me.lblPonti4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPonti4.Name = "lblPonti4"
        Me.lblPonti4.Size = New System.Drawing.Size(196, 17)
        Me.lblPonti4.TabIndex = 5
        Me.lblPonti4.Text = "Cls pareti esterne 2400 kg/mc"
        '
        'lblPonti3
        '
        Me.lblPonti3.AutoSize = True
        Me.lblPonti3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPonti3.Location = New System.Drawing.Point(16, 128)
        Me.lblPonti3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPonti3.Name = "lblPonti3"
        Me.lblPonti3.Size = New System.Drawing.Size(196, 17)
        Me.lblPonti3.TabIndex = 4
        Me.lblPonti3.Text = "Cls pareti esterne 2400 kg/mc"
        '
        'lblPonti2
        '
        Me.lblPonti2.AutoSize = True
        Me.lblPonti2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPonti2.Location = New System.Drawing.Point(16, 96)
        Me.lblPonti2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPonti2.Name = "lblPonti2"
        Me.lblPonti2.Size = New System.Drawing.Size(192, 17)
        Me.lblPonti2.TabIndex = 3
        Me.lblPonti2.Text = "Cls pareti interne 2400 kg/mc"
        '
        'lblPonti1
        '
        Me.lblPonti1.AutoSize = True
        Me.lblPonti1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPonti1.Location = New System.Drawing.Point(16, 65)
        Me.lblPonti1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPonti1.Name = "lblPonti1"
        Me.lblPonti1.Size = New System.Drawing.Size(192, 17)
        Me.lblPonti1.TabIndex = 2
        Me.lblPonti1.Text = "Cls pareti interne 2400 kg/mc"
        '
        'lblEsternoPonti
        '
        Me.lblEsternoPonti.AutoSize = True
        Me.lblEsternoPonti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEsternoPonti.Location = New System.Drawing.Point(16, 228)
        Me.lblEsternoPonti.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEsternoPonti.Name = "lblEsternoPonti"
        Me.lblEsternoPonti.Size = New System.Drawing.Size(75, 17)
        Me.lblEsternoPonti.TabIndex = 1
        Me.lblEsternoPonti.Text = "ESTERNO"
        '
        'lblInternoPonti
        '
        Me.lblInternoPonti.AutoSize = True
        Me.lblInternoPonti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInternoPonti.Location = New System.Drawing.Point(16, 32)
        Me.lblInternoPonti.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInternoPonti.Name = "lblInternoPonti"
        Me.lblInternoPonti.Size = New System.Drawing.Size(70, 17)
        Me.lblInternoPonti.TabIndex = 0
        Me.lblInternoPonti.Text = "INTERNO"
        '
        'grpGeometria
        '
        Me.grpGeometria.Controls.Add(Me.numLarghezzaNervatureVerticali)
        Me.grpGeometria.Controls.Add(Me.lbllarghezzaNervatureVerticali)
        Me.grpGeometria.Controls.Add(Me.numLarghezzaCordolatureVerticali)
        Me.grpGeometria.Controls.Add(Me.lblLarghezzaCordolatureVerticali)
        Me.grpGeometria.Controls.Add(Me.numLarghezzaNervatureOrizzontali)
        Me.grpGeometria.Controls.Add(Me.numNervatureVerticali)
        Me.grpGeometria.Controls.Add(Me.numNervatureOrizzontali)
        Me.grpGeometria.Controls.Add(Me.lblLarghezzaNervatureOrizzontali)
        Me.grpGeometria.Controls.Add(Me.lblNervatureVerticali)
        Me.grpGeometria.Controls.Add(Me.lblNervatureOrizzontali)
        Me.grpGeometria.Controls.Add(Me.numLarghezzaCordolatureOrizzontali)
        Me.grpGeometria.Controls.Add(Me.lblLarghezzaCordolatureOrizzontali)
        Me.grpGeometria.Controls.Add(Me.numAltezzaPannello)
        Me.grpGeometria.Controls.Add(Me.lblAltezzaPannello)
        Me.grpGeometria.Controls.Add(Me.numLarghezzaPannello)
        Me.grpGeometria.Controls.Add(Me.lblLarghezzaPannello)
        Me.grpGeometria.Location = New System.Drawing.Point(16, 283)
        Me.grpGeometria.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpGeometria.Name = "grpGeometria"
        Me.grpGeometria.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpGeometria.Size = New System.Drawing.Size(675, 158)
        Me.grpGeometria.TabIndex = 15
        Me.grpGeometria.TabStop = False
        Me.grpGeometria.Text = "Geometria Pannello"
        '
        'numLarghezzaNervatureVerticali
        '
        Me.numLarghezzaNervatureVerticali.Location = New System.Drawing.Point(599, 119)
        Me.numLarghezzaNervatureVerticali.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numLarghezzaNervatureVerticali.Name = "numLarghezzaNervatureVerticali"
        Me.numLarghezzaNervatureVerticali.Size = New System.Drawing.Size(64, 22)
        Me.numLarghezzaNervatureVerticali.TabIndex = 53
        Me.numLarghezzaNervatureVerticali.Tag = "0"
        '
        'lbllarghezzaNervatureVerticali
        '
        Me.lbllarghezzaNervatureVerticali.AutoSize = True
        Me.lbllarghezzaNervatureVerticali.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbllarghezzaNervatureVerticali.Location = New System.Drawing.Point(356, 122)
        Me.lbllarghezzaNervatureVerticali.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbllarghezzaNervatureVerticali.Name = "lbllarghezzaNervatureVerticali"
        Me.lbllarghezzaNervatureVerticali.Size = New System.Drawing.Size(224, 17)
        Me.lbllarghezzaNervatureVerticali.TabIndex = 52
        Me.lbllarghezzaNervatureVerticali.Text = "Larghezza nervature verticali (cm)"
        '
        'numLarghezzaCordolatureVerticali
        '
        Me.numLarghezzaCordolatureVerticali.Location = New System.Drawing.Point(269, 119)
        Me.numLarghezzaCordolatureVerticali.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numLarghezzaCordolatureVerticali.Name = "numLarghezzaCordolatureVerticali"
        Me.numLarghezzaCordolatureVerticali.Size = New System.Drawing.Size(64, 22)
        Me.numLarghezzaCordolatureVerticali.TabIndex = 51
        Me.numLarghezzaCordolatureVerticali.Tag = "0"
        '
        'lblLarghezzaCordolatureVerticali
        '
        Me.lblLarghezzaCordolatureVerticali.AutoSize = True
        Me.lblLarghezzaCordolatureVerticali.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLarghezzaCordolatureVerticali.Location = New System.Drawing.Point(16, 122)
        Me.lblLarghezzaCordolatureVerticali.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLarghezzaCordolatureVerticali.Name = "lblLarghezzaCordolatureVerticali"
        Me.lblLarghezzaCordolatureVerticali.Size = New System.Drawing.Size(235, 17)
        Me.lblLarghezzaCordolatureVerticali.TabIndex = 50
        Me.lblLarghezzaCordolatureVerticali.Text = "Larghezza cordolature verticali (cm)"
        '
        'numLarghezzaNervatureOrizzontali
        '
        Me.numLarghezzaNervatureOrizzontali.Location = New System.Drawing.Point(599, 87)
        Me.numLarghezzaNervatureOrizzontali.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numLarghezzaNervatureOrizzontali.Name = "numLarghezzaNervatureOrizzontali"
        Me.numLarghezzaNervatureOrizzontali.Size = New System.Drawing.Size(64, 22)
        Me.numLarghezzaNervatureOrizzontali.TabIndex = 49
        Me.numLarghezzaNervatureOrizzontali.Tag = "0"
        '
        'numNervatureVerticali
        '
        Me.numNervatureVerticali.Location = New System.Drawing.Point(599, 55)
        Me.numNervatureVerticali.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numNervatureVerticali.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numNervatureVerticali.Name = "numNervatureVerticali"
        Me.numNervatureVerticali.Size = New System.Drawing.Size(64, 22)
        Me.numNervatureVerticali.TabIndex = 48
        Me.numNervatureVerticali.Tag = "0"
        '
        'numNervatureOrizzontali
        '
        Me.numNervatureOrizzontali.Location = New System.Drawing.Point(599, 23)
        Me.numNervatureOrizzontali.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numNervatureOrizzontali.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numNervatureOrizzontali.Name = "numNervatureOrizzontali"
        Me.numNervatureOrizzontali.Size = New System.Drawing.Size(64, 22)
        Me.numNervatureOrizzontali.TabIndex = 47
        Me.numNervatureOrizzontali.Tag = "0"
        '
        'lblLarghezzaNervatureOrizzontali
        '
        Me.lblLarghezzaNervatureOrizzontali.AutoSize = True
        Me.lblLarghezzaNervatureOrizzontali.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLarghezzaNervatureOrizzontali.Location = New System.Drawing.Point(356, 90)
        Me.lblLarghezzaNervatureOrizzontali.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLarghezzaNervatureOrizzontali.Name = "lblLarghezzaNervatureOrizzontali"
        Me.lblLarghezzaNervatureOrizzontali.Size = New System.Drawing.Size(240, 17)
        Me.lblLarghezzaNervatureOrizzontali.TabIndex = 46
        Me.lblLarghezzaNervatureOrizzontali.Text = "Larghezza nervature orizzontali (cm)"
        '
        'lblNervatureVerticali
        '
        Me.lblNervatureVerticali.AutoSize = True
        Me.lblNervatureVerticali.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNervatureVerticali.Location = New System.Drawing.Point(356, 58)
        Me.lblNervatureVerticali.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNervatureVerticali.Name = "lblNervatureVerticali"
        Me.lblNervatureVerticali.Size = New System.Drawing.Size(123, 17)
        Me.lblNervatureVerticali.TabIndex = 45
        Me.lblNervatureVerticali.Text = "Nervature verticali"
        '
        'lblNervatureOrizzontali
        '
        Me.lblNervatureOrizzontali.AutoSize = True
        Me.lblNervatureOrizzontali.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNervatureOrizzontali.Location = New System.Drawing.Point(356, 26)
        Me.lblNervatureOrizzontali.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNervatureOrizzontali.Name = "lblNervatureOrizzontali"
        Me.lblNervatureOrizzontali.Size = New System.Drawing.Size(139, 17)
        Me.lblNervatureOrizzontali.TabIndex = 44
        Me.lblNervatureOrizzontali.Text = "Nervature orizzontali"
        '
        'numLarghezzaCordolatureOrizzontali
        '
        Me.numLarghezzaCordolatureOrizzontali.Location = New System.Drawing.Point(269, 87)
        Me.numLarghezzaCordolatureOrizzontali.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numLarghezzaCordolatureOrizzontali.Name = "numLarghezzaCordolatureOrizzontali"
        Me.numLarghezzaCordolatureOrizzontali.Size = New System.Drawing.Size(64, 22)
        Me.numLarghezzaCordolatureOrizzontali.TabIndex = 43
        Me.numLarghezzaCordolatureOrizzontali.Tag = "0"
        '
        'lblLarghezzaCordolatureOrizzontali
        '
        Me.lblLarghezzaCordolatureOrizzontali.AutoSize = True
        Me.lblLarghezzaCordolatureOrizzontali.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLarghezzaCordolatureOrizzontali.Location = New System.Drawing.Point(16, 90)
        Me.lblLarghezzaCordolatureOrizzontali.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLarghezzaCordolatureOrizzontali.Name = "lblLarghezzaCordolatureOrizzontali"
        Me.lblLarghezzaCordolatureOrizzontali.Size = New System.Drawing.Size(251, 17)
        Me.lblLarghezzaCordolatureOrizzontali.TabIndex = 42
        Me.lblLarghezzaCordolatureOrizzontali.Text = "Larghezza cordolature orizzontali (cm)"
        '
        'numAltezzaPannello
        '
        Me.numAltezzaPannello.Location = New System.Drawing.Point(269, 55)
        Me.numAltezzaPannello.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numAltezzaPannello.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numAltezzaPannello.Name = "numAltezzaPannello"
        Me.numAltezzaPannello.Size = New System.Drawing.Size(64, 22)
        Me.numAltezzaPannello.TabIndex = 41
        Me.numAltezzaPannello.Tag = "0"
        '
        'lblAltezzaPannello
        '
        Me.lblAltezzaPannello.AutoSize = True
        Me.lblAltezzaPannello.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAltezzaPannello.Location = New System.Drawing.Point(16, 58)
        Me.lblAltezzaPannello.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAltezzaPannello.Name = "lblAltezzaPannello"
        Me.lblAltezzaPannello.Size = New System.Drawing.Size(144, 17)
        Me.lblAltezzaPannello.TabIndex = 40
        Me.lblAltezzaPannello.Text = "Altezza pannello (cm)"
        '
        'numLarghezzaPannello
        '
        Me.numLarghezzaPannello.Location = New System.Drawing.Point(269, 23)
        Me.numLarghezzaPannello.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numLarghezzaPannello.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numLarghezzaPannello.Name = "numLarghezzaPannello"
        Me.numLarghezzaPannello.Size = New System.Drawing.Size(64, 22)
        Me.numLarghezzaPannello.TabIndex = 39
        Me.numLarghezzaPannello.Tag = "0"
        '
        'lblLarghezzaPannello
        '
        Me.lblLarghezzaPannello.AutoSize = True
        Me.lblLarghezzaPannello.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLarghezzaPannello.Location = New System.Drawing.Point(16, 26)
        Me.lblLarghezzaPannello.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLarghezzaPannello.Name = "lblLarghezzaPannello"
        Me.lblLarghezzaPannello.Size = New System.Drawing.Size(165, 17)
        Me.lblLarghezzaPannello.TabIndex = 0
        Me.lblLarghezzaPannello.Text = "Larghezza pannello (cm)"
        '
        'pctPannello
        '
        Me.pctPannello.BackColor = System.Drawing.SystemColors.Window
        Me.pctPannello.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pctPannello.ErrorImage = Nothing
        Me.pctPannello.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pctPannello.InitialImage = Nothing
        Me.pctPannello.Location = New System.Drawing.Point(16, 452)
        Me.pctPannello.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pctPannello.Name = "pctPannello"
        Me.pctPannello.Size = New System.Drawing.Size(673, 318)
        Me.pctPannello.TabIndex = 14
        Me.pctPannello.TabStop = False
        '
        'grpStratigrafiaCordolature
        '
        Me.grpStratigrafiaCordolature.Controls.Add(Me.txtCordolature5)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.txtCordolature4)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.txtCordolature3)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.txtCordolature2)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.txtCordolature1)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.lblLambdaCordolature)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.lblCordolature5)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.lblCordolature4)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.lblCordolature3)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.lblCordolature2)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.lblCordolature1)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.lblEsternoCordolature)
        Me.grpStratigrafiaCordolature.Controls.Add(Me.lblinternoCordolature)
        Me.grpStratigrafiaCordolature.Location = New System.Drawing.Point(708, 15)
        Me.grpStratigrafiaCordolature.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpStratigrafiaCordolature.Name = "grpStratigrafiaCordolature"
        Me.grpStratigrafiaCordolature.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpStratigrafiaCordolature.Size = New System.Drawing.Size(307, 261)
        Me.grpStratigrafiaCordolature.TabIndex = 13
        Me.grpStratigrafiaCordolature.TabStop = False
        Me.grpStratigrafiaCordolature.Text = "Stratigrafia Cordolature e Nervature"
        '
        'txtCordolature5
        '
        Me.txtCordolature5.Enabled = False
        Me.txtCordolature5.Location = New System.Drawing.Point(225, 187)
        Me.txtCordolature5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCordolature5.Name = "txtCordolature5"
        Me.txtCordolature5.Size = New System.Drawing.Size(64, 22)
        Me.txtCordolature5.TabIndex = 23
        Me.txtCordolature5.Text = "3,200"
        Me.txtCordolature5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCordolature4
        '
        Me.txtCordolature4.Enabled = False
        Me.txtCordolature4.Location = New System.Drawing.Point(225, 155)
        Me.txtCordolature4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCordolature4.Name = "txtCordolature4"
        Me.txtCordolature4.Size = New System.Drawing.Size(64, 22)
        Me.txtCordolature4.TabIndex = 20
        Me.txtCordolature4.Text = "2,075"
        Me.txtCordolature4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCordolature3
        '
        Me.txtCordolature3.Enabled = False
        Me.txtCordolature3.Location = New System.Drawing.Point(225, 123)
        Me.txtCordolature3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCordolature3.Name = "txtCordolature3"
        Me.txtCordolature3.Size = New System.Drawing.Size(64, 22)
        Me.txtCordolature3.TabIndex = 17
        Me.txtCordolature3.Text = "2,075"
        Me.txtCordolature3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCordolature2
        '
        Me.txtCordolature2.Enabled = False
        Me.txtCordolature2.Location = New System.Drawing.Point(225, 91)
        Me.txtCordolature2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCordolature2.Name = "txtCordolature2"
        Me.txtCordolature2.Size = New System.Drawing.Size(64, 22)
        Me.txtCordolature2.TabIndex = 14
        Me.txtCordolature2.Text = "0,040"
        Me.txtCordolature2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCordolature1
        '
        Me.txtCordolature1.Enabled = False
        Me.txtCordolature1.Location = New System.Drawing.Point(225, 60)
        Me.txtCordolature1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtCordolature1.Name = "txtCordolature1"
        Me.txtCordolature1.Size = New System.Drawing.Size(64, 22)
        Me.txtCordolature1.TabIndex = 10
        Me.txtCordolature1.Text = "1,909"
        Me.txtCordolature1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLambdaCordolature
        '
        Me.lblLambdaCordolature.AutoSize = True
        Me.lblLambdaCordolature.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblLambdaCordolature.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLambdaCordolature.Location = New System.Drawing.Point(221, 31)
        Me.lblLambdaCordolature.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLambdaCordolature.Name = "lblLambdaCordolature"
        Me.lblLambdaCordolature.Size = New System.Drawing.Size(66, 16)
        Me.lblLambdaCordolature.TabIndex = 9
        Me.lblLambdaCordolature.Text = "λ (W/mK)"
        Me.lblLambdaCordolature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCordolature5
        '
        Me.lblCordolature5.AutoSize = True
        Me.lblCordolature5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCordolature5.Location = New System.Drawing.Point(16, 192)
        Me.lblCordolature5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCordolature5.Name = "lblCordolature5"
        Me.lblCordolature5.Size = New System.Drawing.Size(142, 17)
        Me.lblCordolature5.TabIndex = 6
        Me.lblCordolature5.Text = "Graniglia 2500 kg/mc"
        '
        'lblCordolature4
        '
        Me.lblCordolature4.AutoSize = True
        Me.lblCordolature4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCordolature4.Location = New System.Drawing.Point(16, 160)
        Me.lblCordolature4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCordolature4.Name = "lblCordolature4"
        Me.lblCordolature4.Size = New System.Drawing.Size(196, 17)
        Me.lblCordolature4.TabIndex = 5
        Me.lblCordolature4.Text = "Cls pareti esterne 2400 kg/mc"
        '
        'lblCordolature3
        '
        Me.lblCordolature3.AutoSize = True
        Me.lblCordolature3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCordolature3.Location = New System.Drawing.Point(16, 128)
        Me.lblCordolature3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCordolature3.Name = "lblCordolature3"
        Me.lblCordolature3.Size = New System.Drawing.Size(196, 17)
        Me.lblCordolature3.TabIndex = 4
        Me.lblCordolature3.Text = "Cls pareti esterne 2400 kg/mc"
        '
        'lblCordolature2
        '
        Me.lblCordolature2.AutoSize = True
        Me.lblCordolature2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCordolature2.Location = New System.Drawing.Point(16, 96)
        Me.lblCordolature2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCordolature2.Name = "lblCordolature2"
        Me.lblCordolature2.Size = New System.Drawing.Size(189, 17)
        Me.lblCordolature2.TabIndex = 3
        Me.lblCordolature2.Text = "Polistirene in lastre 20 kg/mc"
        '
        'lblCordolature1
        '
        Me.lblCordolature1.AutoSize = True
        Me.lblCordolature1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCordolature1.Location = New System.Drawing.Point(16, 65)
        Me.lblCordolature1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCordolature1.Name = "lblCordolature1"
        Me.lblCordolature1.Size = New System.Drawing.Size(192, 17)
        Me.lblCordolature1.TabIndex = 2
        Me.lblCordolature1.Text = "Cls pareti interne 2400 kg/mc"
        '
        'lblEsternoCordolature
        '
        Me.lblEsternoCordolature.AutoSize = True
        Me.lblEsternoCordolature.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEsternoCordolature.Location = New System.Drawing.Point(16, 228)
        Me.lblEsternoCordolature.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEsternoCordolature.Name = "lblEsternoCordolature"
        Me.lblEsternoCordolature.Size = New System.Drawing.Size(75, 17)
        Me.lblEsternoCordolature.TabIndex = 1
        Me.lblEsternoCordolature.Text = "ESTERNO"
        '
        'lblinternoCordolature
        '
        Me.lblinternoCordolature.AutoSize = True
        Me.lblinternoCordolature.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblinternoCordolature.Location = New System.Drawing.Point(16, 32)
        Me.lblinternoCordolature.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblinternoCordolature.Name = "lblinternoCordolature"
        Me.lblinternoCordolature.Size = New System.Drawing.Size(70, 17)
        Me.lblinternoCordolature.TabIndex = 0
        Me.lblinternoCordolature.Text = "INTERNO"
        '
        'grpStratigrafiaPannello
        '
        Me.grpStratigrafiaPannello.Controls.Add(Me.rdbTermico)
        Me.grpStratigrafiaPannello.Controls.Add(Me.rdbStandard)
        Me.grpStratigrafiaPannello.Controls.Add(Me.cmbStrato5)
        Me.grpStratigrafiaPannello.Controls.Add(Me.cmbStrato4)
        Me.grpStratigrafiaPannello.Controls.Add(Me.cmbStrato3)
        Me.grpStratigrafiaPannello.Controls.Add(Me.cmbStrato2)
        Me.grpStratigrafiaPannello.Controls.Add(Me.cmbStrato1)
        Me.grpStratigrafiaPannello.Controls.Add(Me.numSpessore5)
        Me.grpStratigrafiaPannello.Controls.Add(Me.numSpessore4)
        Me.grpStratigrafiaPannello.Controls.Add(Me.numSpessore3)
        Me.grpStratigrafiaPannello.Controls.Add(Me.numSpessore2)
        Me.grpStratigrafiaPannello.Controls.Add(Me.numSpessore1)
        Me.grpStratigrafiaPannello.Controls.Add(Me.lblSpessore)
        Me.grpStratigrafiaPannello.Controls.Add(Me.chkUni5)
        Me.grpStratigrafiaPannello.Controls.Add(Me.chkuni4)
        Me.grpStratigrafiaPannello.Controls.Add(Me.chkUni3)
        Me.grpStratigrafiaPannello.Controls.Add(Me.chkUni2)
        Me.grpStratigrafiaPannello.Controls.Add(Me.chkUni1)
        Me.grpStratigrafiaPannello.Controls.Add(Me.lblOrigineDati)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtM5)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambda5)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambdaM5)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtM4)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambda4)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambdaM4)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtM3)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambda3)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambdaM3)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtM2)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambda2)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambdaM2)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtM1)
        Me.grpStratigrafiaPannello.Controls.Add(Me.lblM)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambda1)
        Me.grpStratigrafiaPannello.Controls.Add(Me.lblLambda)
        Me.grpStratigrafiaPannello.Controls.Add(Me.txtLambdaM1)
        Me.grpStratigrafiaPannello.Controls.Add(Me.lblLambdaM)
        Me.grpStratigrafiaPannello.Controls.Add(Me.lblEsterno)
        Me.grpStratigrafiaPannello.Controls.Add(Me.lblInterno)
        Me.grpStratigrafiaPannello.Location = New System.Drawing.Point(16, 15)
        Me.grpStratigrafiaPannello.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpStratigrafiaPannello.Name = "grpStratigrafiaPannello"
        Me.grpStratigrafiaPannello.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpStratigrafiaPannello.Size = New System.Drawing.Size(675, 261)
        Me.grpStratigrafiaPannello.TabIndex = 12
        Me.grpStratigrafiaPannello.TabStop = False
        Me.grpStratigrafiaPannello.Text = "Stratigrafia Pannello"
        '
        'rdbTermico
        '
        Me.rdbTermico.AutoSize = True
        Me.rdbTermico.Checked = True
        Me.rdbTermico.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdbTermico.Location = New System.Drawing.Point(244, 228)
        Me.rdbTermico.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rdbTermico.Name = "rdbTermico"
        Me.rdbTermico.Size = New System.Drawing.Size(184, 21)
        Me.rdbTermico.TabIndex = 0
        Me.rdbTermico.TabStop = True
        Me.rdbTermico.Text = "Pannello a taglio termico"
        Me.rdbTermico.UseVisualStyleBackColor = True
        '
        'rdbStandard
        '
        Me.rdbStandard.AutoSize = True
        Me.rdbStandard.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rdbStandard.Location = New System.Drawing.Point(467, 228)
        Me.rdbStandard.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rdbStandard.Name = "rdbStandard"
        Me.rdbStandard.Size = New System.Drawing.Size(144, 21)
        Me.rdbStandard.TabIndex = 1
        Me.rdbStandard.Text = "Pannello standard"
        Me.rdbStandard.UseVisualStyleBackColor = True
        '
        'cmbStrato5
        '
        Me.cmbStrato5.FormattingEnabled = True
        Me.cmbStrato5.Items.AddRange(New Object() {"Cls pareti esterne 2000 kg/mc", "Cls pareti esterne 2200 kg/mc", "Cls pareti esterne 2400 kg/mc", "Granito", "Marmo", "Altro"})
        Me.cmbStrato5.Location = New System.Drawing.Point(15, 188)
        Me.cmbStrato5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbStrato5.Name = "cmbStrato5"
        Me.cmbStrato5.Size = New System.Drawing.Size(220, 24)
        Me.cmbStrato5.TabIndex = 44
        '
        'cmbStrato4
        '
        Me.cmbStrato4.FormattingEnabled = True
        Me.cmbStrato4.Items.AddRange(New Object() {"Cls pareti esterne 2000 kg/mc", "Cls pareti esterne 2200 kg/mc", "Cls pareti esterne 2400 kg/mc", "Altro"})
        Me.cmbStrato4.Location = New System.Drawing.Point(15, 155)
        Me.cmbStrato4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbStrato4.Name = "cmbStrato4"
        Me.cmbStrato4.Size = New System.Drawing.Size(220, 24)
        Me.cmbStrato4.TabIndex = 43
        '
        'cmbStrato3
        '
        Me.cmbStrato3.FormattingEnabled = True
        Me.cmbStrato3.Items.AddRange(New Object() {"Polistirene espanso 15 kg/mc", "Polistirene espanso 20 kg/mc", "Polistirene espanso 25 kg/mc", "Polistirene espanso 30 kg/mc", "Altro"})
        Me.cmbStrato3.Location = New System.Drawing.Point(15, 123)
        Me.cmbStrato3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbStrato3.Name = "cmbStrato3"
        Me.cmbStrato3.Size = New System.Drawing.Size(220, 24)
        Me.cmbStrato3.TabIndex = 42
        '
        'cmbStrato2
        '
        Me.cmbStrato2.FormattingEnabled = True
        Me.cmbStrato2.Items.AddRange(New Object() {"Polistirene espanso 15 kg/mc", "Polistirene espanso 20 kg/mc", "Polistirene espanso 25 kg/mc", "Polistirene espanso 30 kg/mc", "Altro"})
        Me.cmbStrato2.Location = New System.Drawing.Point(15, 91)
        Me.cmbStrato2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbStrato2.Name = "cmbStrato2"
        Me.cmbStrato2.Size = New System.Drawing.Size(220, 24)
        Me.cmbStrato2.TabIndex = 41
        '
        'cmbStrato1
        '
        Me.cmbStrato1.FormattingEnabled = True
        Me.cmbStrato1.Items.AddRange(New Object() {"Cls pareti interne 2000 kg/mc", "Cls pareti interne 2200 kg/mc", "Cls pareti interne 2400 kg/mc", "Altro"})
        Me.cmbStrato1.Location = New System.Drawing.Point(15, 60)
        Me.cmbStrato1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbStrato1.Name = "cmbStrato1"
        Me.cmbStrato1.Size = New System.Drawing.Size(220, 24)
        Me.cmbStrato1.TabIndex = 40
        '
        'numSpessore5
        '
        Me.numSpessore5.Location = New System.Drawing.Point(589, 188)
        Me.numSpessore5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numSpessore5.Name = "numSpessore5"
        Me.numSpessore5.Size = New System.Drawing.Size(47, 22)
        Me.numSpessore5.TabIndex = 38
        Me.numSpessore5.Tag = "0"
        '
        'numSpessore4
        '
        Me.numSpessore4.Location = New System.Drawing.Point(589, 156)
        Me.numSpessore4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numSpessore4.Name = "numSpessore4"
        Me.numSpessore4.Size = New System.Drawing.Size(47, 22)
        Me.numSpessore4.TabIndex = 37
        Me.numSpessore4.Tag = "0"
        '
        'numSpessore3
        '
        Me.numSpessore3.Location = New System.Drawing.Point(589, 124)
        Me.numSpessore3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numSpessore3.Name = "numSpessore3"
        Me.numSpessore3.Size = New System.Drawing.Size(47, 22)
        Me.numSpessore3.TabIndex = 36
        Me.numSpessore3.Tag = "0"
        '
        'numSpessore2
        '
        Me.numSpessore2.Location = New System.Drawing.Point(589, 92)
        Me.numSpessore2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numSpessore2.Name = "numSpessore2"
        Me.numSpessore2.Size = New System.Drawing.Size(47, 22)
        Me.numSpessore2.TabIndex = 35
        Me.numSpessore2.Tag = "0"
        '
        'numSpessore1
        '
        Me.numSpessore1.Location = New System.Drawing.Point(589, 62)
        Me.numSpessore1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numSpessore1.Name = "numSpessore1"
        Me.numSpessore1.Size = New System.Drawing.Size(47, 22)
        Me.numSpessore1.TabIndex = 34
        Me.numSpessore1.Tag = "0"
        '
        'lblSpessore
        '
        Me.lblSpessore.AutoSize = True
        Me.lblSpessore.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblSpessore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSpessore.Location = New System.Drawing.Point(564, 32)
        Me.lblSpessore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSpessore.Name = "lblSpessore"
        Me.lblSpessore.Size = New System.Drawing.Size(100, 16)
        Me.lblSpessore.TabIndex = 32
        Me.lblSpessore.Text = "Spessore (cm)"
        Me.lblSpessore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUni5
        '
        Me.chkUni5.AutoSize = True
        Me.chkUni5.Checked = True
        Me.chkUni5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUni5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkUni5.Location = New System.Drawing.Point(464, 191)
        Me.chkUni5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkUni5.Name = "chkUni5"
        Me.chkUni5.Size = New System.Drawing.Size(97, 21)
        Me.chkUni5.TabIndex = 31
        Me.chkUni5.Text = "UNI 10351"
        Me.chkUni5.UseVisualStyleBackColor = True
        '
        'chkuni4
        '
        Me.chkuni4.AutoSize = True
        Me.chkuni4.Checked = True
        Me.chkuni4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkuni4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkuni4.Location = New System.Drawing.Point(464, 159)
        Me.chkuni4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkuni4.Name = "chkuni4"
        Me.chkuni4.Size = New System.Drawing.Size(97, 21)
        Me.chkuni4.TabIndex = 30
        Me.chkuni4.Text = "UNI 10351"
        Me.chkuni4.UseVisualStyleBackColor = True
        '
        'chkUni3
        '
        Me.chkUni3.AutoSize = True
        Me.chkUni3.Checked = True
        Me.chkUni3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUni3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkUni3.Location = New System.Drawing.Point(464, 127)
        Me.chkUni3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkUni3.Name = "chkUni3"
        Me.chkUni3.Size = New System.Drawing.Size(97, 21)
        Me.chkUni3.TabIndex = 29
        Me.chkUni3.Text = "UNI 10351"
        Me.chkUni3.UseVisualStyleBackColor = True
        '
        'chkUni2
        '
        Me.chkUni2.AutoSize = True
        Me.chkUni2.Checked = True
        Me.chkUni2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUni2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkUni2.Location = New System.Drawing.Point(464, 95)
        Me.chkUni2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkUni2.Name = "chkUni2"
        Me.chkUni2.Size = New System.Drawing.Size(97, 21)
        Me.chkUni2.TabIndex = 28
        Me.chkUni2.Text = "UNI 10351"
        Me.chkUni2.UseVisualStyleBackColor = True
        '
        'chkUni1
        '
        Me.chkUni1.AutoSize = True
        Me.chkUni1.Checked = True
        Me.chkUni1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUni1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkUni1.Location = New System.Drawing.Point(464, 63)
        Me.chkUni1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkUni1.Name = "chkUni1"
        Me.chkUni1.Size = New System.Drawing.Size(97, 21)
        Me.chkUni1.TabIndex = 27
        Me.chkUni1.Text = "UNI 10351"
        Me.chkUni1.UseVisualStyleBackColor = True
        '
        'lblOrigineDati
        '
        Me.lblOrigineDati.AutoSize = True
        Me.lblOrigineDati.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblOrigineDati.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOrigineDati.Location = New System.Drawing.Point(463, 32)
        Me.lblOrigineDati.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOrigineDati.Name = "lblOrigineDati"
        Me.lblOrigineDati.Size = New System.Drawing.Size(83, 16)
        Me.lblOrigineDati.TabIndex = 26
        Me.lblOrigineDati.Text = "Origine Dati"
        Me.lblOrigineDati.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM5
        '
        Me.txtM5.Enabled = False
        Me.txtM5.Location = New System.Drawing.Point(328, 188)
        Me.txtM5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtM5.Name = "txtM5"
        Me.txtM5.Size = New System.Drawing.Size(43, 22)
        Me.txtM5.TabIndex = 24
        Me.txtM5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambda5
        '
        Me.txtLambda5.Enabled = False
        Me.txtLambda5.Location = New System.Drawing.Point(380, 188)
        Me.txtLambda5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambda5.Name = "txtLambda5"
        Me.txtLambda5.Size = New System.Drawing.Size(64, 22)
        Me.txtLambda5.TabIndex = 23
        Me.txtLambda5.Text = "3,200"
        Me.txtLambda5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambdaM5
        '
        Me.txtLambdaM5.Enabled = False
        Me.txtLambdaM5.Location = New System.Drawing.Point(244, 188)
        Me.txtLambdaM5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambdaM5.Name = "txtLambdaM5"
        Me.txtLambdaM5.Size = New System.Drawing.Size(75, 22)
        Me.txtLambdaM5.TabIndex = 22
        Me.txtLambdaM5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtM4
        '
        Me.txtM4.Enabled = False
        Me.txtM4.Location = New System.Drawing.Point(328, 156)
        Me.txtM4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtM4.Name = "txtM4"
        Me.txtM4.Size = New System.Drawing.Size(43, 22)
        Me.txtM4.TabIndex = 21
        Me.txtM4.Text = "25"
        Me.txtM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambda4
        '
        Me.txtLambda4.Enabled = False
        Me.txtLambda4.Location = New System.Drawing.Point(380, 156)
        Me.txtLambda4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambda4.Name = "txtLambda4"
        Me.txtLambda4.Size = New System.Drawing.Size(64, 22)
        Me.txtLambda4.TabIndex = 20
        Me.txtLambda4.Text = "2,075"
        Me.txtLambda4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambdaM4
        '
        Me.txtLambdaM4.Enabled = False
        Me.txtLambdaM4.Location = New System.Drawing.Point(244, 156)
        Me.txtLambdaM4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambdaM4.Name = "txtLambdaM4"
        Me.txtLambdaM4.Size = New System.Drawing.Size(75, 22)
        Me.txtLambdaM4.TabIndex = 19
        Me.txtLambdaM4.Text = "1,660"
        Me.txtLambdaM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtM3
        '
        Me.txtM3.Enabled = False
        Me.txtM3.Location = New System.Drawing.Point(328, 124)
        Me.txtM3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtM3.Name = "txtM3"
        Me.txtM3.Size = New System.Drawing.Size(43, 22)
        Me.txtM3.TabIndex = 18
        Me.txtM3.Text = "10"
        Me.txtM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambda3
        '
        Me.txtLambda3.Enabled = False
        Me.txtLambda3.Location = New System.Drawing.Point(380, 124)
        Me.txtLambda3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambda3.Name = "txtLambda3"
        Me.txtLambda3.Size = New System.Drawing.Size(64, 22)
        Me.txtLambda3.TabIndex = 17
        Me.txtLambda3.Text = "0,059"
        Me.txtLambda3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambdaM3
        '
        Me.txtLambdaM3.Enabled = False
        Me.txtLambdaM3.Location = New System.Drawing.Point(244, 124)
        Me.txtLambdaM3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambdaM3.Name = "txtLambdaM3"
        Me.txtLambdaM3.Size = New System.Drawing.Size(75, 22)
        Me.txtLambdaM3.TabIndex = 16
        Me.txtLambdaM3.Text = "0,051"
        Me.txtLambdaM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtM2
        '
        Me.txtM2.Enabled = False
        Me.txtM2.Location = New System.Drawing.Point(328, 92)
        Me.txtM2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtM2.Name = "txtM2"
        Me.txtM2.Size = New System.Drawing.Size(43, 22)
        Me.txtM2.TabIndex = 15
        Me.txtM2.Text = "10"
        Me.txtM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambda2
        '
        Me.txtLambda2.Enabled = False
        Me.txtLambda2.Location = New System.Drawing.Point(380, 92)
        Me.txtLambda2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambda2.Name = "txtLambda2"
        Me.txtLambda2.Size = New System.Drawing.Size(64, 22)
        Me.txtLambda2.TabIndex = 14
        Me.txtLambda2.Text = "0,040"
        Me.txtLambda2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLambdaM2
        '
        Me.txtLambdaM2.Enabled = False
        Me.txtLambdaM2.Location = New System.Drawing.Point(244, 92)
        Me.txtLambdaM2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambdaM2.Name = "txtLambdaM2"
        Me.txtLambdaM2.Size = New System.Drawing.Size(75, 22)
        Me.txtLambdaM2.TabIndex = 13
        Me.txtLambdaM2.Text = "0,036"
        Me.txtLambdaM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtM1
        '
        Me.txtM1.Enabled = False
        Me.txtM1.Location = New System.Drawing.Point(328, 62)
        Me.txtM1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtM1.Name = "txtM1"
        Me.txtM1.Size = New System.Drawing.Size(43, 22)
        Me.txtM1.TabIndex = 12
        Me.txtM1.Text = "15"
        Me.txtM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM
        '
        Me.lblM.AutoSize = True
        Me.lblM.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblM.Location = New System.Drawing.Point(324, 32)
        Me.lblM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(45, 16)
        Me.lblM.TabIndex = 11
        Me.lblM.Text = "m (%)"
        Me.lblM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLambda1
        '
        Me.txtLambda1.Enabled = False
        Me.txtLambda1.Location = New System.Drawing.Point(380, 62)
        Me.txtLambda1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambda1.Name = "txtLambda1"
        Me.txtLambda1.Size = New System.Drawing.Size(64, 22)
        Me.txtLambda1.TabIndex = 10
        Me.txtLambda1.Text = "1,909"
        Me.txtLambda1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLambda
        '
        Me.lblLambda.AutoSize = True
        Me.lblLambda.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblLambda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLambda.Location = New System.Drawing.Point(376, 32)
        Me.lblLambda.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLambda.Name = "lblLambda"
        Me.lblLambda.Size = New System.Drawing.Size(66, 16)
        Me.lblLambda.TabIndex = 9
        Me.lblLambda.Text = "λ (W/mK)"
        Me.lblLambda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLambdaM1
        '
        Me.txtLambdaM1.Enabled = False
        Me.txtLambdaM1.Location = New System.Drawing.Point(244, 62)
        Me.txtLambdaM1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLambdaM1.Name = "txtLambdaM1"
        Me.txtLambdaM1.Size = New System.Drawing.Size(75, 22)
        Me.txtLambdaM1.TabIndex = 8
        Me.txtLambdaM1.Text = "1,660"
        Me.txtLambdaM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLambdaM
        '
        Me.lblLambdaM.AutoSize = True
        Me.lblLambdaM.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblLambdaM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLambdaM.Location = New System.Drawing.Point(240, 32)
        Me.lblLambdaM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLambdaM.Name = "lblLambdaM"
        Me.lblLambdaM.Size = New System.Drawing.Size(77, 16)
        Me.lblLambdaM.TabIndex = 7
        Me.lblLambdaM.Text = "λm (W/mK)"
        Me.lblLambdaM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEsterno
        '
        Me.lblEsterno.AutoSize = True
        Me.lblEsterno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEsterno.Location = New System.Drawing.Point(16, 228)
        Me.lblEsterno.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEsterno.Name = "lblEsterno"
        Me.lblEsterno.Size = New System.Drawing.Size(75, 17)
        Me.lblEsterno.TabIndex = 1
        Me.lblEsterno.Text = "ESTERNO"
        '
        'lblInterno
        '
        Me.lblInterno.AutoSize = True
        Me.lblInterno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInterno.Location = New System.Drawing.Point(16, 32)
        Me.lblInterno.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInterno.Name = "lblInterno"
        Me.lblInterno.Size = New System.Drawing.Size(70, 17)
        Me.lblInterno.TabIndex = 0
        Me.lblInterno.Text = "INTERNO"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "pdf"
        Me.SaveFileDialog.FileName = "Documento.pdf"
        Me.SaveFileDialog.Filter = "File pdf (*.pdf)|*.pdf"
        '
        'grpAcustica
        '
        Me.grpAcustica.Controls.Add(Me.txtPotereFonoisolante)
        Me.grpAcustica.Controls.Add(Me.lblPotereFonoisolante)
        Me.grpAcustica.Controls.Add(Me.lblAcustica)
        Me.grpAcustica.Controls.Add(Me.cmbAcustica)
        Me.grpAcustica.Controls.Add(Me.txtMassa)
        Me.grpAcustica.Controls.Add(Me.lblMassa)
        Me.grpAcustica.Location = New System.Drawing.Point(80, 783)
        Me.grpAcustica.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpAcustica.Name = "grpAcustica"
        Me.grpAcustica.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.grpAcustica.Size = New System.Drawing.Size(611, 105)
        Me.grpAcustica.TabIndex = 24
        Me.grpAcustica.TabStop = False
        Me.grpAcustica.Text = "Potere Fonoisolante Pannello"
        '
        'txtPotereFonoisolante
        '
        Me.txtPotereFonoisolante.Location = New System.Drawing.Point(535, 73)
        Me.txtPotereFonoisolante.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPotereFonoisolante.Name = "txtPotereFonoisolante"
        Me.txtPotereFonoisolante.Size = New System.Drawing.Size(64, 22)
        Me.txtPotereFonoisolante.TabIndex = 74
        Me.txtPotereFonoisolante.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPotereFonoisolante
        '
        Me.lblPotereFonoisolante.AutoSize = True
        Me.lblPotereFonoisolante.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPotereFonoisolante.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPotereFonoisolante.Location = New System.Drawing.Point(303, 78)
        Me.lblPotereFonoisolante.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPotereFonoisolante.Name = "lblPotereFonoisolante"
        Me.lblPotereFonoisolante.Size = New System.Drawing.Size(211, 17)
        Me.lblPotereFonoisolante.TabIndex = 73
        Me.lblPotereFonoisolante.Text = "Potere fonoisolante Rw (db)"
        '
        'lblAcustica
        '
        Me.lblAcustica.AutoSize = True
        Me.lblAcustica.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAcustica.Location = New System.Drawing.Point(19, 32)
        Me.lblAcustica.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAcustica.Name = "lblAcustica"
        Me.lblAcustica.Size = New System.Drawing.Size(285, 17)
        Me.lblAcustica.TabIndex = 72
        Me.lblAcustica.Text = "Formulazione della legge di massa utilizzata"
        '
        'cmbAcustica
        '
        Me.cmbAcustica.FormattingEnabled = True
        Me.cmbAcustica.Items.AddRange(New Object() {"I.E.N. G. Ferraris", "C.E.N.", "Onorm - Austria", "A.F.N.O.R. - Francia", "B.S.I. - Gran Bretagna", "D.I.N. - Germania", "UNI/TR 11175:2005 - Prospetto A.1", "Non calcolare"})
        Me.cmbAcustica.Location = New System.Drawing.Point(311, 27)
        Me.cmbAcustica.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbAcustica.Name = "cmbAcustica"
        Me.cmbAcustica.Size = New System.Drawing.Size(288, 24)
        Me.cmbAcustica.TabIndex = 71
        '
        'txtMassa
        '
        Me.txtMassa.Enabled = False
        Me.txtMassa.Location = New System.Drawing.Point(205, 74)
        Me.txtMassa.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtMassa.Name = "txtMassa"
        Me.txtMassa.Size = New System.Drawing.Size(64, 22)
        Me.txtMassa.TabIndex = 70
        Me.txtMassa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMassa
        '
        Me.lblMassa.AutoSize = True
        Me.lblMassa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMassa.Location = New System.Drawing.Point(19, 78)
        Me.lblMassa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMassa.Name = "lblMassa"
        Me.lblMassa.Size = New System.Drawing.Size(177, 17)
        Me.lblMassa.TabIndex = 1
        Me.lblMassa.Text = "Massa superficiale (kg/mq)"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1355, 903)
        Me.Controls.Add(Me.grpAcustica)
        Me.Controls.Add(Me.butSalva1)
        Me.Controls.Add(Me.butCalcola2)
        Me.Controls.Add(Me.butCalcola1)
        Me.Controls.Add(Me.butSalva2)
        Me.Controls.Add(Me.grpTrasmittanza)
        Me.Controls.Add(Me.grpCorrezione)
        Me.Controls.Add(Me.grpGeometriaPonti)
        Me.Controls.Add(Me.grpStratigrafiaPonti)
        Me.Controls.Add(Me.grpGeometria)
        Me.Controls.Add(Me.pctPannello)
        Me.Controls.Add(Me.grpStratigrafiaCordolature)
        Me.Controls.Add(Me.grpStratigrafiaPannello)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmMain"
        Me.Text = "Calcolo Trasmittanza Pannelli Prefabbricati"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpTrasmittanza.ResumeLayout(False)
        Me.grpTrasmittanza.PerformLayout()
        Me.grpCorrezione.ResumeLayout(False)
        Me.grpCorrezione.PerformLayout()
        Me.grpGeometriaPonti.ResumeLayout(False)
        Me.grpGeometriaPonti.PerformLayout()
        CType(Me.numLarghezzaPonti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpessoreIpe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAltezzaPonti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPontiTermici, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStratigrafiaPonti.ResumeLayout(False)
        Me.grpStratigrafiaPonti.PerformLayout()
        Me.grpGeometria.ResumeLayout(False)
        Me.grpGeometria.PerformLayout()
        CType(Me.numLarghezzaNervatureVerticali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLarghezzaCordolatureVerticali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLarghezzaNervatureOrizzontali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNervatureVerticali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNervatureOrizzontali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLarghezzaCordolatureOrizzontali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAltezzaPannello, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLarghezzaPannello, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPannello, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStratigrafiaCordolature.ResumeLayout(False)
        Me.grpStratigrafiaCordolature.PerformLayout()
        Me.grpStratigrafiaPannello.ResumeLayout(False)
        Me.grpStratigrafiaPannello.PerformLayout()
        CType(Me.numSpessore5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpessore4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpessore3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpessore2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpessore1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAcustica.ResumeLayout(False)
        Me.grpAcustica.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
