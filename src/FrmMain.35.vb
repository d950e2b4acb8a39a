' Applies the text toolbar, the quick-layout strip for card and label programs, the card grid
' fields and the lazy embedding of option forms into tab panels. The toolbar and layout handlers
' both walk the 1-based rahmen array up to ClassRahmen.count and look up each frame's font with
' schrift(0).getIndex(frame id). They record undo entries through prg.undoAdd before changing a
' frame, and they end by calling anzeige.paint so the change appears at once. The panel Paint
' handlers embed each child form once, on the first paint that finds its panel empty while the
' main form is enabled.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on the clicked button's ImageIndex, not on the button object. Cases 20 to 31
    ''' change only frames that are both selected and of type Schrift, and each such frame gets one
    ''' Schriftänderung undo entry before its font is touched. Cases 32 to 36 pass the click on to a
    ''' menu item instead. An index that matches no case changes nothing, but the two calls after
    ''' the Select still run.
    ''' </summary>
    Private Sub ToolBarText_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBarText.ButtonClick
        Dim i As Integer
        Select Case e.Button.ImageIndex
            ' Raises the size by 2 points per click with no upper limit, so repeated clicks keep
            ' growing the font.
            Case 20 'grösser
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        ' The frame id is mapped to its slot in the schrift array by getIndex. The
                        ' lookup runs twice on this line, once to read the size and once to write
                        ' it.
                        schrift(schrift(0).getIndex(rahmen(i).id)).Size = schrift(schrift(0).getIndex(rahmen(i).id)).Size + 2
                    End If
                Next i
            ' The undo entry is recorded even when the size is already too small to change, so
            ' undo can hold entries that restore an unchanged font.
            Case 21 'kleiner
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        ' The step is only taken while the size is above 4. Size 6 becomes 4 and
                        ' then stops; size 5 becomes 3. A size of 4 or less is left as it is.
                        If schrift(schrift(0).getIndex(rahmen(i).id)).Size > 4 Then
                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = schrift(schrift(0).getIndex(rahmen(i).id)).Size - 2
                        End If
                    End If
                Next i
            ' Copies the button's current Pushed state rather than flipping each frame. Every
            ' selected frame ends with the same Bold value, even if their values differed before.
            Case 22 'fett
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).Bold = ToolBarButtonFontBold.Pushed
                    End If
                Next i
            ' Italic, underline (24) and stretch (31) follow the same rule as bold: each takes the
            ' Pushed state of its own toolbar button.
            Case 23 'kursiv
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).Italic = ToolBarButtonFontItalic.Pushed
                    End If
                Next i
            Case 24 'unterstrichen
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).Underline = ToolBarButtonFontUnterline.Pushed
                    End If
                Next i
            ' Cases 25 to 27 set the horizontal alignment to Near, Center or Far, that is left,
            ' centre or right for left-to-right text.
            Case 25 'links
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = System.Drawing.StringAlignment.Near
                    End If
                Next i
            Case 26 'mitte
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = System.Drawing.StringAlignment.Center
                    End If
                Next i
            Case 27 'rechts
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = System.Drawing.StringAlignment.Far
                    End If
                Next i
            ' Cases 28 to 30 set the vertical alignment through StringformatLinealignment, kept
            ' separate from the horizontal setting, so the two can be combined freely.
            Case 28 'oben
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).StringformatLinealignment = System.Drawing.StringAlignment.Near
                    End If
                Next i
            Case 29 'zentriert
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).StringformatLinealignment = System.Drawing.StringAlignment.Center
                    End If
                Next i
            Case 30 'unten
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).StringformatLinealignment = System.Drawing.StringAlignment.Far
                    End If
                Next i
            ' The gefüllt flag takes the stretch button's Pushed state for every selected text
            ' frame.
            Case 31 'auseinanderziehen
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).gefüllt = ToolBarButtonFontStretch.Pushed
                    End If
                Next i
            ' The delegated cases add no undo entry and apply no selection filter here. Whatever
            ' the menu item's Click handler does is the whole effect.
            Case 32 'Füllung
                MenuItemDiaFüllung.PerformClick()
            Case 33 'Schatten
                MenuItemDiaSchatten.PerformClick()
            Case 34 'Rand
                MenuItemDiaRand.PerformClick()
            Case 35 'drehen links
                MenuItemRotateLeft.PerformClick()
            Case 36 'drehen rechts
                MenuItemRotateRight.PerformClick()
        End Select
        ' Runs after every button, including delegated and unmatched ones, so the shared option
        ' state and the display are refreshed whatever was clicked.
        rahmen(0).optionen()
        anzeige.paint()
    End Sub

    Private Sub PictureBoxTextDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTextDesign.Click

    End Sub

    Private Sub PictureBoxTextDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxTextDesign.MouseDown
        Dim id As Integer
        ' The test allows X from 1 to 47 and Y above 0. Because X is below 48, X \ 48 is always 0,
        ' so the tile number comes from Y alone. For example, Y = 100 gives 100 \ 48 = 2, so id =
        ' 3. A click outside this range leaves id at 0.
        If e.X < 48 And e.X > 0 And e.Y > 0 Then
            id = (e.X \ 48) + (e.Y \ 48) + 1
        End If
        ' Only the two named programs have presets. Any other program, or an id of 0, reaches only
        ' the repaint at the end.
        Select Case sf.ProgrammName
            Case "SF-Visitenkarte", "SF-Etikett"
                ' Tiles below the sixth give an id above 6, for example Y = 300 gives 7, and are
                ' ignored.
                If id > 0 And id <= 6 Then
                    Dim i As Integer
                    Dim feld As Integer
                    Dim typ As Integer
                    Dim a As Integer
                    Dim b As Integer
                    ' Clears every selection first, so the frames moved by the preset are not left
                    ' selected along with unrelated ones.
                    rahmen(0).selektierenAlleAus()
                    For i = 1 To ClassRahmen.count
                        ' Only frames whose key starts with "Data" and that lie on the current
                        ' page are handled. The text after those four characters is parsed as the
                        ' field number, so "Data7" gives 7. A suffix that is not numeric makes
                        ' CInt throw.
                        If Strings.Left(rahmen(i).key, 4) = "Data" And rahmen(i).idSeite = ClassSeite.index Then
                            typ = CInt(Strings.Right(rahmen(i).key, Len(rahmen(i).key) - 4))
                            ' A frame is switched on when its data column is visible. A frame
                            ' whose column is not visible keeps its current visibility; it is not
                            ' hidden here.
                            If prg.dataColumnVisible(typ) Then
                                rahmen(i).sichtbar = True
                            End If
                            ' Both a frame entry and a font entry are recorded for every Data
                            ' frame on the page, before any change. This includes field numbers
                            ' such as 3, 4 or anything above 29, which match no case below and so
                            ' are not moved.
                            prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                            ' Each preset places field 2 as the heading, field 5 as the title
                            ' line, and fields 6 to 29 all at one shared position. The loop after
                            ' this one spreads those fields into a column.
                            Select Case id
                                Case 1 'name
                                    Select Case typ
                                        Case 2 'firma
                                            rahmen(i).x = 7
                                            rahmen(i).y = 5
                                            ' Width is page width minus 14, which leaves a 7-unit
                                            ' margin on each side of x = 7. Every preset measures
                                            ' against seite(1), not the current page.
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 10
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 18
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 5 'titel
                                            rahmen(i).x = 7
                                            rahmen(i).y = 20
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 5
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Far
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 11
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 6 To 29 'strasse, land, telefon....
                                            rahmen(i).x = 7
                                            rahmen(i).y = 26
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 3
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Far
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 7
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = False
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                    End Select
                                ' Presets 2 and 3 keep the geometry of preset 1 and differ only in
                                ' alignment: preset 2 swaps Near and Far, and preset 3 centres all
                                ' three groups.
                                Case 2 'name links
                                    Select Case typ
                                        Case 2 'firma
                                            rahmen(i).x = 7
                                            rahmen(i).y = 5
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 10
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Far
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 18
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 5 'titel
                                            rahmen(i).x = 7
                                            rahmen(i).y = 20
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 5
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 11
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 6 To 29 'strasse, land, telefon....
                                            rahmen(i).x = 7
                                            rahmen(i).y = 26
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 3
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 7
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = False
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                    End Select
                                Case 3 'name rechts
                                    Select Case typ
                                        Case 2 'firma
                                            rahmen(i).x = 7
                                            rahmen(i).y = 5
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 10
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Center
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 18
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 5 'titel
                                            rahmen(i).x = 7
                                            rahmen(i).y = 20
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 5
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Center
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 11
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 6 To 29 'strasse, land, telefon....
                                            rahmen(i).x = 7
                                            rahmen(i).y = 26
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 3
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Center
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 7
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = False
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                    End Select
                                ' Preset 4 keeps the full-width heading but moves the title and
                                ' address lines into the right half of the page.
                                Case 4 'name rechts unten
                                    Select Case typ
                                        Case 2 'firma
                                            rahmen(i).x = 7
                                            rahmen(i).y = 5
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 10
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 18
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 5 'titel
                                            ' The block starts at the page's midpoint and is half
                                            ' the width minus 7 wide, so it ends at the right
                                            ' margin. For a page 85 wide, x is 42.5 and width is
                                            ' 35.5, giving a right edge of 78, which is 85 - 7.
                                            rahmen(i).x = seite(1).breite / 2
                                            rahmen(i).y = 20
                                            rahmen(i).breite = seite(1).breite / 2 - 7
                                            rahmen(i).höhe = 5
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 11
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 6 To 29 'strasse, land, telefon....
                                            rahmen(i).x = seite(1).breite / 2
                                            rahmen(i).y = 26
                                            rahmen(i).breite = seite(1).breite / 2 - 7
                                            rahmen(i).höhe = 3
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 7
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = False
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                    End Select
                                ' Preset 5 mirrors preset 4. The title and address lines start at
                                ' x = 7 with half the width minus 7, so they end at the midpoint,
                                ' and their text is right-aligned toward that midpoint.
                                Case 5 'name linksunten
                                    Select Case typ
                                        Case 2 'firma
                                            rahmen(i).x = 7
                                            rahmen(i).y = 5
                                            rahmen(i).breite = seite(1).breite - 14
                                            rahmen(i).höhe = 10
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Center
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 18
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 5 'titel
                                            rahmen(i).x = 7
                                            rahmen(i).y = 20
                                            rahmen(i).breite = seite(1).breite / 2 - 7
                                            rahmen(i).höhe = 5
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Far
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 11
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 6 To 29 'strasse, land, telefon....
                                            rahmen(i).x = 7
                                            rahmen(i).y = 26
                                            rahmen(i).breite = seite(1).breite / 2 - 7
                                            rahmen(i).höhe = 3
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Far
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 7
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = False
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                    End Select
                                ' Preset 6 turns the heading by 90 degrees. Its width and height
                                ' are both set to the page height minus 14, so the rotated text
                                ' spans the card's height.
                                Case 6 'name senkrecht
                                    Select Case typ
                                        Case 2 'firma
                                            rahmen(i).x = 7
                                            rahmen(i).y = 5
                                            rahmen(i).breite = seite(1).höhe - 14
                                            rahmen(i).höhe = seite(1).höhe - 14
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Center
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 18
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 90
                                        Case 5 'titel
                                            ' With the heading standing along the left edge, the
                                            ' title and address lines start at x = 30. A width of
                                            ' page width minus 37 keeps the usual 7-unit right
                                            ' margin, since 30 + (breite - 37) = breite - 7.
                                            rahmen(i).x = 30
                                            rahmen(i).y = 15
                                            rahmen(i).breite = seite(1).breite - 37
                                            rahmen(i).höhe = 5
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 11
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = True
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                        Case 6 To 29 'strasse, land, telefon....
                                            rahmen(i).x = 30
                                            rahmen(i).y = 21
                                            rahmen(i).breite = seite(1).breite - 37
                                            rahmen(i).höhe = 3
                                            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 7
                                            schrift(schrift(0).getIndex(rahmen(i).id)).Bold = False
                                            schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0
                                    End Select
                            End Select
                        End If
                    Next i
                    ' Stacks the address fields in ascending field order from 6 to 29. The first
                    ' matching frame found keeps its y, rounded to an Integer by CInt, as the
                    ' anchor in a. Each later match is placed 3 units below the previous one. For
                    ' example, after preset 1 fields 6, 8 and 9 all sit at y = 26 and end at 26,
                    ' 29 and 32. The step equals their height of 3, so the lines touch without
                    ' overlapping.
                    a = 0
                    b = 6
                    Do While b <= 29
                        For i = 1 To ClassRahmen.count
                            ' Every Data frame on the page counts here, whether visible or not, so
                            ' a field that is still hidden also takes a 3-unit slot in the column.
                            If Strings.Left(rahmen(i).key, 4) = "Data" And rahmen(i).idSeite = ClassSeite.index Then
                                feld = CInt(Strings.Right(rahmen(i).key, Len(rahmen(i).key) - 4))
                                If b = feld Then
                                    If a = 0 Then
                                        a = CInt(rahmen(i).y)
                                    Else
                                        a = a + 3
                                        rahmen(i).y = a
                                    End If
                                End If
                            End If
                        Next i
                        ' The whole frame list is scanned once for each field number, which is 24
                        ' passes in all. This is what makes the result follow field order rather
                        ' than array order.
                        b += 1
                    Loop
                End If

        End Select
        ' Repaints even when no preset applied, for example after a click outside the tiles or in
        ' another program.
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' The card grid fields are written to dokument(1) only when the control loses focus. A value
    ''' changed with the spin arrows or typed in is not stored until focus moves elsewhere.
    ''' </summary>
    Private Sub NumericUpDownKarteRandLinks_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteRandLinks.LostFocus
        ' Margins and spacings are converted to Single and the counts below to Integer, matching
        ' the types of the dokument properties.
        dokument(1).KarteRandlins = CSng(NumericUpDownKarteRandLinks.Value)
    End Sub

    Private Sub NumericUpDownKarteRandOben_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteRandOben.LostFocus
        dokument(1).KarteRandoben = CSng(NumericUpDownKarteRandOben.Value)
    End Sub

    Private Sub NumericUpDownKarteAbstandX_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteAbstandX.LostFocus
        dokument(1).KarteAbstandX = CSng(NumericUpDownKarteAbstandX.Value)
    End Sub

    Private Sub NumericUpDownKarteAbstandY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteAbstandY.LostFocus
        dokument(1).KarteAbstandY = CSng(NumericUpDownKarteAbstandY.Value)
    End Sub

    ''' <summary>
    ''' The across and down counts set how many cards fit on a sheet, along with the margins and
    ''' spacings above.
    ''' </summary>
    Private Sub NumericUpDownKarteAnzahlX_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteAnzahlX.LostFocus
        dokument(1).KarteAnzahlX = CInt(NumericUpDownKarteAnzahlX.Value)
    End Sub

    Private Sub NumericUpDownKarteAnzahlY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteAnzahlY.LostFocus
        dokument(1).KarteAnzahlY = CInt(NumericUpDownKarteAnzahlY.Value)
    End Sub

    ''' <summary>
    ''' Embeds the colour form the first time the panel paints. Controls.Count = 0 stops it being
    ''' added twice, and the Enabled check defers the embedding while the main form is disabled.
    ''' TopLevel must be False before a Form can be added as a child control, and Show is still
    ''' needed because an embedded form stays hidden until shown.
    ''' </summary>
    Private Sub PanelTabPage5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage5.Paint
        If PanelTabPage5.Controls.Count = 0 And (Enabled) Then
            formColor.TopLevel = False
            PanelTabPage5.Controls.Add(formColor)
            formColor.Dock = System.Windows.Forms.DockStyle.Top
            formColor.Show()
        End If
    End Sub

    ''' <summary>
    ''' The frame, font, shapes and shadow panels use the same one-time embedding as the colour
    ''' panel, each docked to the top of its tab.
    ''' </summary>
    Private Sub PanelTabPage4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage4.Paint
        If PanelTabPage4.Controls.Count = 0 And (Enabled) Then
            formRahmen.TopLevel = False
            PanelTabPage4.Controls.Add(formRahmen)
            formRahmen.Dock = System.Windows.Forms.DockStyle.Top
            formRahmen.Show()
        End If
    End Sub

    Private Sub PanelTabPage2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage2.Paint
        If PanelTabPage2.Controls.Count = 0 And (Enabled) Then
            formSchrift.TopLevel = False
            PanelTabPage2.Controls.Add(formSchrift)
            formSchrift.Dock = System.Windows.Forms.DockStyle.Top
            formSchrift.Show()
        End If
    End Sub

    ''' <summary>
    ''' The calendar form is embedded only for the SF-Kalender program. It fills the tab and
    ''' scrolls, since its content may be taller than the tab. For other programs the panel stays
    ''' empty, so this check repeats on every paint.
    ''' </summary>
    Private Sub PanelTabPage8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage8.Paint
        If PanelTabPage8.Controls.Count = 0 And (Enabled) Then
            If sf.ProgrammName = "SF-Kalender" Then
                formKalender.TopLevel = False
                PanelTabPage8.Controls.Add(formKalender)
                formKalender.Dock = System.Windows.Forms.DockStyle.Fill
                formKalender.Show()
                formKalender.AutoScroll = True
            End If
        End If
    End Sub

    Private Sub PanelTabPage3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage3.Paint
        If PanelTabPage3.Controls.Count = 0 And (Enabled) Then
            formFormen.TopLevel = False
            PanelTabPage3.Controls.Add(formFormen)
            formFormen.Dock = System.Windows.Forms.DockStyle.Top
            formFormen.Show()
        End If
    End Sub

    ''' <summary>
    ''' The shadow form is embedded the same way as the others.
    ''' </summary>
    Private Sub PanelTabPage6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage6.Paint
        If PanelTabPage6.Controls.Count = 0 And (Enabled) Then
            formSchatten.TopLevel = False
            PanelTabPage6.Controls.Add(formSchatten)
            formSchatten.Dock = System.Windows.Forms.DockStyle.Top
            formSchatten.Show()
            ' Unlike the other panels, the shadow tab also calls rahmen(0).optionen after
            ' embedding. This happens only on the first embed, not on later paints.
            rahmen(0).optionen()
        End If
    End Sub


End Class
