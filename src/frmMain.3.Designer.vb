Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    Friend WithEvents lblLarghezzaCordolatureVerticali As System.Windows.Forms.Label
    Friend WithEvents numLarghezzaNervatureOrizzontali As System.Windows.Forms.NumericUpDown
    Friend WithEvents numNervatureVerticali As System.Windows.Forms.NumericUpDown
    Friend WithEvents numNervatureOrizzontali As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLarghezzaNervatureOrizzontali As System.Windows.Forms.Label
    Friend WithEvents lblNervatureVerticali As System.Windows.Forms.Label
    Friend WithEvents lblNervatureOrizzontali As System.Windows.Forms.Label
    Friend WithEvents numLarghezzaCordolatureOrizzontali As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLarghezzaCordolatureOrizzontali As System.Windows.Forms.Label
    Friend WithEvents numAltezzaPannello As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAltezzaPannello As System.Windows.Forms.Label
    Friend WithEvents numLarghezzaPannello As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLarghezzaPannello As System.Windows.Forms.Label
    Friend WithEvents pctPannello As System.Windows.Forms.PictureBox
    Friend WithEvents grpStratigrafiaCordolature As System.Windows.Forms.GroupBox
    Friend WithEvents txtCordolature5 As System.Windows.Forms.TextBox
    Friend WithEvents txtCordolature4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCordolature3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCordolature2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCordolature1 As System.Windows.Forms.TextBox
    Friend WithEvents lblLambdaCordolature As System.Windows.Forms.Label
    Friend WithEvents lblCordolature5 As System.Windows.Forms.Label
    Friend WithEvents lblCordolature4 As System.Windows.Forms.Label
    Friend WithEvents lblCordolature3 As System.Windows.Forms.Label
    Friend WithEvents lblCordolature2 As System.Windows.Forms.Label
    Friend WithEvents lblCordolature1 As System.Windows.Forms.Label
    Friend WithEvents lblEsternoCordolature As System.Windows.Forms.Label
    Friend WithEvents lblinternoCordolature As System.Windows.Forms.Label
    Friend WithEvents grpStratigrafiaPannello As System.Windows.Forms.GroupBox
    Friend WithEvents rdbTermico As System.Windows.Forms.RadioButton
    Friend WithEvents rdbStandard As System.Windows.Forms.RadioButton
    Friend WithEvents cmbStrato5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStrato4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStrato3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStrato2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStrato1 As System.Windows.Forms.ComboBox
    Friend WithEvents numSpessore5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSpessore4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSpessore3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSpessore2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSpessore1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSpessore As System.Windows.Forms.Label
    Friend WithEvents chkUni5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkuni4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUni3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUni2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUni1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblOrigineDati As System.Windows.Forms.Label
    Friend WithEvents txtM5 As System.Windows.Forms.TextBox
    Friend WithEvents txtLambda5 As System.Windows.Forms.TextBox
    Friend WithEvents txtLambdaM5 As System.Windows.Forms.TextBox
    Friend WithEvents txtM4 As System.Windows.Forms.TextBox
    Friend WithEvents txtLambda4 As System.Windows.Forms.TextBox
    Friend WithEvents txtLambdaM4 As System.Windows.Forms.TextBox
    Friend WithEvents txtM3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLambda3 As System.Windows.Forms.TextBox
#End Region
End Class
