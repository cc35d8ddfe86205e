' Draws printed pages onto the PrintPageEventArgs graphics with GDI+: a measuring grid, a page
' header and footer naming the logged-in user, a monthly attendance card built from a
' DataGridView, and an activity report that can span several pages. Layout state is kept on the
' form and shared between calls. Point_Cursore is the drawing cursor and Dimensione.X the content
' width. PageNumber, PageStep, i_save, j_save, m_testo and the running totals carry a report's
' position from one PrintPage call to the next. When a page fills, the report sets HasMorePages
' and returns, then resumes from that state on the next call; Inizializza_Stampa clears the state
' once a job ends.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "Codice Stampa Griglie"
    ''' <summary>
    ''' Draws a calibration grid for placing printed elements: gray lines every 10 units across x
    ''' 0–1100 and y 0–1500, red ticks labelled with their coordinate every 50 units along the top
    ''' and left, and a red frame 20 units in from the corner. The loop counters are the same i and
    ''' j that Inizializza_Stampa resets, so this call leaves them at 1101 and 1501.
    ''' </summary>
    Private Sub GrigliaStampa(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Font_Griglia As New Font("Arial", 6, FontStyle.Regular)
        e.Graphics.DrawRectangle(Pens.Red, 20, 20, 780, 1130)
        For i = 0 To 1100
            If i Mod 50 = 0 Then
                ' Each tick is 3 wide and centred on i (it starts at i − 1), spanning y 40–60. Its
                ' label is drawn at y 50, so 0, 50, 100 and so on read beside their ticks.
                e.Graphics.DrawRectangle(Pens.Red, i - 1, 40, 3, 20)
                e.Graphics.DrawString(i, Font_Griglia, Brushes.Black, i, 50)
            End If
            If i Mod 10 = 0 Then
                ' Each line ends one unit further along than it starts, so verticals shift one
                ' unit over their 1500-unit length; the horizontals below do the same over 1100.
                e.Graphics.DrawLine(Pens.Gray, i, 0, i + 1, 1500)
            End If

        Next i
        For j = 0 To 1500
            If j Mod 50 = 0 Then
                e.Graphics.DrawRectangle(Pens.Red, 40, j - 1, 20, 3)
                e.Graphics.DrawString(j, Font_Griglia, Brushes.Black, 50, j)
            End If
            If j Mod 10 = 0 Then
                e.Graphics.DrawLine(Pens.Gray, 0, j, 1100, j + 1)
            End If

        Next j
        Font_Griglia.Dispose()
    End Sub
#End Region

#Region "Stampa Testate"
    ''' <summary>
    ''' Draws the page frame. At the top go the logo at the right, a bold title ending in
    ''' NomeStampa, and a gray rule under both; at the bottom of the margin area go a second rule
    ''' and a footer with today's date and the logged-in user's name. It also names the print job
    ''' after that user. Positions run from 0 to MarginBounds.Width, and Dimensione.X is set to that
    ''' width; the body routines then overwrite it with their own.
    ''' </summary>
    Public Sub Imposta_Pagina(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Font_Normale_Bold As New Font("Arial", 8, FontStyle.Bold)
        Dim C_Nero As Color = Color.Black
        Dim Pennello_Nero As New SolidBrush(C_Nero)

        Dim objRowUtente As DBBellanorDataSet.Tab_UtentiRow
        ' The row comes from objData.User_ID, the current user, not from the data being printed;
        ' Stampa_Presenze looks up its employee from the grid instead.
        objRowUtente = objData.Get_Row_Utenti(objData.User_ID)
        Dimensione.X = e.MarginBounds.Width

        PrintDocument.DocumentName = "Stampa Bellanor  -  Utente: " & objRowUtente.Nome_Utente & " " & objRowUtente.Cognome_Utente

        ' Subtracting the logo width and 10 keeps the logo 10 units inside the right edge; a width
        ' of 750 and a 120-wide logo put it at x 630.
        e.Graphics.DrawImage(My.Resources.LogoBellanor_small, Dimensione.X - My.Resources.LogoBellanor_small.Width - 10, 0)
        ' The text's top is the logo height minus the font height, so the text sits level with the
        ' logo's bottom edge.
        e.Graphics.DrawString("Bellanor informatica S.r.l.  -  " + NomeStampa, Font_Normale_Bold, Pennello_Nero, 0, My.Resources.LogoBellanor_small.Height - Font_Normale_Bold.Height)
        e.Graphics.DrawLine(Pens.Gray, 0, My.Resources.LogoBellanor_small.Height + 2, Dimensione.X, My.Resources.LogoBellanor_small.Height + 3)

        ' The footer text's top is one font height above MarginBounds.Bottom, so the text ends at
        ' the margin, and this rule sits 3 units above it.
        e.Graphics.DrawLine(Pens.Gray, 0, e.MarginBounds.Bottom - Font_Normale_Bold.Height - 3, Dimensione.X, e.MarginBounds.Bottom - Font_Normale_Bold.Height - 2)
        e.Graphics.DrawString("Stampa del " & Now.Date & "  -  Utente: " & objRowUtente.Nome_Utente & " " & objRowUtente.Cognome_Utente, Font_Normale_Bold, Pennello_Nero, 0, e.MarginBounds.Bottom - Font_Normale_Bold.Height)
        Pennello_Nero.Dispose()
        Font_Normale_Bold.Dispose()

    End Sub

#End Region
#Region "Codice Stampa Partitivo"

    ''' <summary>
    ''' Prints one page of the monthly attendance card for the rows of dg. It draws a title box with
    ''' month, year and the employee's name, qualification and site, then a table with one line per
    ''' grid row, then a totals line taken from totali. Everything is read from the grid's cells and
    ''' row colours, so the grid needs at least one row and the named columns. Vertical positions
    ''' are offsets from the current Point_Cursore.Y, which Inizializza_Stampa leaves at 0.
    ''' </summary>
    Public Sub Stampa_Presenze(ByVal dg As DataGridView, ByVal totali As Totali_Mese_Class, ByVal objdata As Data_Class, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim Font_Normale_Bold As New Font("Arial", 8, FontStyle.Bold)
        Dim Font_Normale As New Font("Arial", 8, FontStyle.Regular)
        Dim Font_Title_bold As New Font("Arial", 10, FontStyle.Bold)
        Dim Font_Title_Italic As New Font("Arial", 10, FontStyle.Italic)
        Dim Font_Grande As New Font("Arial", 18, FontStyle.Bold)

        'ELABORO LA LARGHEZZA DELLA TABELLA

        Dim Altezza_Riga As Integer
        Dim Larghezza_Colonna As Integer

        Dim riga, colonna As Integer
        Dim Indice_Titolo, Indice_Colonna, Indice_Riga As Integer

        ' The content width is the margin width less 20, and centring it puts Point_Cursore.X at
        ' 10, because (W − (W − 20)) / 2 = 10.
        Dimensione.X = e.MarginBounds.Width - 20

        Point_Cursore.Y += 120
        Point_Cursore.X = (e.MarginBounds.Width - Dimensione.X) / 2

        ' The body adds the tile width minus 2 to i and Next adds 1, so tiles step by width − 1
        ' and overlap by one unit; a 12-wide tile is drawn at X, X+11, X+22. Each tile sits
        ' directly above the box, and the counter is the shared i, as in the other loops here.
        For i = Point_Cursore.X To Point_Cursore.X + Dimensione.X - My.Resources.menu_header_c2.Width - My.Resources.menu_header_c3.Width


            e.Graphics.DrawImage(My.Resources.menu_header_c3, i, (Point_Cursore.Y) - My.Resources.menu_header_c3.Height)
            i += My.Resources.menu_header_c3.Width - 2
        Next i

        ' After the loop, one more tile is placed flush against the right cap, so no gap is left
        ' however the width divides. The caps are drawn last, on top of the tiles.
        e.Graphics.DrawImage(My.Resources.menu_header_c3, Point_Cursore.X + Dimensione.X - My.Resources.menu_header_c2.Width - My.Resources.menu_header_c3.Width, Point_Cursore.Y - My.Resources.menu_header_c3.Height)
        e.Graphics.DrawImage(My.Resources.menu_header_c1, Point_Cursore.X - 1, Point_Cursore.Y - My.Resources.menu_header_c3.Height)
        e.Graphics.DrawImage(My.Resources.menu_header_c2, Point_Cursore.X + Dimensione.X - My.Resources.menu_header_c2.Width, Point_Cursore.Y - My.Resources.menu_header_c2.Height)

        e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X, Point_Cursore.Y, Dimensione.X, 100)

        e.Graphics.DrawImage(My.Resources.TimbroCartellino, Point_Cursore.X + 20, Point_Cursore.Y + 2)
        e.Graphics.DrawString("Cartellino", Font_Grande, Brushes.Red, Point_Cursore.X + 150, Point_Cursore.Y + 20)
        Dim Data As Date
        Dim Giorno As Date
        ' Month and year come from the first grid row only, so all rows are taken to belong to
        ' that month.
        Data = dg.Rows(0).Cells("Data_PresenzaColumn").Value
        Giorno = Data.Date
        Dim MESE As String = String.Empty
        Dim MESI() As String = {"Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"}
        ' The month number picks the name. For 5 March 2024 it is 3, which picks MESI(2) =
        ' "Marzo".
        MESE = MESI(Giorno.Month - 1)
        ' Only the year of the date is kept.
        Dim ANNO As String = Giorno.Year.ToString

        e.Graphics.DrawString(MESE & " " & ANNO, Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X + 160 + 10, Point_Cursore.Y + 60)

        e.Graphics.DrawString("     Nome:", Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X + 360, Point_Cursore.Y + 20)
        e.Graphics.DrawString("Qualifica:", Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X + 360, Point_Cursore.Y + 40)
        e.Graphics.DrawString("  Reparto:", Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X + 360, Point_Cursore.Y + 60)

        Dim objRowUtente As DBBellanorDataSet.Tab_UtentiRow
        ' The employee is also taken from the first row, through its Cod_Utente cell.
        objRowUtente = objdata.Get_Row_Utenti(dg.Rows(0).Cells("Cod_Utente_PresenzaColumn").Value)

        e.Graphics.DrawString(objRowUtente.Cognome_Utente & " " & objRowUtente.Nome_Utente, Font_Title_Italic, Brushes.DarkBlue, Point_Cursore.X + 440, Point_Cursore.Y + 20)
        e.Graphics.DrawString(objRowUtente.Tab_QualificheRow.Nome_Qualifica, Font_Title_Italic, Brushes.DarkBlue, Point_Cursore.X + 440, Point_Cursore.Y + 40)
        ' The "Reparto" label shows the site name from the user's Tab_SediRow.
        e.Graphics.DrawString(objRowUtente.Tab_SediRow.Nome_Sede, Font_Title_Italic, Brushes.DarkBlue, Point_Cursore.X + 440, Point_Cursore.Y + 60)

        ' Moves Y past the 100-unit title box and draws the footer strip under it. The next += 100
        ' leaves room for the table's header strip and its 50-unit title band above the table.
        Point_Cursore.Y += 100
        For i = Point_Cursore.X To Point_Cursore.X + Dimensione.X - My.Resources.menu_foot_c2.Width - My.Resources.menu_foot_c3.Width + 5
            e.Graphics.DrawImage(My.Resources.menu_foot_c3, i, Point_Cursore.Y + 1)
            i += My.Resources.menu_header_c3.Width - 2
        Next i

        e.Graphics.DrawImage(My.Resources.menu_foot_c3, Point_Cursore.X + Dimensione.X - My.Resources.menu_foot_c2.Width + 5 - My.Resources.menu_foot_c3.Width, Point_Cursore.Y + 1)
        e.Graphics.DrawImage(My.Resources.menu_foot_c1, Point_Cursore.X - 5, Point_Cursore.Y + 1)
        e.Graphics.DrawImage(My.Resources.menu_foot_c2, Point_Cursore.X + Dimensione.X + 5 - My.Resources.menu_foot_c2.Width, Point_Cursore.Y + 1)


        Point_Cursore.Y += 100

        ' Altezza_Riga (60) is used as the width of each column and Larghezza_Colonna (20) as the
        ' height of each line. riga is the number of columns (11) and colonna is the index of the
        ' last grid row.
        Altezza_Riga = 60
        Larghezza_Colonna = 20
        colonna = dg.Rows.Count - 1

        riga = 11
        ' The table is 60 × 11 = 660 wide and centred on the margin width; with a width of 750, X
        ' = (750 − 660) / 2 = 45. An odd difference gives a .5 that is rounded when it is stored
        ' in the integer point.
        Dimensione.X = Altezza_Riga * riga
        Point_Cursore.X = (e.MarginBounds.Width - Dimensione.X) / 2



        For i = Point_Cursore.X To Point_Cursore.X + Dimensione.X - My.Resources.table_header_c2.Width - My.Resources.table_header_c3.Width + 5


            ' The header strip sits above a 50-unit band, so it is drawn 50 units higher than the
            ' table's top.
            e.Graphics.DrawImage(My.Resources.table_header_c3, i, (Point_Cursore.Y) - 50 - My.Resources.table_header_c3.Height)
            i += My.Resources.table_header_c3.Width - 2
        Next i


        e.Graphics.DrawImage(My.Resources.table_header_c3, Point_Cursore.X + Dimensione.X - My.Resources.table_header_c2.Width + 5 - My.Resources.table_header_c3.Width, Point_Cursore.Y - 50 - My.Resources.table_header_c3.Height)
        e.Graphics.DrawImage(My.Resources.table_header_c1, Point_Cursore.X - 1, Point_Cursore.Y - 50 - My.Resources.table_header_c3.Height)
        e.Graphics.DrawImage(My.Resources.table_header_c2, Point_Cursore.X + Dimensione.X - My.Resources.table_header_c2.Width - 4, Point_Cursore.Y - 50 - My.Resources.table_header_c2.Height)


        ' The yellow band is 50 high; it holds the group labels at Y − 40 and the column titles at
        ' Y − 20.
        e.Graphics.FillRectangle(Brushes.LightYellow, Point_Cursore.X, Point_Cursore.Y - 50, Altezza_Riga * riga, 50)
        e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X, Point_Cursore.Y - 50, Altezza_Riga * riga, 50)

        ' Group labels sit over their columns: "Mattina" starts at x 100 over columns 1–2,
        ' "Pomeriggio" at 210 over 3–4, and "Straordinari" at 380 over 6–7.
        e.Graphics.DrawString("Mattina", Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (Altezza_Riga * 1) + 40, Point_Cursore.Y - 40)
        e.Graphics.DrawString("Pomeriggio", Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (Altezza_Riga * 3) + 30, Point_Cursore.Y - 40)
        e.Graphics.DrawString("Straordinari", Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (Altezza_Riga * 6) + 20, Point_Cursore.Y - 40)

        Dim Titoli() As String = {"Giorno", "Entrata", "Uscita", "Entrata", "Uscita", "Tot. Ore", "Ordinari", "Festivi", "Permessi", "Malattia", "Ferie"}
        For Indice_Titolo = 0 To Titoli.Length - 1
            ' "Permessi" starts 5 units into its column instead of 10, which leaves room for the
            ' longer word.
            If Indice_Titolo = 8 Then
                e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale, Brushes.Black, Point_Cursore.X + (Indice_Titolo * Altezza_Riga) + 5, Point_Cursore.Y - 20)
            Else
                e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale, Brushes.Black, Point_Cursore.X + (Indice_Titolo * Altezza_Riga) + 10, Point_Cursore.Y - 20)
            End If

        Next Indice_Titolo

        Dim Colore_Riga As System.Drawing.Brush


        ' Each grid row becomes one 20-high line of 11 cells, with its top at Y + 20 × row index.
        For Indice_Riga = 0 To colonna
            For Indice_Colonna = 0 To riga - 1
                Colore_Riga = Brushes.White

                ' The line colour copies the grid row's highlight, and only these four named
                ' colours carry over. Color equality also compares how a colour was created, so a
                ' back colour built from the same ARGB values does not match and prints white.
                Select Case dg.Rows(Indice_Riga).DefaultCellStyle.BackColor
                    Case Color.Orange
                        Colore_Riga = Brushes.Orange
                    Case Color.Lavender
                        Colore_Riga = Brushes.Lavender
                    Case Color.LightSalmon
                        Colore_Riga = Brushes.LightSalmon
                    Case Color.LightGreen
                        Colore_Riga = Brushes.LightGreen
                End Select

                e.Graphics.FillRectangle(Colore_Riga, Point_Cursore.X + Altezza_Riga * Indice_Colonna, Point_Cursore.Y + Larghezza_Colonna * Indice_Riga, Altezza_Riga, Larghezza_Colonna)
                e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Altezza_Riga * Indice_Colonna, Point_Cursore.Y + Larghezza_Colonna * Indice_Riga, Altezza_Riga, Larghezza_Colonna)
            Next Indice_Colonna

            Dim STRING_Data As String = ""
            ' The day text keeps at most its first 10 characters; a shorter value prints
            ' unchanged.
            If dg.Rows(Indice_Riga).Cells("Giorno_PresenzaColumn").Value.ToString.Length < 10 Then
                STRING_Data = dg.Rows(Indice_Riga).Cells("Giorno_PresenzaColumn").Value
            Else
                STRING_Data = dg.Rows(Indice_Riga).Cells("Giorno_PresenzaColumn").Value.ToString.Remove(10)
            End If


            e.Graphics.DrawString(STRING_Data, Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (0 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))

            ' DBNull converts to an empty string, so empty time cells are skipped, and filled ones
            ' print as a short time. The text sits 10 units into its column (half a line height)
            ' and 5 below the line's top; the calls after this one follow the same pattern for
            ' columns 2–8.
            If dg.Rows(Indice_Riga).Cells("Entrata_MattinaColumn").Value.ToString <> "" Then e.Graphics.DrawString(FormatDateTime(dg.Rows(Indice_Riga).Cells("Entrata_MattinaColumn").Value, DateFormat.ShortTime), Font_Normale, Brushes.Black, Point_Cursore.X + (1 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))
            If dg.Rows(Indice_Riga).Cells("Uscita_MattinaColumn").Value.ToString <> "" Then e.Graphics.DrawString(FormatDateTime(dg.Rows(Indice_Riga).Cells("Uscita_MattinaColumn").Value, DateFormat.ShortTime), Font_Normale, Brushes.Black, Point_Cursore.X + (2 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))
            If dg.Rows(Indice_Riga).Cells("Entrata_PomeriggioColumn").Value.ToString <> "" Then e.Graphics.DrawString(FormatDateTime(dg.Rows(Indice_Riga).Cells("Entrata_PomeriggioColumn").Value, DateFormat.ShortTime), Font_Normale, Brushes.Black, Point_Cursore.X + (3 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))
            If dg.Rows(Indice_Riga).Cells("Uscita_PomeriggioColumn").Value.ToString <> "" Then e.Graphics.DrawString(FormatDateTime(dg.Rows(Indice_Riga).Cells("Uscita_PomeriggioColumn").Value, DateFormat.ShortTime), Font_Normale, Brushes.Black, Point_Cursore.X + (4 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))
            If dg.Rows(Indice_Riga).Cells("Totale_OreColumn").Value.ToString <> "" Then e.Graphics.DrawString(FormatDateTime(dg.Rows(Indice_Riga).Cells("Totale_OreColumn").Value, DateFormat.ShortTime), Font_Normale, Brushes.Black, Point_Cursore.X + (5 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))
            If dg.Rows(Indice_Riga).Cells("Straordinari_OrdinariColumn").Value.ToString <> "" Then e.Graphics.DrawString(FormatDateTime(dg.Rows(Indice_Riga).Cells("Straordinari_OrdinariColumn").Value, DateFormat.ShortTime), Font_Normale, Brushes.Black, Point_Cursore.X + (6 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))
            If dg.Rows(Indice_Riga).Cells("Straordinari_FestiviColumn").Value.ToString <> "" Then e.Graphics.DrawString(FormatDateTime(dg.Rows(Indice_Riga).Cells("Straordinari_FestiviColumn").Value, DateFormat.ShortTime), Font_Normale, Brushes.Black, Point_Cursore.X + (7 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))
            If dg.Rows(Indice_Riga).Cells("PermessiColumn").Value.ToString <> "" Then e.Graphics.DrawString(FormatDateTime(dg.Rows(Indice_Riga).Cells("PermessiColumn").Value, DateFormat.ShortTime), Font_Normale, Brushes.Black, Point_Cursore.X + (8 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))

            '*****MALATTIA

            Dim Punto As New Point(Point_Cursore.X + Altezza_Riga * (riga - 2) + Altezza_Riga / 2 - Larghezza_Colonna / 4, Point_Cursore.Y + Larghezza_Colonna * Indice_Riga + (Larghezza_Colonna / 4))
            ' The Malattia and Ferie marks are boxes 10 units square (half a line height), centred
            ' in their columns: the left edge is the column start + 30 − 5, 5 units below the
            ' line's top.
            Dim Dimensione_X As Integer = Larghezza_Colonna / 2
            e.Graphics.DrawRectangle(Pens.Black, Punto.X, Punto.Y, Dimensione_X, Dimensione_X)

            ' The box is filled green, inset 2 units on each side, only when ExtraColumn reads
            ' exactly "Malattia"; the Ferie box below does the same for "Ferie".
            If dg.Rows(Indice_Riga).Cells("ExtraColumn").Value.ToString = "Malattia" Then
                e.Graphics.FillRectangle(Brushes.Green, Punto.X + 2, Punto.Y + 2, Dimensione_X - 4, Dimensione_X - 4)
            End If

            '*****FERIE

            Punto = New Point(Point_Cursore.X + Altezza_Riga * (riga - 1) + Altezza_Riga / 2 - Larghezza_Colonna / 4, Point_Cursore.Y + Larghezza_Colonna * Indice_Riga + (Larghezza_Colonna / 4))

            e.Graphics.DrawRectangle(Pens.Black, Punto.X, Punto.Y, Dimensione_X, Dimensione_X)

            If dg.Rows(Indice_Riga).Cells("ExtraColumn").Value.ToString = "Ferie" Then
                e.Graphics.FillRectangle(Brushes.Green, Punto.X + 2, Punto.Y + 2, Dimensione_X - 4, Dimensione_X - 4)
            End If
        Next Indice_Riga

        ' When the row loop ends, Indice_Riga is one past the last row, which equals the row
        ' count, so the footer strip lands just under the last line.
        For i = Point_Cursore.X To Point_Cursore.X + Dimensione.X - My.Resources.table_foot_c2.Width - My.Resources.table_foot_c3.Width + 5
            e.Graphics.DrawImage(My.Resources.table_foot_c3, i, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 1)
            i += My.Resources.table_foot_c3.Width - 2
        Next i

        e.Graphics.DrawImage(My.Resources.table_foot_c3, Point_Cursore.X + Dimensione.X - My.Resources.table_foot_c2.Width - My.Resources.table_foot_c3.Width - 5, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 1)
        e.Graphics.DrawImage(My.Resources.table_foot_c1, Point_Cursore.X, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 1)
        e.Graphics.DrawImage(My.Resources.table_foot_c2, Point_Cursore.X + Dimensione.X - My.Resources.table_foot_c2.Width, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 1)


        'TABELLA DEI TOTALI
        Indice_Riga += 4


        ' Indice_Riga has been raised by 4 (80 units), so this 50-high band starts 40 units below
        ' the table and ends where the totals line begins at +10. With 31 rows, the table ends at
        ' Y + 620, the band runs from Y + 660 to 710, and the totals line from Y + 710 to 730.
        e.Graphics.FillRectangle(Brushes.LightYellow, Point_Cursore.X + Altezza_Riga * 5, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 40, Altezza_Riga * 6, 50)
        e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Altezza_Riga * 5, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 40, Altezza_Riga * 6, 50)

        e.Graphics.DrawString("Straordinari", Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (Altezza_Riga * 6) + 20, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 30)

        ' Only titles 5–10 are repeated over the totals; the last two, Malattia and Ferie, start 5
        ' units in and the others 10.
        For Indice_Titolo = 0 To Titoli.Length - 1
            If Indice_Titolo > 4 Then
                If Indice_Titolo > 8 Then
                    e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale, Brushes.Black, Point_Cursore.X + (Indice_Titolo * Altezza_Riga) + 5, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 10)
                Else
                    e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale, Brushes.Black, Point_Cursore.X + (Indice_Titolo * Altezza_Riga) + 10, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 10)
                End If

            End If

        Next Indice_Titolo

        ' "Totali mese" spans columns 3–4, and cells 5–10 are outlined under the six repeated
        ' titles.
        e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Altezza_Riga * 3, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 10, Altezza_Riga * 2, Larghezza_Colonna)
        e.Graphics.DrawString("Totali mese", Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 3) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)

        For Indice_Colonna = 5 To riga - 1
            e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Altezza_Riga * Indice_Colonna, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 10, Altezza_Riga, Larghezza_Colonna)
        Next Indice_Colonna

        ' Hour totals pass their TotalMinutes to Get_Time_From_Minuti for display, while sick days
        ' and holiday days print as plain counts.
        e.Graphics.DrawString(VBNetUtility.Get_Time_From_Minuti(totali.Tot_Tempo.TotalMinutes), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 5) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(VBNetUtility.Get_Time_From_Minuti(totali.Straord_Ord.TotalMinutes), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 6) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(VBNetUtility.Get_Time_From_Minuti(totali.Straord_Fes.TotalMinutes), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 7) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(VBNetUtility.Get_Time_From_Minuti(totali.permessi.TotalMinutes), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 8) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(totali.Giorni_Mal, Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 9) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(totali.Giorni_Fer, Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 10) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        Font_Normale_Bold.Dispose()
        Font_Normale.Dispose()
        Font_Title_bold.Dispose()
        Font_Title_Italic.Dispose()
        Font_Grande.Dispose()


        ' This routine never sets HasMorePages; it only reads what the event args hold. When that
        ' is false, the shared state is reset for the next job; when it is true, only PageNumber
        ' advances.
        If e.HasMorePages Then
            PageNumber += 1
        Else
            Inizializza_Stampa()
        End If

    End Sub

