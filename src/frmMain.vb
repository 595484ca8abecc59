' Designer half of the main form: the constructor builds its controls, Dispose releases the
' component container before the base form, and the fields hold the text boxes, labels, group box,
' combo box, save dialog and tooltip.
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose, not from a finalizer, and only if
        ' it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, so the form's own resources are freed even without a
        ' container.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses, and Friend exposes these controls
    ''' to the rest of the assembly.
    ''' </summary>
    Friend WithEvents txtLambdaM3 As System.Windows.Forms.TextBox
    Friend WithEvents txtM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLambda2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLambdaM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtM1 As System.Windows.Forms.TextBox
    Friend WithEvents lblM As System.Windows.Forms.Label
    Friend WithEvents txtLambda1 As System.Windows.Forms.TextBox
    Friend WithEvents lblLambda As System.Windows.Forms.Label
    Friend WithEvents txtLambdaM1 As System.Windows.Forms.TextBox
    Friend WithEvents lblLambdaM As System.Windows.Forms.Label
    Friend WithEvents lblEsterno As System.Windows.Forms.Label
    Friend WithEvents lblInterno As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents grpAcustica As System.Windows.Forms.GroupBox
    Friend WithEvents txtMassa As System.Windows.Forms.TextBox
    Friend WithEvents lblMassa As System.Windows.Forms.Label
    Friend WithEvents lblPotereFonoisolante As System.Windows.Forms.Label
    Friend WithEvents lblAcustica As System.Windows.Forms.Label
    Friend WithEvents cmbAcustica As System.Windows.Forms.ComboBox
    Friend WithEvents txtPotereFonoisolante As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Dim at class level makes this flag private, and it starts as False.
    ''' </summary>
    Dim Start As Boolean
End Class
