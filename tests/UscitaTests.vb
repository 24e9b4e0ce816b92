Imports System.IO
Imports PdfSharp.Pdf.IO

Public Class UscitaTests
    Inherits ProvaForm

    ''' <summary>
    ''' Counts the pages of the PDF that btnPdf writes in the working directory.
    ''' </summary>
    Private Function PaginePdf() As Integer
        Using documento = PdfReader.Open("Seldelio Lanrotec.pdf", PdfDocumentOpenMode.Import)
            Return documento.PageCount
        End Using
    End Function

    <Fact>
    Public Sub IlPdfHaSeiModelliAPagina()
        Dim p = TreColonne()
        ' The file is deleted first so the count comes from this export.
        File.Delete("Seldelio Lanrotec.pdf")
        Evento(p, "btnPdf_Click", p.btnPdf, EventArgs.Empty)
        Assert.Equal(1, PaginePdf)

        ' Four more models make seven columns, one more than a page holds, so the sheet needs a
        ' second page.
        For Each modello In {"ICEP 007 - W", "ICEP 010 - W", "ICEP 014 - W", "ICEP 020 - W"}
            Scegli(p, p.RB_Icep, p.optVentilatoriAssiali, modello)
            Go(p)
        Next
        Evento(p, "btnPdf_Click", p.btnPdf, EventArgs.Empty)
        Assert.Equal(2, PaginePdf)

        ' A sheet that cannot be saved is reported.
        File.Delete("Seldelio Lanrotec.pdf")
        ' A directory with the file's name stops the PDF from being written there.
        Directory.CreateDirectory("Seldelio Lanrotec.pdf")
        Evento(p, "btnPdf_Click", p.btnPdf, EventArgs.Empty)
        ' The directory is removed before the assert, so a failing check does not leave it behind
        ' for other tests.
        Directory.Delete("Seldelio Lanrotec.pdf")
        Assert.Contains(Risposte.Testi, Function(t) t.Contains("Seldelio Lanrotec.pdf"))
    End Sub

    <Fact>
    Public Sub ExcelHaLeColonneSpuntate()
        Dim p = TreColonne()
        ' Unticking column 3 ("ICEP 003 - W") keeps it out of the export.
        p.ChillerGridOutput.Rows(25).Cells(3).Value = False
        Risposte.Salva = Path.Combine(Path.GetTempPath, "griglia.xls")
        File.Delete(Risposte.Salva)
        Evento(p, "btnXLS_Click", p.btnXLS, EventArgs.Empty)

        Dim righe = File.ReadAllLines(Risposte.Salva)
        Assert.Equal({"CHILLER model", "Unit", "ICEP 002 - W", "ICEP 005 - W"}, righe(0).Split(vbTab))
        ' The two label cells come first, then only the ticked columns 2 and 4.
        Assert.Equal({Cella(p, 0, 0), Cella(p, 0, 1), Cella(p, 0, 2), Cella(p, 0, 4)}, righe(1).Split(vbTab))

        ' A file that cannot be written is reported.
        Risposte.Salva = "/proc/griglia.xls"
        Evento(p, "btnXLS_Click", p.btnXLS, EventArgs.Empty)
        ' The reported message names the path that was given to the save dialog.
        Assert.Contains(Risposte.Testi, Function(t) t.Contains(Risposte.Salva))
    End Sub

    <Fact>
    Public Sub WordHaIValoriSpuntati()
        Dim p = TreColonne()
        p.ChillerGridOutput.Rows(25).Cells(3).Value = False
        ' btnDoc writes Document1.txt in the working directory.
        File.Delete("Document1.txt")
        Evento(p, "btnDoc_Click", p.btnDoc, EventArgs.Empty)

        Dim testo = File.ReadAllText("Document1.txt")
        Assert.Contains("ICEP 005 - W", testo)
        ' Row 0 appears as tab-separated labels followed by the values of the ticked columns only.
        Assert.Contains(String.Join(vbTab, Cella(p, 0, 0), Cella(p, 0, 1), Cella(p, 0, 2), Cella(p, 0, 4)), testo)
        Assert.DoesNotContain("ICEP 003 - W", testo)
    End Sub
End Class
