' Stand-in for Microsoft.Reporting.WinForms (the report viewer, not served here), with only the
' members frmReport calls. LocalReport reads the report definition (.rdlc, RDL 2008) embedded in
' the program under ReportEmbeddedResource and lays out its page: each Textbox of the Body with its
' literal value or =Fields!x.Value / =First(Fields!x.Value, "data source") taken from the first row
' of the named ReportDataSource, and each Image whose value is such a field (image bytes).
' The viewer paints that page, Render("PDF") writes it as a one-page PDF (Helvetica, WinAnsi; a
' small writer here, since the PDF library served here does not load under Mono), and PrintDialog
' shows the print dialog and prints the same page.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Private ReadOnly foglio As New Panel With {.BackColor = Color.White}
        Private pagina As Pagina

        Public Sub New()
            AutoScroll = True
            Controls.Add(foglio)
            AddHandler foglio.Paint, Sub(s, e)
                                         If pagina IsNot Nothing Then pagina.Disegna(e.Graphics)
                                     End Sub
        End Sub

        ''' <summary>The viewer keeps its own size and scrolls the page, even with AutoSize.</summary>
        Public Overrides Function GetPreferredSize(ByVal proposedSize As Size) As Size
            Return Size
        End Function

        Public Sub RefreshReport()
            ' The page is laid out synchronously, before RefreshReport returns. The real
            ' ReportViewer processes the report in the background after this call.
            pagina = LocalReport.Impagina()
            foglio.Size = New Size(pagina.Larghezza * 96 / 72, pagina.Altezza * 96 / 72)
            foglio.Invalidate()
        End Sub

        Public Function PrintDialog() As DialogResult
            Dim p As Pagina = LocalReport.Impagina()
            Dim doc As New Printing.PrintDocument
            AddHandler doc.PrintPage, Sub(s, e) p.Disegna(e.Graphics)
            Using d As New System.Windows.Forms.PrintDialog With {.Document = doc, .UseEXDialog = True}
                PrintDialog = d.ShowDialog()
                If PrintDialog = DialogResult.OK Then
                    Try
                        doc.Print()
                    Catch ex As Printing.InvalidPrinterException
                        ' As the viewer does, a printing error is told, not thrown (no printer here).
                        MessageBox.Show(ex.Message, FindForm()?.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End Using
        End Function

    End Class

    Public Class LocalReport

        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String

        Public Function Render(ByVal format As String, ByVal deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            ' Only PDF is rendered here; the real LocalReport also renders formats such as Excel,
            ' Word and Image. Here deviceInfo is ignored and encoding is left as passed in.
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException(format)
            mimeType = "application/pdf"
            fileNameExtension = "pdf"
            streams = {}
            warnings = {}
            Return Impagina().Pdf()
        End Function

        Friend Function Impagina() As Pagina
            Dim rdl As XDocument = Nothing
            For Each a As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim s As IO.Stream = If(a.IsDynamic, Nothing, a.GetManifestResourceStream(ReportEmbeddedResource))
                If s IsNot Nothing Then
                    Using s
                        rdl = XDocument.Load(s)
                    End Using
                    Exit For
                End If
            Next
            If rdl Is Nothing Then Throw New InvalidOperationException("Report definition not found: " & ReportEmbeddedResource)

            Dim ns As XNamespace = rdl.Root.Name.Namespace
            Dim pg As XElement = rdl.Root.Element(ns + "Page")
            ' The whole body is laid out on this one page, with nothing split across pages. The
            ' real viewer paginates content that overflows the page height.
            Dim p As New Pagina With {.Larghezza = Misura(pg, "PageWidth"), .Altezza = Misura(pg, "PageHeight")}
            Dim x0 As Single = Misura(pg, "LeftMargin"), y0 As Single = Misura(pg, "TopMargin")
            For Each el As XElement In rdl.Root.Element(ns + "Body").Element(ns + "ReportItems").Elements()
                Dim v As New Voce With {.X = x0 + Misura(el, "Left"), .Y = y0 + Misura(el, "Top"), .L = Misura(el, "Width"), .A = Misura(el, "Height")}
                If el.Name.LocalName = "Textbox" Then
                    ' Only the first TextRun is drawn, and its style is read for FontSize and
                    ' FontWeight alone. The real viewer renders every paragraph and run, with font
                    ' family, colour and alignment.
                    Dim run As XElement = el.Descendants(ns + "TextRun").First()
                    v.Testo = Convert.ToString(Valuta(run.Element(ns + "Value").Value))
                    Dim stile As XElement = run.Element(ns + "Style")
                    If stile?.Element(ns + "FontSize") IsNot Nothing Then v.Corpo = Misura(stile, "FontSize")
                    v.Grassetto = stile?.Element(ns + "FontWeight")?.Value = "Bold"
                ElseIf el.Name.LocalName = "Image" Then
                    Dim dati As Byte() = TryCast(Valuta(el.Element(ns + "Value").Value), Byte())
                    If dati Is Nothing Then Continue For
                    Using m As New IO.MemoryStream(dati), im As Image = Image.FromStream(m)
                        v.Immagine = New Bitmap(im)
                    End Using
                Else
                    ' Any report item other than a Textbox or an Image, such as a Tablix,
                    ' Rectangle or Chart, throws here. The real LocalReport renders those items.
                    Throw New NotSupportedException(el.Name.LocalName)
                End If
                p.Voci.Add(v)
            Next
            Return p
        End Function

        ''' <summary>A size such as "1.5cm", "10pt", "5mm" or "1in", in points.</summary>
        Private Shared Function Misura(ByVal el As XElement, ByVal nome As String) As Single
            Dim t As String = el.Element(el.Name.Namespace + nome)?.Value
            If t Is Nothing Then Return 0
            Dim n As Single = Single.Parse(t.Substring(0, t.Length - 2), Globalization.CultureInfo.InvariantCulture)
            Select Case t.Substring(t.Length - 2)
                Case "cm" : Return n * 72 / 2.54F
                Case "mm" : Return n * 72 / 25.4F
                Case "in" : Return n * 72
                Case Else : Return n
            End Select
        End Function

        ''' <summary>A literal text, or a field of the first row of a data source.</summary>
        Private Function Valuta(ByVal espressione As String) As Object
            If Not espressione.StartsWith("=") Then Return espressione
            Dim m As Match = Regex.Match(espressione, "^=(?:First\()?Fields!(\w+)\.Value(?:,\s*""([^""]+)"")?\)?$")
            ' Only a bare Fields!x.Value or First(Fields!x.Value, "source") is understood. Any
            ' other expression throws here, where the real viewer evaluates the full report
            ' expression language.
            If Not m.Success Then Throw New NotSupportedException(espressione)
            Dim origine As ReportDataSource = If(m.Groups(2).Success, DataSources.Find(Function(d) d.Name = m.Groups(2).Value), DataSources(0))
            Dim righe As IList = If(TryCast(origine.Value, IList), CType(origine.Value, ComponentModel.IListSource).GetList())
            If righe.Count = 0 Then Return Nothing
            Dim valore As Object = ComponentModel.TypeDescriptor.GetProperties(righe(0))(m.Groups(1).Value).GetValue(righe(0))
            Return If(valore Is DBNull.Value, Nothing, valore)
        End Function

    End Class

    ''' <summary>A text or an image placed on the page, in points from the top left corner.</summary>
    Friend Class Voce
        Public X, Y, L, A As Single
        Public Corpo As Single = 10
        Public Grassetto As Boolean
        Public Testo As String
        Public Immagine As Bitmap
    End Class

    Friend Class Pagina
        Public Larghezza, Altezza As Single
        Public ReadOnly Voci As New List(Of Voce)

        Public Sub Disegna(ByVal g As Graphics)
            g.PageUnit = GraphicsUnit.Point
            For Each v As Voce In Voci
                If v.Immagine IsNot Nothing Then
                    g.DrawImage(v.Immagine, v.X, v.Y, v.L, v.A)
                Else
                    Using f As New Font("Helvetica", v.Corpo, If(v.Grassetto, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Point)
                        g.DrawString(v.Testo, f, Brushes.Black, v.X, v.Y)
                    End Using
                End If
            Next
        End Sub

        Public Function Pdf() As Byte()
            Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            Dim contenuto As New Text.StringBuilder
            Dim immagini As New List(Of Bitmap)
            For Each v As Voce In Voci
                If v.Immagine IsNot Nothing Then
                    immagini.Add(v.Immagine)
                    contenuto.AppendFormat(inv, "q {0} 0 0 {1} {2} {3} cm /I{4} Do Q" & vbLf, v.L, v.A, v.X, Altezza - v.Y - v.A, immagini.Count)
                ElseIf v.Testo <> "" Then
                    Dim t As String = v.Testo.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")
                    contenuto.AppendFormat(inv, "BT /F{0} {1} Tf {2} {3} Td ({4}) Tj ET" & vbLf, If(v.Grassetto, 2, 1), v.Corpo, v.X, Altezza - v.Y - v.Corpo, t)
                End If
            Next

            ' Objects: 1 catalog, 2 page tree, 3 page, 4 and 5 fonts, 6 content, then one per image.
            Dim oggetti As New List(Of String)
            Dim flussi As New List(Of Byte())
            oggetti.Add("<< /Type /Catalog /Pages 2 0 R >>")
            oggetti.Add("<< /Type /Pages /Kids [3 0 R] /Count 1 >>")
            Dim xobj As String = String.Join(" ", immagini.Select(Function(im, i) String.Format("/I{0} {1} 0 R", i + 1, i + 7)))
            oggetti.Add(String.Format(inv, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0} {1}] /Resources << /Font << /F1 4 0 R /F2 5 0 R >> /XObject << {2} >> >> /Contents 6 0 R >>", Larghezza, Altezza, xobj))
            oggetti.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            oggetti.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica-Bold /Encoding /WinAnsiEncoding >>")
            flussi.AddRange({Nothing, Nothing, Nothing, Nothing, Nothing, Latin1(contenuto.ToString())})
            oggetti.Add("<<")
            For Each im As Bitmap In immagini
                ' RGB samples, top row first, with transparency laid on white.
                Dim rgb As New List(Of Byte)
                For y As Integer = 0 To im.Height - 1
                    For x As Integer = 0 To im.Width - 1
                        Dim c As Color = im.GetPixel(x, y)
                        For Each k As Integer In {c.R, c.G, c.B}
                            rgb.Add(CByte((k * c.A + 255 * (255 - c.A)) \ 255))
                        Next
                    Next
                Next
                oggetti.Add(String.Format("<< /Type /XObject /Subtype /Image /Width {0} /Height {1} /ColorSpace /DeviceRGB /BitsPerComponent 8", im.Width, im.Height))
                flussi.Add(rgb.ToArray())
            Next

            Dim uscita As New IO.MemoryStream
            Dim scrivi = Sub(b As Byte()) uscita.Write(b, 0, b.Length)
            Dim posizioni As New List(Of Long)
            scrivi(Latin1("%PDF-1.4" & vbLf))
            For i As Integer = 0 To oggetti.Count - 1
                posizioni.Add(uscita.Position)
                scrivi(Latin1(String.Format("{0} 0 obj" & vbLf & "{1}", i + 1, oggetti(i))))
                If flussi(i) IsNot Nothing Then
                    scrivi(Latin1(String.Format(" /Length {0} >>" & vbLf & "stream" & vbLf, flussi(i).Length)))
                    scrivi(flussi(i))
                    scrivi(Latin1(vbLf & "endstream"))
                End If
                scrivi(Latin1(vbLf & "endobj" & vbLf))
            Next
            Dim xref As Long = uscita.Position
            scrivi(Latin1(String.Format("xref" & vbLf & "0 {0}" & vbLf & "0000000000 65535 f " & vbLf, oggetti.Count + 1)))
            For Each n As Long In posizioni
                scrivi(Latin1(n.ToString("0000000000") & " 00000 n " & vbLf))
            Next
            scrivi(Latin1(String.Format("trailer" & vbLf & "<< /Size {0} /Root 1 0 R >>" & vbLf & "startxref" & vbLf & "{1}" & vbLf & "%%EOF" & vbLf, oggetti.Count + 1, xref)))
            Return uscita.ToArray()
        End Function

        ''' <summary>One byte a character (WinAnsi agrees with Latin-1 there); others become "?".</summary>
        Private Shared Function Latin1(ByVal s As String) As Byte()
            Return s.Select(Function(c) CByte(If(AscW(c) < 256, AscW(c), 63))).ToArray()
        End Function
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class Warning
        Public Property Message As String
    End Class

End Namespace
