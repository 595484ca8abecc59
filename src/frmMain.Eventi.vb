' Reacts to edits on the form by filling material values for layers two to five, copying layer
' conductivities and names into the Cordolature and Ponti boxes, and recalculating. Strato2 to
' Strato5 each read their layer's combo box, write fixed text values into that layer's boxes, and
' then lock or unlock the conductivity box by the state of the layer's check box. Handlers for
' numeric fields, combos and check boxes end by calling Trasmittanza, several after Correzione,
' and those that change panel geometry first repaint pctPannello. A write inside one handler can
' raise another control's event, so Trasmittanza may run more than once for a single edit. The
' Start flag stops the check box and rdbTermico handlers from recalculating while it is False.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the chosen layer-two material to two conductivity strings plus 10 for txtM2; the
    ''' Integer 10 becomes the text "10" by implicit conversion to String.
    ''' </summary>
    Private Sub Strato2()
        Select Case cmbStrato2.Text
            Case "Polistirene espanso 15 kg/mc"
                txtLambdaM2.Text = "0,041"
                txtM2.Text = 10
                ' Writing txtLambda2 raises txtLambda2_TextChanged when the text differs; with
                ' chkUni2 checked that handler skips Trasmittanza and leaves the recalculation to
                ' the caller.
                txtLambda2.Text = "0,045"
            Case "Polistirene espanso 20 kg/mc"
                txtLambdaM2.Text = "0,037"
                txtM2.Text = 10
                txtLambda2.Text = "0,041"
            Case "Polistirene espanso 25 kg/mc"
                txtLambdaM2.Text = "0,036"
                txtM2.Text = 10
                txtLambda2.Text = "0,040"
            Case "Polistirene espanso 30 kg/mc"
                txtLambdaM2.Text = "0,036"
                txtM2.Text = 10
                txtLambda2.Text = "0,040"
            ' Any other text, an empty combo included, clears the table fields but leaves
            ' txtLambda2 holding its previous value.
            Case Else
                txtLambdaM2.Text = ""
                txtM2.Text = ""
        End Select

        ' Checked: the box is locked only when a table value was found, e.g. "Polistirene espanso
        ' 20 kg/mc" puts "0,037" in txtLambdaM2 and disables txtLambda2, while an unlisted entry
        ' leaves txtLambdaM2 empty and the box editable. Unchecked: the table fields are blanked
        ' and txtLambda2 stays editable, keeping whatever the Select wrote.
        If chkUni2.Checked = True Then
            chkUni2.Text = "UNI 10351"
            If txtLambdaM2.Text = "" Then
                txtLambda2.Enabled = True
            Else
                txtLambda2.Enabled = False
            End If
        Else
            chkUni2.Text = "Certificato"
            txtLambdaM2.Text = ""
            txtM2.Text = ""
            txtLambda2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same logic as Strato2 for layer three, with the same four entries and values.
    ''' </summary>
    Private Sub Strato3()
        Select Case cmbStrato3.Text
            Case "Polistirene espanso 15 kg/mc"
                txtLambdaM3.Text = "0,041"
                txtM3.Text = 10
                txtLambda3.Text = "0,045"
            Case "Polistirene espanso 20 kg/mc"
                txtLambdaM3.Text = "0,037"
                txtM3.Text = 10
                txtLambda3.Text = "0,041"
            Case "Polistirene espanso 25 kg/mc"
                txtLambdaM3.Text = "0,036"
                txtM3.Text = 10
                txtLambda3.Text = "0,040"
            Case "Polistirene espanso 30 kg/mc"
                txtLambdaM3.Text = "0,036"
                txtM3.Text = 10
                txtLambda3.Text = "0,040"
            Case Else
                txtLambdaM3.Text = ""
                txtM3.Text = ""
        End Select

        If chkUni3.Checked = True Then
            chkUni3.Text = "UNI 10351"
            If txtLambdaM3.Text = "" Then
                txtLambda3.Enabled = True
            Else
                txtLambda3.Enabled = False
            End If
        Else
            chkUni3.Text = "Certificato"
            txtLambdaM3.Text = ""
            txtM3.Text = ""
            txtLambda3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for layer four with three "Cls pareti esterne" entries and 25 in txtM4, e.g.
    ''' the 2200 entry gives "1,290" in txtLambdaM4 and "1,613" in txtLambda4.
    ''' </summary>
    Private Sub Strato4()
        Select Case cmbStrato4.Text
            Case "Cls pareti esterne 2000 kg/mc"
                txtLambdaM4.Text = "1,010"
                txtM4.Text = 25
                txtLambda4.Text = "1,263"
            Case "Cls pareti esterne 2200 kg/mc"
                txtLambdaM4.Text = "1,290"
                txtM4.Text = 25
                txtLambda4.Text = "1,613"
            Case "Cls pareti esterne 2400 kg/mc"
                txtLambdaM4.Text = "1,660"
                txtM4.Text = 25
                txtLambda4.Text = "2,075"
            Case Else
                txtLambdaM4.Text = ""
                txtM4.Text = ""
        End Select

        If chkuni4.Checked = True Then
            chkuni4.Text = "UNI 10351"
            If txtLambdaM4.Text = "" Then
                txtLambda4.Enabled = True
            Else
                txtLambda4.Enabled = False
            End If
        Else
            chkuni4.Text = "Certificato"
            txtLambdaM4.Text = ""
            txtM4.Text = ""
            txtLambda4.Enabled = True
        End If
    End Sub

    Private Sub Strato5()
        Select Case cmbStrato5.Text
            Case "Cls pareti esterne 2000 kg/mc"
                txtLambdaM5.Text = "1,010"
                txtM5.Text = 25
                txtLambda5.Text = "1,263"
            Case "Cls pareti esterne 2200 kg/mc"
                txtLambdaM5.Text = "1,290"
                txtM5.Text = 25
                txtLambda5.Text = "1,613"
            Case "Cls pareti esterne 2400 kg/mc"
                txtLambdaM5.Text = "1,660"
                txtM5.Text = 25
                txtLambda5.Text = "2,075"
            ' Granito and Marmo set only txtLambda5 and leave txtLambdaM5 and txtM5 empty.
            Case "Granito"
                txtLambdaM5.Text = ""
                txtM5.Text = ""
                txtLambda5.Text = "3,200"
            Case "Marmo"
                txtLambdaM5.Text = ""
                txtM5.Text = ""
                txtLambda5.Text = "2,900"
            Case Else
                txtLambdaM5.Text = ""
                txtM5.Text = ""
        End Select

        If chkUni5.Checked = True Then
            chkUni5.Text = "UNI 10351"
            ' Because Granito and Marmo leave txtLambdaM5 empty, the empty test alone would unlock
            ' their box; the two name checks keep txtLambda5 locked for them while the box is
            ' checked.
            If txtLambdaM5.Text = "" And cmbStrato5.Text <> "Granito" And cmbStrato5.Text <> "Marmo" Then
                txtLambda5.Enabled = True
            Else
                txtLambda5.Enabled = False
            End If
        Else
            chkUni5.Text = "Certificato"
            txtLambdaM5.Text = ""
            txtM5.Text = ""
            txtLambda5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each check box re-runs its layer's Strato method so the caption, table fields and lock state
    ''' follow the new state; recalculation waits for Start, so toggles made while Start is False
    ''' only update the layer.
    ''' </summary>
    Private Sub chkUni1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUni1.CheckedChanged
        Strato1()
        If Start = True Then Trasmittanza()
    End Sub

    Private Sub chkUni2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUni2.CheckedChanged
        Strato2()
        If Start = True Then Trasmittanza()
    End Sub

    Private Sub chkUni3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUni3.CheckedChanged
        Strato3()
        If Start = True Then Trasmittanza()
    End Sub

    Private Sub chkuni4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkuni4.CheckedChanged
        Strato4()
        If Start = True Then Trasmittanza()
    End Sub

    Private Sub chkUni5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUni5.CheckedChanged
        Strato5()
        If Start = True Then Trasmittanza()
    End Sub

    ''' <summary>
    ''' Layer one's conductivity is mirrored into txtCordolature1, txtPonti1 and txtPonti2;
    ''' txtCordolature2 follows layer one only while rdbTermico is unchecked, otherwise
    ''' txtLambda2_TextChanged feeds it.
    ''' </summary>
    Private Sub txtLambda1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLambda1.TextChanged
        txtCordolature1.Text = txtLambda1.Text
        txtPonti1.Text = txtLambda1.Text
        txtPonti2.Text = txtLambda1.Text
        If rdbTermico.Checked = False Then txtCordolature2.Text = txtLambda1.Text
        ' Recalculates only while chkUni1 is unchecked; when it is checked, the cmbStrato1 and
        ' chkUni1 handlers call Trasmittanza themselves after updating the layer.
        If chkUni1.Checked = False Then Trasmittanza()
    End Sub

    Private Sub txtLambda2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLambda2.TextChanged
        ' Mirror of the rule in txtLambda1_TextChanged, so at any time only one of the two layers
        ' drives txtCordolature2.
        If rdbTermico.Checked = True Then txtCordolature2.Text = txtLambda2.Text
        If chkUni2.Checked = False Then Trasmittanza()
    End Sub

    Private Sub txtLambda3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLambda3.TextChanged
        If chkUni3.Checked = False Then Trasmittanza()
    End Sub

    ''' <summary>
    ''' Layer four feeds the third and fourth Cordolature and Ponti boxes, and layer five below
    ''' feeds the fifth pair; layer three feeds none.
    ''' </summary>
    Private Sub txtLambda4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLambda4.TextChanged
        txtCordolature3.Text = txtLambda4.Text
        txtCordolature4.Text = txtLambda4.Text
        txtPonti3.Text = txtLambda4.Text
        txtPonti4.Text = txtLambda4.Text
        If chkuni4.Checked = False Then Trasmittanza()
    End Sub

    Private Sub txtLambda5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLambda5.TextChanged
        txtCordolature5.Text = txtLambda5.Text
        txtPonti5.Text = txtLambda5.Text
        If chkUni5.Checked = False Then Trasmittanza()
    End Sub

    ''' <summary>
    ''' The fixing area is (numAltezzaPonti × numSpessoreIpe) / 10 on Decimal values, e.g. 30 and 20
    ''' give 60, written as text; the panel's own size does not enter it. Correzione runs before
    ''' Trasmittanza here and in every other handler that calls both.
    ''' </summary>
    Private Sub numLarghezzaPannello_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLarghezzaPannello.ValueChanged
        ' Refresh repaints the panel picture synchronously, so the drawing matches the new size
        ' before the recalculation runs.
        pctPannello.Refresh()
        txtAreaFissaggio.Text = (numAltezzaPonti.Value * numSpessoreIpe.Value) / 10
        Correzione()
        Trasmittanza()
    End Sub

    Private Sub numAltezzaPannello_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAltezzaPannello.ValueChanged
        pctPannello.Refresh()
        txtAreaFissaggio.Text = (numAltezzaPonti.Value * numSpessoreIpe.Value) / 10
        Correzione()
        Trasmittanza()
    End Sub

    ''' <summary>
    ''' Joint and rib changes only repaint and recalculate; they leave txtAreaFissaggio and
    ''' Correzione untouched.
    ''' </summary>
    Private Sub numLarghezzaCordolatureOrizzontali_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLarghezzaCordolatureOrizzontali.ValueChanged
        pctPannello.Refresh()
        Trasmittanza()
    End Sub

    Private Sub numLarghezzaCordolatureVerticali_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLarghezzaCordolatureVerticali.ValueChanged
        pctPannello.Refresh()
        Trasmittanza()
    End Sub

    Private Sub numNervatureOrizzontali_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numNervatureOrizzontali.ValueChanged
        pctPannello.Refresh()
        Trasmittanza()
    End Sub

    Private Sub numNervatureVerticali_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numNervatureVerticali.ValueChanged
        pctPannello.Refresh()
        Trasmittanza()
    End Sub

    Private Sub numLarghezzaNervatureOrizzontali_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLarghezzaNervatureOrizzontali.ValueChanged
        pctPannello.Refresh()
        ' Horizontal rib width is forced into numAltezzaPonti; when the value changes,
        ' numAltezzaPonti_ValueChanged recomputes the area, Correzione and Trasmittanza, so
        ' Trasmittanza runs twice. A value outside numAltezzaPonti's Minimum–Maximum range throws
        ' ArgumentOutOfRangeException.
        numAltezzaPonti.Value = numLarghezzaNervatureOrizzontali.Value
        Trasmittanza()
    End Sub

    Private Sub numLarghezzaNervatureVerticali_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLarghezzaNervatureVerticali.ValueChanged
        pctPannello.Refresh()
        ' Vertical rib width is forced into numLarghezzaPonti, whose handler recalculates once
        ' more when the value changes; the same range rule applies to numLarghezzaPonti.
        numLarghezzaPonti.Value = numLarghezzaNervatureVerticali.Value
        Trasmittanza()
    End Sub

    ''' <summary>
    ''' numPontiTermici, numAltezzaPonti and numSpessoreIpe all refresh the fixing area and
    ''' Correzione but do not repaint pctPannello.
    ''' </summary>
    Private Sub numPontiTermici_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPontiTermici.ValueChanged
        txtAreaFissaggio.Text = (numAltezzaPonti.Value * numSpessoreIpe.Value) / 10
        Correzione()
        Trasmittanza()
    End Sub

    Private Sub numAltezzaPonti_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAltezzaPonti.ValueChanged
        txtAreaFissaggio.Text = (numAltezzaPonti.Value * numSpessoreIpe.Value) / 10
        Correzione()
        Trasmittanza()
    End Sub

    ''' <summary>
    ''' numLarghezzaPonti is not part of the fixing-area product, so only Trasmittanza runs.
    ''' </summary>
    Private Sub numLarghezzaPonti_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLarghezzaPonti.ValueChanged
        Trasmittanza()
    End Sub

    Private Sub numSpessoreIpe_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpessoreIpe.ValueChanged
        txtAreaFissaggio.Text = (numAltezzaPonti.Value * numSpessoreIpe.Value) / 10
        Correzione()
        Trasmittanza()
    End Sub

    ''' <summary>
    ''' Layer thicknesses feed only Trasmittanza, with no Strato or Correzione step.
    ''' </summary>
    Private Sub numSpessore1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpessore1.ValueChanged
        Trasmittanza()
    End Sub

    Private Sub numSpessore2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpessore2.ValueChanged
        Trasmittanza()
    End Sub

    Private Sub numSpessore3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpessore3.ValueChanged
        Trasmittanza()
    End Sub

    Private Sub numSpessore4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpessore4.ValueChanged
        Trasmittanza()
    End Sub

    Private Sub numSpessore5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpessore5.ValueChanged
        Trasmittanza()
    End Sub

    ''' <summary>
    ''' Strato1 runs first so layer one's fields are current before the labels are copied and
    ''' Trasmittanza runs; lblCordolature2 follows layer one only while rdbTermico is unchecked, the
    ''' same rule as the txtLambda1 handler.
    ''' </summary>
    Private Sub cmbStrato1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStrato1.SelectedIndexChanged
        Strato1()
        lblCordolature1.Text = cmbStrato1.Text
        lblPonti1.Text = cmbStrato1.Text
        lblPonti2.Text = cmbStrato1.Text
        If rdbTermico.Checked = False Then lblCordolature2.Text = cmbStrato1.Text
        Trasmittanza()
    End Sub

    Private Sub cmbStrato2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStrato2.SelectedIndexChanged
        Strato2()
        ' With rdbTermico checked the second Cordolature label follows layer two instead of layer
        ' one.
        If rdbTermico.Checked = True Then lblCordolature2.Text = cmbStrato2.Text
        Trasmittanza()
    End Sub

    Private Sub cmbStrato3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStrato3.SelectedIndexChanged
        ' Layer three has no label copies, so only the layer values and the result change.
        Strato3()
        Trasmittanza()
    End Sub

    Private Sub cmbStrato4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStrato4.SelectedIndexChanged
        Strato4()
        ' Layer four's name goes to the same four boxes that txtLambda4_TextChanged fills with its
        ' conductivity.
        lblCordolature3.Text = cmbStrato4.Text
        lblCordolature4.Text = cmbStrato4.Text
        lblPonti3.Text = cmbStrato4.Text
        lblPonti4.Text = cmbStrato4.Text
        Trasmittanza()
    End Sub

    Private Sub cmbStrato5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStrato5.SelectedIndexChanged
        Strato5()
        lblCordolature5.Text = cmbStrato5.Text
        lblPonti5.Text = cmbStrato5.Text
        Trasmittanza()
    End Sub

    ''' <summary>
    ''' chkCorrezione re-runs Correzione ahead of Trasmittanza, while chkMedia below triggers only
    ''' Trasmittanza.
    ''' </summary>
    Private Sub chkCorrezione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCorrezione.CheckedChanged
        Correzione()
        Trasmittanza()
    End Sub

    Private Sub chkMedia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMedia.CheckedChanged
        Trasmittanza()
    End Sub

    Private Sub butSalva1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSalva1.Click
        ' Recalculates before asking for a file, so the form shows current results even when the
        ' dialog is cancelled; any result other than OK exits without saving.
        Trasmittanza()
        If SaveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The handler is armed only after the dialog, so only errors from Salva are caught. They
        ' end the click at label 10 with a message.
        On Error GoTo 10
        Salva()
        Exit Sub
10:
        MsgBox("Salvataggio non riuscito: " & Err.Description, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' Same flow as butSalva1_Click on the same SaveFileDialog instance; here too the error handler
    ''' covers only Salva.
    ''' </summary>
    Private Sub butSalva2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSalva2.Click
        Trasmittanza()
        If SaveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        On Error GoTo 10
        Salva()
        Exit Sub
10:
        MsgBox("Salvataggio non riuscito: " & Err.Description, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' The Calcola buttons force a recalculation without changing any input.
    ''' </summary>
    Private Sub butCalcola1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcola1.Click
        Trasmittanza()
    End Sub

    Private Sub butCalcola2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcola2.Click
        Trasmittanza()
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking; once Start is True it always copies layer two into the
    ''' second Cordolature label and box, whatever the new state, and the layer-one copy comes from
    ''' rdbStandard_CheckedChanged.
    ''' </summary>
    Private Sub rdbTermico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbTermico.CheckedChanged
        If Start = True Then
            lblCordolature2.Text = cmbStrato2.Text
            txtCordolature2.Text = txtLambda2.Text
            Trasmittanza()
        End If
    End Sub

    ''' <summary>
    ''' Unlike rdbTermico's handler this one has no Start guard and also runs on unchecking, copying
    ''' layer one and recalculating each time.
    ''' </summary>
    Private Sub rdbStandard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbStandard.CheckedChanged
        lblCordolature2.Text = cmbStrato1.Text
        txtCordolature2.Text = txtLambda1.Text
        Trasmittanza()
    End Sub

    ''' <summary>
    ''' cmbAcustica drives only Acustica; it never calls Trasmittanza.
    ''' </summary>
    Private Sub cmbAcustica_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAcustica.SelectedIndexChanged
        Acustica()
    End Sub

End Class
