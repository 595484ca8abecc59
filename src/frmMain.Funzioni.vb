' Computes a prefabricated concrete panel's surface mass and sound insulation from the form's
' controls, and writes a PDF report of the panel. Acustica maps the layer choices to densities and
' combines them with layer thicknesses and the relative areas of three sections into txtMassa. It
' then applies the chosen mass law to fill txtPotereFonoisolante. Salva reads those boxes, plus
' txtRisultato, the limits and txtCorrezione, so the routines that fill them must run before it.
' Correzione fills the fixing correction, and Strato1 fills layer 1's conductivity boxes from its
' combo and check box. Text boxes are converted implicitly in arithmetic, so their contents must
' parse as numbers in the current culture.
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports System.IO

Partial Public Class frmMain
    Inherits Form


#Region "Funzioni di MIO utilizzo"

#Region "Passaggi del Form"
    ''' <summary>
    ''' Builds three surface masses, one per section, each as a sum of density times thickness. It
    ''' weights them by the relative areas typed by the user, then feeds the total into the selected
    ''' mass-law formula.
    ''' </summary>
    Private Sub Acustica()
        Dim densita1, densita2, densita3, densita4 As Double

        'Pannello Acustica
        ' Any text outside the listed items falls back to the lowest density of that layer's list.
        Select Case cmbStrato1.Text
            Case "Cls pareti interne 2000 kg/mc"
                densita1 = 2000
            Case "Cls pareti interne 2200 kg/mc"
                densita1 = 2200
            Case "Cls pareti interne 2400 kg/mc"
                densita1 = 2400
            Case Else
                densita1 = 2000
        End Select

        Select Case cmbStrato2.Text
            Case "Polistirene espanso 15 kg/mc"
                densita2 = 15
            Case "Polistirene espanso 20 kg/mc"
                densita2 = 20
            Case "Polistirene espanso 25 kg/mc"
                densita2 = 25
            Case "Polistirene espanso 30 kg/mc"
                densita2 = 30
            Case Else
                densita2 = 15
        End Select

        Select Case cmbStrato3.Text
            Case "Polistirene espanso 15 kg/mc"
                densita3 = 15
            Case "Polistirene espanso 20 kg/mc"
                densita3 = 20
            Case "Polistirene espanso 25 kg/mc"
                densita3 = 25
            Case "Polistirene espanso 30 kg/mc"
                densita3 = 30
            Case Else
                densita3 = 15
        End Select

        Select Case cmbStrato4.Text
            Case "Cls pareti esterne 2000 kg/mc"
                densita4 = 2000
            Case "Cls pareti esterne 2200 kg/mc"
                densita4 = 2200
            Case "Cls pareti esterne 2400 kg/mc"
                densita4 = 2400
            Case Else
                densita4 = 2000
        End Select

        Dim smF1, smF2 As Double

        ' Main section: each density in kg/mc times thickness in cm, divided by 100, gives kg/mq.
        ' For example, 2000 kg/mc over 10 cm gives 200 kg/mq. Layer 5 has no density lookup of its
        ' own and is weighed at layer 4's density.
        smF1 = (densita1 * numSpessore1.Value / 100) + (densita2 * numSpessore2.Value / 100) + (densita3 * numSpessore3.Value / 100) + (densita4 * (numSpessore4.Value + numSpessore5.Value) / 100)

        ' Edge-rib section: in thermal mode layer 2 keeps its own density and layer 3 is weighed
        ' as outer concrete. Otherwise layers 1 and 2 are both weighed at the inner density and a
        ' fixed 100 is added.
        If rdbTermico.Checked = True Then
            smF2 = (densita1 * numSpessore1.Value / 100) + (densita2 * numSpessore2.Value / 100) + (densita4 * (numSpessore3.Value + numSpessore4.Value + numSpessore5.Value) / 100)
        Else
            smF2 = (densita1 * (numSpessore1.Value + numSpessore2.Value) / 100) + 100 + (densita4 * (numSpessore3.Value + numSpessore4.Value + numSpessore5.Value) / 100)
        End If

        Dim smF3 As Double
        ' The connection section uses the same expression as the non-thermal edge-rib case,
        ' whatever rdbTermico says.
        smF3 = (densita1 * (numSpessore1.Value + numSpessore2.Value) / 100) + 100 + (densita4 * (numSpessore3.Value + numSpessore4.Value + numSpessore5.Value) / 100)

        ' Area-weighted total, with the relative-area strings converted implicitly. Example:
        ' masses 300, 500 and 600 with relative areas 0.8, 0.15 and 0.05 give 240 + 75 + 30 = 345
        ' kg/mq.
        txtMassa.Text = smF1 * txtRelativaPrincipale.Text + smF2 * txtRelativaCordolature.Text + smF3 * txtRelativaPonti.Text

        'Calcolo del potere fonoisolante del pannello
        Select Case cmbAcustica.Text
            ' Every case but the UNI one uses the base-10 logarithm. For a mass of 345, log10 is
            ' 2.538, so this case gives 20 × 2.538 − 2 = 48.76 dB. A mass of 0 makes the logarithm
            ' negative infinity.
            Case "I.E.N. G. Ferraris"
                txtPotereFonoisolante.Text = 20 * Math.Log(txtMassa.Text, 10) - 2
            Case "C.E.N."
                txtPotereFonoisolante.Text = 37.5 * Math.Log(txtMassa.Text, 10) - 44
            Case "Onorm - Austria"
                txtPotereFonoisolante.Text = 32.4 * Math.Log(txtMassa.Text, 10) - 26
            Case "A.F.N.O.R. - Francia"
                txtPotereFonoisolante.Text = 40 * Math.Log(txtMassa.Text, 10) - 45
            Case "B.S.I. - Gran Bretagna"
                txtPotereFonoisolante.Text = 21.6 * Math.Log(txtMassa.Text, 10) - 2.3
            Case "D.I.N. - Germania"
                txtPotereFonoisolante.Text = 32.1 * Math.Log(txtMassa.Text, 10) - 28.5
            Case "UNI/TR 11175:2005 - Prospetto A.1"
                ' The one-argument Math.Log is the natural logarithm. For 345, ln is 5.844, so
                ' 13.569 × 5.844 − 19.312 = 59.98 dB.
                txtPotereFonoisolante.Text = 13.569 * Math.Log(txtMassa.Text) - 19.312
            ' Any other choice, such as "Non calcolare", leaves 0 here, and Salva then leaves the
            ' acoustic section out of the report.
            Case Else
                txtPotereFonoisolante.Text = 0
        End Select
    End Sub
#End Region

#Region "File di SALVATAGGIO"
    ''' <summary>
    ''' Writes an A4 report with 36-point margins to the path in SaveFileDialog. A drawing of the
    ''' panel section goes at fixed page coordinates, followed by text paragraphs for geometry,
    ''' layers, fixings, thermal results and, optionally, acoustics.
    ''' </summary>
    Private Sub Salva()
        'Creazione del FILE .PDF
        Dim doc As New Document(PageSize.A4, 36, 36, 36, 36)
        ' FileMode.Create overwrites an existing file of the same name. The writer must be
        ' attached to the document before Open so that it receives everything added later.
        Dim writer As PdfWriter = PdfWriter.GetInstance(doc, New FileStream(SaveFileDialog.FileName, FileMode.Create))
        ' Whatever fails from here on, the Finally below still closes the document and its file.
        Try

        Dim cb As PdfContentByte
        Dim larghezza, altezza As Integer
        Dim contX, contY, i As Single
        Dim rapporto As Single
        Dim testoIN, testoOUT As String

        'Imposta le informazioni desiderate (Title, Subject, Author, Keywords, Creator)
        doc.AddTitle("File Output Trasmittanza")
        doc.AddSubject("Caratterizzazione Pannello Prefabbricato")
        doc.AddAuthor("Mario Rossi")
        doc.AddCreator("Trasmittanza.exe")
        doc.AddProducer()
        doc.AddCreationDate()

        'Impostazione della crittografia e dei permessi: solo stampa
        writer.SetEncryption(False, "", "", PdfWriter.AllowPrinting)

        ' Metadata and encryption are set before Open because iTextSharp applies them when the
        ' document is opened.
        doc.Open()

        'Formattazione del documento
        doc.Add(New Paragraph(" Caratterizzazione Pannello Prefabbricato in Calcestruzzo Armato  -  Ditta Esempio ", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 14, iTextSharp.text.Font.UNDERLINE)))

        ' The frame is 515 × 200 points with its top at y = 765, so its bottom edge sits at y =
        ' 565. PDF coordinates grow upwards from the bottom-left corner.
        larghezza = 515
        altezza = 200
        Dim x As Integer = 40
        Dim y As Integer = 765
        y = y - altezza
        ' DirectContent draws at absolute positions, independent of the paragraph flow, so the
        ' drawing and the text do not push each other.
        cb = writer.DirectContent
        cb.SetLineWidth(2)
        cb.Rectangle(x, y, larghezza, altezza)
        cb.Stroke()

        'Rettangolo della sezione del pannello
        If (numLarghezzaPannello.Value + 100) / larghezza > (numAltezzaPannello.Value + 100) / altezza Then
            ' The scale is taken from whichever axis is tighter, after adding 100 to each panel
            ' size to leave a margin. Example: 1200 × 300 gives 1300/515 = 2.52 against 400/200 =
            ' 2.0, so rapporto = 515/1300 ≈ 0.396 points per unit.
            rapporto = larghezza / (numLarghezzaPannello.Value + 100)
        Else
            rapporto = altezza / (numAltezzaPannello.Value + 100)
        End If

        cb.SetLineWidth(1)
        ' The panel outline is centred in the frame. In the example above the outline is 1200 ×
        ' 0.396 ≈ 475 points wide, so it starts (515 − 475)/2 ≈ 20 points right of x.
        cb.Rectangle(x + (larghezza - numLarghezzaPannello.Value * rapporto) / 2, y + (altezza - numAltezzaPannello.Value * rapporto) / 2, numLarghezzaPannello.Value * rapporto, numAltezzaPannello.Value * rapporto)
        cb.Stroke()
        ' The dash pattern is never reset, so the inner outline and all ribs drawn after it are
        ' dashed. The inner outline is the panel minus the edge ribs on both sides.
        cb.SetLineDash(5, 5, 1)
        cb.Rectangle(x + (larghezza - (numLarghezzaPannello.Value - (numLarghezzaCordolatureVerticali.Value * 2)) * rapporto) / 2, y + (altezza - (numAltezzaPannello.Value - (numLarghezzaCordolatureOrizzontali.Value * 2)) * rapporto) / 2, (numLarghezzaPannello.Value - (numLarghezzaCordolatureVerticali.Value * 2)) * rapporto, (numAltezzaPannello.Value - (numLarghezzaCordolatureOrizzontali.Value * 2)) * rapporto)
        cb.Stroke()

        'Nervature verticali
        contX = numLarghezzaPannello.Value - 2 * numLarghezzaCordolatureVerticali.Value - numNervatureVerticali.Value * numLarghezzaNervatureVerticali.Value
        ' Clear gap between vertical ribs: the inner width left after the ribs is split into n + 1
        ' equal gaps. Example: 1200 − 2 × 20 − 3 × 10 = 1130, and 1130 / 4 = 282.5. With no ribs
        ' the gap is the whole inner width.
        contX = (contX / (numNervatureVerticali.Value + 1))

        'Nervature orizzontali
        contY = numAltezzaPannello.Value - 2 * numLarghezzaCordolatureOrizzontali.Value - numNervatureOrizzontali.Value * numLarghezzaNervatureOrizzontali.Value
        contY = (contY / (numNervatureOrizzontali.Value + 1))

        ' Rib i starts at the inner edge plus i gaps plus i − 1 rib widths. Horizontal ribs stack
        ' upwards from the inner bottom edge. With zero ribs the loop body does not run.
        For i = 1 To numNervatureOrizzontali.Value
            cb.Rectangle(x + (larghezza - (numLarghezzaPannello.Value - (numLarghezzaCordolatureVerticali.Value * 2)) * rapporto) / 2, y + (altezza - (numAltezzaPannello.Value - (numLarghezzaCordolatureOrizzontali.Value * 2)) * rapporto) / 2 + i * contY * rapporto + (i - 1) * numLarghezzaNervatureOrizzontali.Value * rapporto, (numLarghezzaPannello.Value - (numLarghezzaCordolatureVerticali.Value * 2)) * rapporto, numLarghezzaNervatureOrizzontali.Value * rapporto)
            cb.Stroke()
        Next

        For i = 1 To numNervatureVerticali.Value
            cb.Rectangle(x + (larghezza - (numLarghezzaPannello.Value - (numLarghezzaCordolatureVerticali.Value * 2)) * rapporto) / 2 + i * contX * rapporto + (i - 1) * numLarghezzaNervatureVerticali.Value * rapporto, y + (altezza - (numAltezzaPannello.Value - (numLarghezzaCordolatureOrizzontali.Value * 2)) * rapporto) / 2, numLarghezzaNervatureVerticali.Value * rapporto, (numAltezzaPannello.Value - (numLarghezzaCordolatureOrizzontali.Value * 2)) * rapporto)
            cb.Stroke()
        Next

        ' The blank paragraphs move the text flow below the absolutely placed frame. If the
        ' frame's size or position changes, this count must change with it.
        For i = 1 To 13
            doc.Add(New Paragraph(" ", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12)))
        Next

        doc.Add(New Paragraph("Geometria del Pannello", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12, iTextSharp.text.Font.UNDERLINE)))
        testoIN = "Larghezza pannello prefabbricato: "
        ' Assigning the control's Decimal value to a String converts it with the current culture.
        testoOUT = numLarghezzaPannello.Value
        testoIN = testoIN + testoOUT
        testoIN = testoIN + "cm             Altezza pannello prefabbricato: "
        testoOUT = numAltezzaPannello.Value
        testoIN = testoIN + testoOUT
        testoIN = testoIN + "cm"
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        testoIN = "Larghezza cordolature orizzontali:  "
        testoOUT = numLarghezzaCordolatureOrizzontali.Value
        testoIN = testoIN + testoOUT
        testoIN = testoIN + "cm              Larghezza cordolature verticali:  "
        testoOUT = numLarghezzaCordolatureVerticali.Value
        testoIN = testoIN + testoOUT
        testoIN = testoIN + "cm"
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        testoIN = "Larghezza nervature orizzontali:  "
        ' A count of zero prints "/" in place of a rib width, for each direction separately.
        If numNervatureOrizzontali.Value = 0 Then
            testoIN = testoIN + "       /                  Larghezza nervature verticali: "
        Else
            testoOUT = numLarghezzaNervatureOrizzontali.Value
            testoIN = testoIN + "   " + testoOUT
            testoIN = testoIN + "cm              Larghezza nervature verticali: "
        End If
        If numNervatureVerticali.Value = 0 Then
            testoIN = testoIN + "       /"
        Else
            testoOUT = numLarghezzaNervatureVerticali.Value
            testoIN = testoIN + "    " + testoOUT
            testoIN = testoIN + "cm"
        End If
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        doc.Add(New Paragraph(" ", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12)))
        doc.Add(New Paragraph("Stratigrafia del Pannello", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12, iTextSharp.text.Font.UNDERLINE)))
        testoIN = "Sezione principale (area relativa: "
        ' CSng parses the box text in the current culture, and "###0.00" prints two decimals.
        testoOUT = Format(CSng(txtRelativaPrincipale.Text), "###0.00")
        testoIN = testoIN + testoOUT + "):        "
        testoOUT = numSpessore1.Value
        testoIN = testoIN + testoOUT + "cm M1 + "
        testoOUT = numSpessore2.Value
        testoIN = testoIN + testoOUT + "cm M2 + "
        testoOUT = numSpessore3.Value
        testoIN = testoIN + testoOUT + "cm M3 + "
        testoOUT = numSpessore4.Value
        testoIN = testoIN + testoOUT + "cm M4 + "
        testoOUT = numSpessore5.Value
        testoIN = testoIN + testoOUT + "cm M5"
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        testoIN = "Sezione cordolature (area relativa: "
        testoOUT = Format(CSng(txtRelativaCordolature.Text), "###0.00")
        testoIN = testoIN + testoOUT + "):     "
        testoOUT = numSpessore1.Value
        testoIN = testoIN + testoOUT + "cm M1 + "
        testoOUT = numSpessore2.Value
        If rdbTermico.Checked = True Then
            testoIN = testoIN + testoOUT + "cm M2 + "
        Else
            testoIN = testoIN + testoOUT + "cm M1 + "
        End If
        testoOUT = numSpessore3.Value
        testoIN = testoIN + testoOUT + "cm M4 + "
        testoOUT = numSpessore4.Value
        testoIN = testoIN + testoOUT + "cm M4 + "
        testoOUT = numSpessore5.Value
        testoIN = testoIN + testoOUT + "cm M5"
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        ' These labels match smF3: layers 1 and 2 are labelled M1, and layers 3 and 4 are labelled
        ' M4.
        testoIN = "Sezione collegamenti (area relativa: "
        testoOUT = Format(CSng(txtRelativaPonti.Text), "###0.00")
        testoIN = testoIN + testoOUT + "):   "
        testoOUT = numSpessore1.Value
        testoIN = testoIN + testoOUT + "cm M1 + "
        testoOUT = numSpessore2.Value
        testoIN = testoIN + testoOUT + "cm M1 + "
        testoOUT = numSpessore3.Value
        testoIN = testoIN + testoOUT + "cm M4 + "
        testoOUT = numSpessore4.Value
        testoIN = testoIN + testoOUT + "cm M4 + "
        testoOUT = numSpessore5.Value
        testoIN = testoIN + testoOUT + "cm M5"
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        ' The "(da UNI 10351)" note is appended to a layer's line when that layer's UNI check box
        ' is ticked.
        testoIN = "- Materiale M1: " + cmbStrato1.Text + " - conduttività di calcolo "
        testoOUT = Format(CSng(txtLambda1.Text), "###0.000")
        testoIN = testoIN + testoOUT + "W/mk "
        If chkUni1.Checked = True Then
            testoIN = testoIN + "(da UNI 10351)"
        End If
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))
        testoIN = "- Materiale M2: " + cmbStrato2.Text + " - conduttività di calcolo "
        testoOUT = Format(CSng(txtLambda2.Text), "###0.000")
        testoIN = testoIN + testoOUT + "W/mk "
        If chkUni2.Checked = True Then
            testoIN = testoIN + "(da UNI 10351)"
        End If
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))
        testoIN = "- Materiale M3: " + cmbStrato3.Text + " - conduttività di calcolo "
        testoOUT = Format(CSng(txtLambda3.Text), "###0.000")
        testoIN = testoIN + testoOUT + "W/mk "
        If chkUni3.Checked = True Then
            testoIN = testoIN + "(da UNI 10351)"
        End If
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))
        testoIN = "- Materiale M4: " + cmbStrato4.Text + " - conduttività di calcolo "
        testoOUT = Format(CSng(txtLambda4.Text), "###0.000")
        testoIN = testoIN + testoOUT + "W/mk "
        If chkUni4.Checked = True Then
            testoIN = testoIN + "(da UNI 10351)"
        End If
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))
        testoIN = "- Materiale M5: " + cmbStrato5.Text + " - conduttività di calcolo "
        testoOUT = Format(CSng(txtLambda5.Text), "###0.000")
        testoIN = testoIN + testoOUT + "W/mk "
        If chkUni5.Checked = True Then
            testoIN = testoIN + "(da UNI 10351)"
        End If
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))


        doc.Add(New Paragraph(" ", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12)))
        doc.Add(New Paragraph("Geometria dei Fissaggi", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12, iTextSharp.text.Font.UNDERLINE)))

        testoIN = "Area collegamenti in cls: "
        testoOUT = numLarghezzaPonti.Value
        testoIN = testoIN + testoOUT + "cm x "
        testoOUT = numAltezzaPonti.Value
        testoIN = testoIN + testoOUT + "cm"
        ' The steel connection size is printed only for a positive thickness, with the connection
        ' height multiplied by 10 to print it in mm.
        If numSpessoreIpe.Value > 0 Then
            testoIN = testoIN + "          Area collegamenti in acciaio: "
            testoOUT = numSpessoreIpe.Value
            testoIN = testoIN + testoOUT + "mm x "
            testoOUT = numAltezzaPonti.Value * 10
            testoIN = testoIN + testoOUT + "mm"
        End If
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        testoIN = "Numero dei punti di fissaggio: "
        testoOUT = numPontiTermici.Value
        testoIN = testoIN + testoOUT
        ' The doc.Add call sits inside this If, so the line with the number of fixing points is
        ' printed only when the correction is not excluded.
        If chkCorrezione.Checked = False Then
            testoIN = testoIN + "   --->   Correzione fissaggio meccanico (UNI6946): "
            testoOUT = Format(CSng(txtCorrezione.Text), "###0.00")
            testoIN = testoIN + testoOUT + "W/mqK"
            doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))
        End If

        doc.Add(New Paragraph(" ", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12)))
        doc.Add(New Paragraph("Trasmittanza Termica del Pannello", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12, iTextSharp.text.Font.UNDERLINE)))
        testoIN = "Limite superiore della resistenza termica totale: "
        testoOUT = Format(CSng(txtLimiteSuperiore.Text), "###0.000")
        testoIN = testoIN + testoOUT + "mqK/W"
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        ' The lower limit and the relative error are printed only when chkMedia is unchecked.
        If chkMedia.Checked = False Then
            testoIN = "Limite inferiore della resistenza termica totale: "
            testoOUT = Format(CSng(txtLimiteInferiore.Text), "###0.000")
            testoIN = testoIN + testoOUT + "mqK/W"
            testoIN = testoIN + "  (errore relativo massimo: "
            testoOUT = Format(CSng(txtErrore.Text), "###0.00")
            testoIN = testoIN + testoOUT + "%)"
            doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))
        End If

        testoIN = "Trasmittanza termica corretta del pannello: "
        testoOUT = Format(CSng(txtRisultato.Text), "###0.000")
        testoIN = testoIN + testoOUT + "W/mqK"
        doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        ' The acoustic section is skipped only when the combo text is exactly "Non calcolare".
        If cmbAcustica.Text <> "Non calcolare" Then
            doc.Add(New Paragraph(" ", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12)))
            doc.Add(New Paragraph("Potere Fonoisolante del Pannello", FontFactory.GetFont(FontFactory.HELVETICA_BOLD, 12, iTextSharp.text.Font.UNDERLINE)))

            testoIN = "Formulazione della legge di massa utilizzata: "
            testoIN = testoIN + cmbAcustica.Text
            doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

            testoIN = "Massa superficiale del pannello: "
            testoOUT = Format(CSng(txtMassa.Text), "###0.00")
            testoIN = testoIN + testoOUT
            testoIN = testoIN + "kg/mq   --->   "
            testoIN = testoIN + "Potere fonoisolante Rw: "
            testoOUT = Format(CSng(txtPotereFonoisolante.Text), "###0.00")
            testoIN = testoIN + testoOUT
            testoIN = testoIN + "dB"
            doc.Add(New Paragraph(testoIN, FontFactory.GetFont(FontFactory.HELVETICA, 12)))

        End If
        Finally
            doc.Close()
        End Try
    End Sub
