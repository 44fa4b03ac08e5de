Imports Microsoft.Reporting.WinForms
Imports System.IO

Public Class frmReport

#Region " Declarations "
    Private wkdir As String    ' dir lettura/salvataggio
#End Region

#Region " Events  "

    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The constructor has already filled both data sets, so the report renders with the row
        ' and the images.
        Me.ReportViewer1.RefreshReport()
    End Sub

#End Region

#Region "Funzioni"

    ''' <summary>
    ''' im must hold at least 14 images, or 12 when tipo is Modulo.Z109REGBP; the values of r
    ''' are copied as the single report row.
    ''' </summary>
    Public Sub New(ByRef r As dsReport.DataTable1Row, ByRef im() As Object, ByVal w As String, ByRef tipo As Integer)

        InitializeComponent()

        ' ------------------------------------------------------
        ' Aggiunge riga al report già compilata
        ' ------------------------------------------------------
        Me.dsReport.Tables(0).Rows.Add(r.ItemArray)

        ' ------------------------------------------------------
        ' Salvo immagini in array di byte
        ' ------------------------------------------------------
        Dim row As Integer
        Dim streamImg(13) As MemoryStream
        Dim imgArr(13) As Object
        Dim img() As Byte
        ' With Z109REGBP only images 0 to 11 are stored, so slots 12 and 13 stay Nothing in the
        ' image row.
        If tipo <> Modulo.Z109REGBP Then
            For row = 0 To 13
                streamImg(row) = New MemoryStream()
                ' Each image reaches the report as raw BMP bytes.
                im(row).Save(streamImg(row), System.Drawing.Imaging.ImageFormat.Bmp)
                img = streamImg(row).ToArray()
                imgArr(row) = img
            Next

        Else
            For row = 0 To 11
                streamImg(row) = New MemoryStream()
                im(row).Save(streamImg(row), System.Drawing.Imaging.ImageFormat.Bmp)
                img = streamImg(row).ToArray()
                imgArr(row) = img
            Next

        End If
        ' One row only, so array index 0 to 13 fills the columns in order.
        Me.dsImage.DataTable1.Rows.Add(imgArr)

        ' ---------------------------------------
        ' salva workdir
        ' ---------------------------------------
        wkdir = w

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Closes: shown with ShowDialog, the form is not disposed by closing (its caller disposes
        ' it); hiding it would leave the main window disabled under Mono.
        Me.Close()
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub

    Private Sub btnPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDF.Click
        ' ----------------------------------
        ' salvataggio report in PDF
        ' ----------------------------------
        Try
            Dim savefile As New SaveFileDialog
            savefile.Title = My.Resources.SelPDFSaveFile
            savefile.InitialDirectory = wkdir
            savefile.Filter = "PDF (*.pdf)|*.pdf"
            If savefile.ShowDialog() = DialogResult.OK Then
                Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
                Dim streamids As String() = Nothing
                Dim mimeType As String = Nothing
                Dim encoding As String = Nothing
                Dim filenameExtension As String = Nothing
                Dim bytes As Byte() = ReportViewer1.LocalReport.Render("PDF", Nothing, mimeType, encoding, filenameExtension, streamids, warnings)
                ' FileMode.Create overwrites an existing file of the same name.
                Using fs As New FileStream(savefile.FileName, FileMode.Create)
                    fs.Write(bytes, 0, bytes.Length)
                End Using
            End If
        Catch ex As Exception
            Dim f As New frmVisualizzaMessaggio(1, My.Resources.Errore & ": " & ex.Message, Me.Location, Me.Size)
            f.ShowDialog()
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' -------------------------------------------
        ' stampa report
        ' -------------------------------------------
        ReportViewer1.PrintDialog()

    End Sub
#End Region

    Enum Modulo
        Z109REG2 = 0
        Z109UI2 = 1
        Z109PT2 = 2
        Z109TC2 = 3
        Z109REG1 = 4
        Z109REGBP = 5
    End Enum

End Class
