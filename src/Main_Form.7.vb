Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "Codice Stampa Griglie"
    ''' <summary>
    ''' Draws a gray line every 10 px and a red numbered tick every 50 px over the whole page. It is
    ''' used to read off the coordinates for placing text.
    ''' </summary>
    Private Sub GrigliaStampa(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.Graphics.DrawRectangle(Pens.Red, 20, 20, 780, 1130)
        For i = 0 To 1100
            If i Mod 50 = 0 Then
                e.Graphics.DrawRectangle(Pens.Red, i - 1, 40, 3, 20)
                ' The integer is converted to its text implicitly by DrawString's string
                ' parameter.
                e.Graphics.DrawString(i, New Font("Arial", 6, FontStyle.Regular), Brushes.Black, i, 50)
            End If
            If i Mod 10 = 0 Then
                e.Graphics.DrawLine(Pens.Gray, i, 0, i + 1, 1500)
            End If

        Next i
        For j = 0 To 1500
            If j Mod 50 = 0 Then
                e.Graphics.DrawRectangle(Pens.Red, 40, j - 1, 20, 3)
                e.Graphics.DrawString(j, New Font("Arial", 6, FontStyle.Regular), Brushes.Black, 50, j)
            End If
            If j Mod 10 = 0 Then
                e.Graphics.DrawLine(Pens.Gray, 0, j, 1100, j + 1)
            End If

        Next j
    End Sub
#End Region

#Region "Stampa Testate"
    Public Sub Imposta_Pagina(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Font_Normale_Bold As New Font("Arial", 8, FontStyle.Bold)
        Dim C_Nero As Color = Color.Black

        Dim objRowUtente As DBBellanorDataSet.Tab_UtentiRow
        objRowUtente = objData.Get_Row_Utenti(objData.User_ID)
        ' Dimensione is form-level. Stampa_Presenze overwrites this width before using it.
        Dimensione.X = e.MarginBounds.Width

        PrintDocument.DocumentName = "Stampa Bellanor  -  Utente: " & objRowUtente.Nome_Utente & " " & objRowUtente.Cognome_Utente

        ' Right-aligns the logo with a 10 px gap from the margin width.
        e.Graphics.DrawImage(My.Resources.LogoBellanor_small, Dimensione.X - My.Resources.LogoBellanor_small.Width - 10, 0)
        ' The text is raised by one line height so that it sits on the logo's bottom edge.
        e.Graphics.DrawString("Bellanor informatica S.r.l.  -  " + NomeStampa, Font_Normale_Bold, New SolidBrush(C_Nero), 0, My.Resources.LogoBellanor_small.Height - Font_Normale_Bold.Height)
        e.Graphics.DrawLine(Pens.Gray, 0, My.Resources.LogoBellanor_small.Height + 2, Dimensione.X, My.Resources.LogoBellanor_small.Height + 3)

        ' The footer rule sits 3 px above the footer text at the bottom margin.
        e.Graphics.DrawLine(Pens.Gray, 0, e.MarginBounds.Bottom - Font_Normale_Bold.Height - 3, Dimensione.X, e.MarginBounds.Bottom - Font_Normale_Bold.Height - 2)
        e.Graphics.DrawString("Stampa del " & Now.Date & "  -  Utente: " & objRowUtente.Nome_Utente & " " & objRowUtente.Cognome_Utente, Font_Normale_Bold, New SolidBrush(C_Nero), 0, e.MarginBounds.Bottom - Font_Normale_Bold.Height)

    End Sub

#End Region
#Region "Codice Stampa Partitivo"

    ''' <summary>
    ''' Draws the whole attendance card from the cursor's current Y. dg must hold at least one row
    ''' and the named columns, and totals supplies the month figures.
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

        ' The card box is 20 px narrower than the margin. The next line centres it, giving X = (W
        ' - (W - 20)) / 2 = 10.
        Dimensione.X = e.MarginBounds.Width - 20

        ' Y is added to, not set, so the header box lands 120 px below wherever Point_Cursore was
        ' left before this call.
        Point_Cursore.Y += 120
        Point_Cursore.X = (e.MarginBounds.Width - Dimensione.X) / 2

        For i = Point_Cursore.X To Point_Cursore.X + Dimensione.X - My.Resources.menu_header_c2.Width - My.Resources.menu_header_c3.Width


            e.Graphics.DrawImage(My.Resources.menu_header_c3, i, (Point_Cursore.Y) - My.Resources.menu_header_c3.Height)
            ' The loop adds Width - 2 here and Next adds 1 more, so each tile starts Width - 1
            ' pixels after the last one and overlaps it by one pixel. With a 10 px tile, the tiles
            ' start at 0, 9, 18 and so on.
            i += My.Resources.menu_header_c3.Width - 2
        Next i

        ' The loop stops short of the right corner, so one more tile is drawn flush against it to
        ' close the gap.
        e.Graphics.DrawImage(My.Resources.menu_header_c3, Point_Cursore.X + Dimensione.X - My.Resources.menu_header_c2.Width - My.Resources.menu_header_c3.Width, Point_Cursore.Y - My.Resources.menu_header_c3.Height)
        e.Graphics.DrawImage(My.Resources.menu_header_c1, Point_Cursore.X - 1, Point_Cursore.Y - My.Resources.menu_header_c3.Height)
        e.Graphics.DrawImage(My.Resources.menu_header_c2, Point_Cursore.X + Dimensione.X - My.Resources.menu_header_c2.Width, Point_Cursore.Y - My.Resources.menu_header_c2.Height)

        e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X, Point_Cursore.Y, Dimensione.X, 100)

        e.Graphics.DrawImage(My.Resources.TimbroCartellino, Point_Cursore.X + 20, Point_Cursore.Y + 2)
        e.Graphics.DrawString("Cartellino", Font_Grande, Brushes.Red, Point_Cursore.X + 150, Point_Cursore.Y + 20)
        Dim Data As Date
        Dim Giorno As Date
        ' Month and year come from the first row only. An empty grid throws here, before any table
        ' is drawn.
        Data = dg.Rows(0).Cells("Data_PresenzaColumn").Value
        Giorno = Data.Date
        ' Splitting on "/" only gives day, month and year when the current culture writes dates as
        ' d/M/yyyy. Some cultures use another order or separator, and then the wrong part is taken
        ' as the month, or the index is out of range.
        Dim Stringa As String = Giorno.ToString
        Dim Dati As Array = Stringa.Split("/")

        Dim MESE As String = String.Empty
        Dim MESI() As String = {"Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"}
        ' Dati(1) is the month text. For "05/03/2024 00:00:00" it is "03", which picks MESI(2) =
        ' "Marzo".
        MESE = MESI(CInt(Dati(1)) - 1)
        ' Dati(2) still carries the time, as in "2024 00:00:00", so Remove(4) keeps only the year.
        ' A year part shorter than 4 characters throws.
        Dim ANNO As String = Dati(2).ToString.Remove(4)

        e.Graphics.DrawString(MESE & " " & ANNO, Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X + 160 + 10, Point_Cursore.Y + 60)

        e.Graphics.DrawString("     Nome:", Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X + 360, Point_Cursore.Y + 20)
        e.Graphics.DrawString("Qualifica:", Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X + 360, Point_Cursore.Y + 40)
        e.Graphics.DrawString("  Reparto:", Font_Title_bold, Brushes.DarkBlue, Point_Cursore.X + 360, Point_Cursore.Y + 60)

        Dim objRowUtente As DBBellanorDataSet.Tab_UtentiRow
        ' The employee is looked up from the first row's code only, so every row is printed as if
        ' it belonged to that employee.
        objRowUtente = objdata.Get_Row_Utenti(dg.Rows(0).Cells("Cod_Utente_PresenzaColumn").Value)

        e.Graphics.DrawString(objRowUtente.Cognome_Utente & " " & objRowUtente.Nome_Utente, Font_Title_Italic, Brushes.DarkBlue, Point_Cursore.X + 440, Point_Cursore.Y + 20)
        e.Graphics.DrawString(objRowUtente.Tab_QualificheRow.Nome_Qualifica, Font_Title_Italic, Brushes.DarkBlue, Point_Cursore.X + 440, Point_Cursore.Y + 40)
        e.Graphics.DrawString(objRowUtente.Tab_SediRow.Nome_Sede, Font_Title_Italic, Brushes.DarkBlue, Point_Cursore.X + 440, Point_Cursore.Y + 60)

        ' The cursor moves past the 100 px card box, then another 100 px further. The table header
        ' is drawn 50 px above that point.
        Point_Cursore.Y += 100
        For i = Point_Cursore.X To Point_Cursore.X + Dimensione.X - My.Resources.menu_foot_c2.Width - My.Resources.menu_foot_c3.Width + 5
            e.Graphics.DrawImage(My.Resources.menu_foot_c3, i, Point_Cursore.Y + 1)
            ' The step uses the header tile width, not menu_foot_c3's. The foot tiles only join
            ' seamlessly if both images are the same width.
            i += My.Resources.menu_header_c3.Width - 2
        Next i

        e.Graphics.DrawImage(My.Resources.menu_foot_c3, Point_Cursore.X + Dimensione.X - My.Resources.menu_foot_c2.Width + 5 - My.Resources.menu_foot_c3.Width, Point_Cursore.Y + 1)
        e.Graphics.DrawImage(My.Resources.menu_foot_c1, Point_Cursore.X - 5, Point_Cursore.Y + 1)
        e.Graphics.DrawImage(My.Resources.menu_foot_c2, Point_Cursore.X + Dimensione.X + 5 - My.Resources.menu_foot_c2.Width, Point_Cursore.Y + 1)


        Point_Cursore.Y += 100

        ' Altezza_Riga is the width of each column and Larghezza_Colonna is the height of each day
        ' row.
        Altezza_Riga = 60
        Larghezza_Colonna = 20
        ' colonna is the last row index, while riga = 11 is the number of columns. The loops below
        ' use them that way.
        colonna = dg.Rows.Count - 1

        riga = 11
        ' 11 columns × 60 px = 660 px table width, centred in the margin width on the next line.
        Dimensione.X = Altezza_Riga * riga
        Point_Cursore.X = (e.MarginBounds.Width - Dimensione.X) / 2



        For i = Point_Cursore.X To Point_Cursore.X + Dimensione.X - My.Resources.table_header_c2.Width - My.Resources.table_header_c3.Width + 5


            e.Graphics.DrawImage(My.Resources.table_header_c3, i, (Point_Cursore.Y) - 50 - My.Resources.table_header_c3.Height)
            i += My.Resources.table_header_c3.Width - 2
        Next i


        e.Graphics.DrawImage(My.Resources.table_header_c3, Point_Cursore.X + Dimensione.X - My.Resources.table_header_c2.Width + 5 - My.Resources.table_header_c3.Width, Point_Cursore.Y - 50 - My.Resources.table_header_c3.Height)
        e.Graphics.DrawImage(My.Resources.table_header_c1, Point_Cursore.X - 1, Point_Cursore.Y - 50 - My.Resources.table_header_c3.Height)
        e.Graphics.DrawImage(My.Resources.table_header_c2, Point_Cursore.X + Dimensione.X - My.Resources.table_header_c2.Width - 4, Point_Cursore.Y - 50 - My.Resources.table_header_c2.Height)


        ' The header band is 660 × 50 and ends exactly where the first day row starts.
        e.Graphics.FillRectangle(Brushes.LightYellow, Point_Cursore.X, Point_Cursore.Y - 50, Altezza_Riga * riga, 50)
        e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X, Point_Cursore.Y - 50, Altezza_Riga * riga, 50)

        ' Group labels sit over columns 1–2, 3–4 and 6–7.
        e.Graphics.DrawString("Mattina", Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (Altezza_Riga * 1) + 40, Point_Cursore.Y - 40)
        e.Graphics.DrawString("Pomeriggio", Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (Altezza_Riga * 3) + 30, Point_Cursore.Y - 40)
        e.Graphics.DrawString("Straordinari", Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (Altezza_Riga * 6) + 20, Point_Cursore.Y - 40)

        Dim Titoli() As String = {"Giorno", "Entrata", "Uscita", "Entrata", "Uscita", "Tot. Ore", "Ordinari", "Festivi", "Permessi", "Malattia", "Ferie"}
        For Indice_Titolo = 0 To Titoli.Length - 1
            ' "Permessi" is the widest title, so it starts 5 px into its column instead of 10.
            If Indice_Titolo = 8 Then
                e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale, Brushes.Black, Point_Cursore.X + (Indice_Titolo * Altezza_Riga) + 5, Point_Cursore.Y - 20)
            Else
                e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale, Brushes.Black, Point_Cursore.X + (Indice_Titolo * Altezza_Riga) + 10, Point_Cursore.Y - 20)
            End If

        Next Indice_Titolo

        Dim Colore_Riga As System.Drawing.Brush


        For Indice_Riga = 0 To colonna
            For Indice_Colonna = 0 To riga - 1
                Colore_Riga = Brushes.White

                ' Color equality also compares the colour's name, so a row painted with a FromArgb
                ' colour of the same value does not match any case here and prints white.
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

                ' The fill comes before the outline so that the grey border stays visible on
                ' coloured rows.
                e.Graphics.FillRectangle(Colore_Riga, Point_Cursore.X + Altezza_Riga * Indice_Colonna, Point_Cursore.Y + Larghezza_Colonna * Indice_Riga, Altezza_Riga, Larghezza_Colonna)
                e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Altezza_Riga * Indice_Colonna, Point_Cursore.Y + Larghezza_Colonna * Indice_Riga, Altezza_Riga, Larghezza_Colonna)
            Next Indice_Colonna

            Dim STRING_Data As String = ""
            ' Remove(10) throws on strings shorter than 10 characters, so shorter values are
            ' printed whole.
            If dg.Rows(Indice_Riga).Cells("Giorno_PresenzaColumn").Value.ToString.Length < 10 Then
                STRING_Data = dg.Rows(Indice_Riga).Cells("Giorno_PresenzaColumn").Value
            Else
                STRING_Data = dg.Rows(Indice_Riga).Cells("Giorno_PresenzaColumn").Value.ToString.Remove(10)
            End If


            ' Cell text is padded 20 / 2 = 10 px from the left and 20 / 4 = 5 px from the top.
            e.Graphics.DrawString(STRING_Data, Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (0 * Altezza_Riga) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4))

            ' Each time cell is skipped when its text is empty, which covers DBNull. A cell whose
            ' Value is Nothing throws on ToString. ShortTime prints only hours and minutes.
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
            ' The box is 20 / 2 = 10 px square. It is placed at column start + 30 - 5 so that it
            ' sits centred in the 60 px column.
            Dim Dimensione_X As Integer = Larghezza_Colonna / 2
            e.Graphics.DrawRectangle(Pens.Black, Punto.X, Punto.Y, Dimensione_X, Dimensione_X)

            ' The box is filled only on an exact match with "Malattia". Any other spelling or case
            ' leaves it empty.
            If dg.Rows(Indice_Riga).Cells("ExtraColumn").Value.ToString = "Malattia" Then
                ' The fill is inset 2 px on each side, leaving a 6 × 6 mark inside the 10 px
                ' frame.
                e.Graphics.FillRectangle(Brushes.Green, Punto.X + 2, Punto.Y + 2, Dimensione_X - 4, Dimensione_X - 4)
            End If

            '*****FERIE

            Punto = New Point(Point_Cursore.X + Altezza_Riga * (riga - 1) + Altezza_Riga / 2 - Larghezza_Colonna / 4, Point_Cursore.Y + Larghezza_Colonna * Indice_Riga + (Larghezza_Colonna / 4))

            e.Graphics.DrawRectangle(Pens.Black, Punto.X, Punto.Y, Dimensione_X, Dimensione_X)

            If dg.Rows(Indice_Riga).Cells("ExtraColumn").Value.ToString = "Ferie" Then
                e.Graphics.FillRectangle(Brushes.Green, Punto.X + 2, Punto.Y + 2, Dimensione_X - 4, Dimensione_X - 4)
            End If
        Next Indice_Riga

        For i = Point_Cursore.X To Point_Cursore.X + Dimensione.X - My.Resources.table_foot_c2.Width - My.Resources.table_foot_c3.Width + 5
            ' After the row loop, Indice_Riga holds dg.Rows.Count (the last index plus one), so
            ' this footer strip starts right under the last day row.
            e.Graphics.DrawImage(My.Resources.table_foot_c3, i, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 1)
            i += My.Resources.table_foot_c3.Width - 2
        Next i

        e.Graphics.DrawImage(My.Resources.table_foot_c3, Point_Cursore.X + Dimensione.X - My.Resources.table_foot_c2.Width - My.Resources.table_foot_c3.Width - 5, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 1)
        e.Graphics.DrawImage(My.Resources.table_foot_c1, Point_Cursore.X, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 1)
        e.Graphics.DrawImage(My.Resources.table_foot_c2, Point_Cursore.X + Dimensione.X - My.Resources.table_foot_c2.Width, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 1)


        'TABELLA DEI TOTALI
        Indice_Riga += 4


        ' Indice_Riga was raised by 4, so this band's top is 20 × 4 - 40 = 40 px below the table
        ' foot. It spans only columns 5 to 10, 360 px wide.
        e.Graphics.FillRectangle(Brushes.LightYellow, Point_Cursore.X + Altezza_Riga * 5, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 40, Altezza_Riga * 6, 50)
        e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Altezza_Riga * 5, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 40, Altezza_Riga * 6, 50)

        e.Graphics.DrawString("Straordinari", Font_Normale_Bold, Brushes.Black, Point_Cursore.X + (Altezza_Riga * 6) + 20, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 30)

        For Indice_Titolo = 0 To Titoli.Length - 1
            ' Only titles 5 to 10 are repeated here, to match the total boxes. Malattia and Ferie
            ' get the 5 px offset.
            If Indice_Titolo > 4 Then
                If Indice_Titolo > 8 Then
                    e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale, Brushes.Black, Point_Cursore.X + (Indice_Titolo * Altezza_Riga) + 5, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 10)
                Else
                    e.Graphics.DrawString(Titoli(Indice_Titolo), Font_Normale, Brushes.Black, Point_Cursore.X + (Indice_Titolo * Altezza_Riga) + 10, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) - 10)
                End If

            End If

        Next Indice_Titolo

        e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Altezza_Riga * 3, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 10, Altezza_Riga * 2, Larghezza_Colonna)
        e.Graphics.DrawString("Totali mese", Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 3) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)

        For Indice_Colonna = 5 To riga - 1
            e.Graphics.DrawRectangle(Pens.Gray, Point_Cursore.X + Altezza_Riga * Indice_Colonna, Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + 10, Altezza_Riga, Larghezza_Colonna)
        Next Indice_Colonna

        ' The totals follow the same column order as the daily table: total hours, ordinary and
        ' holiday overtime, leave, then sick and holiday day counts.
        e.Graphics.DrawString(VBNetUtility.Get_Time_From_Minuti(totali.Tot_Tempo.TotalMinutes), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 5) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(VBNetUtility.Get_Time_From_Minuti(totali.Straord_Ord.TotalMinutes), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 6) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(VBNetUtility.Get_Time_From_Minuti(totali.Straord_Fes.TotalMinutes), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 7) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(VBNetUtility.Get_Time_From_Minuti(totali.permessi.TotalMinutes), Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 8) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(totali.Giorni_Mal, Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 9) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)
        e.Graphics.DrawString(totali.Giorni_Fer, Font_Normale_Bold, Brushes.DarkBlue, Point_Cursore.X + (Altezza_Riga * 10) + (Larghezza_Colonna / 2), Point_Cursore.Y + (Larghezza_Colonna * Indice_Riga) + (Larghezza_Colonna / 4) + 10)


        ' This method never sets HasMorePages, so the branch depends on what was set before the
        ' call.
        If e.HasMorePages Then
            PageNumber += 1
        Else
            Inizializza_Stampa()
        End If

    End Sub

#End Region


End Class
