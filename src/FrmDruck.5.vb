' Draws one printed sheet per PrintPage call, using dokument(1).Key to choose the layout of the
' case inserts seite(1) and seite(2) on a millimetre page. On a real print (vorschau False) the
' origin is first moved to the physical paper corner, then the user's scale and calibration from
' prg are applied. Each layout paints the parts and optional cut, fold and tab marks, then counts
' nochzudrucken down and calls setDataIndex before asking for another sheet. The other handlers
' copy the tab and side options from the form's controls into prg fields, and the PrintPage
' handler reads the tab fields.
Imports System.Drawing.Printing
Partial Public Class FrmDruck
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocumentHülle_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentHülle.PrintPage

        ' Set back to False at the end of the handler, so it stays True only while one sheet is
        ' being drawn.
        prg.drucken = True

        Dim seiteHeight As Double
        Dim seiteWidth As Double

        ' Bounds are in hundredths of an inch, and multiplying by 0.254 gives millimetres; for
        ' example, a width of 827 gives about 210.06 mm.
        seiteHeight = PrintDocumentHülle.DefaultPageSettings.Bounds.Height * 0.254 'mm
        seiteWidth = PrintDocumentHülle.DefaultPageSettings.Bounds.Width * 0.254

        Dim drawHeight As Double
        Dim drawWidth As Double

        drawHeight = seiteHeight - seite(index_seite).randoben - seite(index_seite).randunten
        drawWidth = seiteWidth - seite(index_seite).randlinks - seite(index_seite).randrechts

        Dim pr As Drawing.Graphics = e.Graphics
        ' The widths count in page units, and PageUnit is set to millimetres below, so these pens
        ' draw 0.1 mm lines.
        Dim penKnickmarke As New Drawing.Pen(System.Drawing.Color.Black, 0.1)
        Dim penSchnittmarke As New Drawing.Pen(System.Drawing.Color.Black, 0.1)
        PrintDocumentJustification.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Left = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Right = 0
        PrintDocumentJustification.DefaultPageSettings.Margins.Top = 0

        ' Dash-dot lines mark where to cut; the solid fold pen marks where to fold.
        penSchnittmarke.DashStyle = Drawing.Drawing2D.DashStyle.DashDot

        'In echter Größe drucken
        PrintDocumentKarte.DefaultPageSettings.Landscape = False

        pr.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        ' From here on every coordinate, including the part sizes breite and höhe and fixed
        ' offsets such as 20, 150 or 103.5, is in millimetres. ResetTransform clears any transform
        ' from an earlier sheet.
        pr.PageUnit = Drawing.GraphicsUnit.Millimeter
        pr.ResetTransform()

        'ermitteln des nicht bedruckbaren Randes im Drucker, 112 ist Left und 113 Top
        If vorschau = False Then

            ' GetDeviceCaps gives the unprintable offset in device pixels, and dividing by pixels
            ' per millimetre (Dpi / 25.4) converts it. For example, 100 px at 600 dpi is about
            ' 4.23 mm, so the origin moves back to the physical paper corner.
            Try

                Dim hdc As IntPtr
                Dim imageablePhysicalOffsetX As Int32
                Dim imageablePhysicalOffsetY As Int32
                ' While the HDC is held, GDI+ drawing on e.Graphics fails, so it is released in
                ' Finally before any transform or drawing.
                hdc = e.Graphics.GetHdc
                Try
                    imageablePhysicalOffsetX = GetDeviceCaps(hdc, 112) '' PHYSICALOFFSETX = 112
                    imageablePhysicalOffsetY = GetDeviceCaps(hdc, 113) '' PHYSICALOFFSETY = 113
                Finally
                    e.Graphics.ReleaseHdc(hdc)
                End Try
                e.Graphics.TranslateTransform(-imageablePhysicalOffsetX / (e.Graphics.DpiX / 25.4), -imageablePhysicalOffsetY / (e.Graphics.DpiY / 25.4))

            Catch ex As Exception

                ' On failure the sheet is still printed, only without the offset correction.
                sf.fehlerLog("getdc - " & ex.Message)

            End Try

            ' Transforms are prepended, so the calibration shift is applied before the scale and
            ' is itself scaled; a factor of 1.02 turns a 1 mm calibration into 1.02 mm on paper.
            If (prg.DruckProzentX <> 1 Or prg.DruckProzentY <> 1) Then pr.ScaleTransform(prg.DruckProzentX, prg.DruckProzentY)
            If (prg.DruckKalibrierungX <> 0 Or prg.DruckKalibrierungY <> 0) Then pr.TranslateTransform(prg.DruckKalibrierungX, prg.DruckKalibrierungY)

        End If


        ' A key not listed here draws nothing, leaves nochzudrucken unchanged, and leaves
        ' HasMorePages at its default False.
        Select Case dokument(1).Key

            Case "CD-Standard"
                ' The margin correction, scaling and calibration set above also hold for part 2.
                Dim grundlage As Drawing2D.GraphicsState = pr.Save()
                'Drucke Komponente 1
                pr.TranslateTransform(CSng(PrintDocumentHülle.DefaultPageSettings.PaperSize.Width * 0.254 / 2 - seite(1).breite / 2), 20)
                ' A part with no frames is skipped, but its marks are still drawn.
                If seite(1).rahmenAnzahl > 0 Then
                    seite(1).paint(pr)
                End If

                ' Each corner gets a cross whose arms reach 3 mm on each side of the corner.
                If prg.schnittmarken = True Then
                    pr.DrawLine(penSchnittmarke, -3, 0, 3, 0)
                    pr.DrawLine(penSchnittmarke, 0, -3, 0, 3)

                    pr.DrawLine(penSchnittmarke, (seite(1).breite) - 3, 0, (seite(1).breite) + 3, 0)
                    pr.DrawLine(penSchnittmarke, (seite(1).breite), -3, (seite(1).breite), 3)

                    pr.DrawLine(penSchnittmarke, -3, (seite(1).höhe), 3, (seite(1).höhe))
                    pr.DrawLine(penSchnittmarke, 0, (seite(1).höhe) - 3, 0, (seite(1).höhe) + 3)

                    pr.DrawLine(penSchnittmarke, (seite(1).breite) - 3, (seite(1).höhe), (seite(1).breite) + 3, (seite(1).höhe))
                    pr.DrawLine(penSchnittmarke, (seite(1).breite), (seite(1).höhe) - 3, (seite(1).breite), (seite(1).höhe) + 3)

                End If

                pr.Restore(grundlage)

                'Drucke Komponente 2
                pr.TranslateTransform(CSng(PrintDocumentHülle.DefaultPageSettings.PaperSize.Width * 0.254 / 2 - seite(2).breite / 2), 150)
                If seite(2).rahmenAnzahl > 0 Then
                    seite(2).paint(pr)
                End If

                If prg.schnittmarken = True Then
                    pr.DrawLine(penSchnittmarke, -3, 0, 3, 0)
                    pr.DrawLine(penSchnittmarke, 0, -3, 0, 3)

                    pr.DrawLine(penSchnittmarke, (seite(2).breite) - 3, 0, (seite(2).breite) + 3, 0)
                    pr.DrawLine(penSchnittmarke, (seite(2).breite), -3, (seite(2).breite), 3)

                    pr.DrawLine(penSchnittmarke, -3, (seite(2).höhe), 3, (seite(2).höhe))
                    pr.DrawLine(penSchnittmarke, 0, (seite(2).höhe) - 3, 0, (seite(2).höhe) + 3)

                    pr.DrawLine(penSchnittmarke, (seite(2).breite) - 3, (seite(2).höhe), (seite(2).breite) + 3, (seite(2).höhe))
                    pr.DrawLine(penSchnittmarke, (seite(2).breite), (seite(2).höhe) - 3, (seite(2).breite), (seite(2).höhe) + 3)

                End If

                ' Two fold lines run the full height, 6 mm inside the left and right edges of part
                ' 2.
                If prg.knickmarken = True Then
                    pr.DrawLine(penKnickmarke, 6, 0, 6, seite(2).höhe)
                    pr.DrawLine(penKnickmarke, (seite(2).breite) - 6, 0, (seite(2).breite) - 6, seite(2).höhe)
                End If

                ' nochzudrucken counts the sheets still to print; setDataIndex is called before
                ' HasMorePages asks for the next sheet. Every layout below ends the same way.
                nochzudrucken -= 1

                If nochzudrucken > 0 Then
                    setDataIndex()
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                End If

            Case "CD-Slim"
                'Drucke Komponente 1
                pr.TranslateTransform(CSng(PrintDocumentHülle.DefaultPageSettings.PaperSize.Width * 0.254 / 2 + seite(1).höhe / 2), CSng(PrintDocumentHülle.DefaultPageSettings.PaperSize.Height * 0.254 / 2 - seite(1).breite))
                pr.RotateTransform(90)
                If seite(2).rahmenAnzahl > 0 Then
                    seite(2).paint(pr)
                End If

                If prg.schnittmarken = True Then
                    pr.DrawLine(penSchnittmarke, -3, 0, 3, 0)
                    pr.DrawLine(penSchnittmarke, 0, -3, 0, 3)

                    pr.DrawLine(penSchnittmarke, (seite(1).breite) - 3, 0, (seite(1).breite) + 3, 0)
                    pr.DrawLine(penSchnittmarke, (seite(1).breite), -3, (seite(1).breite), 3)

                    pr.DrawLine(penSchnittmarke, -3, (seite(1).höhe), 3, (seite(1).höhe))
                    pr.DrawLine(penSchnittmarke, 0, (seite(1).höhe) - 3, 0, (seite(1).höhe) + 3)

                    pr.DrawLine(penSchnittmarke, (seite(1).breite) - 3, (seite(1).höhe), (seite(1).breite) + 3, (seite(1).höhe))
                    pr.DrawLine(penSchnittmarke, (seite(1).breite), (seite(1).höhe) - 3, (seite(1).breite), (seite(1).höhe) + 3)

                End If


                ' In the turned frame this moves down the page by seite(1).breite, so the next
                ' part starts where the first one ends.
                pr.TranslateTransform(CSng(seite(1).breite), 0)
                If seite(1).rahmenAnzahl > 0 Then
                    seite(1).paint(pr)
                End If

                If prg.schnittmarken = True Then
                    pr.DrawLine(penSchnittmarke, -3, 0, 3, 0)
                    pr.DrawLine(penSchnittmarke, 0, -3, 0, 3)

                    pr.DrawLine(penSchnittmarke, (seite(2).breite) - 3, 0, (seite(2).breite) + 3, 0)
                    pr.DrawLine(penSchnittmarke, (seite(2).breite), -3, (seite(2).breite), 3)

                    pr.DrawLine(penSchnittmarke, -3, (seite(2).höhe), 3, (seite(2).höhe))
                    pr.DrawLine(penSchnittmarke, 0, (seite(2).höhe) - 3, 0, (seite(2).höhe) + 3)

                    pr.DrawLine(penSchnittmarke, (seite(2).breite) - 3, (seite(2).höhe), (seite(2).breite) + 3, (seite(2).höhe))
                    pr.DrawLine(penSchnittmarke, (seite(2).breite), (seite(2).höhe) - 3, (seite(2).breite), (seite(2).höhe) + 3)

                End If
                nochzudrucken -= 1

                If nochzudrucken > 0 Then
                    setDataIndex()
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                End If

            Case "CD-Papierbox"
                ' Width in millimetres of the slanted side flaps drawn by the cut lines below.
                Dim eckenradius As Integer = 15
                pr.TranslateTransform(40, 30)

                If seite(1).rahmenAnzahl > 0 Then
                    seite(1).paint(pr)
                End If


                ' The top corners get only the outer half of a cross. The left and right sides get
                ' a flap outline 15 mm wide that slopes in at 45° to the top and bottom corners.
                If prg.schnittmarken = True Then
                    pr.DrawLine(penSchnittmarke, -3, 0, 0, 0)
                    pr.DrawLine(penSchnittmarke, 0, -3, 0, 0)

                    pr.DrawLine(penSchnittmarke, (seite(2).breite), 0, (seite(2).breite) + 3, 0)
                    pr.DrawLine(penSchnittmarke, (seite(2).breite), -3, (seite(2).breite), 0)

                    'oben
                    pr.DrawLine(penSchnittmarke, -eckenradius, eckenradius, 0, 0)
                    pr.DrawLine(penSchnittmarke, -eckenradius, eckenradius, -eckenradius, (seite(1).höhe) - eckenradius)

                    'unten
                    pr.DrawLine(penSchnittmarke, -eckenradius, (seite(1).höhe) - eckenradius, 0, (seite(1).höhe))

                    pr.DrawLine(penSchnittmarke, (seite(1).breite), 0, (seite(1).breite) + eckenradius, eckenradius)
                    pr.DrawLine(penSchnittmarke, (seite(1).breite) + eckenradius, eckenradius, (seite(1).breite) + eckenradius, (seite(1).höhe) - eckenradius)

                    pr.DrawLine(penSchnittmarke, (seite(1).breite) + eckenradius, (seite(1).höhe) - eckenradius, (seite(1).breite), (seite(1).höhe))

                End If

                ' The fold line runs along the bottom edge of part 1, where part 2 begins.
                If prg.knickmarken = True Then
                    pr.DrawLine(penKnickmarke, 0, seite(1).höhe, (seite(1).breite), (seite(1).höhe))
                End If

                ' The tab is 2/11 of the part width, and each step of tabPosition moves it by half
                ' a tab width. With breite 121 the tab is 22 mm wide, and position 3 puts it at x
                ' = 22. It fills the 10 mm strip above the part's top edge.
                If prg.tabDrucken = True Then

                    Dim tabRectangle As Drawing.RectangleF
                    tabRectangle.Height = 10
                    tabRectangle.Width = seite(1).breite / 11 * 2
                    tabRectangle.X = (prg.tabPosition - 1) * (tabRectangle.Width / 2)
                    tabRectangle.Y = -10

                    ' Any clip region still set is cleared, so the tab above the part's top edge
                    ' is not cut off.
                    pr.ResetClip()
                    pr.FillRectangle(New System.Drawing.SolidBrush(prg.tabColor), tabRectangle)

                    Dim tab As New Drawing.Pen(Drawing.Color.Black)

                    tab.Width = 0.2

                    ' Inset keeps the 0.2 mm border inside the filled rectangle.
                    tab.Alignment = Drawing2D.PenAlignment.Inset

                    pr.DrawRectangle(tab, tabRectangle.X, tabRectangle.Y, tabRectangle.Width, tabRectangle.Height)
                    ' A dash-dot outline 15 mm high above the tab marks where to cut around it.
                    pr.DrawRectangle(penSchnittmarke, tabRectangle.X, tabRectangle.Y - 15, tabRectangle.Width, 15)

                    Dim format As New Drawing.StringFormat
                    format.LineAlignment = Drawing.StringAlignment.Center
                    ' Text is right-aligned and vertically centred; the width is then reduced by 1
                    ' mm to keep it 1 mm off the tab's right edge.
                    format.Alignment = Drawing.StringAlignment.Far

                    tabRectangle.Width = tabRectangle.Width - 1

                    ' libgdiplus (Mono) draws no string into a layout rectangle under the
                    ' millimetre page unit, so the outline of the 10 pt text is filled.
                    Dim tabSchrift As Drawing2D.GraphicsPath = sf.textPfad(prg.tabText, New Drawing.FontFamily("Arial"), 0, sf.ZollinMM(10 / 72), tabRectangle, format)
                    sf.textFüllen(pr, Drawing.Brushes.Black, tabSchrift)

                End If

                ' After the 180° turn, part 2's x grows leftward from dokument(1).breite and its y
                ' grows upward from twice dokument(1).höhe. It is drawn upside down directly below
                ' part 1 when its size matches those values.
                pr.TranslateTransform(dokument(1).breite, dokument(1).höhe * 2)
                pr.RotateTransform(180)

                If seite(2).rahmenAnzahl > 0 Then
                    seite(2).paint(pr)
                End If


                If prg.schnittmarken = True Then
                    pr.DrawLine(penSchnittmarke, -3, 0, 3, 0)
                    pr.DrawLine(penSchnittmarke, 0, -3, 0, 3)

                    pr.DrawLine(penSchnittmarke, (seite(2).breite) - 3, 0, (seite(2).breite) + 3, 0)
                    pr.DrawLine(penSchnittmarke, (seite(2).breite), -3, (seite(2).breite), 3)

                    ' At the bottom corners only the outer arms of the crosses are drawn, so no
                    ' mark lies inside the part.
                    pr.DrawLine(penSchnittmarke, -3, (seite(2).höhe), 0, (seite(2).höhe))
                    pr.DrawLine(penSchnittmarke, 0, (seite(2).höhe) - 3, 0, (seite(2).höhe))

                    pr.DrawLine(penSchnittmarke, (seite(2).breite), (seite(2).höhe), (seite(2).breite) + 3, (seite(2).höhe))
                    pr.DrawLine(penSchnittmarke, (seite(2).breite), (seite(2).höhe) - 3, (seite(2).breite), (seite(2).höhe))
                End If


                nochzudrucken -= 1

                If nochzudrucken > 0 Then
                    setDataIndex()
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                End If

            Case "DVD-Box", "DVD-Slim"

                ' The 10 mm shift, then a move right by höhe and a 90° turn, lay the part along
                ' the page height with its left edge 10 mm from the paper.
                pr.TranslateTransform(10, 10)

                pr.TranslateTransform(seite(1).höhe, 0)
                pr.RotateTransform(90)

                If seite(1).rahmenAnzahl > 0 Then
                    seite(1).paint(pr)
                End If

                If prg.schnittmarken = True Then

                    pr.DrawLine(penSchnittmarke, -3, 0, 3, 0)
                    pr.DrawLine(penSchnittmarke, 0, -3, 0, 3)

                    pr.DrawLine(penSchnittmarke, (seite(1).breite) - 3, 0, (seite(1).breite) + 3, 0)
                    pr.DrawLine(penSchnittmarke, (seite(1).breite), -3, (seite(1).breite), 3)

                    pr.DrawLine(penSchnittmarke, -3, (seite(1).höhe), 3, (seite(1).höhe))
                    pr.DrawLine(penSchnittmarke, 0, (seite(1).höhe) - 3, 0, (seite(1).höhe) + 3)

                    pr.DrawLine(penSchnittmarke, (seite(1).breite) - 3, (seite(1).höhe), (seite(1).breite) + 3, (seite(1).höhe))
                    pr.DrawLine(penSchnittmarke, (seite(1).breite), (seite(1).höhe) - 3, (seite(1).breite), (seite(1).höhe) + 3)

                    ' The first mark, at 130.5 mm along the part, is shared by both keys. The
                    ' second sits 12 mm further for DVD-Box and 5 mm further for DVD-Slim, and the
                    ' fold lines below use the same positions.
                    pr.DrawLine(penSchnittmarke, 27 + 103.5F, -3, 27 + 103.5F, 0)
                    pr.DrawLine(penSchnittmarke, 27 + 103.5F, (seite(1).höhe), 27 + 103.5F, (seite(1).höhe) + 3)

                    If dokument(1).Key = "DVD-Box" Then
                        pr.DrawLine(penSchnittmarke, 39 + 103.5F, -3, 39 + 103.5F, 0)
                        pr.DrawLine(penSchnittmarke, 39 + 103.5F, (seite(1).höhe), 39 + 103.5F, (seite(1).höhe) + 3)
                    Else
                        pr.DrawLine(penSchnittmarke, 32 + 103.5F, -3, 32 + 103.5F, 0)
                        pr.DrawLine(penSchnittmarke, 32 + 103.5F, (seite(1).höhe), 32 + 103.5F, (seite(1).höhe) + 3)
                    End If
                End If


                If prg.knickmarken = True Then
                    pr.DrawLine(penKnickmarke, 27 + 103.5F, 0, 27 + 103.5F, (seite(1).höhe))

                    If dokument(1).Key = "DVD-Box" Then
                        pr.DrawLine(penKnickmarke, 39 + 103.5F, 0, 39 + 103.5F, (seite(1).höhe))
                    Else
                        pr.DrawLine(penKnickmarke, 32 + 103.5F, 0, 32 + 103.5F, (seite(1).höhe))
                    End If
                End If

                nochzudrucken -= 1

                If nochzudrucken > 0 Then
                    setDataIndex()
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                End If

        End Select

        ' The next sheet begins from an untransformed Graphics.
        pr.ResetTransform()
        prg.drucken = False
    End Sub

    Private Sub CheckBoxTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTab.CheckedChanged
        prg.tabDrucken = CheckBoxTab.Checked

        ' The tab position and text are editable only while tab printing is on.
        If CheckBoxTab.Checked Then
            NumericUpDownTab.Enabled = True
            TextBoxTab.Enabled = True
        Else
            NumericUpDownTab.Enabled = False
            TextBoxTab.Enabled = False
        End If
    End Sub

    Private Sub NumericUpDownTab_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownTab.ValueChanged

    End Sub

    Private Sub NumericUpDownTab_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownTab.LostFocus
        ' The value is stored only when the control loses focus, not on every change of
        ' ValueChanged.
        prg.tabPosition = NumericUpDownTab.Value
    End Sub

    Private Sub TextBoxTab_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTab.TextChanged
        ' Every keystroke updates the text printed on the tab.
        prg.tabText = TextBoxTab.Text
    End Sub

    Private Sub PictureBoxTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTab.Click
        ' The colour can be picked only while tab printing is on; cancelling the dialog keeps the
        ' previous colour.
        If CheckBoxTab.Checked = True Then
            Dim dlg As New ColorDialog
            dlg.Color = prg.tabColor
            dlg.FullOpen = True
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                prg.tabColor = dlg.Color
            End If
        End If
    End Sub

    Private Sub RadioButtonSide_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonSide.CheckedChanged
        ' Stores whether this radio button is selected in prg.druckSeitenweise.
        prg.druckSeitenweise = RadioButtonSide.Checked
    End Sub
End Class