#End Region


#Region "Codice Stampa Report Attivita"

    ''' <summary>
    ''' Resets the state that one print job carries from page to page, so that every preview or
    ''' print, and the preview's own Print button, starts from the top of the first page.
    ''' </summary>
    Public Sub Inizializza_Stampa()
        ' A Y of 0 is the base that Stampa_Presenze adds to, and PageStep 0 makes the next report
        ' start with the activity card.
        Point_Cursore = New Point(0, 0)
        Dimensione = New Point(0, 0)
        PageNumber = 1
        PageStep = 0
        ' i and j are also the counters of the loops in this form. i_save and j_save at 0 mean the
        ' report starts at the first user, with that user's heading.
        i = 0 : j = 0 : i_save = 0 : j_save = 0
        ' The totals must start at zero because the report adds each user's time into Tot_Tempo
        ' across pages.
        Tot_Tempo = TimeSpan.Zero
        Tot_Tempo_Utente = TimeSpan.Zero
        Num_Lavori_Utente = 0
        ID_Utente = 0
        ' An empty m_testo means no description text is waiting to be printed.
        m_testo = String.Empty
        NumeroCaratteriInseriti = 0
        NumeroLineeInserite = 0
        rectPrintingArea = RectangleF.Empty
        ' CarattereStampa is the body font for the report's description and table cells.
        CarattereStampa = New Font("Arial", 8, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Tiles a strip of images across the width at height y: c1 on the left, c3 repeated, c2 on
    ''' the right, each tile overlapping the last by one pixel as on the card.
    ''' </summary>
    Private Sub Stampa_Striscia(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal c1 As Image, ByVal c2 As Image, ByVal c3 As Image, ByVal y As Integer)
        ' The local x steps by c3.Width − 1, so tiles overlap by one unit; with width 12 and a
        ' start of 10, tiles go at 10, 21, 32, up to the last start that still leaves room for c3
        ' and c2. Unlike the card's loops, this counter is local and leaves the shared i
        ' untouched.
        For x As Integer = Point_Cursore.X To Point_Cursore.X + Dimensione.X - c2.Width - c3.Width Step c3.Width - 1
            e.Graphics.DrawImage(c3, x, y)
        Next x
        ' A last c3 is placed flush against c2 to close any gap. c1 and c2 are drawn after the
        ' tiles, so they cover the tile ends.
        e.Graphics.DrawImage(c3, Point_Cursore.X + Dimensione.X - c2.Width - c3.Width, y)
        e.Graphics.DrawImage(c1, Point_Cursore.X, y)
        e.Graphics.DrawImage(c2, Point_Cursore.X + Dimensione.X - c2.Width, y)
    End Sub

    ''' <summary>
    ''' Prints the report of Row_Attivita: the activity box and its description, then for each of
    ''' the Num_Utenti users of View_Utenti who worked on it, the work entries of View_Lavori
    ''' (ReportStampa_Analitico) or only the user's total, then the grand total. A full page goes on
    ''' to the next one from i_save and j_save.
    ''' </summary>
    Public Sub Stampa_ReportAttivitaDettaglioUtente(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' With no activity, nothing is drawn and the shared state is left as it is.
        If IsNothing(Row_Attivita) Then Exit Sub

        ' Using disposes the fonts on every exit, including the early returns at page breaks.
        Using Font_Normale_Bold As New Font("Arial", 8, FontStyle.Bold), Font_Title_bold As New Font("Arial", 10, FontStyle.Bold), Font_Grande As New Font("Arial", 14, FontStyle.Bold)
            ' Cells stay on one line: text that does not fit ends in an ellipsis instead of
            ' wrapping into the next line.
            Dim Fmt_Cella As New StringFormat(StringFormatFlags.NoWrap) With {.Trimming = StringTrimming.EllipsisCharacter}
            Dim Altezza_Riga As Integer = 20
            ' Content stops 40 units above the margin bottom, which keeps the page-number line
            ' clear.
            Dim Fine_Pagina As Integer = e.MarginBounds.Bottom - 40
            ' Left edges of the columns Data, Lavoro, Descrizione and Tempo.
            Dim Colonne() As Integer = {0, 80, 260, 0}

            ' Each page restarts at Y = 80 with X = 10. With a margin width of 750, the content is
            ' 730 wide and the Tempo column begins at 660.
            Dimensione.X = e.MarginBounds.Width - 20
            Point_Cursore.X = (e.MarginBounds.Width - Dimensione.X) / 2
            Point_Cursore.Y = 80
            Colonne(3) = Dimensione.X - 70

            ' PageNumber is raised before each page break, so this shows the number of the page
            ' being drawn.
            e.Graphics.DrawString("Pagina " & PageNumber, Font_Normale_Bold, Brushes.Black, Point_Cursore.X + Dimensione.X - 60, e.MarginBounds.Bottom - Font_Normale_Bold.Height)

            ' PageStep orders the phases: 0 is the card, 1 the description, 2 the table. The card
            ' prints only on the first page.
            If PageStep = 0 Then
                'SCHEDA ATTIVITA
                Point_Cursore.Y += 40
                Stampa_Striscia(e, My.Resources.menu_header_c1, My.Resources.menu_header_c2, My.Resources.menu_header_c3, Point_Cursore.Y - My.Resources.menu_header_c3.Height)
                e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X, Point_Cursore.Y, Dimensione.X, 100)
                e.Graphics.DrawString(Row_Attivita("Nome_Attivita").ToString, Font_Grande, Brushes.Red, New RectangleF(Point_Cursore.X + 10, Point_Cursore.Y + 5, Dimensione.X - 20, 25), Fmt_Cella)

                Dim Area As String = String.Empty
                Dim Cliente As String = String.Empty
                ' Area and client are optional links, and missing ones print as empty text.
                If Not IsNothing(Row_Attivita.Tab_AreeRow) Then
                    Area = Row_Attivita.Tab_AreeRow.Nome_Area
                    If Not IsNothing(Row_Attivita.Tab_AreeRow.Tab_ClientiRow) Then Cliente = Row_Attivita.Tab_AreeRow.Tab_ClientiRow.Nome_Cliente
                End If
                Dim Data_Attivita As String = String.Empty
                If Not Row_Attivita.IsData_AttivitaNull Then Data_Attivita = Row_Attivita.Data_Attivita.ToShortDateString
                Dim Accettata As String = "No"
                ' "Sì" prints only when the field is set and true; a null value counts as "No".
                If Not Row_Attivita.IsAccetta_AttivitaNull AndAlso Row_Attivita.Accetta_Attivita Then Accettata = "Sì"

                Dim Etichette() As String = {"Data:", "Area:", "Cliente:", "Stato:", "Accettata:", "Giorni stimati:"}
                Dim Valori() As String = {Data_Attivita, Area, Cliente, Row_Attivita("Stato_Attivita").ToString, Accettata, Row_Attivita("Ngg_Stimati_Attivita").ToString}
                For i = 0 To Etichette.Length - 1
                    Dim x As Integer = Point_Cursore.X + 10 + (i \ 3) * (Dimensione.X \ 2)
                    Dim y As Integer = Point_Cursore.Y + 35 + (i Mod 3) * Altezza_Riga
                    e.Graphics.DrawString(Etichette(i), Font_Title_bold, Brushes.DarkBlue, x, y)
                    ' Each value starts 110 units after its label and is clipped to half the width
                    ' less 130.
                    e.Graphics.DrawString(Valori(i), CarattereStampa, Brushes.DarkBlue, New RectangleF(x + 110, y + 2, Dimensione.X \ 2 - 130, Altezza_Riga), Fmt_Cella)
                Next i
                Point_Cursore.Y += 100
                Stampa_Striscia(e, My.Resources.menu_foot_c1, My.Resources.menu_foot_c2, My.Resources.menu_foot_c3, Point_Cursore.Y + 1)
                Point_Cursore.Y += My.Resources.menu_foot_c3.Height + 20

                e.Graphics.DrawString("Descrizione", Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X, Point_Cursore.Y)
                Point_Cursore.Y += Altezza_Riga
                ' m_testo holds what is left of the description and shrinks page by page.
                m_testo = Row_Attivita("Descrizione_Attivita").ToString
                PageStep = 1
            End If

            If PageStep = 1 Then
                'DESCRIZIONE, a capo entro la pagina
                rectPrintingArea = New RectangleF(Point_Cursore.X, Point_Cursore.Y, Dimensione.X, Fine_Pagina - Point_Cursore.Y)
                ' MeasureString with the form's Fmt returns how many characters and lines fit in
                ' the area down to Fine_Pagina; exactly those characters are drawn and then cut
                ' off. If 900 of 1500 characters fit, 900 print here and the next page, starting
                ' again at Y = 80, gets the other 600.
                e.Graphics.MeasureString(m_testo, CarattereStampa, rectPrintingArea.Size, Fmt, NumeroCaratteriInseriti, NumeroLineeInserite)
                e.Graphics.DrawString(m_testo.Substring(0, NumeroCaratteriInseriti), CarattereStampa, Brushes.Black, rectPrintingArea, Fmt)
                m_testo = m_testo.Substring(NumeroCaratteriInseriti)
                ' The cursor drops by the number of lines drawn times the font height, plus 40
                ' before the table.
                Point_Cursore.Y += CInt(NumeroLineeInserite * CarattereStampa.GetHeight(e.Graphics)) + 40
                ' Leftover text means another page. PageStep stays 1, so the next call skips the
                ' card and continues the description.
                If m_testo.Length > 0 Then
                    e.HasMorePages = True
                    PageNumber += 1
                    Exit Sub
                End If
                PageStep = 2
            End If

            'TABELLA DEI LAVORI PER UTENTE
            Stampa_Striscia(e, My.Resources.table_header_c1, My.Resources.table_header_c2, My.Resources.table_header_c3, Point_Cursore.Y - My.Resources.table_header_c3.Height)
            e.Graphics.FillRectangle(Brushes.LightYellow, Point_Cursore.X, Point_Cursore.Y, Dimensione.X, Altezza_Riga)
            e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X, Point_Cursore.Y, Dimensione.X, Altezza_Riga)
            Dim Titoli() As String = {"Data", "Lavoro", "Descrizione", "Tempo"}
            For Indice_Titolo As Integer = 0 To Titoli.Length - 1
                e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale_Bold, Brushes.Black, Point_Cursore.X + Colonne(Indice_Titolo) + 5, Point_Cursore.Y + 4)
            Next Indice_Titolo
            Point_Cursore.Y += Altezza_Riga

            ' Resumes at the user where the last page stopped.
            For i = i_save To Num_Utenti - 1
                Dim Row_Utente As DBBellanorDataSet.Tab_UtentiRow = View_Utenti(i).Row
                ID_Utente = Row_Utente.ID_Utente
                ' The filter selects this activity's work for one user, sorted by date, so index j
                ' points to the same entry when a later page resumes. The filter is rebuilt for
                ' each user, so the view holds only that user's entries.
                View_Lavori.RowFilter = "Cod_Attivita = " & CStr(ID_Attivita) & " AND Cod_Utente = " & CStr(ID_Utente)
                View_Lavori.Sort = "Data_Lavoro"
                Num_Lavori_Utente = View_Lavori.Count
                ' Users with no work on this activity are skipped without printing a line.
                If Num_Lavori_Utente = 0 Then Continue For

                ' j_save = 0 means the user's heading has not been printed yet. When resuming
                ' partway through a user's entries, this block is skipped and Tot_Tempo_Utente
                ' keeps the sum from the earlier page.
                If j_save = 0 Then
                    ' A user's name is not left alone at the bottom of a page.
                    If Point_Cursore.Y + 2 * Altezza_Riga > Fine_Pagina Then
                        ' Stopping here keeps j_save at 0, so the next page redraws this user's
                        ' heading and adds the time once. The same two-line check also guarantees
                        ' that the first entry fits right after the heading, so any break in the
                        ' entry loop has j_save of at least 1 and the heading, with its addition
                        ' to Tot_Tempo, is never repeated.
                        i_save = i
                        e.HasMorePages = True
                        PageNumber += 1
                        Exit Sub
                    End If
                    Tot_Tempo_Utente = TimeSpan.Zero
                    For Each Row_Lavoro As DataRowView In View_Lavori
                        ' Tempo_Lavoro is a date whose time part holds the duration, so entries of
                        ' 01:30 and 02:45 sum to 4:15. Null times add nothing.
                        If Not IsDBNull(Row_Lavoro("Tempo_Lavoro")) Then Tot_Tempo_Utente = Tot_Tempo_Utente.Add(CDate(Row_Lavoro("Tempo_Lavoro")).TimeOfDay)
                    Next
                    ' Each user's total is added to Tot_Tempo only here, once per user.
                    Tot_Tempo = Tot_Tempo.Add(Tot_Tempo_Utente)

                    e.Graphics.FillRectangle(Brushes.Lavender, Point_Cursore.X, Point_Cursore.Y, Dimensione.X, Altezza_Riga)
                    e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X, Point_Cursore.Y, Dimensione.X, Altezza_Riga)
                    e.Graphics.DrawString(Row_Utente.Cognome_Utente & " " & Row_Utente.Nome_Utente & "  (" & Num_Lavori_Utente & " lavori)", Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + 5, Point_Cursore.Y + 4)
                    ' In summary mode, the user's total goes on the heading line, and the Continue
                    ' For skips both the entries and the "Totale utente" line.
                    If Not ReportStampa_Analitico Then
                        e.Graphics.DrawString(Get_Time_From_Minuti(CInt(Tot_Tempo_Utente.TotalMinutes)), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + Colonne(3) + 5, Point_Cursore.Y + 4)
                    End If
                    Point_Cursore.Y += Altezza_Riga
                    If Not ReportStampa_Analitico Then Continue For
                End If

                ' The shared j counts entries; starting from j_save continues a user whose entries
                ' are split across pages.
                For j = j_save To Num_Lavori_Utente - 1
                    ' Each line needs its full 20 units above Fine_Pagina; otherwise both the user
                    ' and the entry position are saved for the next page.
                    If Point_Cursore.Y + Altezza_Riga > Fine_Pagina Then
                        i_save = i
                        j_save = j
                        e.HasMorePages = True
                        PageNumber += 1
                        Exit Sub
                    End If
                    Dim Row_Lavoro As DataRowView = View_Lavori(j)
                    Dim Celle() As String = {String.Empty, Row_Lavoro("Nome_Lavoro").ToString, Row_Lavoro("Descrizione_Lavoro").ToString, String.Empty}
                    ' A missing date or time leaves that cell empty.
                    If Not IsDBNull(Row_Lavoro("Data_Lavoro")) Then Celle(0) = CDate(Row_Lavoro("Data_Lavoro")).ToShortDateString
                    If Not IsDBNull(Row_Lavoro("Tempo_Lavoro")) Then Celle(3) = Get_Time_From_Minuti(CInt(CDate(Row_Lavoro("Tempo_Lavoro")).TimeOfDay.TotalMinutes))
                    e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X, Point_Cursore.Y, Dimensione.X, Altezza_Riga)
                    For Indice_Colonna As Integer = 0 To Celle.Length - 1
                        ' A cell reaches to the next column's left edge, or to the table width for
                        ' the last column, and is inset 5 units on each side. Lavoro spans 80–260,
                        ' so its text box starts at X + 85 and is 170 wide.
                        Dim Fine_Colonna As Integer = Dimensione.X
                        If Indice_Colonna < Celle.Length - 1 Then Fine_Colonna = Colonne(Indice_Colonna + 1)
                        e.Graphics.DrawString(Celle(Indice_Colonna), CarattereStampa, Brushes.Black, New RectangleF(Point_Cursore.X + Colonne(Indice_Colonna) + 5, Point_Cursore.Y + 4, Fine_Colonna - Colonne(Indice_Colonna) - 10, Altezza_Riga - 4), Fmt_Cella)
                    Next Indice_Colonna
                    Point_Cursore.Y += Altezza_Riga
                Next j
                ' Resetting j_save makes the next user start with its heading.
                j_save = 0

                ' Only the detailed mode reaches this point; it gives each user a closing total
                ' under the Descrizione column.
                e.Graphics.DrawString("Totale utente", Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + Colonne(2) + 5, Point_Cursore.Y + 4)
                e.Graphics.DrawString(Get_Time_From_Minuti(CInt(Tot_Tempo_Utente.TotalMinutes)), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + Colonne(3) + 5, Point_Cursore.Y + 4)
                Point_Cursore.Y += Altezza_Riga
            Next i

            'TOTALE ATTIVITA
            If Point_Cursore.Y + 2 * Altezza_Riga > Fine_Pagina Then
                i_save = Num_Utenti
                e.HasMorePages = True
                PageNumber += 1
                Exit Sub
            End If
            Stampa_Striscia(e, My.Resources.table_foot_c1, My.Resources.table_foot_c2, My.Resources.table_foot_c3, Point_Cursore.Y + 1)
            Point_Cursore.Y += My.Resources.table_foot_c3.Height + 10
            ' The total box sits 10 units under the footer strip and runs from the Descrizione
            ' column to the right edge.
            e.Graphics.FillRectangle(Brushes.LightYellow, Point_Cursore.X + Colonne(2), Point_Cursore.Y, Dimensione.X - Colonne(2), Altezza_Riga)
            e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Colonne(2), Point_Cursore.Y, Dimensione.X - Colonne(2), Altezza_Riga)
            e.Graphics.DrawString("Totale attività", Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + Colonne(2) + 5, Point_Cursore.Y + 4)
            e.Graphics.DrawString(Get_Time_From_Minuti(CInt(Tot_Tempo.TotalMinutes)), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + Colonne(3) + 5, Point_Cursore.Y + 4)

            ' After the last page, the state is reset so the next preview or print starts over.
            ' HasMorePages is not set on this path, which ends the job.
            Inizializza_Stampa()
        End Using
    End Sub

#End Region

End Class
