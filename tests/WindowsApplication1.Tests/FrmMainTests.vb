Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports iTextSharp.text.pdf

' Drives frmMain as a user does; run in the it-IT culture (LANG=it_IT.UTF-8), as the program is.
' Expected figures are worked by hand from UNI EN ISO 6946 and the mass laws, with the default
' panel: 800 x 250 cm, edge beams 15 cm, 4 vertical ribs of 10 cm, 8 bridges 20 x 10 cm, layers
' 5/5/10/3/3 cm with lambda 1,910/0,041/0,045/2,075/3,200 and a thermal-break panel.
Public Class FrmMainTests

    Private Shared Function Apri() As frmMain
        Dim f As New frmMain()
        f.Show()
        Return f
    End Function

    Private Shared Sub Vale(atteso As Double, casella As TextBox, Optional tolleranza As Double = 0.0005)
        Assert.Equal(atteso, CDbl(casella.Text), tolleranza)
    End Sub

    <Fact>
    Public Sub Avvio_CalcolaIlPannelloPredefinito()
        Using f = Apri()
            Assert.Equal("Calcolo Trasmittanza Pannelli Prefabbricati", f.Text)
            ' Areas: 20 m2 in all, bridges 0,16, beams and ribs 3,06 + 0,88 - 0,16 = 3,78.
            Vale(16.06, f.txtAreaPrincipale)
            Vale(2.677, f.txtLimiteSuperiore)
            Vale(1.338, f.txtLimiteInferiore)
            Vale(33.34, f.txtErrore, 0.005)
            ' 6 x 52 x 8 / 20 m2 x 11,2 cm2 / 10000
            Vale(0.14, f.txtCorrezione)
            Vale(0.638, f.txtRisultato)
            ' 266,5 x 0,803 + 505 x 0,189 + 724 x 0,008 kg/m2, and 13,569 ln(m) - 19,312
            Vale(315.24, f.txtMassa, 0.005)
            Vale(58.75, f.txtPotereFonoisolante, 0.01)

            ' The sketch: the middle column of the white picture box crosses the panel's outline.
            Using bmp As New Bitmap(f.pctPannello.Width, f.pctPannello.Height)
                f.pctPannello.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
                Assert.Contains(Color.Black.ToArgb(), Enumerable.Range(0, bmp.Height).Select(Function(y) bmp.GetPixel(bmp.Width \ 2, y).ToArgb()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MaterialiDegliStrati_TabellaECertificato()
        Using f = Apri()
            f.cmbStrato1.SelectedItem = "Cls pareti interne 2000 kg/mc"
            Assert.Equal({"1,010", "15", "1,160"}, {f.txtLambdaM1.Text, f.txtM1.Text, f.txtLambda1.Text})
            Assert.False(f.txtLambda1.Enabled)
            Assert.Equal({"1,160", "1,160", "1,160"}, {f.txtCordolature1.Text, f.txtPonti1.Text, f.txtPonti2.Text})

            f.chkUni1.Checked = False
            Assert.Equal({"Certificato", "", ""}, {f.chkUni1.Text, f.txtLambdaM1.Text, f.txtM1.Text})
            Assert.True(f.txtLambda1.Enabled)
            ' Layer 1 at 0,5 W/mK: 0,05 / 0,5 = 0,1 m2K/W in every zone.
            f.txtLambda1.Text = "0,5"
            Vale(2.8241, f.txtLimiteSuperiore)
            Vale(1.6379, f.txtLimiteInferiore)
        End Using
    End Sub

    <Fact>
    Public Sub GeometriaDelPannello_AreeConIncrociDelleNervature()
        Using f = Apri()
            f.numLarghezzaPannello.Value = 600
            f.numAltezzaPannello.Value = 300
            f.numNervatureOrizzontali.Value = 1
            f.numNervatureVerticali.Value = 2
            ' Beams 1,8 + 0,81, one horizontal rib 10 x 570, two vertical 10 x 270, less the
            ' bridges 0,16 and the two 10 x 10 crossings.
            Vale(18, f.txtAreaTotale)
            Vale(0.16, f.txtAreaPonti)
            Vale(3.54, f.txtAreaCordolature)
            Vale(14.3, f.txtAreaPrincipale)
            Vale(0.7944, f.txtRelativaPrincipale)
            Vale(0.1967, f.txtRelativaCordolature)
            Vale(0.0089, f.txtRelativaPonti)
        End Using
    End Sub

    <Fact>
    Public Sub CorrezioneFissaggio_PontiEOmissione()
        Using f = Apri()
            f.numPontiTermici.Value = 10
            f.numAltezzaPonti.Value = 30
            f.numLarghezzaPonti.Value = 12
            f.numSpessoreIpe.Value = 8
            ' 30 cm x 8 mm = 24 cm2; 6 x 52 x 10 / 20 x 0,0024 = 0,3744
            Vale(24, f.txtAreaFissaggio)
            Vale(0.3744, f.txtCorrezione)
            Vale(0.36, f.txtAreaPonti)
            Vale(0.9284, f.txtRisultato)

            f.chkCorrezione.Checked = True
            Assert.Equal("0,00", f.txtCorrezione.Text)
            Vale(0.554, f.txtRisultato)
        End Using
    End Sub

    <Fact>
    Public Sub LimitiDiResistenza_MediaOmessa()
        Using f = Apri()
            f.chkMedia.Checked = True
            Vale(2.6773, f.txtLimiteInferiore)
            Vale(0, f.txtErrore)
            Vale(2.6773, f.txtResistenzaTotale)
            ' 1 / 2,6773 + 0,1398
            Vale(0.5133, f.txtRisultato)
        End Using
    End Sub

    <Fact>
    Public Sub TipoDiPannello_StratoDellaCordolatura()
        Using f = Apri()
            f.rdbStandard.Checked = True
            Assert.Equal("Cls pareti interne 2400 kg/mc", f.lblCordolature2.Text)
            Assert.Equal("1,910", f.txtCordolature2.Text)
            Vale(1.1255, f.txtLimiteSuperiore)
            ' Beam section: 2400 x 0,10 + 100 + 2400 x 0,16 = 724 kg/m2
            Vale(356.63, f.txtMassa, 0.005)

            f.rdbTermico.Checked = True
            Assert.Equal("Polistirene espanso 20 kg/mc", f.lblCordolature2.Text)
            Assert.Equal("0,041", f.txtCordolature2.Text)
            Vale(315.24, f.txtMassa, 0.005)
        End Using
    End Sub

    <Fact>
    Public Sub Acustica_LeggeDiMassa()
        Using f = Apri()
            ' 37,5 log10(315,2365) - 44
            f.cmbAcustica.SelectedItem = "C.E.N."
            Vale(49.699, f.txtPotereFonoisolante, 0.001)
            f.cmbAcustica.SelectedItem = "Non calcolare"
            Assert.Equal("0", f.txtPotereFonoisolante.Text)
        End Using
    End Sub

    Private Shared Function Report(f As frmMain) As PdfReader
        f.SaveFileDialog.FileName = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
        GetType(frmMain).GetMethod("Salva", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, Nothing)
        Return New PdfReader(f.SaveFileDialog.FileName)
    End Function

    Private Shared Function Testo(pdf As PdfReader) As String
        Dim s As String = ""
        For p = 1 To pdf.NumberOfPages
            s &= System.Text.Encoding.ASCII.GetString(pdf.GetPageContent(p))
        Next
        Return s
    End Function

    ' Clicks the button and answers each modal window it opens, in turn, with that window's
    ' accept (True) or cancel (False) button; returns how many windows were opened.
    Private Shared Function Clic(pulsante As Button, ParamArray risposte() As Boolean) As Integer
        Dim aperte As New List(Of Form)
        Using t As New Timer() With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.Modal AndAlso Not aperte.Contains(o))
                                   If d Is Nothing Then Return
                                   aperte.Add(d)
                                   If aperte.Count <= risposte.Length AndAlso risposte(aperte.Count - 1) Then d.AcceptButton.PerformClick() Else d.CancelButton.PerformClick()
                               End Sub
            t.Start()
            pulsante.PerformClick()
        End Using
        Return aperte.Count
    End Function

    <Fact>
    Public Sub ReportPdf_Salva()
        Using f = Apri()
            Dim pdf = Report(f)
            Assert.True(pdf.NumberOfPages > 0)
            Assert.Equal("File Output Trasmittanza", pdf.Info("Title"))
            Assert.Contains("(Limite superiore della resistenza termica totale: 2,677mqK/W)", Testo(pdf))

            ' Cancel in the dialog writes nothing.
            Dim nome = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
            f.SaveFileDialog.FileName = nome
            Assert.Equal(1, Clic(f.butSalva1, False))
            Assert.False(File.Exists(nome))
            ' A file held open elsewhere can't be written: a message follows the dialog.
            f.SaveFileDialog.OverwritePrompt = False
            Using occupato As New FileStream(nome, FileMode.Create, FileAccess.ReadWrite, FileShare.None)
                Assert.Equal(2, Clic(f.butSalva1, True, True))
            End Using

            ' A layer with no lambda fails the report halfway; the file is still closed.
            f.cmbStrato3.SelectedItem = "Altro"
            f.txtLambda3.Text = ""
            Assert.Throws(Of TargetInvocationException)(Function() Report(f))
            Assert.True(New PdfReader(f.SaveFileDialog.FileName).NumberOfPages > 0)
        End Using
    End Sub

    <Fact>
    Public Sub ReportPdf_OmetteLimiteInferioreEAcustica()
        Using f = Apri()
            Assert.Contains("Potere Fonoisolante del Pannello", Testo(Report(f)))
            f.chkMedia.Checked = True
            f.cmbAcustica.SelectedItem = "Non calcolare"
            Dim s = Testo(Report(f))
            Assert.DoesNotContain("Limite inferiore", s)
            Assert.DoesNotContain("Potere Fonoisolante", s)
        End Using
    End Sub

    <Fact>
    Public Sub StratiAltroEPietre_BloccoDiLambda()
        Using f = Apri()
            ' "Altro" keeps the last lambda and lets the user type it.
            f.cmbStrato1.SelectedItem = "Altro"
            Assert.Equal({"", "1,910"}, {f.txtLambdaM1.Text, f.txtLambda1.Text})
            Assert.True(f.txtLambda1.Enabled)

            ' Stones have no table lambdaM but a fixed lambda, so they stay locked.
            f.cmbStrato5.SelectedItem = "Marmo"
            Assert.Equal("2,900", f.txtLambda5.Text)
            Assert.Equal("2,900", f.txtCordolature5.Text)
            Assert.False(f.txtLambda5.Enabled)
            f.cmbStrato5.SelectedItem = "Altro"
            Assert.True(f.txtLambda5.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LambdaDigitato_AlimentaLaCordolaturaSecondoIlTipo()
        Using f = Apri()
            f.chkUni1.Checked = False
            f.txtLambda1.Text = "0,5"
            Assert.Equal("0,041", f.txtCordolature2.Text)
            f.rdbStandard.Checked = True
            f.txtLambda1.Text = "0,6"
            Assert.Equal("0,6", f.txtCordolature2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Nervature_GuidanoLaGeometriaDeiPonti()
        Using f = Apri()
            f.numLarghezzaNervatureOrizzontali.Value = 12
            Assert.Equal(12D, f.numAltezzaPonti.Value)
            ' 12 cm x 5,6 mm = 6,72 cm2; 6 x 52 x 8 / 20 x 0,000672
            Vale(6.72, f.txtAreaFissaggio)
            Vale(0.0839, f.txtCorrezione)
            f.numLarghezzaNervatureVerticali.Value = 12
            Assert.Equal(12D, f.numLarghezzaPonti.Value)
            ' 8 x 12 x 12 cm2
            Vale(0.1152, f.txtAreaPonti)
        End Using
    End Sub

End Class
