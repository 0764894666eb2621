' Draws the form's printed pages: each PrintPage handler draws one page onto the Graphics its
' print document supplies. Two handlers build the same centered header from the form's company
' labels, cut to a line length picked by LblColonne. One then adds the current date and
' StringToPrt. The other adds a fixed title, the lines loaded for idscontrino as shown in
' DbGridRigheScontrino, and two courtesy lines. A running vertical position advances after each
' line by the form font's height times 1.2, so spacing does not follow the print font size. Every
' PrintPage handler sets CassettoAperto to 1 after drawing, and the menu handler passes 0 to
' AttivaServer and brings the form back into view.
Imports System.Data.OleDb
Imports System.Net.Sockets
Imports System.ComponentModel
Imports System.Drawing.Printing

Partial Public Class FrmTellaVik
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one page: the centered header, the current date, then StringToPrt at the left margin.
    ''' HasMorePages is never set, so all of it lands on a single page however long StringToPrt is.
    ''' </summary>
    Private Sub PrtErrore_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrtErrore.PrintPage
        Dim LeftMargin As Integer
        Dim LunghezzaRiga As Integer
        Dim Indirizzo As String
        Dim Denominazione As String
        Dim Insegna As String
        Dim CapLocalitaProvincia As String
        Dim PartitaIva As String
        Dim PrintFont As Drawing.Font
        Dim Font As String = "Courier Narrow"
        Dim FontSizerow0 As Integer
        Dim FontSizeDenominazione As Integer
        Dim FontSizeVia As Integer
        Dim FontSizerigaStampaPreconto As Integer
        Dim righestra As Integer = 5
        Dim Interlinea As Single = 1.2


        Dim sngRowHeight As Integer
        Dim Xcentrato As Integer


        FontSizeDenominazione = 12
        FontSizeVia = 11
        FontSizerow0 = 12
        FontSizerigaStampaPreconto = 10
        LeftMargin = 15
        LunghezzaRiga = 45

        ' Only the exact text "58" switches to the narrow layout; any other LblColonne text keeps
        ' the wider defaults above.
        If LblColonne.Text = "58" Then
            FontSizeDenominazione = 11
            FontSizeVia = 10
            FontSizerow0 = 11
            FontSizerigaStampaPreconto = 9
            LeftMargin = 5
            LunghezzaRiga = 32
        End If

        ' Mid cuts each header line to LunghezzaRiga characters, 45 wide or 32 narrow.
        ' Shorter text passes through unchanged.
        Denominazione = Mid(LblDenominazione.Text, 1, LunghezzaRiga)

        Insegna = Mid(LblDescrizione.Text, 1, LunghezzaRiga)

        Indirizzo = Mid(LblVia.Text, 1, LunghezzaRiga)

        ' Cap, locality and province are joined with single spaces before the cut, so a long
        ' locality can push the province off the line.
        CapLocalitaProvincia = Mid(Lblcap.Text & " " & LblLocalita.Text & " " & LblProvincia.Text, 1, LunghezzaRiga)

        ' The VAT line is not cut to LunghezzaRiga like the other header lines.
        PartitaIva = "Part. Iva " & LblPartitaIva.Text



        e.Graphics.TextRenderingHint =
        System.Drawing.Text.TextRenderingHint.AntiAlias

        'Denominazione
        PrintFont = New Drawing.Font(Font, FontSizeDenominazione, FontStyle.Bold)
        ' Centering takes half of the paper width left over after the text width. With the default
        ' printer page unit, PaperSize.Width and MeasureString both come out in hundredths of an
        ' inch. Example: a width of 300 and a text width of 180 give Xcentrato 60. Text wider than
        ' the paper gives a negative X.
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(Denominazione, PrintFont).Width) / 2
        e.Graphics.DrawString(Denominazione, PrintFont, Brushes.Black, Xcentrato, righestra, _
                    New System.Drawing.StringFormat())


        'Insegna e.SecondLine
        PrintFont = New Drawing.Font(Font, FontSizeVia, FontStyle.Regular)
        ' Line height comes from the form's own font, not PrintFont. sngRowHeight is an Integer
        ' here, so the Single height is rounded, and righestra is rounded again after each step: a
        ' height of 13 gives 13 * 1.2 = 15.6, moving righestra from 5 to 21.
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(Insegna, PrintFont).Width) / 2

        e.Graphics.DrawString(Insegna, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea


        'Via Città
        PrintFont = New Drawing.Font(Font, FontSizeVia, FontStyle.Bold)
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(Indirizzo, PrintFont).Width) / 2
        e.Graphics.DrawString(Indirizzo, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea


        ' Cap Località
        PrintFont = New Drawing.Font(Font, FontSizeVia, FontStyle.Bold)
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(CapLocalitaProvincia, PrintFont).Width) / 2
        e.Graphics.DrawString(CapLocalitaProvincia, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea

        'PartitaIva 
        PrintFont = New Drawing.Font(Font, FontSizeVia, FontStyle.Bold)
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(PartitaIva, PrintFont).Width) / 2
        e.Graphics.DrawString(PartitaIva, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        ' The VAT line adds an extra 10-unit gap and reuses the row height measured after the
        ' previous line.
        righestra = righestra + 10 + sngRowHeight * Interlinea

        PrintFont = New Drawing.Font(Font, FontSizerow0, FontStyle.Regular)

        ' Date.Now is turned into text in the current culture's format. It is drawn at the VAT
        ' line's X, not centered on its own width.
        e.Graphics.DrawString(Date.Now, PrintFont, Drawing.Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())


        sngRowHeight = Me.Font.GetHeight(e.Graphics)

        righestra = righestra + 20 + sngRowHeight * Interlinea

        PrintFont = New Drawing.Font(Font, FontSizerigaStampaPreconto, FontStyle.Regular)
        ' StringToPrt is not cut to LunghezzaRiga. Any line breaks it contains start new lines
        ' within this single DrawString call.
        e.Graphics.DrawString(StringToPrt, PrintFont, Brushes.Black, LeftMargin, righestra, New System.Drawing.StringFormat())
        ' Set only after every drawing call, so an exception while drawing leaves it unchanged.
        CassettoAperto = 1


    End Sub
    ''' <summary>
    ''' Prints a page holding a single "a" in 9-point type at the top-left corner, then sets
    ''' CassettoAperto to 1.
    ''' </summary>
    Private Sub PrtOpen_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrtOpen.PrintPage

        Dim Font As String = "Courier Narrow"

        Dim PrintFont As Drawing.Font = New Drawing.Font(Font, 9, FontStyle.Regular)
        e.Graphics.DrawString("a", PrintFont, Drawing.Brushes.Black, 0, 0, New System.Drawing.StringFormat())

        CassettoAperto = 1
    End Sub



    ''' <summary>
    ''' Draws the preconto page: header, title, the lines for idscontrino, and the two courtesy
    ''' lines. HasMorePages is never set, so everything goes on one page.
    ''' </summary>
    Private Sub PrtRicevuta_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrtRicevuta.PrintPage


        Dim LeftMargin As Integer
        Dim LunghezzaRiga As Integer
        Dim Indirizzo As String
        Dim Denominazione As String
        Dim Insegna As String
        Dim CapLocalitaProvincia As String
        Dim PartitaIva As String
        Dim TipoScontrino As String
        Dim PrintFont As Drawing.Font
        Dim Font As String = "Courier Narrow"
        Dim FontSizerow0 As Integer
        Dim FontSizeDenominazione As Integer
        Dim FontSizePartitaIva As Integer
        Dim righestra As Integer = 5
        Dim Interlinea As Single = 1.2


        Dim sngRowHeight As Single
        Dim Xcentrato As Integer


        Dim RigaAttuale1 As String = ""


        'setto la dimensione del font
        FontSizeDenominazione = 11
        FontSizePartitaIva = 10
        FontSizerow0 = 11
        LeftMargin = 15
        LunghezzaRiga = 45

        ' The narrow layout shrinks the fonts further than PrtErrore does, down to 7 points for
        ' the rows. Line spacing still comes from the form font, so it does not shrink with them.
        If LblColonne.Text = "58" Then
            FontSizeDenominazione = 8
            FontSizePartitaIva = 8
            FontSizerow0 = 7
            LeftMargin = 5
            LunghezzaRiga = 32
        End If

        sngRowHeight = Me.Font.GetHeight(e.Graphics)


        'Insegna e.SecondLine
        Denominazione = Mid(LblDenominazione.Text, 1, LunghezzaRiga)

        Insegna = Mid(LblDescrizione.Text, 1, LunghezzaRiga)

        Indirizzo = Mid(LblVia.Text, 1, LunghezzaRiga)

        CapLocalitaProvincia = Mid(Lblcap.Text & " " & LblLocalita.Text & " " & LblProvincia.Text, 1, LunghezzaRiga)

        PartitaIva = "Part. Iva " & LblPartitaIva.Text

        TipoScontrino = "STAMPA PRECONTO"

        Dim SecondLine As String = ""

        e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
        PrintFont = New Drawing.Font(Font, FontSizeDenominazione, FontStyle.Bold)

        ' Unlike PrtErrore, this subtracts LeftMargin before halving, which places each line
        ' LeftMargin / 2 left of true center. Example: width 300, text 200 and margin 15 give
        ' 42.5, stored in the Integer as 42 because VB rounds halves to even.
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(Denominazione, PrintFont).Width - LeftMargin) / 2

        e.Graphics.DrawString(Denominazione, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea

        ' Insegna reuses the bold Denominazione font, since no new font is created before this
        ' line.
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(Insegna, PrintFont).Width - LeftMargin) / 2
        e.Graphics.DrawString(Insegna, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea


        'Via Città
        PrintFont = New Drawing.Font(Font, FontSizerow0, FontStyle.Bold)
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(Indirizzo, PrintFont).Width - LeftMargin) / 2
        e.Graphics.DrawString(Indirizzo, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea


        ' Cap Località
        PrintFont = New Drawing.Font(Font, FontSizerow0, FontStyle.Bold)
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(CapLocalitaProvincia, PrintFont).Width - LeftMargin) / 2
        e.Graphics.DrawString(CapLocalitaProvincia, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea

        PrintFont = New Drawing.Font(Font, FontSizerow0, FontStyle.Bold)
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(PartitaIva, PrintFont).Width - LeftMargin) / 2
        e.Graphics.DrawString(PartitaIva, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        ' Two separate advances, a fixed 20-unit gap and then one row, each rounded into the
        ' Integer righestra on its own.
        righestra += 20
        righestra += sngRowHeight * Interlinea


        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(TipoScontrino, PrintFont).Width - LeftMargin) / 2
        e.Graphics.DrawString(TipoScontrino, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += sngRowHeight * Interlinea

        ' SecondLine is still empty here, so nothing visible is drawn. Its only effect on layout
        ' is the 20-unit gap below, which takes the place of the usual row advance.
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(SecondLine, PrintFont).Width - LeftMargin) / 2
        e.Graphics.DrawString(SecondLine, PrintFont, Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())
        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += 20

        ' Refills the RigheScontrino table for idscontrino each time the page is drawn. The loop
        ' below reads DbGridRigheScontrino, not the table itself.
        Me.RigheScontrinoTableAdapter.SelectIdScontrino(Me.TellavikdbDataSet.RigheScontrino, idscontrino)

        sngRowHeight = Me.Font.GetHeight(e.Graphics)
        righestra += 10 + sngRowHeight * Interlinea
        PrintFont = New Drawing.Font(Font, FontSizerow0, FontStyle.Regular)


        ' Prints one line per grid row, taken from the second cell (index 1), at LeftMargin and
        ' not cut to LunghezzaRiga. An empty grid prints no lines, and the footer follows straight
        ' after.
        For iii As Integer = 0 To DbGridRigheScontrino.Rows.Count - 1
            RigaAttuale1 = DbGridRigheScontrino.Rows(iii).Cells(1).Value
            e.Graphics.DrawString(RigaAttuale1, PrintFont, Drawing.Brushes.Black, LeftMargin, righestra, New System.Drawing.StringFormat())
            righestra = righestra + sngRowHeight * Interlinea
        Next


        ' Adds a 5-unit gap plus one row before the courtesy lines, which use the
        ' FontSizePartitaIva size.
        righestra = righestra + 5 + sngRowHeight * Interlinea
        PrintFont = New Drawing.Font(Font, FontSizePartitaIva, FontStyle.Regular)

        sngRowHeight = Me.Font.GetHeight(e.Graphics)

        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(LblCortesia.Text, PrintFont).Width - LeftMargin) / 2
        e.Graphics.DrawString(LblCortesia.Text, PrintFont, Drawing.Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())

        righestra = righestra + sngRowHeight * Interlinea
        Xcentrato = (e.PageSettings.PaperSize.Width - e.Graphics.MeasureString(LblCortesia1.Text, PrintFont).Width - LeftMargin) / 2
        e.Graphics.DrawString(LblCortesia1.Text, PrintFont, Drawing.Brushes.Black, Xcentrato, righestra, New System.Drawing.StringFormat())

        CassettoAperto = 1
    End Sub
    ''' <summary>
    ''' This handler and the next two are empty, so these events change nothing.
    ''' </summary>
    Private Sub PrtPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrtPreview.Load


    End Sub

    Private Sub FillByToolStrip_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles FillByToolStrip.ItemClicked

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' Passes 0 to AttivaServer first, then restores the window: Visible and ShowInTaskbar put it
    ''' back on screen and in the taskbar, and Show displays it.
    ''' </summary>
    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        AttivaServer(0)
        Me.Visible = True
        Me.ShowInTaskbar = True
        Me.Show()
    End Sub

End Class
