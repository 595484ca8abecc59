' Sets default layer materials and panel geometry when the form loads, draws a scaled outline of
' the panel with its edge bands and ribs, and computes an area-weighted thermal resistance and
' transmittance for a five-layer panel. Load assigns the defaults and then runs Correzione and
' Trasmittanza. Trasmittanza reads the numeric controls and the per-layer text boxes and writes
' each area, fraction and bound into a text box. Later steps read those text boxes back, so
' numbers pass through string conversion between stages. Trasmittanza finishes by calling
' Acustica, and the paint handler reads the same geometry controls but keeps no state.
Imports System.Drawing.Drawing2D

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Start stays False while defaults are assigned and becomes True only after the first
        ' Correzione and Trasmittanza run.
        Start = False

        cmbStrato1.SelectedItem = "Cls pareti interne 2400 kg/mc"
        cmbStrato2.SelectedItem = "Polistirene espanso 20 kg/mc"
        cmbStrato3.SelectedItem = "Polistirene espanso 15 kg/mc"
        cmbStrato4.SelectedItem = "Cls pareti esterne 2400 kg/mc"
        cmbStrato5.SelectedItem = "Granito"

        cmbAcustica.SelectedItem = "UNI/TR 11175:2005 - Prospetto A.1"

        numSpessore1.Value = 5
        numSpessore2.Value = 5
        numSpessore3.Value = 10
        numSpessore4.Value = 3
        numSpessore5.Value = 3

        numLarghezzaPannello.Value = 800
        numAltezzaPannello.Value = 250

        numLarghezzaCordolatureOrizzontali.Value = 15
        numLarghezzaCordolatureVerticali.Value = 15
        numNervatureOrizzontali.Value = 0
        numNervatureVerticali.Value = 4
        numLarghezzaNervatureOrizzontali.Value = 10
        numLarghezzaNervatureVerticali.Value = 10

        numPontiTermici.Value = 8
        numAltezzaPonti.Value = 20
        numSpessoreIpe.Value = 5.6D
        ' With the defaults this gives 20 * 5.6 / 10 = 11.2, and the Decimal result is converted
        ' to text implicitly.
        txtAreaFissaggio.Text = numAltezzaPonti.Value * numSpessoreIpe.Value / 10

        ' Correzione runs first because Trasmittanza adds txtCorrezione into the final result.
        Correzione()
        Trasmittanza()

        Start = True

    End Sub

    Private Sub pctPannello_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctPannello.Paint
        Dim p As New Pen(Color.Black)
        Dim lP, aP As Single
        Dim f As Single
        Dim r As Integer
        ' The scale f below fits the panel plus 100 units of margin each way into the picture box
        ' by taking the tighter ratio; for a 400 x 200 box and the 800 x 250 default, 900/400 =
        ' 2.25 beats 350/200 = 1.75, so f = 400/900 ≈ 0.444.
        p.DashStyle = DashStyle.Dash

        '    setto il campo da disegnare
        f = If((numLarghezzaPannello.Value + 100) / pctPannello.Width > (numAltezzaPannello.Value + 100) / pctPannello.Height, pctPannello.Width / (numLarghezzaPannello.Value + 100), pctPannello.Height / (numAltezzaPannello.Value + 100))

        ' Both rectangles are centred, e.g. x = (400 - 800 * 0.444) / 2 ≈ 22.2; the dashed one is
        ' the inner area left after removing an edge band on each side.
        e.Graphics.DrawRectangle(Pens.Black, (pctPannello.Width - numLarghezzaPannello.Value * f) / 2, (pctPannello.Height - numAltezzaPannello.Value * f) / 2, numLarghezzaPannello.Value * f, numAltezzaPannello.Value * f)
        e.Graphics.DrawRectangle(p, (pctPannello.Width - (numLarghezzaPannello.Value - numLarghezzaCordolatureVerticali.Value * 2) * f) / 2, (pctPannello.Height - (numAltezzaPannello.Value - numLarghezzaCordolatureOrizzontali.Value * 2) * f) / 2, (numLarghezzaPannello.Value - numLarghezzaCordolatureVerticali.Value * 2) * f, (numAltezzaPannello.Value - numLarghezzaCordolatureOrizzontali.Value * 2) * f)

        ' lP is the width of each bay between vertical ribs, so the defaults give (800 - 2*15 -
        ' 4*10) / (4 + 1) = 146; aP is the row height, (250 - 30 - 0) / 1 = 220.
        lP = numLarghezzaPannello.Value - 2 * numLarghezzaCordolatureVerticali.Value - numNervatureVerticali.Value * numLarghezzaNervatureVerticali.Value
        lP /= numNervatureVerticali.Value + 1
        aP = numAltezzaPannello.Value - 2 * numLarghezzaCordolatureOrizzontali.Value - numNervatureOrizzontali.Value * numLarghezzaNervatureOrizzontali.Value
        aP /= numNervatureOrizzontali.Value + 1

        ' Rib r starts after r bays and r - 1 earlier ribs from the inner top edge and spans the
        ' full inner width; with zero ribs the body never runs.
        For r = 1 To numNervatureOrizzontali.Value
            e.Graphics.DrawRectangle(p, (pctPannello.Width - (numLarghezzaPannello.Value - numLarghezzaCordolatureVerticali.Value * 2) * f) / 2, (pctPannello.Height - (numAltezzaPannello.Value - numLarghezzaCordolatureOrizzontali.Value * 2) * f) / 2 + r * aP * f + (r - 1) * numLarghezzaNervatureOrizzontali.Value * f, (numLarghezzaPannello.Value - numLarghezzaCordolatureVerticali.Value * 2) * f, numLarghezzaNervatureOrizzontali.Value * f)
        Next

        ' Vertical ribs follow the same rule across the width, so the first one starts at the
        ' inner left edge plus 146 * f.
        For r = 1 To numNervatureVerticali.Value
            e.Graphics.DrawRectangle(p, (pctPannello.Width - (numLarghezzaPannello.Value - numLarghezzaCordolatureVerticali.Value * 2) * f) / 2 + r * lP * f + (r - 1) * numLarghezzaNervatureVerticali.Value * f, (pctPannello.Height - (numAltezzaPannello.Value - numLarghezzaCordolatureOrizzontali.Value * 2) * f) / 2, numLarghezzaNervatureVerticali.Value * f, (numAltezzaPannello.Value - numLarghezzaCordolatureOrizzontali.Value * 2) * f)
        Next
        ' Only the pen created here is disposed, because Pens.Black is a shared stock pen.
        p.Dispose()

    End Sub

    ''' <summary>
    ''' Each result is written to a text box and read back by later steps, so values are formatted
    ''' and parsed with the current culture between stages.
    ''' </summary>
    Private Sub Trasmittanza()

        Dim TkPrincipale As Double
        Dim TkCordolature As Double
        Dim TkPonti As Double
        Dim TkLimiteSuperiore As Double
        Dim TkLimiteInferiore1 As Double
        Dim TkLimiteInferiore2 As Double
        Dim TkLimiteInferiore3 As Double
        Dim TkLimiteInferiore4 As Double
        Dim TkLimiteInferiore5 As Double

        '    calcolo l'area del pannello
        txtAreaTotale.Text = numLarghezzaPannello.Value * numAltezzaPannello.Value / 100 / 100
        ' Lengths are divided by 100 twice, as for the total above; the defaults give 800 * 250 /
        ' 10000 = 20.
        txtAreaPonti.Text = numPontiTermici.Value * numAltezzaPonti.Value * numLarghezzaPonti.Value / 100 / 100
        ' Top and bottom bands run the full width, but side bands cover only the height between
        ' them, so corners count once: 2.4 + 0.66 = 3.06 by default.
        txtAreaCordolature.Text = numLarghezzaPannello.Value * numLarghezzaCordolatureOrizzontali.Value * 2 / 100 / 100 + (numAltezzaPannello.Value - 2 * numLarghezzaCordolatureOrizzontali.Value) * numLarghezzaCordolatureVerticali.Value * 2 / 100 / 100
        ' Using += on the Text and a number adds numerically because VB converts the string to
        ' Double; by default the horizontal ribs add 0 and the vertical ribs add 4*10*220/10000 =
        ' 0.88, for 3.94.
        txtAreaCordolature.Text += numNervatureOrizzontali.Value * numLarghezzaNervatureOrizzontali.Value * (numLarghezzaPannello.Value - 2 * numLarghezzaCordolatureVerticali.Value) / 100 / 100
        txtAreaCordolature.Text += numNervatureVerticali.Value * numLarghezzaNervatureVerticali.Value * (numAltezzaPannello.Value - 2 * numLarghezzaCordolatureOrizzontali.Value) / 100 / 100

        ' Rib crossings counted in both rib terms are removed once, and the bridge area is taken
        ' out of the band area.
        txtAreaCordolature.Text = txtAreaCordolature.Text - txtAreaPonti.Text - numNervatureOrizzontali.Value * numNervatureVerticali.Value * (numLarghezzaNervatureOrizzontali.Value * numLarghezzaNervatureVerticali.Value / 100 / 100)

        ' The bridge area was already subtracted from the bands, so it cancels here, and the
        ' defaults give 20 - 3.94 = 16.06 for any bridge area.
        txtAreaPrincipale.Text = txtAreaTotale.Text - txtAreaCordolature.Text - txtAreaPonti.Text

        '    calcolo le aree relative
        txtRelativaTotale.Text = "1,00"
        ' The three fractions sum to 1 because the three areas sum to the total.
        txtRelativaPonti.Text = txtAreaPonti.Text / txtAreaTotale.Text
        txtRelativaCordolature.Text = txtAreaCordolature.Text / txtAreaTotale.Text
        txtRelativaPrincipale.Text = txtAreaPrincipale.Text / txtAreaTotale.Text

        ' Each full-thickness path is a series sum of thickness / 100 divided by that column's
        ' text box value, bracketed by the constants 0.13 and 0.04; for example, 5 with a value of
        ' 2 contributes 0.025.
        TkPrincipale = 0.13 + numSpessore1.Value / 100 / txtLambda1.Text + numSpessore2.Value / 100 / txtLambda2.Text + numSpessore3.Value / 100 / txtLambda3.Text + numSpessore4.Value / 100 / txtLambda4.Text + numSpessore5.Value / 100 / txtLambda5.Text + 0.04
        TkCordolature = 0.13 + numSpessore1.Value / 100 / txtCordolature1.Text + numSpessore2.Value / 100 / txtCordolature2.Text + numSpessore3.Value / 100 / txtCordolature3.Text + numSpessore4.Value / 100 / txtCordolature4.Text + numSpessore5.Value / 100 / txtCordolature5.Text + 0.04
        TkPonti = 0.13 + numSpessore1.Value / 100 / txtPonti1.Text + numSpessore2.Value / 100 / txtPonti2.Text + numSpessore3.Value / 100 / txtPonti3.Text + numSpessore4.Value / 100 / txtPonti4.Text + numSpessore5.Value / 100 / txtPonti5.Text + 0.04

        ' The upper bound combines the three paths in parallel, weighted by area fraction: 1 /
        ' Σ(fraction / resistance).
        TkLimiteSuperiore = 1 / (txtRelativaPrincipale.Text / TkPrincipale + txtRelativaCordolature.Text / TkCordolature + txtRelativaPonti.Text / TkPonti)
        txtLimiteSuperiore.Text = TkLimiteSuperiore

        ' When checked, the lower bound is copied from the upper, so the error computed later
        ' comes out zero.
        If chkMedia.Checked = False Then

            ' Each layer combines its three materials in parallel by area fraction before the
            ' layers are summed.
            TkLimiteInferiore1 = 1 / (txtRelativaPrincipale.Text / (numSpessore1.Value / 100 / txtLambda1.Text) + txtRelativaCordolature.Text / (numSpessore1.Value / 100 / txtCordolature1.Text) + txtRelativaPonti.Text / (numSpessore1.Value / 100 / txtPonti1.Text))
            TkLimiteInferiore2 = 1 / (txtRelativaPrincipale.Text / (numSpessore2.Value / 100 / txtLambda2.Text) + txtRelativaCordolature.Text / (numSpessore2.Value / 100 / txtCordolature2.Text) + txtRelativaPonti.Text / (numSpessore2.Value / 100 / txtPonti2.Text))
            TkLimiteInferiore3 = 1 / (txtRelativaPrincipale.Text / (numSpessore3.Value / 100 / txtLambda3.Text) + txtRelativaCordolature.Text / (numSpessore3.Value / 100 / txtCordolature3.Text) + txtRelativaPonti.Text / (numSpessore3.Value / 100 / txtPonti3.Text))
            TkLimiteInferiore4 = 1 / (txtRelativaPrincipale.Text / (numSpessore4.Value / 100 / txtLambda4.Text) + txtRelativaCordolature.Text / (numSpessore4.Value / 100 / txtCordolature4.Text) + txtRelativaPonti.Text / (numSpessore4.Value / 100 / txtPonti4.Text))
            TkLimiteInferiore5 = 1 / (txtRelativaPrincipale.Text / (numSpessore5.Value / 100 / txtLambda5.Text) + txtRelativaCordolature.Text / (numSpessore5.Value / 100 / txtCordolature5.Text) + txtRelativaPonti.Text / (numSpessore5.Value / 100 / txtPonti5.Text))

            ' TkLimiteSuperiore is reused as scratch to hold the lower bound, the series sum of
            ' the five layer results plus the same constants.
            TkLimiteSuperiore = 0.13 + TkLimiteInferiore1 + TkLimiteInferiore2 + TkLimiteInferiore3 + TkLimiteInferiore4 + TkLimiteInferiore5 + 0.04
            txtLimiteInferiore.Text = TkLimiteSuperiore
        Else
            txtLimiteInferiore.Text = txtLimiteSuperiore.Text
        End If

        '    calcolo la resistenza totale
        TkLimiteSuperiore = txtLimiteInferiore.Text
        ' The total resistance is the mean of the two bounds, both read back from text.
        TkLimiteSuperiore += txtLimiteSuperiore.Text
        txtResistenzaTotale.Text = TkLimiteSuperiore / 2

        '    calcolo l'errore
        txtErrore.Text = ((txtLimiteSuperiore.Text - txtLimiteInferiore.Text) / 2) / txtResistenzaTotale.Text * 100

        ' txtErrore above is half the bound spread as a percentage of that mean, and the gross
        ' transmittance is the mean's reciprocal.
        txtTrasmittanzaLorda.Text = 1 / txtResistenzaTotale.Text
        TkLimiteSuperiore = txtTrasmittanzaLorda.Text

        ' The correction text is converted to Double and added to the gross transmittance.
        TkLimiteSuperiore += txtCorrezione.Text
        txtRisultato.Text = TkLimiteSuperiore

        ' Acustica runs last, after each recalculation.
        Acustica()

    End Sub

End Class
