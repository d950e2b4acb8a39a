' Handlers on the print form copy print options from the controls into prg (scale, calibration
' shift, cut and fold marks, printer name) and keep the database's from/to record range inside the
' table's rows. Four PrintPage handlers draw a calibration sheet, sheets of cards in a grid,
' calendar pages and single cards. All four draw in millimetres and shift the origin by the
' printer's device offset and then by the stored calibration; the card and calendar handlers also
' apply the stored scale, but only for a real print. The card handlers share the counters
' nochzudrucken and gesamtDruckAnzahl and the pass number durchlauf: each card lowers the count,
' setDataIndex moves prg.dataIndex to the record for the next card, and a finished run with a back
' side restores the count for the second pass. The calendar handler steps seiteDrucken up to
' seiteDruckEnde and repeats each page Kopien times.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class FrmDruck
    Inherits System.Windows.Forms.Form

    Private Sub NumericUpDownX_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownX.LostFocus
        ' The box holds a percentage, and dividing by 100 gives the factor that the card and
        ' calendar handlers pass to ScaleTransform, so 98 becomes 0.98. The value is stored on
        ' LostFocus, so a change made with the arrows alone is stored only once the box loses
        ' focus.
        prg.DruckProzentX = NumericUpDownX.Value / 100
    End Sub

    Private Sub NumericUpDownY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownY.LostFocus
        prg.DruckProzentY = NumericUpDownY.Value / 100
    End Sub

    Private Sub NumericUpDownPosx_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownPosx.LostFocus
        ' The value is divided by prg.InchWert before it is stored. The card and calendar handlers
        ' apply it as a millimetre translation after ScaleTransform, so the scale acts on it as
        ' well.
        prg.DruckKalibrierungX = NumericUpDownPosx.Value / prg.InchWert
    End Sub

    Private Sub NumericUpDownPosy_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownPosy.LostFocus
        prg.DruckKalibrierungY = NumericUpDownPosy.Value / prg.InchWert
    End Sub

    Private Sub CheckBoxSchnittmarkten_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSchnittmarkten.CheckedChanged
        ' The card-sheet and single-card pages read schnittmarken while drawing, and only the
        ' single-card page reads knickmarken.
        prg.schnittmarken = CheckBoxSchnittmarkten.Checked
    End Sub

    Private Sub CheckBoxKnickmarken_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxKnickmarken.CheckedChanged
        prg.knickmarken = CheckBoxKnickmarken.Checked
    End Sub

    Private Sub ButtonJustierdruck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonJustierdruck.Click
        Try
            ' Binding the dialog to PrintDocumentJustification means the printer the user picks is
            ' the one that prints the calibration sheet. Print runs only when the dialog returns
            ' OK.
            Dim PrintDialogUser As New PrintDialog
            Dim Result As DialogResult

            ' Empfängt aktuellen Druckauftrag
            PrintDialogUser.Document = PrintDocumentJustification

            ' Zeigt Benutzeransicht an
            Result = PrintDialogUser.ShowDialog()
            If Result = Windows.Forms.DialogResult.OK Then
                PrintDocumentJustification.Print()
            End If

        Catch Exp As System.Exception

        End Try
    End Sub

    Private Sub PrintDocumentJustification_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentJustification.PrintPage
        ' The paper size is in hundredths of an inch, and multiplying by 0.254 gives millimetres,
        ' so 827 becomes 210 mm. The sheet size is taken from PrintDocumentKarte (its Bounds leave
        ' out the margins under Mono).
        Dim hoehe As Single = PrintDocumentKarte.DefaultPageSettings.PaperSize.Height * 0.254
        Dim breite As Single = PrintDocumentKarte.DefaultPageSettings.PaperSize.Width * 0.254
        Dim g As Graphics = e.Graphics
        ' The pen width is in world units, so it becomes 0.1 mm once PageUnit is set to Millimeter
        ' below.
        Dim s_black As Pen = New Pen(Color.Black, 0.1)
        Dim offsetY, offsetX As Integer

        PrintDocumentJustification.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Left = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Right = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Top = 0

        ' The device context is borrowed only for the two GetDeviceCaps reads and is handed back
        ' in Finally. Drawing through e.Graphics is not allowed while the context is held, so the
        ' release has to come before any drawing.
        Dim hdc As IntPtr = e.Graphics.GetHdc()
        Try
            ' Both results are used as device pixels and later divided by DPI/25.4 to get
            ' millimetres. For example, 100 pixels at 600 dpi comes to about 4.23 mm.
            offsetX = GetDeviceCaps(hdc, 112)
            offsetY = GetDeviceCaps(hdc, 113)
        Catch ex As Exception
            sf.fehlerLog("getdc - " & ex.Message)
        Finally
            e.Graphics.ReleaseHdc(hdc)
        End Try

        PrintDocumentKarte.DefaultPageSettings.Landscape = False


        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        g.PageUnit = GraphicsUnit.Millimeter

        ' The origin is shifted back by the converted offsets and then by the calibration. This
        ' pair has to be applied again after every ResetTransform below, because the reset clears
        ' both.
        e.Graphics.TranslateTransform(-offsetX / (e.Graphics.DpiX / 25.4), -offsetY / (e.Graphics.DpiY / 25.4))

        If prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0 Then
            g.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)
        End If


        ' These lines form a 60 mm centre cross: each arm reaches 30 mm either side of the page
        ' centre. On 210 mm wide paper the vertical line sits at x 105.
        g.DrawLine(s_black, breite / 2, hoehe / 2 - 30, breite / 2, hoehe / 2 + 30)
        g.DrawLine(s_black, breite / 2 - 30, hoehe / 2, breite / 2 + 30, hoehe / 2)


        ' The top grey 10 mm square starts at breite/2 - 5, so on 210 mm paper it spans 100 to
        ' 110. Translations add up until ResetTransform, so the next shift of hoehe - 10 places
        ' the second square flush with the bottom edge.
        g.TranslateTransform(0.5 * breite - 5, 0.0)
        g.FillRectangle(Brushes.LightGray, 0, 0, 10, 10)
        g.TranslateTransform(0.0, hoehe - 10)
        g.FillRectangle(Brushes.LightGray, 0, 0, 10, 10)
        ' The reset also drops the offset and calibration, which is why they are applied again
        ' before the side squares.
        g.ResetTransform()

        e.Graphics.TranslateTransform(-offsetX / (e.Graphics.DpiX / 25.4), -offsetY / (e.Graphics.DpiY / 25.4))
        If prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0 Then
            g.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)
        End If
        ' The side squares are centred vertically at hoehe/2 - 5. The first sits at the left edge,
        ' and a further shift of breite - 10 places the second flush with the right edge.
        g.TranslateTransform(0.0, 0.5 * hoehe - 5)
        g.FillRectangle(Brushes.LightGray, 0, 0, 10, 10)
        g.TranslateTransform(breite - 10, 0.0)
        g.FillRectangle(Brushes.LightGray, 0, 0, 10, 10)
        g.ResetTransform()

        e.Graphics.TranslateTransform(-offsetX / (e.Graphics.DpiX / 25.4), -offsetY / (e.Graphics.DpiY / 25.4))
        If prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0 Then
            g.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)
        End If

        ' Each corner target is a cross and a circle sharing one centre. They are placed top-left,
        ' top-right and bottom-right, and then, after a reset, bottom-left.
        If prg.inch Then
            ' In the inch layout each target fills a 51.2 mm block. Moving by breite - 51.2 and
            ' then by hoehe - 51.2 puts the block flush with the right and bottom edges.
            g.DrawLine(s_black, 12.7F, 25.6F, 38.3F, 25.6F)
            g.DrawLine(s_black, 25.6F, 12.7F, 25.6F, 38.3F)
            g.DrawEllipse(s_black, 12.7F, 12.7F, 25.6F, 25.6F)

            g.TranslateTransform(breite - 51.2F, 0.0)
            g.DrawLine(s_black, 12.7F, 25.6F, 38.3F, 25.6F)
            g.DrawLine(s_black, 25.6F, 12.7F, 25.6F, 38.3F)
            g.DrawEllipse(s_black, 12.7F, 12.7F, 25.6F, 25.6F)
            ' This translate adds to the previous one, which gives the bottom-right corner.
            g.TranslateTransform(0.0, hoehe - 51.2F)
            g.DrawLine(s_black, 12.7F, 25.6F, 38.3F, 25.6F)
            g.DrawLine(s_black, 25.6F, 12.7F, 25.6F, 38.3F)
            g.DrawEllipse(s_black, 12.7F, 12.7F, 25.6F, 25.6F)
            g.ResetTransform()

            e.Graphics.TranslateTransform(-offsetX / (e.Graphics.DpiX / 25.4), -offsetY / (e.Graphics.DpiY / 25.4))
            If prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0 Then
                g.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)
            End If
            ' After the reset only the downward move is needed to reach bottom-left.
            g.TranslateTransform(0.0, hoehe - 51.2F)
            g.DrawLine(s_black, 12.7F, 25.6F, 38.3F, 25.6F)
            g.DrawLine(s_black, 25.6F, 12.7F, 25.6F, 38.3F)
            g.DrawEllipse(s_black, 12.7F, 12.7F, 25.6F, 25.6F)

        Else
            ' In the metric layout the circle runs from 10 to 30, centred at 20,20 inside a 40 mm
            ' block. On 210 mm paper the top-right circle spans x 180 to 200.
            g.DrawLine(s_black, 10, 20, 30, 20)
            g.DrawLine(s_black, 20, 10, 20, 30)
            g.DrawEllipse(s_black, 10, 10, 20, 20)

            g.TranslateTransform(breite - 40, 0.0)
            g.DrawLine(s_black, 10, 20, 30, 20)
            g.DrawLine(s_black, 20, 10, 20, 30)
            g.DrawEllipse(s_black, 10, 10, 20, 20)
            g.TranslateTransform(0.0, hoehe - 40)
            g.DrawLine(s_black, 10, 20, 30, 20)
            g.DrawLine(s_black, 20, 10, 20, 30)
            g.DrawEllipse(s_black, 10, 10, 20, 20)
            g.ResetTransform()

            e.Graphics.TranslateTransform(-offsetX / (e.Graphics.DpiX / 25.4), -offsetY / (e.Graphics.DpiY / 25.4))
            If prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0 Then
                g.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)
            End If
            g.TranslateTransform(0.0, hoehe - 40)
            g.DrawLine(s_black, 10, 20, 30, 20)
            g.DrawLine(s_black, 20, 10, 20, 30)
            g.DrawEllipse(s_black, 10, 10, 20, 20)
        End If
    End Sub

    Private Sub GroupBoxKarte_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBoxKarte.Enter

    End Sub

    Private Sub ComboBoxDruckerwahl_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxDruckerwahl.LostFocus
        ' The typed text is stored when focus leaves the box, not on every change of selection.
        prg.DruckerName = ComboBoxDruckerwahl.Text
    End Sub


    Private Sub NumericUpDownDataTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownDataTo.ValueChanged
        ' These checks run only while the database group is enabled, which is the only time
        ' prg.dataset is read here.
        If GroupBoxDatabase.Enabled Then
            ' To is clamped to the row count and kept from falling below From. With 50 rows and
            ' From 10, a To of 80 becomes 50 and a To of 5 becomes 10. Setting Value here raises
            ' ValueChanged again, but the second run finds the value in range and changes nothing.
            If NumericUpDownDataTo.Value > prg.dataset.Tables(0).Rows.Count Then
                NumericUpDownDataTo.Value = prg.dataset.Tables(0).Rows.Count
            End If
            If NumericUpDownDataTo.Value < NumericUpDownDataFrom.Value Then
                NumericUpDownDataTo.Value = NumericUpDownDataFrom.Value
            End If
        End If
    End Sub


    Private Sub NumericUpDownDataTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownDataTo.LostFocus
        ' This runs the same clamping as the ValueChanged handler, this time when focus leaves the
        ' box.
        If GroupBoxDatabase.Enabled Then
            If NumericUpDownDataTo.Value > prg.dataset.Tables(0).Rows.Count Then
                NumericUpDownDataTo.Value = prg.dataset.Tables(0).Rows.Count
            End If
            If NumericUpDownDataTo.Value < NumericUpDownDataFrom.Value Then
                NumericUpDownDataTo.Value = NumericUpDownDataFrom.Value
            End If
        End If
    End Sub

    Private Sub NumericUpDownDataFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownDataFrom.ValueChanged
        If GroupBoxDatabase.Enabled Then
            ' From is clamped to the row count first and To after it, so raising From past To
            ' pulls To up with it. Setting From to 30 while To is 20 makes To 30.
            If NumericUpDownDataFrom.Value > prg.dataset.Tables(0).Rows.Count Then
                NumericUpDownDataFrom.Value = prg.dataset.Tables(0).Rows.Count
            End If
            If NumericUpDownDataTo.Value > prg.dataset.Tables(0).Rows.Count Then
                NumericUpDownDataTo.Value = prg.dataset.Tables(0).Rows.Count
            End If
            If NumericUpDownDataTo.Value < NumericUpDownDataFrom.Value Then
                NumericUpDownDataTo.Value = NumericUpDownDataFrom.Value
            End If
        End If
    End Sub


    Private Sub NumericUpDownDataFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownDataFrom.LostFocus
        If GroupBoxDatabase.Enabled Then
            If NumericUpDownDataFrom.Value > prg.dataset.Tables(0).Rows.Count Then
                NumericUpDownDataFrom.Value = prg.dataset.Tables(0).Rows.Count
            End If
            If NumericUpDownDataTo.Value > prg.dataset.Tables(0).Rows.Count Then
                NumericUpDownDataTo.Value = prg.dataset.Tables(0).Rows.Count
            End If
            If NumericUpDownDataTo.Value < NumericUpDownDataFrom.Value Then
                NumericUpDownDataTo.Value = NumericUpDownDataFrom.Value
            End If
        End If
    End Sub


    Private Sub RadioButtonDataFilter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonDataFilter.CheckedChanged
        ' The filter controls are usable only while filter mode is selected. The from/to boxes
        ' below are switched on and off the same way by their own radio button.
        If RadioButtonDataFilter.Checked Then
            ComboBoxFilter.Enabled = True
            TextBoxFilterString.Enabled = True
        Else
            ComboBoxFilter.Enabled = False
            TextBoxFilterString.Enabled = False
        End If
    End Sub


    Private Sub RadioButtonDataFromTo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonDataFromTo.CheckedChanged
        If RadioButtonDataFromTo.Checked Then
            NumericUpDownDataTo.Enabled = True
            NumericUpDownDataFrom.Enabled = True
        Else
            NumericUpDownDataTo.Enabled = False
            NumericUpDownDataFrom.Enabled = False
        End If
    End Sub


    Private Sub ComboBoxSort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSort.SelectedIndexChanged

        ' The view is bound to the first table again on every change. Index 0 sets no sort key,
        ' and index n sorts by column n - 1, so index 3 sorts by the name of the third column.
        DataViewDatabase.Table = prg.dataset.Tables(0)
        If ComboBoxSort.SelectedIndex > 0 Then
            DataViewDatabase.Sort = prg.dataset.Tables(0).Columns(ComboBoxSort.SelectedIndex - 1).ColumnName
        End If

    End Sub


    ''' <summary>
    ''' Moves prg.dataIndex, a row of the first table, to the record the next card should use,
    ''' following the order of DataViewDatabase. View and table rows are matched by their
    ''' first-column value, read into Integer variables, and the first table row with an equal value
    ''' wins. Nothing happens once nochzudrucken is 0 or when the view is empty.
    ''' </summary>
    Private Sub setDataIndex()
        Dim i, c, s, e As Integer

        If nochzudrucken > 0 And DataViewDatabase.Count > 0 Then
            ' On the first card of a job, outside from/to mode, the index is set to the table row
            ' of the view's first record. This happens only while prg.dataIndex is still 0, so an
            ' index already chosen is kept.
            If nochzudrucken = gesamtDruckAnzahl Then
                If Not RadioButtonDataFromTo.Checked Then
                    s = DataViewDatabase.Item(0).Item(0)

                    For c = 0 To prg.dataset.Tables(0).Rows.Count - 1
                        If (prg.dataset.Tables(0).Rows(c).Item(0) = s) Then
                            If prg.dataIndex = 0 Then
                                prg.dataIndex = c
                            End If
                            Exit For
                        End If
                    Next c
                End If
            Else
                ' Later cards advance only when sf.nachkommaGleichNull accepts nochzudrucken /
                ' Kopien and the view has at least two rows. The loop stops at Count - 2, so when
                ' the current record is the last one in the view, no successor is found and the
                ' index stays as it is.
                If sf.nachkommaGleichNull((nochzudrucken / Kopien)) And (DataViewDatabase.Count > 1) Then
                    For c = 0 To DataViewDatabase.Count - 2
                        If prg.dataset.Tables(0).Rows(prg.dataIndex).Item(0) = DataViewDatabase.Item(c).Item(0) Then
                            ' The successor's key is looked up again in the table to turn a
                            ' position in the view back into a table row index.
                            e = DataViewDatabase.Item(c + 1).Item(0)
                            For i = 0 To prg.dataset.Tables(0).Rows.Count - 1
                                If (prg.dataset.Tables(0).Rows(i).Item(0) = e) Then
                                    prg.dataIndex = i
                                    Exit For
                                End If
                            Next i
                            Exit For
                        End If
                    Next c
                End If
            End If
        End If
    End Sub


    Private Sub FrmDruck_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Calls imageDisponse on ModInit.rahmen(0) each time the form closes.
        ModInit.rahmen(0).imageDisponse()
    End Sub

    Private Sub PrintDocumentVisitenkarte_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentVisitenkarte.PrintPage
        Dim aktX, aktY As Integer
        Dim g As Graphics
        Dim s_black, s_dash_black As System.Drawing.Pen
        Dim offsetY, offsetX As Integer
        ' prg.drucken is set here and cleared again at the end of the handler.
        prg.drucken = True

        ' aktX and aktY are the 1-based column and row of the current card slot on the sheet.
        aktX = 1
        aktY = 1

        g = e.Graphics
        s_black = New Pen(Color.Black, 0.1)
        s_dash_black = New Pen(Color.Black, 0.1)
        s_dash_black.DashStyle = Drawing2D.DashStyle.DashDot
        PrintDocumentJustification.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Left = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Right = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Top = 0
        PrintDocumentVisitenkarte.DefaultPageSettings.Landscape = False

        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        g.PageUnit = GraphicsUnit.Millimeter

        g.ResetTransform()

        ' In preview the page is drawn without device offset, scaling or calibration.
        If Not vorschau Then
            Try
                Dim hdc As IntPtr = e.Graphics.GetHdc()
                Try
                    offsetX = GetDeviceCaps(hdc, 112)
                    offsetY = GetDeviceCaps(hdc, 113)
                Finally
                    e.Graphics.ReleaseHdc(hdc)
                End Try
                e.Graphics.TranslateTransform(-offsetX / (e.Graphics.DpiX / 25.4), -offsetY / (e.Graphics.DpiY / 25.4))
            Catch ex As Exception
                Call sf.fehlerLog("getdc - " & ex.Message)
            End Try


            ' Transforms are prepended, so the calibration shift is applied to points before the
            ' scale and is itself scaled. A 2 mm shift at 0.98 moves the card by 1.96 mm, while
            ' the device offset above is not scaled.
            If (prg.DruckProzentX <> 1) Or (prg.DruckProzentY <> 1) Then
                g.ScaleTransform(prg.DruckProzentX, prg.DruckProzentY)
            End If
            If prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0 Then
                g.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)
            End If
        End If


        ' This skips NumericUpDownFirstCard - 1 slots, stepping the same way as the print loop.
        ' With 2 columns and a start of 3, the first step moves right to column 2, the second
        ' wraps to row 2, column 1, and tmpcount reaching 1 ends the loop. A start beyond the
        ' number of slots is ignored.
        If NumericUpDownFirstCard.Value > 1 Then
            If NumericUpDownFirstCard.Value <= dokument(1).KarteAnzahlX * dokument(1).KarteAnzahlY Then
                Dim tmpcount As Integer = NumericUpDownFirstCard.Value
                While True
                    aktX = aktX + 1
                    tmpcount = tmpcount - 1
                    If aktX > dokument(1).KarteAnzahlX Then
                        aktX = 1
                        aktY = aktY + 1
                        If aktY > dokument(1).KarteAnzahlY Then
                            Exit While
                        Else
                            ' A wrap moves back by (columns - 1) slot widths and down by one card
                            ' height plus the gap. With 2 columns, 85 mm cards and a 5 mm gap, the
                            ' move back is -90 mm.
                            g.TranslateTransform(-(dokument(1).KarteAnzahlX - 1) * (seite(1).breite + dokument(1).KarteAbstandX), seite(1).höhe + dokument(1).KarteAbstandY)
                        End If
                    Else
                        g.TranslateTransform(seite(1).breite + dokument(1).KarteAbstandX, 0)
                    End If
                    If tmpcount <= 1 Then Exit While
                End While
            End If
            ' Only a real print resets the start to 1, so later sheets begin in the first slot; a
            ' preview leaves the value set.
            If Not vorschau Then
                NumericUpDownFirstCard.Value = 1
            End If
        End If

        ' The sheet margin shift is added to whatever slot offset was reached above; translations
        ' add up the same in any order.
        g.TranslateTransform(dokument(1).KarteRandlins, dokument(1).KarteRandoben)

        While True
            ' durchlauf picks the side: pass 1 draws the front with optional cut marks, and pass 2
            ' draws the back without them.
            If durchlauf = 1 Then
                seite(1).paint(g)
                If prg.schnittmarken Then
                    ' Each mark is a 6 mm dashed cross centred on a card corner, drawn in card
                    ' coordinates after the slot translation.
                    g.DrawLine(s_dash_black, -3, 0, 3, 0)
                    g.DrawLine(s_dash_black, 0, -3, 0, 3)
                    g.DrawLine(s_dash_black, seite(1).breite - 3, 0, seite(1).breite + 3, 0)
                    g.DrawLine(s_dash_black, seite(1).breite, -3, seite(1).breite, 3)
                    g.DrawLine(s_dash_black, -3, seite(1).höhe, 3, seite(1).höhe)
                    g.DrawLine(s_dash_black, 0, seite(1).höhe - 3, 0, seite(1).höhe + 3)
                    g.DrawLine(s_dash_black, seite(1).breite - 3, seite(1).höhe, seite(1).breite + 3, seite(1).höhe)
                    g.DrawLine(s_dash_black, seite(1).breite, seite(1).höhe - 3, seite(1).breite, seite(1).höhe + 3)
                End If
            ElseIf durchlauf = 2 Then
                seite(2).paint(g)
            End If
            ' The count is lowered and the loop exits at 0 before setDataIndex runs, so the record
            ' never moves past the last card. A full sheet exits only after the record has
            ' advanced.
            nochzudrucken -= 1
            If nochzudrucken = 0 Then Exit While
            setDataIndex()
            aktX = aktX + 1
            If aktX > dokument(1).KarteAnzahlX Then
                aktX = 1
                aktY = aktY + 1
                If aktY > dokument(1).KarteAnzahlY Then
                    Exit While
                Else
                    g.TranslateTransform(-(dokument(1).KarteAnzahlX - 1) * (seite(1).breite + dokument(1).KarteAbstandX), seite(1).höhe + dokument(1).KarteAbstandY)
                End If
            Else
                g.TranslateTransform(seite(1).breite + dokument(1).KarteAbstandX, 0)

            End If
        End While

        ' The loop has already chosen the record for the next card, so the next sheet starts with it.
        If nochzudrucken > 0 Then
            e.HasMorePages = True
        ElseIf ClassSeite.count > 1 Then
            ' When the run is over and the back side has frames, the count is restored for pass 2.
            ' HasMorePages stays false, so this print job ends here.
            If seite(2).rahmenAnzahl > 0 Then
                nochzudrucken = gesamtDruckAnzahl
                e.HasMorePages = False
            End If
        End If

        g.ResetTransform()
        prg.drucken = False
    End Sub

    Private Sub PrintDocumentKalender_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentKalender.PrintPage
        Dim aktX, aktY As Integer
        Dim g As Graphics
        Dim s_black, s_dash_black As System.Drawing.Pen
        Dim offsetY, offsetX As Integer
        prg.drucken = True

        aktX = 1
        aktY = 1

        g = e.Graphics
        s_black = New Pen(Color.Black, 0.1)
        s_dash_black = New Pen(Color.Black, 0.1)
        PrintDocumentJustification.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Left = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Right = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Top = 0
        s_dash_black.DashStyle = Drawing2D.DashStyle.DashDot
        PrintDocumentKalender.DefaultPageSettings.Landscape = False

        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        g.PageUnit = GraphicsUnit.Millimeter

        g.ResetTransform()

        If Not vorschau Then
            Try
                Dim hdc As IntPtr = e.Graphics.GetHdc()
                Try
                    offsetX = GetDeviceCaps(hdc, 112)
                    offsetY = GetDeviceCaps(hdc, 113)
                Finally
                    e.Graphics.ReleaseHdc(hdc)
                End Try
                e.Graphics.TranslateTransform(-offsetX / (e.Graphics.DpiX / 25.4), -offsetY / (e.Graphics.DpiY / 25.4))
            Catch ex As Exception
                Call sf.fehlerLog("getdc - " & ex.Message)
            End Try

            If (prg.DruckProzentX <> 1) Or (prg.DruckProzentY <> 1) Then
                g.ScaleTransform(prg.DruckProzentX, prg.DruckProzentY)
            End If
            If prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0 Then
                g.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)
            End If
        End If

        ' For landscape the drawing is turned 90 degrees and shifted right by dokument(1).höhe, so
        ' a point x, y lands at höhe - y, x. The page's top edge then runs down the right side of
        ' the sheet.
        If dokument(1).querformat Then
            g.TranslateTransform(dokument(1).höhe, 0)
            g.RotateTransform(90)
        End If

        ' A page without frames draws nothing, but it still counts as a printed sheet below.
        If seite(seiteDrucken).rahmenAnzahl > 0 Then
            seite(seiteDrucken).paint(g)
        End If

        ' Each page is printed Kopien times before seiteDrucken moves on. With Kopien 2 and pages
        ' 1 to 3, the sheets come out 1, 1, 2, 2, 3, 3.
        kopiengedruckt += 1

        If kopiengedruckt >= Kopien Then
            seiteDrucken += 1
            kopiengedruckt = 0
        End If
        If seiteDrucken <= seiteDruckEnde Then
            e.HasMorePages = True
            ' The job can end early when the back side is used, this is a real print and the
            ' printer cannot duplex. In that case it ends right after a page advance for which
            ' sf.nachkommaGleichNull accepts seiteDrucken / 2, and seitenwechsel is set.
            If dokument(1).benutzeRückseite And Not vorschau And Not PrintDocumentKalender.PrinterSettings.CanDuplex Then
                If sf.nachkommaGleichNull((seiteDrucken / 2)) And (kopiengedruckt = 0) Then
                    seitenwechsel = True
                    e.HasMorePages = False
                End If
            End If
        Else
            e.HasMorePages = False
            ' Setting seiteDrucken back to 1 makes the next job or preview start from the first
            ' page; seiteDruckEnde is left unchanged.
            seiteDrucken = 1
        End If

        g.ResetTransform()
        prg.drucken = False
    End Sub

    ''' <summary>
    ''' One SF-Karte card per sheet at its real size: the front (seite 1) in the first pass, the
    ''' back (seite 2) in the second, with the device offset, scaling and calibration of a real
    ''' print and the marks of the first pass.
    ''' </summary>
    Private Sub PrintDocumentKarte_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentKarte.PrintPage
        Dim g As Graphics = e.Graphics
        Dim s_black As New Pen(Color.Black, 0.1)
        Dim s_dash_black As New Pen(Color.Black, 0.1)
        Dim offsetY, offsetX As Integer
        prg.drucken = True
        s_dash_black.DashStyle = Drawing2D.DashStyle.DashDot

        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        g.PageUnit = GraphicsUnit.Millimeter
        g.ResetTransform()

        If Not vorschau Then
            Try
                Dim hdc As IntPtr = e.Graphics.GetHdc()
                Try
                    offsetX = GetDeviceCaps(hdc, 112)
                    offsetY = GetDeviceCaps(hdc, 113)
                Finally
                    e.Graphics.ReleaseHdc(hdc)
                End Try
                e.Graphics.TranslateTransform(-offsetX / (e.Graphics.DpiX / 25.4), -offsetY / (e.Graphics.DpiY / 25.4))
            Catch ex As Exception
                Call sf.fehlerLog("getdc - " & ex.Message)
            End Try

            If (prg.DruckProzentX <> 1) Or (prg.DruckProzentY <> 1) Then
                g.ScaleTransform(prg.DruckProzentX, prg.DruckProzentY)
            End If
            If prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0 Then
                g.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)
            End If
        End If

        ' A landscape card is turned onto portrait paper as the calendar is.
        If dokument(1).querformat Then
            g.TranslateTransform(dokument(1).höhe, 0)
            g.RotateTransform(90)
        End If

        If durchlauf = 1 Then
            seite(1).paint(g)
            ' Clearing the clip that paint may have left keeps the marks visible, since they reach
            ' 3 mm beyond the card edges.
            g.ResetClip()
            ' Cut marks as on the card sheets; a folding card gets its fold line in the middle.
            If prg.schnittmarken Then
                g.DrawLine(s_dash_black, -3, 0, 3, 0)
                g.DrawLine(s_dash_black, 0, -3, 0, 3)
                g.DrawLine(s_dash_black, seite(1).breite - 3, 0, seite(1).breite + 3, 0)
                g.DrawLine(s_dash_black, seite(1).breite, -3, seite(1).breite, 3)
                g.DrawLine(s_dash_black, -3, seite(1).höhe, 3, seite(1).höhe)
                g.DrawLine(s_dash_black, 0, seite(1).höhe - 3, 0, seite(1).höhe + 3)
                g.DrawLine(s_dash_black, seite(1).breite - 3, seite(1).höhe, seite(1).breite + 3, seite(1).höhe)
                g.DrawLine(s_dash_black, seite(1).breite, seite(1).höhe - 3, seite(1).breite, seite(1).höhe + 3)
            End If
            ' The fold line is a solid line down the middle at breite / 2, drawn for every key
            ' except Postkarte.
            If prg.knickmarken And dokument(1).Key <> "Postkarte" Then
                g.DrawLine(s_black, seite(1).breite / 2, 0, seite(1).breite / 2, seite(1).höhe)
            End If
        ElseIf durchlauf = 2 Then
            seite(2).paint(g)
        End If

        ' One card per sheet; when all are out and the back has frames, the count is restored for
        ' the second pass, as for the card sheets.
        nochzudrucken -= 1
        ' setDataIndex runs only when another card follows, so the record never moves past the
        ' last one.
        If nochzudrucken > 0 Then
            setDataIndex()
            e.HasMorePages = True
        ElseIf ClassSeite.count > 1 Then
            If seite(2).rahmenAnzahl > 0 Then nochzudrucken = gesamtDruckAnzahl
        End If

        g.ResetTransform()
        prg.drucken = False
    End Sub
End Class
