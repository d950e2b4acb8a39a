' Draws the page view and its vertical ruler, sets preset zoom levels from menu items, and turns
' mouse input on the page into selecting, resizing, moving and rubber-band rectangles. Page
' positions are kept in millimetres; they become pixels by multiplying with anzeige.Zoom and
' anzeige.x_mm or y_mm, and go back by dividing by the same factors. MouseDown stores the press
' point in steuerung_x/y, passes it to rahmen(0).click, and prepares rect_rubber in screen pixels
' and rect_einfügen in millimetres. MouseMove then redraws rect_rubber according to
' steuerung_rahmen and writes position and size to the status bar. The page paint handler
' refreshes the rulers after every repaint, so they follow zoom and scroll.
Partial Public Class FrmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the vertical ruler with one tick per step down the page height. Tick length marks
    ''' whole, half and minor units, and a number stands beside each whole unit.
    ''' </summary>
    Private Sub PictureBoxLinealy_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxLinealy.Paint
        Dim f_int As Integer
        Dim y_float As Single
        Dim xl_int As Integer

        Dim f As New Font("Arial", 7)
        Dim g As Graphics
        Dim p As New Pen(System.Drawing.Color.Black)
        Dim schritt As Single
        Dim sFormat As StringFormat
        sFormat = New StringFormat
        ' Far alignment right-aligns each label, so its text ends at the x given to DrawString,
        ' three pixels inside the ruler's right edge.
        sFormat.Alignment = StringAlignment.Far
        p.Width = 0.05

        g = e.Graphics
        g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit

        ' In millimetres there is a tick every 1 mm. Below zoom 1 the step is 5 mm, so only the 5
        ' mm and 10 mm marks remain.
        schritt = 1
        If anzeige.Zoom < 1 Then schritt = 5

        ' Ruler zero is pushed down by the horizontal ruler's height and follows the panel's
        ' vertical scroll. AutoScrollPosition.Y is zero or negative, so scrolling down moves the
        ' ticks up.
        y_float = PictureBoxLinealx.Height
        y_float = y_float + PanelSeite.AutoScrollPosition.Y

        If prg.inch Then
            ' In inch mode a step is a tenth of an inch (2.54 mm), or a whole inch (25.4 mm) below
            ' zoom 1.
            schritt = 2.54
            If anzeige.Zoom < 1 Then schritt = 25.4
            For j As Single = 0 To anzeige.Höhe Step schritt
                ' j is scaled to hundredths of a millimetre and rounded into an Integer, so Single
                ' error built up over the 2.54 steps does not spoil the remainder tests. For
                ' example, j = 12.7 gives 1270, a half inch, and j = 25.4 gives 2540, labelled 1.
                f_int = Math.Abs(j * 100)
                If (System.Math.IEEERemainder(f_int, 2540) = 0) Then
                    xl_int = CInt(PictureBoxLinealy.Width / 1.2)
                    ' Labels appear only at zoom 0.5 or more. The label is the inch count, placed
                    ' 1 pixel below its tick.
                    If anzeige.Zoom >= 0.5 Then g.DrawString((f_int / 2540), f, Brushes.Black, (PictureBoxLinealy.Width - 3), (CInt(j * anzeige.Zoom * anzeige.y_mm) + y_float + 1), sFormat)
                ElseIf (System.Math.IEEERemainder(f_int, 1270) = 0) Then
                    xl_int = CInt(PictureBoxLinealy.Width / 5)
                Else
                    xl_int = 1
                End If
                ' The tick's y is j millimetres times zoom times y_mm, rounded to a whole pixel,
                ' plus the scroll offset. At zoom 2, j = 10 lands at 20 * y_mm pixels below ruler
                ' zero.
                g.DrawLine(p, 0, CInt(j * anzeige.Zoom * anzeige.y_mm) + y_float, xl_int, CInt(j * anzeige.Zoom * anzeige.y_mm) + y_float)
            Next
        Else
            For j As Single = 0 To anzeige.Höhe Step schritt
                ' Every 10 mm gets the long tick and a centimetre label (j / 10). Every other 5 mm
                ' gets a tick a fifth of the ruler width, and the rest get a 1-pixel tick.
                If (System.Math.IEEERemainder(j, 10) = 0) Then
                    xl_int = CInt(PictureBoxLinealy.Width / 1.2)
                    If anzeige.Zoom >= 0.5 Then g.DrawString((j / 10), f, Brushes.Black, (PictureBoxLinealy.Width - 3), CInt(j * anzeige.Zoom * anzeige.y_mm) + y_float + 1, sFormat)
                ElseIf (System.Math.IEEERemainder(j, 5) = 0) Then
                    xl_int = CInt(PictureBoxLinealy.Width / 5)
                Else
                    xl_int = 1
                End If

                g.DrawLine(p, 0, CInt(j * anzeige.Zoom * anzeige.y_mm) + y_float, xl_int, CInt(j * anzeige.Zoom * anzeige.y_mm) + y_float)
            Next
        End If
        ' Disposes only the objects created here; e.Graphics belongs to the paint event and is
        ' left alone.
        f.Dispose()
        p.Dispose()
        sFormat.Dispose()
    End Sub


    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        ' 0.5 is the only preset below 1, so it switches the vertical ruler to its coarse step.
        ' Ruler labels still show, because they need a zoom of at least 0.5.
        anzeige.zoomsetzen(0.5)
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        ' Presets of 1 and above keep the fine ruler step of 1 mm or a tenth of an inch.
        anzeige.zoomsetzen(1)
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click

        anzeige.zoomsetzen(1.5)
    End Sub

    Private Sub MenuItem9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click

        anzeige.zoomsetzen(2)
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click

        anzeige.zoomsetzen(3)
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click

        anzeige.zoomsetzen(4)
    End Sub


    ''' <summary>
    ''' Paints the current page: optional grid, margin lines, then the page's own content, all in
    ''' zoomed millimetre units.
    ''' </summary>
    Private Sub PictureBoxAnzeige_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxAnzeige.Paint
        ' Time of day in milliseconds, rounded to an Integer, read at the start so the test
        ' display below can show how long painting took.
        Dim s As Integer = Now.TimeOfDay.TotalMilliseconds
        Dim p As Pen
        Dim x, y As Single
        Dim xs, ys As Integer


        ' Painting runs only while the main form is enabled. It is skipped when the program name
        ' is SF-Kalender and prg.optionenSetzen is set at the same time.
        If formmain.Enabled Then
            If sf.ProgrammName <> "SF-Kalender" Or Not prg.optionenSetzen Then
                Windows.Forms.Cursor.Current = Cursors.WaitCursor

                ' Needs a positive page id and at least one page; otherwise nothing is drawn and
                ' only the rulers are refreshed.
                If (anzeige.Seiten_id > 0) And (ClassSeite.count > 0) Then

                    ' Stored so anzeige's other members draw through this paint's Graphics; it is
                    ' valid only for the length of this event.
                    anzeige.Graphics = e.Graphics

                    ' Once the unit is millimetres and the transform scales by the zoom, everything
                    ' below draws in page millimetres, and the zoom is applied by the Graphics
                    ' object (a transform, because Mono's GDI+ ignores PageScale).
                    If (anzeige.Graphics.PageUnit <> GraphicsUnit.Millimeter) Then
                        anzeige.Graphics.PageUnit = GraphicsUnit.Millimeter
                    End If
                    If (anzeige.Graphics.PageScale <> anzeige.Zoom) Then
                        anzeige.Graphics.ScaleTransform(anzeige.Zoom, anzeige.Zoom)
                    End If

                    anzeige.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

                    ' Grid pen width is 0.1 in page units, so a tenth of a millimetre before zoom,
                    ' and it scales with the transform.
                    p = New Pen(System.Drawing.Color.DarkGray)
                    p.Width = 0.1
                    p.DashStyle = Drawing2D.DashStyle.Dot

                    If prg.RasterlinienAnzeigen Then
                        If prg.inch Then
                            ' Inch grid spacing is rasterLinieX inches converted to millimetres,
                            ' starting one step in so no line sits on the page edge. For example,
                            ' rasterLinieX = 0.5 draws lines at 1.27, 2.54, 3.81 mm and so on, up
                            ' to the page width.
                            For x = prg.rasterLinieX * 2.54 To seite(anzeige.Seiten_id).breite Step prg.rasterLinieX * 2.54
                                e.Graphics.DrawLine(p, x, 0, x, seite(anzeige.Seiten_id).höhe)
                            Next
                            For y = prg.rasterLinieY * 2.54 To seite(anzeige.Seiten_id).höhe Step prg.rasterLinieY * 2.54
                                e.Graphics.DrawLine(p, 0, y, seite(anzeige.Seiten_id).breite, y)
                            Next

                        Else
                            ' The loop counter is an Integer, so metric grid lines fall on whole
                            ' millimetres.
                            For xs = prg.rasterLinieX To seite(anzeige.Seiten_id).breite Step prg.rasterLinieX
                                e.Graphics.DrawLine(p, xs, 0, xs, seite(anzeige.Seiten_id).höhe)
                            Next
                            For ys = prg.rasterLinieY To seite(anzeige.Seiten_id).höhe Step prg.rasterLinieY
                                e.Graphics.DrawLine(p, 0, ys, seite(anzeige.Seiten_id).breite, ys)
                            Next

                        End If
                    End If
                    ' Margin lines reuse the same dotted pen, now black.
                    p.Color = Color.Black

                    ' Each margin line is drawn only when its margin is positive; a zero margin
                    ' draws nothing.
                    If seite(anzeige.Seiten_id).randlinks > 0 Then _
                    e.Graphics.DrawLine(p, seite(anzeige.Seiten_id).randlinks, 0, seite(anzeige.Seiten_id).randlinks, seite(anzeige.Seiten_id).höhe)

                    If seite(anzeige.Seiten_id).randoben > 0 Then _
                    e.Graphics.DrawLine(p, 0, seite(anzeige.Seiten_id).randoben, seite(anzeige.Seiten_id).breite, seite(anzeige.Seiten_id).randoben)

                    ' The right margin is measured from the page width: breite 210 with randrechts
                    ' 20 puts the line at x = 190. The bottom margin works the same way from the
                    ' height.
                    If seite(anzeige.Seiten_id).randrechts > 0 Then _
                    e.Graphics.DrawLine(p, seite(anzeige.Seiten_id).breite - seite(anzeige.Seiten_id).randrechts, 0, seite(anzeige.Seiten_id).breite - seite(anzeige.Seiten_id).randrechts, seite(anzeige.Seiten_id).höhe)

                    If seite(anzeige.Seiten_id).randunten > 0 Then _
                    e.Graphics.DrawLine(p, 0, seite(anzeige.Seiten_id).höhe - seite(anzeige.Seiten_id).randunten, seite(anzeige.Seiten_id).breite, seite(anzeige.Seiten_id).höhe - seite(anzeige.Seiten_id).randunten)

                    ' Page content is drawn last, on top of grid and margins, through the same
                    ' zoomed millimetre Graphics.
                    seite(anzeige.Seiten_id).paint(e.Graphics)
                    p.Dispose()


                End If
                ' Both rulers are refreshed on every enabled paint, so they match the zoom and
                ' scroll the page was just drawn with.
                PictureBoxLinealx.Refresh()
                PictureBoxLinealy.Refresh()
                Windows.Forms.Cursor.Current = Cursors.Default
            End If
        End If


        ' In test mode the status bar shows the milliseconds spent since the start of this
        ' handler.
        If sf.test Then formmain.StatusBarPanel2.Text = CStr(Now.TimeOfDay.TotalMilliseconds - s)
    End Sub

    ''' <summary>
    ''' Starts a frame handle drag, a move, or a rubber band, depending on the hit result; a right
    ''' click may open the context menu.
    ''' </summary>
    Private Sub PictureBoxAnzeige_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxAnzeige.MouseDown
        Dim O_Point As Point
        Dim Rect As Rectangle

        Dim o_menu As Point


        PanelSeite.Focus()
        ' The flag is reset on every press. Only a left press outside insert mode sets it, and any
        ' MouseMove clears it again.
        prg.clickNeuerRahmen = False
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If Not prg.einfügen Then

                'nur wenn alles innerhalb des Rahmens sein sollte:
                prg.clickNeuerRahmen = True
                ' Converts the press point from pixels to page millimetres. With Zoom 2 and x_mm
                ' 4, e.X = 100 gives 12.5 mm.
                steuerung_x = e.X / anzeige.Zoom / anzeige.x_mm
                steuerung_y = e.Y / anzeige.Zoom / anzeige.y_mm

                ' Hit handling is left to rahmen(0).click. Afterwards steuerung_rahmen picks the
                ' branch: a positive value works on a frame, and -1 starts a new rubber band.
                rahmen(0).click(steuerung_x, steuerung_y, strg)
                anzeige.paint()
                'den Frischklick behandeln
                If steuerung_rahmen > 0 Then
                    Dim intZ As Integer
                    rubberRahmen = 0
                    ' Scans all frames; if several are selected the last one wins, and
                    ' rubberRahmen stays 0 if none is.
                    For intZ = 1 To ClassRahmen.count
                        With rahmen(intZ)
                            If .selektiert Then rubberRahmen = .getIndex(.id)
                        End With
                    Next
                    If rubberRahmen > 0 Then
                        ' The rubber rectangle starts as the selected frame's size, in pixels at
                        ' the current zoom.
                        rect_rubber.Width = rahmen(rubberRahmen).breite * anzeige.Zoom * anzeige.x_mm
                        rect_rubber.Height = rahmen(rubberRahmen).höhe * anzeige.Zoom * anzeige.y_mm

                        O_Point.X = rahmen(rubberRahmen).x * anzeige.Zoom * anzeige.x_mm
                        O_Point.Y = rahmen(rubberRahmen).y * anzeige.Zoom * anzeige.y_mm

                        ' The status position is computed back from the rounded pixel point, so it
                        ' can differ from the stored frame x and y by pixel rounding. Values are
                        ' divided by prg.InchWert and shown in fixed-point format.
                        StatusBarPanel2.Text = "x = " & (O_Point.X / anzeige.Zoom / anzeige.x_mm / prg.InchWert).ToString("f")
                        StatusBarPanel2.Text = StatusBarPanel2.Text & "  y = " & (O_Point.Y / anzeige.Zoom / anzeige.y_mm / prg.InchWert).ToString("f")
                        StatusBarPanel2.Text = StatusBarPanel2.Text & "  " & sprache.GetString("Breite") & " = " & (rahmen(rubberRahmen).breite / prg.InchWert).ToString("f")
                        StatusBarPanel2.Text = StatusBarPanel2.Text & "  " & sprache.GetString("Höhe") & " = " & (rahmen(rubberRahmen).höhe / prg.InchWert).ToString("f")
                        ' rect_rubber holds screen coordinates, matching the reversible frame
                        ' drawing in MouseMove.
                        O_Point = PictureBoxAnzeige.PointToScreen(O_Point)

                        rect_rubber.X = O_Point.X
                        rect_rubber.Y = O_Point.Y

                        anzeige.rubber(rect_rubber)

                        O_Point.X = 0
                        O_Point.Y = 0

                        ' The clip area starts at the panel's top-left on screen, and its size is
                        ' the smaller of panel and picture box. This keeps the pointer over the
                        ' visible page while dragging.
                        Rect = New Rectangle(PanelSeite.PointToScreen(O_Point).X, PanelSeite.PointToScreen(O_Point).Y, Math.Min(PanelSeite.Width, PictureBoxAnzeige.Width), Math.Min(PanelSeite.Height, PictureBoxAnzeige.Height))

                        Cursor.Clip = Rect
                        ' Value 9 moves the whole frame and shows the hand cursor.
                        If steuerung_rahmen = 9 Then Cursor.Current = Cursors.Hand
                    End If
                ElseIf steuerung_rahmen = -1 Then
                    ' A new rubber band starts with zero size at the press point, in screen pixels
                    ' in rect_rubber and in millimetres in rect_einfügen.
                    O_Point.X = e.X
                    O_Point.Y = e.Y
                    O_Point = PictureBoxAnzeige.PointToScreen(O_Point)
                    rect_rubber.X = O_Point.X
                    rect_rubber.Y = O_Point.Y
                    rect_rubber.Width = 0
                    rect_rubber.Height = 0
                    rect_einfügen.X = e.X / anzeige.Zoom / anzeige.x_mm
                    rect_einfügen.Y = e.Y / anzeige.Zoom / anzeige.y_mm
                    rect_einfügen.Width = 0
                    rect_einfügen.Height = 0
                    anzeige.rubber(rect_rubber)
                    O_Point.X = 0
                    O_Point.Y = 0
                    Rect = New Rectangle(PanelSeite.PointToScreen(O_Point).X, PanelSeite.PointToScreen(O_Point).Y, Math.Min(PanelSeite.Width, PictureBoxAnzeige.Width), Math.Min(PanelSeite.Height, PictureBoxAnzeige.Height))
                    Cursor.Clip = Rect
                End If
            Else
                ' In insert mode the rubber band starts the same way, but the cursor is not
                ' clipped.
                O_Point.X = e.X
                O_Point.Y = e.Y
                O_Point = PictureBoxAnzeige.PointToScreen(O_Point)
                rect_rubber.X = O_Point.X
                rect_rubber.Y = O_Point.Y
                rect_rubber.Width = 0
                rect_rubber.Height = 0
                rect_einfügen.X = e.X / anzeige.Zoom / anzeige.x_mm
                rect_einfügen.Y = e.Y / anzeige.Zoom / anzeige.y_mm
                rect_einfügen.Width = 0
                rect_einfügen.Height = 0

                anzeige.rubber(rect_rubber)

            End If

        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            ' The context menu opens only outside insert mode with a positive steuerung_rahmen. It
            ' appears 2 pixels above and left of the pointer.
            If Not prg.einfügen And (steuerung_rahmen > 0) Then
                o_menu = New Point
                o_menu.X = e.X - 2
                o_menu.Y = e.Y - 2
                ContextMenu1.Show(PictureBoxAnzeige, o_menu)

            End If
        End If

    End Sub


    ''' <summary>
    ''' While the left button is held, updates the rubber frame for the handle being dragged or for
    ''' a new rectangle; without a button it only reports the pointer position.
    ''' </summary>
    Private Sub PictureBoxAnzeige_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxAnzeige.MouseMove
        Dim O_PointN As Point
        Dim mausx, mausy As Single
        Dim i As Integer

        ' Any move clears the flag, so a press followed by a drag is not treated as a plain click.
        prg.clickNeuerRahmen = False
        If e.Button = System.Windows.Forms.MouseButtons.Left And (ClassRahmen.count > 0 Or prg.einfügen) Then
            If Not prg.einfügen Then
                ' VB's And does not short-circuit, so rahmen(rubberRahmen) is read even when
                ' steuerung_rahmen is not positive; with rubberRahmen 0 it reads rahmen(0).
                If steuerung_rahmen > 0 And rahmen(rubberRahmen).verschiebbar Then
                    ' rect_rubber is still empty when MouseDown found no selected frame, and then
                    ' nothing is drawn.
                    If Not rect_rubber.IsEmpty Then

                        mausx = e.X / anzeige.Zoom / anzeige.x_mm
                        mausy = e.Y / anzeige.Zoom / anzeige.y_mm
                        ' Drawing the same reversible frame again erases the previous one before
                        ' the new one is drawn.
                        ControlPaint.DrawReversibleFrame(rect_rubber, Color.Black, FrameStyle.Dashed)

                        ' Starts from the frame's unchanged position and size; each case below
                        ' changes only the edges that its handle moves.
                        O_PointN.X = rahmen(rubberRahmen).x * anzeige.Zoom * anzeige.x_mm
                        O_PointN.Y = rahmen(rubberRahmen).y * anzeige.Zoom * anzeige.y_mm
                        rect_rubber.Width = rahmen(rubberRahmen).breite * anzeige.Zoom * anzeige.x_mm
                        rect_rubber.Height = rahmen(rubberRahmen).höhe * anzeige.Zoom * anzeige.y_mm
                        ' The mouse offset since the press, in millimetres, moves a left or top
                        ' edge (origin shifts, size shrinks) or a right or bottom edge (size
                        ' grows). For example, frame x 20, width 50, pressed at 20 and now at 25
                        ' with handle 1 gives x 25, width 45.
                        Select Case steuerung_rahmen
                            Case 1 'oben links
                                O_PointN.X = (rahmen(rubberRahmen).x + mausx - steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                O_PointN.Y = (rahmen(rubberRahmen).y + mausy - steuerung_y) * anzeige.Zoom * anzeige.y_mm
                                rect_rubber.Width = (rahmen(rubberRahmen).breite - mausx + steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                rect_rubber.Height = (rahmen(rubberRahmen).höhe - mausy + steuerung_y) * anzeige.Zoom * anzeige.y_mm
                            Case 2 'oben mitte
                                O_PointN.Y = (rahmen(rubberRahmen).y + mausy - steuerung_y) * anzeige.Zoom * anzeige.y_mm
                                rect_rubber.Height = (rahmen(rubberRahmen).höhe - mausy + steuerung_y) * anzeige.Zoom * anzeige.y_mm
                            Case 3 'oben rechts
                                O_PointN.Y = (rahmen(rubberRahmen).y + mausy - steuerung_y) * anzeige.Zoom * anzeige.y_mm
                                rect_rubber.Width = (rahmen(rubberRahmen).breite + mausx - steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                rect_rubber.Height = (rahmen(rubberRahmen).höhe - mausy + steuerung_y) * anzeige.Zoom * anzeige.y_mm
                            Case 4 'mitte rechts
                                rect_rubber.Width = (rahmen(rubberRahmen).breite + mausx - steuerung_x) * anzeige.Zoom * anzeige.x_mm
                            Case 5 'unten rechts
                                rect_rubber.Width = (rahmen(rubberRahmen).breite + mausx - steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                rect_rubber.Height = (rahmen(rubberRahmen).höhe + mausy - steuerung_y) * anzeige.Zoom * anzeige.y_mm
                            Case 6 'unten Mitte
                                rect_rubber.Height = (rahmen(rubberRahmen).höhe + mausy - steuerung_y) * anzeige.Zoom * anzeige.y_mm
                            Case 7 'unten links
                                O_PointN.X = (rahmen(rubberRahmen).x + mausx - steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                rect_rubber.Width = (rahmen(rubberRahmen).breite - mausx + steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                rect_rubber.Height = (rahmen(rubberRahmen).höhe + mausy - steuerung_y) * anzeige.Zoom * anzeige.y_mm
                            Case 8 'mitte links
                                O_PointN.X = (rahmen(rubberRahmen).x + mausx - steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                rect_rubber.Width = (rahmen(rubberRahmen).breite - mausx + steuerung_x) * anzeige.Zoom * anzeige.x_mm
                            ' Moving shifts only the origin; width and height keep the frame's
                            ' size set above.
                            Case 9 'verschieben
                                O_PointN.X = (rahmen(rubberRahmen).x + mausx - steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                O_PointN.X = (rahmen(rubberRahmen).x + mausx - steuerung_x) * anzeige.Zoom * anzeige.x_mm
                                O_PointN.Y = (rahmen(rubberRahmen).y + mausy - steuerung_y) * anzeige.Zoom * anzeige.y_mm

                        End Select

                        StatusBarPanel2.Text = "x = " & (O_PointN.X / anzeige.Zoom / anzeige.x_mm / prg.InchWert).ToString("f")
                        StatusBarPanel2.Text = StatusBarPanel2.Text & "  y = " & (O_PointN.Y / anzeige.Zoom / anzeige.y_mm / prg.InchWert).ToString("f")
                        ' While moving, the stored frame size is shown; while resizing, the new
                        ' rubber size is converted back to millimetres.
                        If steuerung_rahmen = 9 Then 'beim verschieben zeigt er die maße vom Rahmen im Statusbar an
                            StatusBarPanel2.Text = StatusBarPanel2.Text & "  " & sprache.GetString("Breite") & " = " & (rahmen(rubberRahmen).breite / prg.InchWert).ToString("f")
                            StatusBarPanel2.Text = StatusBarPanel2.Text & "  " & sprache.GetString("Höhe") & " = " & (rahmen(rubberRahmen).höhe / prg.InchWert).ToString("f")
                        Else
                            StatusBarPanel2.Text = StatusBarPanel2.Text & "  " & sprache.GetString("Breite") & " = " & (rect_rubber.Width / anzeige.Zoom / anzeige.x_mm / prg.InchWert).ToString("f")
                            StatusBarPanel2.Text = StatusBarPanel2.Text & "  " & sprache.GetString("Höhe") & " = " & (rect_rubber.Height / anzeige.Zoom / anzeige.y_mm / prg.InchWert).ToString("f")
                        End If

                        ' Converted to screen coordinates before drawing, like in MouseDown.
                        O_PointN = PictureBoxAnzeige.PointToScreen(O_PointN)
                        rect_rubber.X = O_PointN.X
                        rect_rubber.Y = O_PointN.Y

                        anzeige.rubber(rect_rubber)

                    End If
                ElseIf steuerung_rahmen = -1 Then
                    ' Rubber-band drag: rubber is called with the old rectangle before the update
                    ' and with the new one after it. Width and height stay signed, so they turn
                    ' negative when dragging left or up.
                    StatusBarPanel2.Text = "x = " & (e.X / anzeige.Zoom / anzeige.x_mm / prg.InchWert).ToString("f")
                    StatusBarPanel2.Text = StatusBarPanel2.Text & "  y = " & (e.Y / anzeige.Zoom / anzeige.y_mm / prg.InchWert).ToString("f")
                    O_PointN.X = e.X
                    O_PointN.Y = e.Y
                    O_PointN = PictureBoxAnzeige.PointToScreen(O_PointN)
                    anzeige.rubber(rect_rubber)
                    rect_rubber.Width = O_PointN.X - rect_rubber.X
                    rect_rubber.Height = O_PointN.Y - rect_rubber.Y
                    ' rect_einfügen keeps the same drag in page millimetres, measured from the
                    ' press point.
                    rect_einfügen.Width = e.X / anzeige.Zoom / anzeige.x_mm - rect_einfügen.X
                    rect_einfügen.Height = e.Y / anzeige.Zoom / anzeige.y_mm - rect_einfügen.Y
                    anzeige.rubber(rect_rubber)
                End If
            Else
                ' In insert mode the rubber band follows the mouse whatever steuerung_rahmen
                ' holds.
                StatusBarPanel2.Text = "x = " & (e.X / anzeige.Zoom / anzeige.x_mm / prg.InchWert).ToString("f")
                StatusBarPanel2.Text = StatusBarPanel2.Text & "  y = " & (e.Y / anzeige.Zoom / anzeige.y_mm / prg.InchWert).ToString("f")
                O_PointN.X = e.X
                O_PointN.Y = e.Y
                O_PointN = PictureBoxAnzeige.PointToScreen(O_PointN)
                anzeige.rubber(rect_rubber)
                rect_rubber.Width = O_PointN.X - rect_rubber.X
                rect_rubber.Height = O_PointN.Y - rect_rubber.Y
                rect_einfügen.Width = e.X / anzeige.Zoom / anzeige.x_mm - rect_einfügen.X
                rect_einfügen.Height = e.Y / anzeige.Zoom / anzeige.y_mm - rect_einfügen.Y
                anzeige.rubber(rect_rubber)
            End If
        ElseIf e.Button = Windows.Forms.MouseButtons.None Then
            ' With no button held, only the pointer position is reported.
            StatusBarPanel2.Text = "x = " & (e.X / anzeige.Zoom / anzeige.x_mm / prg.InchWert).ToString("f")
            StatusBarPanel2.Text = StatusBarPanel2.Text & "  y = " & (e.Y / anzeige.Zoom / anzeige.y_mm / prg.InchWert).ToString("f")
            ' steuerung_rahmen is cleared so a value left over from an earlier drag does not
            ' survive a hover; cursoranzeige then receives the pointer position in millimetres.
            steuerung_rahmen = 0
            anzeige.cursoranzeige(e.X / anzeige.Zoom / anzeige.x_mm, e.Y / anzeige.Zoom / anzeige.y_mm)
        End If

    End Sub

End Class
