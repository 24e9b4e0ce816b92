' Builds PDF sheets with PdfSharp from the results grid "ChillerGridOutput" on the main form.
' creaPDF spreads the model columns over as many pages as needed, six per page. creaPDFOpzioni
' fills one page for the column chosen on the part-number form, adding the pump head, the part
' number and the checked options. Both methods take localized captions from MyHashTable, turn
' embedded bitmaps into XImage through XImmagine, and place everything at absolute point
' coordinates. Both then save under a fixed relative file name and start it. Both run under On
' Error Resume Next, so a failing drawing step is skipped, and only the save result is checked.
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
' PDFsharp 6 draws with its own types and renamed the style enum XFontStyleEx.
Imports Point = PdfSharp.Drawing.XPoint
Imports Rectangle = PdfSharp.Drawing.XRect
Imports XFontStyle = PdfSharp.Drawing.XFontStyleEx

Module pdf
    Public gfxVett(6) As XGraphics
    Public n As Integer = 0

    ''' <summary>
    ''' A module's Sub New runs once, before the module is first used, so the global font resolver
    ''' is in place before either method creates its XFont objects; font families such as "Arial"
    ''' are then resolved through PdfFontResolver.
    ''' </summary>
    Sub New()
        Fonts.GlobalFontSettings.FontResolver = New PdfFontResolver
    End Sub

    ''' <summary>
    ''' PDFsharp 6 reads an image from a stream, so the resource is passed on as PNG.
    ''' </summary>
    Private Function XImmagine(ByVal immagine As Image) As XImage
        ' The bitmap is written as PNG into memory so XImage.FromStream can read it back without a
        ' file on disk.
        Dim flusso As New System.IO.MemoryStream
        immagine.Save(flusso, Imaging.ImageFormat.Png)
        ' Save leaves the stream positioned at its end, so it is rewound here; otherwise
        ' FromStream would start reading past the data.
        flusso.Position = 0
        Return XImage.FromStream(flusso)
    End Function

    ''' <summary>
    ''' This builds the comparison sheet: one page for every six model columns of ChillerGridOutput,
    ''' with labels, units, values, dimensions, notes and footer. It is saved under a fixed name in
    ''' the current directory, replacing the previous file, then opened with the associated program.
    ''' A save that fails is reported, and nothing is opened.
    ''' </summary>
    Sub creaPDF(ByVal myfrm As frmPrincipale)
        ' From here on, any runtime error (no matching control, a missing row, a Nothing cell
        ' value) moves on to the next statement, so a bad cell costs only that one cell on the
        ' page.
        On Error Resume Next
        Dim ctrls As Object
        Dim ChillerGrid As DataGridView
        ' Controls.Find with True searches nested containers too and returns an array, of which
        ' only the first match is used.
        ctrls = myfrm.Controls.Find("ChillerGridOutput", True)
        ChillerGrid = ctrls(0)
        Dim font As XFont = New XFont("Arial", 7, XFontStyle.Regular)
        Dim fontSmall As XFont = New XFont("Arial", 6, XFontStyle.Regular)
        Dim fontB As XFont = New XFont("Arial", 7, XFontStyle.Bold)
        Dim fontTitolo As XFont = New XFont("Arial", 26, XFontStyle.Bold)
        Dim fontSottoTitolo As XFont = New XFont("Arial", 16, XFontStyle.Bold)
        Dim fontNote As XFont = New XFont("Arial", 12, XFontStyle.Bold)

        Dim myDocument As PdfDocument = New PdfDocument()
        myDocument.Info.Title = "Seldelio Lanrotec"

        ' The fills are orange for caption, label and unit cells, two alternating light tints for
        ' value cells, and a gray-brown for the footer band.
        Dim activePen As XPen = New XPen(XColor.FromArgb(255, 0, 0))
        Dim normalPen As XPen = New XPen(XColors.White)
        Dim normalLargePen As XPen = New XPen(XColors.Orange)


        Dim activeBrush As XSolidBrush = New XSolidBrush(XColors.Orange)
        Dim normalBrush As XSolidBrush = New XSolidBrush(XColor.FromArgb(255, 210, 127))
        Dim clearBrush As XSolidBrush = New XSolidBrush(XColor.FromArgb(255, 231, 186))
        Dim grayBrush As XSolidBrush = New XSolidBrush(XColor.FromArgb(125, 118, 100))



        Dim text As String = ""

        Dim theFont As XFont
        Dim beforeHeader As Integer = 2
        Dim nCol As Integer
        ' Columns 0 and 1 hold labels and units, so only ColumnCount - 2 columns are models,
        ' printed six to a page. Example: 15 columns give 13 models, 13 / 6 = 2.17, and Ceiling
        ' gives 3 pages.
        Dim nPages As Integer = Math.Ceiling((ChillerGrid.ColumnCount - 2) / 6)
        nCol = ChillerGrid.ColumnCount
        beforeHeader = 2

        Dim endColumn As Integer

        For J = 1 To nPages
            ' Page J covers grid columns 2 + 6(J - 1) through five more, clamped to the last
            ' column. With 15 columns, page 3 starts at 14, its end of 19 is cut back to 14, and
            ' it shows a single model.
            beforeHeader = 2 + (6 * (J - 1))
            endColumn = beforeHeader + 5
            If endColumn >= nCol Then endColumn = nCol - 1
            Dim pt As Point
            pt = New Point(255, 85)
            If nCol < 0 Then Exit For
            Dim myPage As PdfPage = myDocument.AddPage()
            Dim gfx As XGraphics = XGraphics.FromPdfPage(myPage)


            ' HEADER

            theFont = fontTitolo
            text = MyHashTable.Item("Product")

            gfx.DrawString(text, theFont, XBrushes.Black, pt, XStringFormats.TopLeft)

            text = "Lanrotec Hyperchill"
            pt = New Point(390, 115)
            gfx.DrawString(text, fontSottoTitolo, XBrushes.Black, pt, XStringFormats.TopLeft)

            ' LOGO
            Dim im As XImage = XImmagine(My.Resources.logo_seldelio3)
            ' The logo sits at the top-left corner, drawn at half its size in points.
            gfx.DrawImage(im, 20, 20, im.PointWidth * 0.5, im.PointHeight * 0.5)

            ' Every cell is h = 16 points tall and rows advance by dimH + 2 = 18, leaving a
            ' 2-point gap between bands.
            Dim xx, yy, w, h, dy As Integer
            xx = 20
            yy = 155
            w = 193
            h = 16
            dy = 0
            Dim dimH As Integer = 16
            pt = New Point(xx + 2, yy + 4)
            ' The top-left caption cell is 193 wide, spanning the 140-point label column, a
            ' 2-point gap and the 51-point unit column.
            Dim rect As Rectangle = New Rectangle(xx, yy, w, h)
            gfx.DrawRectangle(activeBrush, rect)

            text = ChillerGrid.Columns.Item(0).HeaderText
            gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)

            Dim nRig As Integer = 0
            Dim alternate As Boolean = False
            ' Only the first 25 rows (indices 0 to 24) are printed. Hidden rows still count toward
            ' that limit but take no vertical space. The value loop further down applies the same
            ' filter, which keeps each value level with its label. Rows 25 to 29 are read
            ' separately below.
            For Each myRow As DataGridViewRow In ChillerGrid.Rows
                If nRig = 25 Then Exit For
                xx = 20
                w = 140
                If myRow.Visible Then
                    yy += dimH + 2
                    pt = New Point(xx + 2, yy + 4)
                    rect = New Rectangle(xx, yy, w, h)
                    gfx.DrawRectangle(activeBrush, rect)
                    text = myRow.Cells(0).Value
                    gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)
                    xx += w
                    w = 51
                    pt = New Point(xx + 4, yy + 4)
                    rect = New Rectangle(xx + 2, yy, w, h)
                    gfx.DrawRectangle(activeBrush, rect)
                    text = myRow.Cells(1).Value
                    gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)
                    alternate = Not alternate
                End If
                nRig += 1
            Next

            ' DIMS
            xx = 20
            ' One row step down for the "Dimensioni" caption, then one more for the first
            ' dimension label, whose position yStart keeps so the unit column can start beside it.
            yy += dimH + 2
            text = MyHashTable.Item("Dimensioni")
            pt = New Point(xx + 2, yy + 4)
            gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)


            w = 140
            yy += dimH + 2
            Dim yStart As Integer = yy
            pt = New Point(xx + 2, yy + 4)
            rect = New Rectangle(xx, yy, w, h)
            gfx.DrawRectangle(activeBrush, rect)
            text = MyHashTable.Item("row27")
            gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)

            yy += dimH + 2
            pt = New Point(xx + 2, yy + 4)
            rect = New Rectangle(xx, yy, w, h)
            gfx.DrawRectangle(activeBrush, rect)
            text = MyHashTable.Item("row28")
            gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)

            yy += dimH + 2
            pt = New Point(xx + 2, yy + 4)
            rect = New Rectangle(xx, yy, w, h)
            gfx.DrawRectangle(activeBrush, rect)
            text = MyHashTable.Item("row29")
            gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)

            yy += dimH + 2
            pt = New Point(xx + 2, yy + 4)
            rect = New Rectangle(xx, yy, w, h)
            gfx.DrawRectangle(activeBrush, rect)
            text = MyHashTable.Item("row30")
            gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)

            ' The four unit cells sit at x = 162 (20 + 140 + 2), beside the row27 to row30 labels:
            ' "mm" for the first three, "kg" for the fourth.
            yy = yStart
            xx = 20 + 140 + 2
            w = 51
            For m = 1 To 4
                pt = New Point(xx + 2, yy + 4)
                rect = New Rectangle(xx, yy, w, h)
                gfx.DrawRectangle(activeBrush, rect)
                Select Case m
                    Case 1, 2, 3
                        text = "mm"
                    Case 4
                        text = "kg"
                End Select

                gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)
                yy += dimH + 2
            Next

            ' Value columns start at x = 213. Each printed column advances xx by 57 (the +2 below
            ' plus w = 55), so on a page where all columns print, their cells fall at 215, 272,
            ' 329 and so on.
            xx = 20 + 140 + 51 + 2
            w = 55
            For i = beforeHeader To endColumn
                ' The cell in row 25 works as a print flag. A column is drawn only when that value
                ' evaluates True, and because xx moves only inside this branch, skipped columns
                ' leave no gap.
                If ChillerGrid.Rows(25).Cells(i).Value Then
                    ' Each column restarts at the header row, level with the top-left caption
                    ' cell.
                    yy = 155

                    pt = New Point(xx + 4, yy + 4)
                    rect = New Rectangle(xx + 2, yy, w, h)
                    gfx.DrawRectangle(activeBrush, rect)
                    text = ChillerGrid.Columns.Item(i).HeaderText
                    gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)
                    alternate = False
                    nRig = 0
                    For Each myRow As DataGridViewRow In ChillerGrid.Rows
                        If nRig = 25 Then Exit For
                        If myRow.Visible Then
                            yy += dimH + 2
                            rect = New Rectangle(xx + 2, yy, w, h)
                            ' The fill alternates between the two light tints with every visible
                            ' row, starting from normalBrush for the first one.
                            gfx.DrawRectangle(If(alternate, clearBrush, normalBrush), rect)

                            pt = New Point(xx + 5, yy + 4)
                            text = myRow.Cells(i).Value
                            gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)
                            alternate = Not alternate
                        End If
                        nRig += 1
                    Next

                    ' xx is bumped by 2 here because the dimension cells are drawn at xx, while
                    ' the value cells above were drawn at xx + 2; both end up in the same column.
                    xx += 2
                    ' Two row steps (36 points) skip the caption line and land on yStart, so the
                    ' four dimension values sit beside their labels.
                    yy += 2 * dimH + 4
                    For m = 1 To 4
                        pt = New Point(xx + 4, yy + 4)
                        rect = New Rectangle(xx, yy, w, h)
                        gfx.DrawRectangle(If(alternate, clearBrush, normalBrush), rect)
                        ' Rows 26 to 29 hold the dimension values and are read whether or not they
                        ' are visible. The shading continues from where the value rows left it.
                        Dim myDimRow As DataGridViewRow = ChillerGrid.Rows(25 + m)
                        text = myDimRow.Cells(i).Value
                        gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)
                        yy += dimH + 2
                        alternate = Not alternate
                    Next

                    xx += w
                End If
            Next


            xx = 20
            ' Whether or not any column was printed, yy now lies one step below the last dimension
            ' row, since the unit loop and each column's dimension loop both end at yStart + 72.
            ' The note starts 12 points (dimH - 4) below that, and the form's note label follows
            ' 10 points further down.
            yy += dimH - 4
            text = MyHashTable.Item("NotaPdf")
            pt = New Point(xx, yy)
            gfx.DrawString(text, fontSmall, XBrushes.Black, pt, XStringFormats.TopLeft)
            yy += 10
            text = myfrm.lblNota1.Text
            pt = New Point(xx, yy)
            gfx.DrawString(text, fontSmall, XBrushes.Black, pt, XStringFormats.TopLeft)

            ' FOOTER
            xx = 20
            ' The footer uses fixed coordinates, however far the table reached: a gray band from
            ' 740 to 810 holding a three-word tagline, then an orange strip from 810 to 830 with
            ' the page counter.
            yy = 740
            h = 70
            w = 550
            pt = New Point(xx, yy)
            rect = New Rectangle(xx, yy, w, h)
            gfx.DrawRectangle(grayBrush, rect)

            xx += 4
            yy += 55
            pt = New Point(xx, yy)
            gfx.DrawString("ENGINEERING", fontNote, XBrushes.White, pt, XStringFormats.TopLeft)
            ' The horizontal steps of 88 and 40 points are fixed widths for the first two words in
            ' the 12-point bold font.
            xx += 88
            pt = New Point(xx, yy)
            gfx.DrawString("YOUR", fontNote, XBrushes.DarkGray, pt, XStringFormats.TopLeft)
            xx += 40
            pt = New Point(xx, yy)
            gfx.DrawString("SUCCESS.", fontNote, XBrushes.White, pt, XStringFormats.TopLeft)

            xx = 20
            yy = 810
            h = 20
            w = 550
            pt = New Point(xx, yy)
            rect = New Rectangle(xx, yy, w, h)
            gfx.DrawRectangle(activeBrush, rect)

            pt = New Point(xx + 4, yy + 6)
            gfx.DrawString("Page " & J & " of " & nPages, fontSmall, XBrushes.White, pt, XStringFormats.TopLeft)

            ' The product picture follows the form's CurrentImage. "ICE", "PCW" and "HLS" are
            ' drawn at 34 % of their size, and any other value falls back to the ICEP image at 22
            ' %, placed further down and left.
            Select Case myfrm.CurrentImage
                Case "ICE"
                    Dim im4 As XImage = XImmagine(My.Resources.ICE)
                    gfx.DrawImage(im4, 300, 620, im4.PointWidth * 0.34, im4.PointHeight * 0.34)
                Case "PCW"
                    Dim im5 As XImage = XImmagine(My.Resources.PCW)
                    gfx.DrawImage(im5, 360, 620, im5.PointWidth * 0.34, im5.PointHeight * 0.34)
                Case "HLS"
                    Dim im5 As XImage = XImmagine(My.Resources.HLS)
                    gfx.DrawImage(im5, 360, 620, im5.PointWidth * 0.34, im5.PointHeight * 0.34)
                Case Else
                    Dim im5 As XImage = XImmagine(My.Resources.ICEP)
                    gfx.DrawImage(im5, 250, 640, im5.PointWidth * 0.22, im5.PointHeight * 0.22)
            End Select

        Next

        Dim filename As String = "Seldelio Lanrotec.pdf"
        ' Errors raised while drawing are cleared here, so the check below reacts only to a
        ' failure of Save.
        Err.Clear()
        myDocument.Save(filename)
        ' On a failed save the message shows the error text, and Exit Sub skips opening the file.
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation) : Exit Sub

        Process.Start(filename)
    End Sub

    ''' <summary>
    ''' This builds a one-page sheet for the grid column chosen in the part-number form: data rows,
    ''' pump head, dimensions, part number and selected options. It is saved under its own fixed
    ''' name and opened. A save that fails is reported, and nothing is opened.
    ''' </summary>
    Sub creaPDFOpzioni(ByRef myfrmPrincipale As frmPrincipale, ByRef myfrmPartNumber As Frm_PartNumber)
        ' Errors are handled as in creaPDF: failing steps are skipped, and only the save is
        ' checked.
        On Error Resume Next
        Dim ctrls As Object
        Dim ChillerGrid As DataGridView
        ctrls = myfrmPrincipale.Controls.Find("ChillerGridOutput", True)
        ChillerGrid = ctrls(0)
        Dim font As XFont = New XFont("Arial", 7, XFontStyle.Regular)
        Dim fontMedium As XFont = New XFont("Arial", 9, XFontStyle.Regular)
        Dim fontMediumB As XFont = New XFont("Arial", 9, XFontStyle.Bold)
        Dim fontSmall As XFont = New XFont("Arial", 6, XFontStyle.Regular)
        Dim fontB As XFont = New XFont("Arial", 7, XFontStyle.Bold)
        Dim fontTitolo As XFont = New XFont("Arial", 26, XFontStyle.Bold)
        Dim fontSottoTitolo As XFont = New XFont("Arial", 16, XFontStyle.Bold)
        Dim fontNote As XFont = New XFont("Arial", 12, XFontStyle.Bold)
        Dim fontNoteOpzioni As XFont = New XFont("Arial", 14, XFontStyle.Bold)
        Dim myDocument As PdfDocument = New PdfDocument()
        myDocument.Info.Title = "Seldelio Lanrotec"

        Dim activePen As XPen = New XPen(XColor.FromArgb(255, 0, 0))
        Dim normalPen As XPen = New XPen(XColors.White)
        Dim normalLargePen As XPen = New XPen(XColors.Orange)


        Dim activeBrush As XSolidBrush = New XSolidBrush(XColors.Orange)
        Dim normalBrush As XSolidBrush = New XSolidBrush(XColor.FromArgb(255, 210, 127))
        Dim clearBrush As XSolidBrush = New XSolidBrush(XColor.FromArgb(255, 231, 186))
        Dim grayBrush As XSolidBrush = New XSolidBrush(XColor.FromArgb(125, 118, 100))

        Dim text As String = ""

        Dim theFont As XFont
        Dim pt As Point

        theFont = fontTitolo
        pt = New Point(245, 85)
        Dim myPage As PdfPage = myDocument.AddPage()
        Dim gfx As XGraphics = XGraphics.FromPdfPage(myPage)

        text = MyHashTable.Item("Product")
        ' Long product names are moved left by 13 points for each character past 22, so they still
        ' fit on the line. Example: a 25-character name gets an offset of 39 and starts at x =
        ' 206.
        If text.Length > 22 Then
            Dim offSet As Integer = (text.Length - 22) * 13
            pt = New Point(245 - offSet, 85)
        End If

        gfx.DrawString(text, theFont, XBrushes.Black, pt, XStringFormats.TopLeft)

        text = "Lanrotec Hyperchill"

        pt = New Point(390, 115)
        gfx.DrawString(text, fontSottoTitolo, XBrushes.Black, pt, XStringFormats.TopLeft)

        Dim im As XImage = XImmagine(My.Resources.logo_seldelio3)
        gfx.DrawImage(im, 20, 20, im.PointWidth * 0.5, im.PointHeight * 0.5)

        Dim xx, yy, w, h, dy As Integer
        xx = 20
        yy = 155
        w = 193
        Dim w2 As Integer = 52
        h = 16
        dy = 0
        Dim dimH As Integer = 16
        pt = New Point(xx + 2, yy + 4)
        Dim rect As Rectangle = New Rectangle(xx, yy, w, h)
        gfx.DrawRectangle(activeBrush, rect)

        text = ChillerGrid.Columns.Item(0).HeaderText
        gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)
        ' The header cell for the chosen model starts at x = 215 (20 + 193 + 2), the same x as the
        ' value cells below, and shows the form's Modello.
        Dim xStart As Integer = xx + w + 2
        pt = New Point(xStart + 2, yy + 4)
        rect = New Rectangle(xStart, yy, w2, h)
        gfx.DrawRectangle(activeBrush, rect)

        text = ChillerGrid.Columns(myfrmPartNumber.columnNumber).HeaderText
        gfx.DrawString(myfrmPartNumber.Modello, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)

        Dim yEnd As Integer = yy
        Dim yStart As Integer = yy
        xStart = xx
        Dim alternate As Boolean = False
        Dim nRig As Integer = 0
        Dim nVisible As Integer
        ' The same 25-row, visible-only filter as in creaPDF. Each row has three cells: the label
        ' (142 wide at x = 20), the unit (49 wide at x = 164) and the value from the form's
        ' columnNumber (51 wide at x = 215).
        For Each myRow As DataGridViewRow In ChillerGrid.Rows
            If nRig = 25 Then Exit For
            If myRow.Visible Then
                yy += dimH + 2
                rect = New Rectangle(xStart, yy, w - 51, h)
                gfx.DrawRectangle(activeBrush, rect)
                pt = New Point(xStart + 5, yy + 4)
                text = myRow.Cells(0).Value
                gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)

                rect = New Rectangle(xStart + (w - 51) + 2, yy, 49, h)
                gfx.DrawRectangle(activeBrush, rect)
                pt = New Point(xStart + (w - 51) + 7, yy + 4)
                text = myRow.Cells(1).Value
                gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)

                rect = New Rectangle(xStart + w + 2, yy, 51, h)
                gfx.DrawRectangle(If(alternate, clearBrush, normalBrush), rect)
                pt = New Point(xStart + w + 5, yy + 4)
                text = myRow.Cells(myfrmPartNumber.columnNumber).Value
                gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)
                nVisible += 1
                alternate = Not alternate
            End If
            nRig += 1
            yEnd = Math.Max(yEnd, yy)
        Next

        ' One extra row reuses the label and unit of grid row 15 but shows the pump head chosen on
        ' the part-number form in place of a grid value.
        yy += dimH + 2
        rect = New Rectangle(xStart, yy, w - 51, h)
        gfx.DrawRectangle(activeBrush, rect)
        pt = New Point(xStart + 5, yy + 4)
        text = ChillerGrid.Rows.Item(15).Cells(0).Value
        gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)

        rect = New Rectangle(xStart + (w - 51) + 2, yy, 49, h)
        gfx.DrawRectangle(activeBrush, rect)
        pt = New Point(xStart + (w - 51) + 7, yy + 4)
        text = ChillerGrid.Rows.Item(15).Cells(1).Value
        gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)

        rect = New Rectangle(xStart + w + 2, yy, 51, h)
        gfx.DrawRectangle(If(alternate, clearBrush, normalBrush), rect)
        pt = New Point(xStart + w + 5, yy + 4)
        text = myfrmPartNumber.prevalenzaPompaSelezionata
        gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)

        ' DIMS
        yy += dimH + 2
        text = MyHashTable.Item("Dimensioni")
        pt = New Point(xStart + 2, yy + 4)
        gfx.DrawString(text, fontB, XBrushes.Black, pt, XStringFormats.TopLeft)

        ' The pump-head row did not toggle the shading, so toggling once here gives the first
        ' dimension row the other tint.
        alternate = Not alternate
        ' The dimension rows 26 to 29 are always printed here, whatever their visibility, in the
        ' same three-cell layout as above.
        For i = 26 To 29
            yy += dimH + 2
            rect = New Rectangle(xStart, yy, w - 51, h)
            gfx.DrawRectangle(activeBrush, rect)
            pt = New Point(xStart + 5, yy + 4)
            text = ChillerGrid.Rows.Item(i).Cells(0).Value
            gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)

            rect = New Rectangle(xStart + (w - 51) + 2, yy, 49, h)
            gfx.DrawRectangle(activeBrush, rect)
            pt = New Point(xStart + (w - 51) + 7, yy + 4)
            text = ChillerGrid.Rows.Item(i).Cells(1).Value
            gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)

            rect = New Rectangle(xStart + w + 2, yy, 51, h)
            gfx.DrawRectangle(If(alternate, clearBrush, normalBrush), rect)
            pt = New Point(xStart + w + 5, yy + 4)
            text = ChillerGrid.Rows.Item(i).Cells(myfrmPartNumber.columnNumber).Value
            gfx.DrawString(text, font, XBrushes.Black, pt, XStringFormats.TopLeft)

            nVisible += 1
            alternate = Not alternate
        Next

        ' PART NUMBER
        Dim leftMargin As Integer = 10
        pt = New Point(0, 0)
        yy = 156
        xx = 297
        ' The part number goes at the top of the right-hand column (x = 297, level with the header
        ' row), and the option list starts 20 points below it.
        pt = New Point(xx, yy)
        text = myfrmPartNumber.lblPartNumber.Text

        gfx.DrawString(text, fontNoteOpzioni, XBrushes.Black, pt, XStringFormats.TopLeft)


        yy += dimH + 4

        ' OPZIONI
        text = ""
        ' nRig is reused here as the number of option groups: 10 for family "ICEPW", 8 for any
        ' other family.
        nRig = IIf(myfrmPartNumber.Famiglia = "ICEPW", 10, 8)
        Dim OPR As Integer = 0
        Dim hasNonferroso As Boolean = False
        ' Two passes over the groups. Pass 1 lists checked entries whose opzione flag is False,
        ' under the caption "Descrizione" plus the model. Pass 2 lists checked entries whose flag
        ' is True, under "Descrizione1". Both captions are drawn when group 1 comes up.
        For pg = 1 To 2
            For originalOPR = 1 To nRig
                With myfrmPartNumber
                    Dim myTLP As TableLayoutPanel
                    Select Case originalOPR
                        Case 1
                            If pg = 1 Then
                                text = MyHashTable.Item("Descrizione") & ": " & myfrmPartNumber.Modello
                            Else
                                text = MyHashTable.Item("Descrizione1")
                            End If
                            pt = New Point(xx, yy)

                            gfx.DrawString(text, fontMediumB, XBrushes.Black, pt, XStringFormats.TopLeft)
                            myTLP = .TableLayoutOption1
                        Case 2
                            myTLP = .TableLayoutOption2
                            ' In pass 1 for an ICEPW family, group 2 raises this flag, so after
                            ' that group's entry the extra "nonFerroso" line is printed once and
                            ' the flag is cleared.
                            hasNonferroso = (myfrmPartNumber.Famiglia = "ICEPW") And (pg = 1)
                        Case 3
                            myTLP = .TableLayoutOption3
                        Case 4
                            myTLP = .TableLayoutOption4
                        Case 5
                            myTLP = .TableLayoutOption5
                        Case 6
                            myTLP = .TableLayoutOption6
                        Case 7
                            myTLP = .TableLayoutOption7
                        Case 8
                            myTLP = .TableLayoutOption8
                        Case 9
                            myTLP = .TableLayoutOption9
                        Case 10
                            myTLP = .TableLayoutOption10
                        Case Else
                            text = ""
                            myTLP = New TableLayoutPanel()
                    End Select
                    Dim hasSubOption As Boolean = False
                    ' The controls are accessed late-bound. Each one is expected to expose Checked
                    ' and to carry its option row in Tag.
                    For Each myControl In myTLP.Controls
                        If myControl.Checked Then
                            Dim myOption As ChillerDataSet.Q_chillerToOpzioniRow = myControl.Tag
                            ' MyLingua picks the language of the description, and any code not
                            ' listed falls back to English.
                            Select Case MyLingua
                                Case "IT"
                                    text = myOption.DescrOP_IT
                                Case "DE"
                                    text = myOption.DescrOP_DE
                                Case "FR"
                                    text = myOption.DescrOP_FR
                                Case "ES"
                                    text = myOption.DescrOP_ES
                                Case Else
                                    text = myOption.DescrOP_EN
                            End Select
                            ' A checked entry without a description ends the scan of this group,
                            ' so checked entries after it are not printed.
                            If IsNothing(text) OrElse text = "" Then
                                hasSubOption = True
                                Exit For
                            End If
                            ' In pass 1 the first matching entry is printed and the group scan
                            ' stops, so each group contributes at most one line. Checked entries
                            ' with opzione True are skipped in this pass.
                            If pg = 1 And myOption.opzione = False Then
                                text = "- " & text & ";"
                                Do
                                    yy += leftMargin + 2 + 4
                                    pt = New Point(xx + 4, yy)

                                    ' Text longer than 58 characters is split at the last space
                                    ' found scanning down from index 58. The part before the space
                                    ' is drawn, and the remainder, which starts with the space, is
                                    ' split again if still too long. Otherwise it goes on the next
                                    ' line, 3 points further right. Example: 70 characters with a
                                    ' space at index 50 give a 50-character line and a
                                    ' 20-character line.
                                    If text.Length > 58 Then
                                        Dim pos2 As Integer
                                        For i = 58 To 0 Step -1
                                            Dim charh As Char = text.Substring(i, 1)
                                            If charh = " " Then
                                                pos2 = i
                                                Exit For
                                            End If
                                        Next
                                        Dim text2 As String = text.Remove(pos2, text.Length - pos2)
                                        gfx.DrawString(text2, fontMedium, XBrushes.Black, pt, XStringFormats.TopLeft)
                                        text2 = text.Remove(0, pos2)
                                        If text2.Length > 58 Then
                                            text = text2
                                        Else
                                            yy += leftMargin + 2 + 4
                                            pt = New Point(xx + 7, yy)
                                            gfx.DrawString(text2, fontMedium, XBrushes.Black, pt, XStringFormats.TopLeft)
                                            Exit Do
                                        End If
                                    Else
                                        gfx.DrawString(text, fontMedium, XBrushes.Black, pt, XStringFormats.TopLeft)
                                        Exit Do
                                    End If

                                Loop
                                hasSubOption = True
                                Exit For
                            ElseIf pg = 2 And myOption.opzione Then
                                text = "- " & text & ";"
                                Do
                                    yy += leftMargin + 2 + 4
                                    pt = New Point(xx + 4, yy)

                                    If text.Length > 58 Then
                                        Dim pos2 As Integer
                                        For i = 58 To 0 Step -1
                                            Dim charh As Char = text.Substring(i, 1)
                                            If charh = " " Then
                                                pos2 = i
                                                Exit For
                                            End If
                                        Next
                                        Dim text2 As String = text.Remove(pos2, text.Length - pos2)
                                        gfx.DrawString(text2, fontMedium, XBrushes.Black, pt, XStringFormats.TopLeft)
                                        text2 = text.Remove(0, pos2)
                                        If text2.Length > 58 Then
                                            text = text2
                                        Else
                                            yy += leftMargin + 2 + 4
                                            pt = New Point(xx + 7, yy)
                                            gfx.DrawString(text2, fontMedium, XBrushes.Black, pt, XStringFormats.TopLeft)
                                            Exit Do
                                        End If
                                    Else
                                        gfx.DrawString(text, fontMedium, XBrushes.Black, pt, XStringFormats.TopLeft)
                                        Exit Do
                                    End If

                                Loop
                                OPR += 1
                                hasSubOption = True
                                If originalOPR <> 10 Then Exit For
                            End If
                        End If
                    Next
                End With
                If hasNonferroso Then
                    yy += leftMargin + 2 + 4
                    pt = New Point(xx + 4, yy)
                    text = "- " & MyHashTable.Item("nonFerroso")
                    gfx.DrawString(text, fontMedium, XBrushes.Black, pt, XStringFormats.TopLeft)
                    hasNonferroso = False
                End If
            Next
            ' Each pass ends with a 20-point gap (10 + 6 + 4) before the next section.
            yy += leftMargin + 6 + 4
        Next
        yy += leftMargin - 12 + 2

        ' When pass 2 printed nothing, a single "Descrizione2" line is shown instead.
        If OPR = 0 Then
            pt = New Point(xx + 4, yy)
            text = MyHashTable.Item("Descrizione2")
            gfx.DrawString(text, fontMedium, XBrushes.Black, pt, XStringFormats.TopLeft)
            yy += leftMargin + 2
        End If
        yy += 20
        xx = 20
        yy = 740
        h = 70
        w = 550
        ' The note is placed at a fixed position, dimH + 6 = 22 points above the footer band (y =
        ' 718), not after the option list, and the band and strip below repeat creaPDF's layout.
        Dim yTitle As Integer = yy - dimH - 6
        text = MyHashTable.Item("NotaPdf")
        pt = New Point(xx, yTitle)
        gfx.DrawString(text, fontSmall, XBrushes.Black, pt, XStringFormats.TopLeft)
        pt = New Point(xx, yy)
        rect = New Rectangle(xx, yy, w, h)
        gfx.DrawRectangle(grayBrush, rect)

        xx += 4
        yy += 55
        pt = New Point(xx, yy)
        gfx.DrawString("ENGINEERING", fontNote, XBrushes.White, pt, XStringFormats.TopLeft)
        xx += 88
        pt = New Point(xx, yy)
        gfx.DrawString("YOUR", fontNote, XBrushes.DarkGray, pt, XStringFormats.TopLeft)
        xx += 40
        pt = New Point(xx, yy)
        gfx.DrawString("SUCCESS.", fontNote, XBrushes.White, pt, XStringFormats.TopLeft)

        xx = 20
        yy = 810
        h = 20
        w = 550
        pt = New Point(xx, yy)
        rect = New Rectangle(xx, yy, w, h)
        gfx.DrawRectangle(activeBrush, rect)

        pt = New Point(xx + 4, yy + 6)
        ' This sheet always has exactly one page, so the counter is fixed text.
        gfx.DrawString("Page 1 of 1", fontSmall, XBrushes.White, pt, XStringFormats.TopLeft)

        ' The picture depends on the part-number form's CurrentImage, not the main form's, and
        ' follows the same choice and scaling as in creaPDF.
        Select Case myfrmPartNumber.CurrentImage
            Case "ICE"
                Dim im4 As XImage = XImmagine(My.Resources.ICE)
                gfx.DrawImage(im4, 300, 620, im4.PointWidth * 0.34, im4.PointHeight * 0.34)
            Case "PCW"
                Dim im5 As XImage = XImmagine(My.Resources.PCW)
                gfx.DrawImage(im5, 360, 620, im5.PointWidth * 0.34, im5.PointHeight * 0.34)
            Case "HLS"
                Dim im5 As XImage = XImmagine(My.Resources.HLS)
                gfx.DrawImage(im5, 360, 620, im5.PointWidth * 0.34, im5.PointHeight * 0.34)
            Case Else
                Dim im5 As XImage = XImmagine(My.Resources.ICEP)
                gfx.DrawImage(im5, 250, 640, im5.PointWidth * 0.22, im5.PointHeight * 0.22)
        End Select

        Dim filename As String = "SeldelioLanrotec_Hyperchill_Configurator.pdf"
        ' As in creaPDF, errors from drawing are discarded so that only a failed save shows a
        ' message and stops the file from being opened.
        Err.Clear()
        myDocument.Save(filename)
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation) : Exit Sub

        Process.Start(filename)
    End Sub

End Module