#End Region

#Region "Funzioni AVANZATE"

#Region "Correzione Punti"
    ''' <summary>
    ''' Sets the correction for mechanical fixings in txtCorrezione, which Salva prints later.
    ''' </summary>
    Private Sub Correzione()
        If chkCorrezione.Checked = True Then
            ' "0,00" uses a decimal comma, so Salva's later CSng call on this box parses as
            ' expected only in a culture that uses the comma.
            txtCorrezione.Text = "0,00"
        Else
            ' Computes 6 × steel conductivity × number of fixings, divided by the panel area, then
            ' multiplied by the fixing area. Panel cm × cm is divided by 10,000, and the fixing
            ' area is scaled the same way. Example: 6 × 50 × 4 / 36 × 0.002 ≈ 0.067.
            txtCorrezione.Text = 6 * txtLambdaAcciaio.Text * numPontiTermici.Value / (((numLarghezzaPannello.Value * numAltezzaPannello.Value) / 100) / 100) * (txtAreaFissaggio.Text / 100 / 100)
        End If
    End Sub
#End Region

#Region "Lambda corrsipondente tabella UNI per Strato 1"
    ''' <summary>
    ''' Fills layer 1's reference conductivity, the value in txtM1 and the design conductivity
    ''' txtLambda1 from the combo choice. The UNI check box then decides whether the user may edit
    ''' txtLambda1.
    ''' </summary>
    Private Sub Strato1()
        Select Case cmbStrato1.Text
            Case "Cls pareti interne 2000 kg/mc"
                txtLambdaM1.Text = "1,010"
                txtM1.Text = 15
                txtLambda1.Text = "1,160"

            Case "Cls pareti interne 2200 kg/mc"
                txtLambdaM1.Text = "1,290"
                txtM1.Text = 15
                txtLambda1.Text = "1,480"

            Case "Cls pareti interne 2400 kg/mc"
                txtLambdaM1.Text = "1,660"
                txtM1.Text = 15
                txtLambda1.Text = "1,910"

            ' An unlisted choice clears only the reference fields and leaves whatever txtLambda1
            ' already holds.
            Case Else
                txtLambdaM1.Text = ""
                txtM1.Text = ""
        End Select

        ' In UNI mode txtLambda1 is locked when a listed material filled the reference value, and
        ' left editable when none did.
        If chkUni1.Checked = True Then
            chkUni1.Text = "UNI 10351"
            If txtLambdaM1.Text = "" Then
                txtLambda1.Enabled = True
            Else
                txtLambda1.Enabled = False
            End If
        Else
            ' In certificate mode the reference fields are cleared and the design value is left
            ' for the user to type.
            chkUni1.Text = "Certificato"
            txtLambdaM1.Text = ""
            txtM1.Text = ""
            txtLambda1.Enabled = True
        End If
    End Sub
#End Region

#End Region

#End Region

End Class
