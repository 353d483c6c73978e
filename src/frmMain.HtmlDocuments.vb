' Builds two printable HTML documents, a revision work report and an invoice, from m_pRevize, the
' form's grids and its labels, and shows them in browserView. The click handler pWriteHTMLFile is
' shared by five buttons. It checks m_pIsAppFull, picks a writer by the button's Tag, then shows
' and selects the browser tab. Each writer assembles the page in a StringWriter from shared
' header, stylesheet and body constants, appends table rows as literal HTML strings, and assigns
' the finished text to browserView.DocumentText. browserView.Tag then records which document was
' last requested.
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls

Partial Public Class frmMain
    Inherits RibbonForm

#Region "Events"

    ''' <summary>
    ''' Builds the revision report in three tables: customer details, works grouped by price-list
    ''' grids that have relevant rows, and totals with the Voltas percentages and signature lines.
    ''' It reads m_pRevize, the data_* grids and several labels on this form, so those must hold
    ''' current values before it runs. It always returns True, so any failure reaches the caller as
    ''' an exception rather than as False.
    ''' </summary>
    Private Function pWriteHTMLFileRevize() As Boolean
        'Header
        Dim stream As IO.StringWriter = New IO.StringWriter
        ' The doctype and the windows-1250 charset meta come from the same constant as in
        ' pWriteHTMLFileFactura, so the two documents render the same way.
        stream.WriteLine(CSTRING_HTML_TOP)
        ' Nothing is written between the two WriteLine calls, so the page title is empty. The tr*
        ' classes are bold heading cells and the td* classes are plain value cells. The invoice
        ' writes the same stylesheet.
        stream.WriteLine(CSTRING_HTML_CSS)

        stream.WriteLine(CSTRING_HTML_BODY)

        'Nadpis
        stream.WriteLine(CSTRING_HTML_HEARDER)

        'Přehled odběratele
        stream.WriteLine(CSTRING_HTML_TABLE_FAKTURA)
        ' The customer block has six rows. The label cell plus a value spanning up to four more
        ' columns fills a five-column layout. Contract and order numbers come from Faktura and
        ' everything else from Odberatel. The period prints as ObdobiOd and ObdobiDo in dd.MM.yyyy
        ' joined by a spaced hyphen.
        stream.WriteLine("<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Firma</td>" & _
                         "<td class='tdLeft'colspan = '4' rowspan ='1'>" & m_pRevize.Odberatel.Name & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Adresa</td>" & _
                         "<td class='tdLeft' colspan = '4' rowspan ='1'>" & m_pRevize.Odberatel.Address & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>IČO</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Odberatel.ICO & "</td>" & _
                         "<td class='trLeft' colspan = '2' rowspan ='1'>Kupní smlouva číslo</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Faktura.Smlouva & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>DIČ</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Odberatel.DIC & "</td>" & _
                         "<td class='trLeft' colspan = '2' rowspan ='1'>Objednávka číslo</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Faktura.Objednavka & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'></td>" & _
                         "<td class='tdLeft'></td>" & _
                         "<td class='trLeft' colspan = '2' rowspan ='1'>Období od - do</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Odberatel.ObdobiOd.ToString("dd.MM.yyyy") & " - " & m_pRevize.Odberatel.ObdobiDo.ToString("dd.MM.yyyy") & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Objekt</td>" & _
                         "<td class='tdLeft' colspan = '4' rowspan ='1'>" & m_pRevize.Odberatel.Objekt & "</td>" & _
                         "</tr>" & _
                         "</table><br>")

        'Provedené práce 107001 - 107009 - Revize - Ceník
        stream.WriteLine(CSTRING_HTML_TABLE_WORKS)
        'Do Rozvaděče
        If pIsGridRelevat(data_1) Then
            ' Group 1 is the only single-grid group that also writes an indented sub-heading
            ' (lblData_1_1) under its centred heading. Both headings span all six columns of the
            ' works table.
            stream.WriteLine("<tr style='height:13.84pt;'>" & _
                             "<td class='trCenter' colspan = '6' rowspan ='1'>" & lblData_1.Text & "</td></tr>" & _
                             "<tr style='height:13.84pt;'>" & _
                             "<td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_1_1.Text & "</td></tr>")
            ' pWriteWorkToHTML appends the grid's rows to the open works table, so it must run
            ' after the headings and before the table is closed below.
            pWriteWorkToHTML(stream, data_1)
        End If
        'Hromosvod
        If pIsGridRelevat(data_2) Then
            ' Hromosvod has no sub-heading; only the centred group label precedes its rows.
            stream.WriteLine("<tr style='height:13.84pt;'>" & _
                             "<td class='trCenter' colspan = '6' rowspan ='1'>" & lblData_2.Text & "</td></tr>")
            pWriteWorkToHTML(stream, data_2)
        End If
        'Zařízení
        If pIsGridRelevat(data_3_1) Or pIsGridRelevat(data_3_2) Or pIsGridRelevat(data_3_3) Or pIsGridRelevat(data_3_4) Or pIsGridRelevat(data_3_5) Then
            ' The group heading is written once when at least one of the five grids is relevant.
            ' Each relevant grid then gets its own indented heading and rows, and an irrelevant
            ' grid writes nothing. Example: with only data_3_2 and data_3_5 relevant, the output
            ' is the heading, then lblData_3_2 with its rows, then lblData_3_5 with its rows.
            stream.WriteLine("<tr style='height:13.84pt;'><td class='trCenter' colspan = '6' rowspan ='1'>" & lblData_3.Text & "</td></tr>")
            If pIsGridRelevat(data_3_1) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_3_1.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_3_1)
            End If
            If pIsGridRelevat(data_3_2) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_3_2.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_3_2)
            End If
            If pIsGridRelevat(data_3_3) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_3_3.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_3_3)
            End If
            If pIsGridRelevat(data_3_4) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_3_4.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_3_4)
            End If
            If pIsGridRelevat(data_3_5) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_3_5.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_3_5)
            End If
        End If
        'Instalace a vnitřní prostory
        If pIsGridRelevat(data_4_1) Or pIsGridRelevat(data_4_2) Or pIsGridRelevat(data_4_3) Or pIsGridRelevat(data_4_4) Or pIsGridRelevat(data_4_5) _
            Or pIsGridRelevat(data_4_6) Or pIsGridRelevat(data_4_7) Or pIsGridRelevat(data_4_8) Or pIsGridRelevat(data_4_9) Or pIsGridRelevat(data_4_10) Then
            ' This follows the same heading-then-subsections pattern over the ten grids data_4_1
            ' to data_4_10. Or, unlike OrElse, evaluates every operand, so pIsGridRelevat runs for
            ' all ten grids in the condition and again for each one below.
            stream.WriteLine("<tr style='height:13.84pt;'><td class='trCenter' colspan = '6' rowspan ='1'>" & lblData_4.Text)
            If pIsGridRelevat(data_4_1) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_1.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_1)
            End If
            If pIsGridRelevat(data_4_2) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_2.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_2)
            End If
            If pIsGridRelevat(data_4_3) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_3.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_3)
            End If
            If pIsGridRelevat(data_4_4) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_4.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_4)
            End If
            If pIsGridRelevat(data_4_5) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_5.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_5)
            End If
            If pIsGridRelevat(data_4_6) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_6.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_6)
            End If
            If pIsGridRelevat(data_4_7) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_7.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_7)
            End If
            If pIsGridRelevat(data_4_8) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_8.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_8)
            End If
            If pIsGridRelevat(data_4_9) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_9.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_9)
            End If
            If pIsGridRelevat(data_4_10) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_4_10.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_4_10)
            End If
        End If
        'Nábytek a svítidlo
        If pIsGridRelevat(data_5) Then
            ' A single-grid group, written like Hromosvod with only a centred heading.
            stream.WriteLine("<tr style='height:13.84pt;'><td class='trCenter' colspan = '6' rowspan ='1'>" & lblData_5.Text & "</td></tr>")
            pWriteWorkToHTML(stream, data_5)
        End If
        'Přenosné el stroje
        If pIsGridRelevat(data_6_1) Or pIsGridRelevat(data_6_2) Then
            ' A two-grid group: one centred heading, then an indented heading and rows for each
            ' relevant grid.
            stream.WriteLine("<tr style='height:13.84pt;'><td class='trCenter' colspan = '6' rowspan ='1'>" & lblData_6.Text & "</td></tr>")
            If pIsGridRelevat(data_6_1) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_6_1.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_6_1)
            End If
            If pIsGridRelevat(data_6_2) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_6_2.Text & "</td></tr>")
                pWriteWorkToHTML(stream, data_6_2)
            End If
        End If
        'Zdroje
        If pIsGridRelevat(data_7_1) Or pIsGridRelevat(data_7_2) Then
            ' The Zdroje grids are the only ones in this method written through
            ' pWriteWorkToHTMLFromIndex instead of pWriteWorkToHTML. Keep that call if these grids
            ' are moved or the block is copied.
            stream.WriteLine("<tr style='height:13.84pt;'><td class='trCenter' colspan = '6' rowspan ='1'>" & lblData_7.Text & "</td></tr>")
            If pIsGridRelevat(data_7_1) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_7_1.Text & "</td></tr>")
                pWriteWorkToHTMLFromIndex(stream, data_7_1)
            End If
            If pIsGridRelevat(data_7_2) Then
                stream.WriteLine("<tr style='height:13.84pt;'><td class='trIndent' colspan = '6' rowspan ='1'>" & lblData_7_2.Text & "</td></tr>")
                pWriteWorkToHTMLFromIndex(stream, data_7_2)
            End If
        End If
        ' Closes the works table started by CSTRING_HTML_TABLE_WORKS. When no grid is relevant,
        ' nothing is written between the two.
        stream.WriteLine("</table><br>")

        'Ceny celkem a koeff. + Rekapitulace Voltas
        stream.WriteLine(CSTRING_HTML_TABLE_FOOTER)

        ' Price texts are copied from labels exactly as the form shows them: lblCenaCelkemData
        ' twice and lblSlevaCena once. The three Voltas rows pair price-list entry n with data_8
        ' row n-1. For example, code 107001 shows Voltas.Item(1) as a percentage next to the
        ' currency-formatted data_8 cell at column 3, row 0. CDbl throws if a cell value cannot
        ' convert to a number. The invoiced amount is Faktura.Cena in the current culture's
        ' currency format.
        stream.WriteLine("<td class='trRight' colspan = '5' rowspan ='1'>Celkem :</td>" & _
                         "<td class='trRight'>" & lblCenaCelkemData.Text & "</td></tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trIndent' colspan = '6' rowspan ='1'>Násobící koeficient :</td></tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='tdCenter'>107001</td>" & _
                         "<td class='tdLeft'>Vypracování revizní zprávy při revizi do 500,- Kč</td>" & _
                         "<td class='tdRight'>" & m_pRevize.Cenik.Voltas.Item(1).Value.ToString & " %</td>" & _
                         "<td></td>" & _
                         "<td></td>" & _
                         "<td class='tdRight'>" & CDbl(data_8.Item(3, 0).Value).ToString("C") & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='tdCenter'>107002</td>" & _
                         "<td class='tdLeft'>Vypracování revizní zprávy při revizi od 500,- Kč do 2000,- Kč</td>" & _
                         "<td class='tdRight'>" & m_pRevize.Cenik.Voltas.Item(2).Value.ToString & " %</td>" & _
                         "<td></td>" & _
                         "<td></td>" & _
                         "<td class='tdRight'>" & CDbl(data_8.Item(3, 1).Value).ToString("C") & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='tdCenter'>107003</td>" & _
                         "<td class='tdLeft'>Vypracování revizní zprávy při revizi nad 2000,- Kč</td>" & _
                         "<td class='tdRight'>" & m_pRevize.Cenik.Voltas.Item(3).Value.ToString & " %</td>" & _
                         "<td></td>" & _
                         "<td></td>" & _
                         "<td class='tdRight'>" & CDbl(data_8.Item(3, 2).Value).ToString("C") & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td></td>" & _
                         "<td></td>" & _
                         "<td></td>" & _
                         "<td></td>" & _
                         "<td class='trRight'>Sleva :</td>" & _
                         "<td class='tdRight'>" & lblSlevaCena.Text & "</td></tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trRight' colspan = '5' rowspan ='1'>Cena celkem (bez DPH) :</td>" & _
                         "<td class='tdRight' style ='text-align:right;'>" & lblCenaCelkemData.Text & "</td></tr>" & _
            "<tr style='height:13.84pt;'><td class='trRight' colspan = '5' rowspan ='1'>Celkem výkony dle Ceníku k fakturaci (bez DPH) :</td><td class='trRight'>" & m_pRevize.Faktura.Cena.ToString("C") & "</td></tr>" &
                         "<tr style='height:13.84pt;'><td class='tdLeft' colspan = '5' rowspan ='1'>Prohlašuji, že uvedený výkon je v souladu s platnými ČSN.</td></tr>" &
                         "<tr style='height:13.84pt;'></tr>" & _
                         "<tr style='height:13.84pt;'></tr>" & _
                         "<tr style='height:13.84pt;'></tr>" & _
                         "<tr style='height:13.84pt;'><td class='tdLeft' colspan = '2'>..........................................................................................</td><td></td><td class='tdLeft'colspan = '3'>..........................................................................................</td></tr>" & _
                         "<tr style='height:13.84pt;'><td></td><td class='tdLeft'>Práci provedl a účtuje</td><td></td><td></td><td class='tdCenter'>Odběratel</td></tr></table>")

        ' Closes the document, so nothing should be written to the stream after this.
        stream.WriteLine(CSTRING_HTML_BOTTOM)

        ' Assigning DocumentText makes the WebBrowser load this string as a new page, replacing
        ' whatever it showed before.
        Me.browserView.DocumentText = stream.ToString()
        ' Closing only releases the writer; the text was already copied out by ToString.
        stream.Close()

        Return True
    End Function

    ''' <summary>
    ''' One handler serves the print-file, print-document and quick-view buttons. When the
    ''' application is not fully licensed, no document is built; the user gets a message and may
    ''' open the licence dialog instead.
    ''' </summary>
    Private Sub pWriteHTMLFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintFile.Click, btnAppPrintFile.Click, _
        btnPrintDoklad.Click, btnAppPrintDoklad.Click, btnQuickView.Click
        If m_pIsAppFull = True Then

            ' Only ButtonItem senders are handled. Any other sender leaves without a document and
            ' without changing browserView.Tag.
            Dim pTxtItem As DevComponents.DotNetBar.ButtonItem = TryCast(sender, DevComponents.DotNetBar.ButtonItem)
            If pTxtItem IsNot Nothing Then

                Dim bComplete As Boolean
                ' The Tag picks the document: "FAKTURA" builds the invoice, and any other tag,
                ' including none, builds the revision report.
                If pTxtItem.Tag = "FAKTURA" Then
                    bComplete = Me.pWriteHTMLFileFactura
                Else
                    bComplete = Me.pWriteHTMLFileRevize
                End If

                ' Both writers always return True, so this block runs whenever generation finishes
                ' without an exception.
                If bComplete = True Then

                    ' The browser tab becomes visible and selected only after a document has been
                    ' written into it.
                    Me.tabItemViewBrowser.Visible = True
                    Me.tabClient.SelectedTab = Me.tabItemViewBrowser
                    Me.tabItemViewBrowser.Tag = 0
                    ' The slider value is an offset from 100 percent. A value of 0 is labelled
                    ' "100 %" and a value of -20 is labelled "80 %".
                    Me.sliderZoom.Text = (Me.sliderZoom.Value + 100).ToString + " %"

                End If

                ' Copies the button's Tag, so browserView.Tag holds "FAKTURA" while the invoice is
                ' shown. This assignment sits outside the bComplete check.
                Me.browserView.Tag = pTxtItem.Tag
            End If
        Else
            ' Only a Yes answer to MsgBoxErrAppDemo opens the licence dialog, which receives this
            ' handler's own sender and event args.
            If SharedMain.MsgBoxErrAppDemo = Windows.Forms.DialogResult.Yes Then
                Me.pShowLicenceDialog(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the invoice (tax document) as rows of five columns: number and supplier, customer,
    ''' dates and terms, a descriptive text, then VAT totals and a note. Like the report, it reads
    ''' m_pRevize and form labels, loads the result into browserView and always returns True.
    ''' </summary>
    Private Function pWriteHTMLFileFactura() As Boolean
        'Hlavicka
        Dim stream As IO.StringWriter = New IO.StringWriter
        stream.WriteLine(CSTRING_HTML_TOP)
        stream.WriteLine(CSTRING_HTML_CSS)

        stream.WriteLine(CSTRING_HTML_BODY)

        stream.WriteLine(CSTRING_HTML_TABLE_DOKLAD)

        'Číslo faktury a dodavatel
        stream.WriteLine("<tr style='height:13.84pt;'>" & _
                         "<td class='trRight' colspan = '3' rowspan ='1' style='font-size:12pt'>FAKTURA - daňový doklad</td>" & _
                         "<td class='tdRight' colspan = '2'> číslo " & m_pRevize.Faktura.Cislo & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'></tr>" & _
                         "<tr style='height:29.13pt;'>" & _
                         "<td class='trIndent' colspan = '5' rowspan ='1'>Dodavatel</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Firma</td>" & _
                         "<td class='tdLeft' colspan = '4' rowspan ='1'>" & m_pRevize.Dodavatel.Name & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Adresa</td>" & _
                         "<td class='tdLeft' colspan = '4' rowspan ='1'>" & m_pRevize.Dodavatel.Address & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>IČO</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Dodavatel.ICO & "</td>" & _
                         "<td class='trLeft'>Telefon</td>" & _
                         "<td class='tdLeft' colspan = '2' rowspan ='1'>" & m_pRevize.Dodavatel.Phone & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>DIČ</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Dodavatel.DIC & "</td>" & _
                         "<td class='trLeft'>E-mail</td>" & _
                         "<td class='tdLeft' colspan = '2' rowspan ='1'>" & m_pRevize.Dodavatel.Email & _
                         "<tr  style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Ev.č. Živnostenského úřadu</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Dodavatel.Evidence & "</td>" & _
                         "</tr>" & _
                         "</td></tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Bankovní spojení</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Dodavatel.Banka & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Konstantní symbol</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Dodavatel.SymbolConst & "</td>" & _
                         "<td class='trLeft'>Specifický symbol</td>" & _
                         "<td class='tdLeft' colspan = '2' rowspan ='1'>" & m_pRevize.Dodavatel.SymbolSpecial & "</td>" & _
                         "</tr>")

        'Odberatel
        stream.WriteLine("<tr  style='height:13.84pt;'></tr>" & _
                         "<tr style='height:29.13pt;'>" & _
                         "<td class='trIndent' colspan = '5' rowspan ='1'>Odběratel</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Firma</td>" & _
                         "<td class='tdLeft' colspan = '4' rowspan ='1'>" & m_pRevize.Odberatel.Name & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>Adresa</td>" & _
                         "<td class='tdLeft' colspan = '4' rowspan ='1'>" & m_pRevize.Odberatel.Address & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>IČO</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Odberatel.ICO & "</td>" & _
                         "<td class='trLeft'>Telefon</td>" & _
                         "<td class='tdLeft' colspan = '2' rowspan ='1'>" & m_pRevize.Odberatel.Phone & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='trLeft'>DIČ</td>" & _
                         "<td class='tdLeft'>" & m_pRevize.Odberatel.DIC & "</td>" & _
                         "<td class='trLeft'>Email</td>" & _
                         "<td class='tdLeft' colspan = '2' rowspan ='1'>" & m_pRevize.Odberatel.Email & "</td>" & _
                         "</tr>")

        ' Issue, due and taxable-supply dates print as dd.MM.yyyy. The payment form is the text
        ' CFaktura.UhradaToString returns for Faktura.Uhrada. Empty full-width rows act as spacers
        ' above and below this block.
        stream.WriteLine("<tr style='height:13.84pt;'>" & _
                          "<td colspan = '5' rowspan ='1'></td>" & _
                          "</tr>" & _
                          "<tr style='height:13.84pt;'>" & _
                          "<td class='trLeft'>Datum vystavení</td>" & _
                          "<td class='tdLeft'>" & m_pRevize.Faktura.Vystaveni.ToString("dd.MM.yyyy") & "</td>" & _
                          "<td class='trLeft'>Kupní smlouva číslo</td>" & _
                          "<td class='tdLeft' colspan = '2' rowspan ='1'>" & m_pRevize.Faktura.Smlouva & "</td>" & _
                          "</tr>" & _
                          "<tr style='height:13.84pt;'>" & _
                          "<td class='trLeft'>Datum splatnosti</td>" & _
                          "<td class='tdLeft'>" & m_pRevize.Faktura.Splatnost.ToString("dd.MM.yyyy") & "</td>" & _
                          "<td class='trLeft'>Objednávka číslo</td>" & _
                          "<td class='tdLeft' colspan = '2' rowspan ='1'>" & m_pRevize.Faktura.Objednavka & "</td>" & _
                          "</tr>" & _
                          "<tr style='height:13.84pt;'>" & _
                          "<td class='trLeft'>Datum zdanitelného plnění</td>" & _
                          "<td class='tdLeft'>" & m_pRevize.Faktura.Plneni.ToString("dd.MM.yyyy") & "</td>" & _
                          "<td class='trLeft'>Forma úhrady</td>" & _
                          "<td class='tdLeft' colspan = '2' rowspan ='1'>" & CFaktura.UhradaToString(m_pRevize.Faktura.Uhrada) & "</td>" & _
                          "</tr>" & _
                          "<tr style='height:13.84pt;'>" & _
                          "<td colspan = '5' rowspan ='1'></td>" & _
                          "</tr>")

        ' The descriptive text interleaves the base constants with the object name and the start
        ' and end of the period, in that order.
        Dim pText As String = CSTRING_FAKTURA_BASE + m_pRevize.Odberatel.Objekt + CSTRING_FAKTURA_BASE_1 & m_pRevize.Odberatel.ObdobiOd.ToString("dd.MM.yyyy") + CSTRING_FAKTURA_BASE_2 + m_pRevize.Odberatel.ObdobiDo.ToString("dd.MM.yyyy")

        ' Checks price-list entries 91 to 100 inclusive. The first relevant entry appends
        ' CSTRING_FAKTURA_ADD_WORK, and Exit For ends the scan, so the phrase is added at most
        ' once however many entries are relevant.
        For i = 91 To 100

            Dim pWork As CWork = m_pRevize.Cenik.Works.Item(i)

            If pWork.IsRelevant = True Then
                pText += CSTRING_FAKTURA_ADD_WORK
                Exit For
            End If
        Next
        ' The same test runs over entries 101 to 110 for CSTRING_FAKTURA_ADD_MAT. When both
        ' phrases apply, the work phrase always comes first.
        For i = 101 To 110

            Dim pWork As CWork = m_pRevize.Cenik.Works.Item(i)

            If pWork.IsRelevant = True Then
                pText += CSTRING_FAKTURA_ADD_MAT
                Exit For
            End If
        Next

        ' The composed text and Faktura.Text are joined by one space inside a single tall cell
        ' spanning all five columns.
        stream.WriteLine("<tr style='height:58.26pt;'>" & _
                         "<td class='tdQuote' colspan = '5' rowspan ='1'>" & pText & " " & m_pRevize.Faktura.Text & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td colspan = '5' rowspan ='1'></td>" & _
                         "</tr>")

        'Ceny
        Dim nCenaDPH As Double = m_pRevize.Faktura.Cena * (m_pRevize.Faktura.DPH / 100)
        ' VAT is Faktura.Cena times DPH percent and prints unrounded in currency format, while
        ' Math.Ceiling rounds the gross total up to a whole unit. Example: Cena 999.50 at DPH 21
        ' gives VAT 209.895 and a gross of 1209.395, printed as 1210. The two net lines come from
        ' labels, so they show what the form displays rather than Faktura.Cena.
        stream.WriteLine("<tr style='height:13.84pt;'>" & _
                         "<td class='tdLeft' colspan = '3' rowspan ='1'>Cena celkem bez DPH</td>" & _
                         "<td class='tdRight' colspan = '2'>" & lblCenaCelkemData.Text & "</td>" & _
                         "<td></td>" & _
                         "</tr>" & _
                         "<tr  style='height:13.84pt;'>" & _
                         "<td class='trLeft' colspan = '3' rowspan ='1'>Celkem výkony dle ceníku k fakturaci bez DPH</td>" & _
                         "<td class='trRight' colspan = '2'>" & lblCenaFakturaData.Text & "</td>" & _
                         "<td></td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='tdLeft' colspan = '3' rowspan ='1'>Sazba DPH</td>" & _
                         "<td class='tdRight' colspan = '2'>" & m_pRevize.Faktura.DPH.ToString & " %</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td class='tdLeft' colspan = '3' rowspan ='1'>Celkem výše DPH</td>" & _
                         "<td class='tdRight' colspan = '2'>" & nCenaDPH.ToString("C") & "</td>" & _
                         "</tr>" & _
                         "<tr  style='height:13.84pt;'>" & _
                         "<td class='trLeft' colspan = '3' rowspan ='1'>Celkem výkony dle ceníku k fakturaci včetně DPH</td>" & _
                         "<td class='trRight' colspan = '2'>" & Math.Ceiling(m_pRevize.Faktura.Cena + nCenaDPH).ToString("C") & "</td>" & _
                         "</tr>" & _
                         "<tr style='height:13.84pt;'>" & _
                         "<td colspan = '5' rowspan ='1'></td>" & _
                         "</tr>" & _
                         "<tr  style='height:58.26pt;'>" & _
                         "<td class='tdQuote' colspan = '5' rowspan ='1'> Poznámka : " & m_pRevize.Faktura.Poznamka & "</td>" & _
                                "</tr>")

        stream.WriteLine(CSTRING_HTML_DOKLAD_FOOTER)

        ' Replaces the browser content with the invoice, as the report writer does with its page.
        Me.browserView.DocumentText = stream.ToString()

        ' Closing after ToString does not affect the text already handed to the browser.
        stream.Close()

        ' Returns True unconditionally, so the caller's success check never fails for the invoice.
        Return True
    End Function

#End Region

    
End Class
