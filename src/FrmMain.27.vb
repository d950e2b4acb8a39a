' Handles the main form's mouse and option-panel events that select, move, resize and insert
' frames on the displayed page, and it paints the program-info panel and the side tab buttons. The
' mouse-up handler works in one of two modes, chosen by prg.einfügen. In the first it finishes a
' click, drag or rubber-band selection, using the shared fields steuerung_rahmen, steuerung_x,
' steuerung_y, rect_rubber and rect_einfügen. In the second it creates a new frame of the kind
' whose insert menu item is checked. The option controls write their value to every selected frame
' in the shared rahmen array, usually after recording an undo entry through prg.undoAdd, and then
' call anzeige.paint. Value handlers act only while their control has focus, and check boxes only
' while prg.optionenSetzen is False, so values the program sets itself do not flow back into the
' frames.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Completes the left-button gesture on the page display; other buttons are ignored. When
    ''' prg.einfügen is False, steuerung_rahmen selects the path: above 0 leads to a move by the
    ''' mouse offset, -1 to a selection over rect_einfügen. When prg.einfügen is True, a new frame
    ''' is built from the drawn rectangle.
    ''' </summary>
    Private Sub PictureBoxAnzeige_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxAnzeige.MouseUp
        Dim p As New Point
        Dim x, y As Single
        Dim i As Integer

        If e.Button = MouseButtons.Left Then

            If prg.einfügen = False Then 'Rahmen usw. auswählen
                ' An empty rectangle lifts any cursor confinement, so the mouse can leave the
                ' display area again once the button is released.
                Cursor.Clip = New Rectangle
                'Rahmen erstellen
                If prg.clickNeuerRahmen And strg = False Then
                    ClassRahmen.suche += 1 'Rahmen id***************
                    ' This block runs only when prg.clickNeuerRahmen is set and strg is False. The
                    ' click at the stored start point updates the selection flags, and the loop
                    ' below reads those flags.
                    rahmen(0).click(steuerung_x, steuerung_y, strg)
                    anzeige.paint()

                    If steuerung_rahmen > 0 Then
                        Dim iRahmen As Integer
                        Dim r As ClassRahmen
                        rubberRahmen = 0

                        ' Scans frames 1 to count. If several frames are selected, the last one
                        ' found wins. rubberRahmen stays 0 when none is selected, and in that case
                        ' no outline is drawn.
                        For iRahmen = 1 To ClassRahmen.count
                            r = rahmen(iRahmen)
                            If r.selektiert Then rubberRahmen = r.getIndex(r.id)
                            r = Nothing
                        Next
                        If rubberRahmen > 0 Then
                            ' Converts frame size from document units to display pixels as value ×
                            ' Zoom × x_mm. For example, breite 40 at Zoom 1.5 and x_mm 3.78 gives
                            ' 226.8, which the Integer width rounds to 227 pixels.
                            rect_rubber.Width = rahmen(rubberRahmen).breite * anzeige.Zoom * anzeige.x_mm
                            rect_rubber.Height = rahmen(rubberRahmen).höhe * anzeige.Zoom * anzeige.y_mm
                            p.X = rahmen(rubberRahmen).x * anzeige.Zoom * anzeige.x_mm
                            p.Y = rahmen(rubberRahmen).y * anzeige.Zoom * anzeige.y_mm
                            ' The status text divides p back by Zoom and x_mm, which recovers the
                            ' frame position apart from the pixel rounding of p. It then divides
                            ' by prg.InchWert and prints each value in fixed-point format, as do
                            ' the width and height figures.
                            StatusBarPanel2.Text = "x = " & (p.X / anzeige.Zoom / anzeige.x_mm / prg.InchWert).ToString("f") & _
                            "  y = " & (p.Y / anzeige.Zoom / anzeige.y_mm / prg.InchWert).ToString("f") & _
                            "  " & sprache.GetString("Breite") & " = " & (rahmen(rubberRahmen).breite / prg.InchWert).ToString("f") & _
                            "  " & sprache.GetString("Höhe") & " = " & (rahmen(rubberRahmen).höhe / prg.InchWert).ToString("f")

                            ' DrawReversibleFrame, used on this rectangle below, works in screen
                            ' coordinates, so the client-area point is mapped with PointToScreen
                            ' before it becomes the rubber outline's corner.
                            p = PictureBoxAnzeige.PointToScreen(p)
                            rect_rubber.X = p.X : rect_rubber.Y = p.Y
                            anzeige.rubber(rect_rubber)
                            p.X = 0 : p.Y = 0
                            If steuerung_rahmen = 9 Then System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Hand
                        End If
                    End If
                End If

                If steuerung_rahmen > 0 Then
                    '--------------------------------------------------
                    If rect_rubber.IsEmpty = False Then
                        ' A reversible frame inverts the screen pixels, so drawing the same dashed
                        ' frame over an existing one removes it. Resetting rect_rubber afterwards
                        ' keeps the outline from being inverted a second time.
                        ControlPaint.DrawReversibleFrame(rect_rubber, Color.Black, FrameStyle.Dashed)
                        rect_rubber = New Rectangle
                    End If

                    ' Maps the release point back to document units, the inverse of the scaling
                    ' above. For example, e.X 120 at Zoom 2 and x_mm 4 gives x = 15, and x -
                    ' steuerung_x is the move distance.
                    x = (e.X / anzeige.Zoom / anzeige.x_mm)
                    y = (e.Y / anzeige.Zoom / anzeige.y_mm)
                    ' A frame whose position is fixed (verschiebbar not set) is not moved.
                    If (x <> steuerung_x Or y <> steuerung_y) And rahmen(rubberRahmen).verschiebbar = True Then
                        ' Receives the offset and steuerung_rahmen. The verschiebbar test uses
                        ' rubberRahmen, a shared field that keeps its last value when the block
                        ' above did not set it. A release on the start point moves nothing and
                        ' skips the repaint.
                        rahmen(0).verschiebeRahmen((x - steuerung_x), (y - steuerung_y), steuerung_rahmen)
                        anzeige.paint()
                    End If

                ElseIf steuerung_rahmen = -1 Then
                    ' With -1, rect_einfügen and strg are passed to click. The display is
                    ' repainted only when ClassRahmen.selektiertRahmen reports a selection
                    ' afterwards.
                    rahmen(0).click(rect_einfügen, strg)
                    If ClassRahmen.selektiertRahmen Then anzeige.paint()
                End If

                ' Clearing steuerung_rahmen ends the gesture, so the next mouse-up starts with no
                ' pending move or selection.
                steuerung_rahmen = 0

                'Optionen anzeigen
                rahmen(0).optionen()
            Else
                'Rahmen einfügen
                Dim rahmen As ClassRahmen
                ' r stays 0 unless one of the branches below adds a frame, and the undo step after
                ' them depends on that. The local rahmen hides the shared frame array, which is
                ' why that array is reached as ModInit.rahmen here.
                Dim r As Integer
                Dim bild As Image
                ' Insert mode ends at once, so the next mouse-up goes back to selection even when
                ' the drawn rectangle is too small and nothing is added.
                prg.einfügen = False
                anzeige.rubber(rect_rubber)

                ' The 4-pixel test applies to the screen outline. rect_einfügen is then raised to
                ' at least 15 by 10 in frame units, so a 12 by 30 draw becomes 15 by 30.
                If rect_rubber.Width > 4 And rect_rubber.Height > 4 Then 'nur sinnvolle Rahmen einbauen
                    If rect_einfügen.Width < 15 Then rect_einfügen.Width = 15
                    If rect_einfügen.Height < 10 Then rect_einfügen.Height = 10

                    If MenuItemBildEinfügen.Checked Then
                        ' PerformClick raises the checked menu item's Click event as if the user
                        ' had chosen it. Every branch below does the same before it creates its
                        ' frame.
                        MenuItemBildEinfügen.PerformClick()
                        OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien
                        OpenFileDialog1.Filter = "JPG/BMP-Grafik (*.jpg *.bmp)|*.jpg;*.bmp|JPG-Grafik (*.jpg)|*.jpg|BMP-Grafik (*.bmp)|*.bmp"
                        OpenFileDialog1.FilterIndex = 1
                        OpenFileDialog1.RestoreDirectory = True
                        OpenFileDialog1.DefaultExt = "*.jpg;*.bmp"

                        ' bild stays Nothing on a cancelled dialog, a missing file or a load
                        ' failure, and then the check below adds no frame.
                        If OpenFileDialog1.ShowDialog() = DialogResult.OK And System.IO.File.Exists(OpenFileDialog1.FileName) Then
                            ' An unreadable picture adds no frame, as a cancelled dialog.
                            Try
                                bild = Image.FromFile(OpenFileDialog1.FileName)
                            Catch ex As Exception
                                bild = Nothing
                            End Try
                        End If
                        If Not IsNothing(bild) Then
                            ' r is used as the new frame's id. addRahmen creates the frame on the
                            ' current page, and getIndex on element 0 maps the id to the frame's
                            ' position in ModInit.rahmen.
                            r = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Form)
                            rahmen = ModInit.rahmen(ModInit.rahmen(0).getIndex(r))
                            rahmen.proportional = True
                            rahmen.x = rect_einfügen.X : rahmen.y = rect_einfügen.Y
                            ' Only the aspect ratio is kept. For example, an 800 by 600 picture
                            ' gives 1.333, so the image can be disposed immediately; the fill
                            ' later refers to the stored file name.
                            rahmen.proportion = bild.Width / bild.Height
                            bild.Dispose()
                            rahmen.breite = rect_einfügen.Width
                            rahmen.höhe = rect_einfügen.Height
                            rahmen.clip = True
                            rahmen.sichtbar_rahmen = True
                            rahmen.sichtbar = True
                            rahmen.selektiert = True
                            rahmen.vergrößerbar = True
                            rahmen.raster()
                            ' The form object that belongs to the frame is reached through idObj.
                            ' It is set to fill with the chosen picture file, with stretch on and
                            ' its own outline hidden.
                            formen(rahmen.idObj()).füllungBildmuster = 0
                            formen(rahmen.idObj()).füllungFarbart = ClassForm.MyFüllungFarbart.Bild
                            formen(rahmen.idObj()).füllungBildmusterFile = OpenFileDialog1.FileName
                            formen(rahmen.idObj()).stretch = True
                            formen(rahmen.idObj()).rahmenSichtbar = False
                            rahmen = Nothing
                        End If
                    ElseIf MenuItemFormEinfügen.Checked Then
                        MenuItemFormEinfügen.PerformClick()
                        r = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Form)
                        rahmen = ModInit.rahmen(ModInit.rahmen(0).getIndex(r))
                        rahmen.breite = rect_einfügen.Width
                        rahmen.höhe = rect_einfügen.Height
                        rahmen.x = rect_einfügen.X : rahmen.y = rect_einfügen.Y
                        rahmen.clip = True
                        rahmen.sichtbar_rahmen = True
                        rahmen.sichtbar = True
                        rahmen.selektiert = True
                        rahmen.vergrößerbar = True

                        ' Toolbar buttons 4 to 10 are tested in order, and the first pushed one
                        ' fixes the shape type. If none is pushed, the form keeps the type it was
                        ' created with. Form objects are found by the frame id r.
                        If Me.ToolBarInsert.Buttons(4).Pushed = True Then 'Punkt
                            formen(formen(0).getIndex(r)).formtyp = ClassForm.MyFormentyp.Punkt
                        ElseIf Me.ToolBarInsert.Buttons(5).Pushed = True Then 'Linie
                            formen(formen(0).getIndex(r)).formtyp = ClassForm.MyFormentyp.Gerade
                        ElseIf Me.ToolBarInsert.Buttons(6).Pushed = True Then 'Viereck
                            ' Only the rectangle and ellipse types also switch rahmenSichtbar on;
                            ' the other types leave it as created.
                            formen(formen(0).getIndex(r)).formtyp = ClassForm.MyFormentyp.ViereckBorder
                            formen(formen(0).getIndex(r)).rahmenSichtbar = True
                        ElseIf Me.ToolBarInsert.Buttons(7).Pushed = True Then 'Ellipse
                            formen(formen(0).getIndex(r)).formtyp = ClassForm.MyFormentyp.EllipseBorder
                            formen(formen(0).getIndex(r)).rahmenSichtbar = True
                        ElseIf Me.ToolBarInsert.Buttons(8).Pushed = True Then 'Rauten
                            formen(formen(0).getIndex(r)).formtyp = ClassForm.MyFormentyp.Raute
                        ElseIf Me.ToolBarInsert.Buttons(9).Pushed = True Then 'Text
                            formen(formen(0).getIndex(r)).formtyp = ClassForm.MyFormentyp.Text
                        ElseIf Me.ToolBarInsert.Buttons(10).Pushed = True Then 'Barcode
                            formen(formen(0).getIndex(r)).formtyp = ClassForm.MyFormentyp.Barcode39
                        End If

                        rahmen = Nothing
                    ElseIf MenuItemSchriftEinfügen.Checked Then
                        MenuItemSchriftEinfügen.PerformClick()
                        ' Text, calendar and RTF frames get the same size, position and flags as a
                        ' plain form frame. They differ only in the kind passed to addRahmen.
                        r = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
                        rahmen = ModInit.rahmen(ModInit.rahmen(0).getIndex(r))
                        rahmen.breite = rect_einfügen.Width
                        rahmen.höhe = rect_einfügen.Height
                        rahmen.x = rect_einfügen.X : rahmen.y = rect_einfügen.Y
                        rahmen.clip = True
                        rahmen.sichtbar_rahmen = True
                        rahmen.sichtbar = True
                        rahmen.selektiert = True
                        rahmen.vergrößerbar = True
                        rahmen = Nothing
                    ElseIf MenuItemKalender.Checked Then
                        MenuItemKalender.PerformClick()
                        r = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Kalender)
                        rahmen = ModInit.rahmen(ModInit.rahmen(0).getIndex(r))
                        rahmen.breite = rect_einfügen.Width
                        rahmen.höhe = rect_einfügen.Height
                        rahmen.x = rect_einfügen.X : rahmen.y = rect_einfügen.Y
                        rahmen.clip = True
                        rahmen.sichtbar_rahmen = True
                        rahmen.sichtbar = True
                        rahmen.selektiert = True
                        rahmen.vergrößerbar = True
                        rahmen = Nothing
                    ElseIf MenuItemRTFEinfügen.Checked Then
                        MenuItemRTFEinfügen.PerformClick()
                        r = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.RTF)
                        rahmen = ModInit.rahmen(ModInit.rahmen(0).getIndex(r))
                        rahmen.breite = rect_einfügen.Width
                        rahmen.höhe = rect_einfügen.Height
                        rahmen.x = rect_einfügen.X : rahmen.y = rect_einfügen.Y
                        rahmen.clip = True
                        rahmen.sichtbar_rahmen = True
                        rahmen.sichtbar = True
                        rahmen.selektiert = True
                        rahmen.vergrößerbar = True
                        rahmen = Nothing
                    End If

                    ' This runs after whichever branch added a frame, using the id r from that
                    ' branch. The undo entry records the insertion by frame id and page index.
                    If r > 0 Then
                        ModInit.rahmen(ModInit.rahmen(0).getIndex(r)).raster()
                        prg.undoAdd(ClassProgramm.MyUndotyp.Einfügen, r, ClassSeite.index, 0)
                    End If
                End If

                ' The arrow tool is pushed and buttons 1 onward are released, which ends the
                ' insert tool choice. Button index 0 is left as it is.
                ToolBarButtonInsPfeil.Pushed = True
                For i = 1 To ToolBarInsert.Buttons.Count - 1
                    ToolBarInsert.Buttons(i).Pushed = False
                Next
                ' Clearing rect_rubber stops a later mouse-up from inverting or reusing the old
                ' outline.
                rect_rubber = New Rectangle
                anzeige.paint()
                ' When rahmen_select holds a text frame, focus moves to the text box of
                ' formSchrift, so typing goes straight into the new frame.
                If Not IsNothing(rahmen_select) Then
                    ModInit.rahmen(0).optionen()

                    If rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then formSchrift.TextBoxText.Focus()
                End If

            End If 'einfügen = False
        End If
    End Sub
    ''' <summary>
    ''' Sets the left edge of each selected frame to the entered value. After raster runs, the
    ''' frame's x is written back to the control, so with several frames selected the control ends
    ''' up showing the last one's value.
    ''' </summary>
    Private Sub NumericUpDownRahmenLinks_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRahmenLinks.ValueChanged
        Dim i As Integer

        If NumericUpDownRahmenLinks.Focused = True Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    rahmen(i).x = NumericUpDownRahmenLinks.Value
                    rahmen(i).raster()
                    NumericUpDownRahmenLinks.Value = rahmen(i).x
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same steps as for the left edge, applied to y; no undo entry is recorded here either.
    ''' </summary>
    Private Sub NumericUpDownRahmenOben_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRahmenOben.ValueChanged
        Dim i As Integer

        If NumericUpDownRahmenOben.Focused = True Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    rahmen(i).y = NumericUpDownRahmenOben.Value
                    rahmen(i).raster()
                    NumericUpDownRahmenOben.Value = rahmen(i).y
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Records one Rahmenänderung undo entry per selected frame before its width changes, so one
    ''' spin step with three frames selected adds three entries. The value written back shows the
    ''' width after raster.
    ''' </summary>
    Private Sub NumericUpDownRahmenBreite_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRahmenBreite.ValueChanged
        Dim i As Integer

        If NumericUpDownRahmenBreite.Focused = True Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                    rahmen(i).breite = NumericUpDownRahmenBreite.Value
                    rahmen(i).raster()
                    NumericUpDownRahmenBreite.Value = rahmen(i).breite
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the width handler, applied to höhe.
    ''' </summary>
    Private Sub NumericUpDownRahmenHöhe_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRahmenHöhe.ValueChanged
        Dim i As Integer

        If NumericUpDownRahmenHöhe.Focused = True Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                    rahmen(i).höhe = NumericUpDownRahmenHöhe.Value
                    rahmen(i).raster()
                    NumericUpDownRahmenHöhe.Value = rahmen(i).höhe
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Records an undo entry for each selected frame and copies the check state to proportional.
    ''' The repaint runs even when no frame is selected.
    ''' </summary>
    Private Sub CheckBoxProportional_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxProportional.CheckedChanged
        Dim i As Integer

        If prg.optionenSetzen = False Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)

                    If CheckBoxProportional.Checked = True Then
                        rahmen(i).proportional = True
                    Else
                        rahmen(i).proportional = False
                    End If
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    Private Sub CheckBoxVerschiebbar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxVerschiebbar.CheckedChanged
        Dim i As Integer

        If prg.optionenSetzen = False Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)

                    ' The check box is inverted: checked means the frame is fixed, so verschiebbar
                    ' becomes False, and the mouse-up handler then skips moving that frame.
                    If CheckBoxVerschiebbar.Checked = True Then
                        rahmen(i).verschiebbar = False
                    Else
                        rahmen(i).verschiebbar = True
                    End If
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Copies the check state straight to löschbar, after an undo entry for each selected frame.
    ''' </summary>
    Private Sub CheckBoxLöschbar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLöschbar.CheckedChanged
        Dim i As Integer

        If prg.optionenSetzen = False Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)

                    If CheckBoxLöschbar.Checked = True Then
                        rahmen(i).löschbar = True
                    Else
                        rahmen(i).löschbar = False
                    End If
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' The link labels only trigger the matching positioning menu items, so a label and its menu
    ''' item behave the same way.
    ''' </summary>
    Private Sub LinkLabelLinks_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelLinks.LinkClicked
        MenuItemPosLinks.PerformClick()
    End Sub
    Private Sub LinkLabelRechts_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelRechts.LinkClicked
        MenuItemPosRechts.PerformClick()
    End Sub
    Private Sub LinkLabelOben_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelOben.LinkClicked
        MenuItemPosOben.PerformClick()
    End Sub
    Private Sub LinkLabelUnten_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelUnten.LinkClicked
        MenuItemPosUnten.PerformClick()
    End Sub
    Private Sub LinkLabelHöhezentrieren_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHöhezentrieren.LinkClicked
        MenuItemPosVertikal.PerformClick()
    End Sub
    Private Sub LinkLabelBreitezentrieren_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBreitezentrieren.LinkClicked
        MenuItemPosHorizontal.PerformClick()
    End Sub
    ''' <summary>
    ''' Lets the user pick a JPG or BMP shadow picture, shows its path in formSchatten, and applies
    ''' it to the selected frames.
    ''' </summary>
    Private Sub LinkLabelSchattenBilddatei_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim i As Integer
        'Öffnen-Dialog

        steuerung_rahmen = 0
        OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien
        OpenFileDialog1.Filter = "JPG/BMP-Grafik (*.jpg *.bmp)|*.jpg;*.bmp|JPG-Grafik (*.jpg)|*.jpg|BMP-Grafik (*.bmp)|*.bmp"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.DefaultExt = "*.jpg;*.bmp"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            If System.IO.File.Exists(OpenFileDialog1.FileName) Then
                formSchatten.TextBoxSchattenBilddatei.Text = OpenFileDialog1.FileName
                ' Only form and text frames receive the file, each after its own undo entry and
                ' with schattenBildmuster set to 0. schattenEinschalten is called for every
                ' selected frame, whatever its type.
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert = True Then
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(i).id)).schattenBildmusterFile = OpenFileDialog1.FileName
                            formen(formen(0).getIndex(rahmen(i).id)).schattenBildmuster = 0
                        End If
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(i).id)).schattenBildmusterFile = OpenFileDialog1.FileName
                            schrift(schrift(0).getIndex(rahmen(i).id)).schattenBildmuster = 0
                        End If
                        rahmen(i).schattenEinschalten()
                    End If
                Next
            End If
        End If
        ' The repaint also runs after a cancelled dialog or a missing file.
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' Applies the entered angle to the content object of each selected frame, using the collection
    ''' for its type and looking it up by frame id. Frames of other types are skipped.
    ''' </summary>
    Private Sub NumericUpDownWinkelSchrift_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownWinkelSchrift.ValueChanged
        Dim i As Integer

        If NumericUpDownWinkelSchrift.Focused = True Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True And rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' For text frames drehung90 is cleared before the undo entry is recorded.
                    schrift(schrift(0).getIndex(rahmen(i).id)).drehung90 = 0
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    ' When a text frame moves away from angle 0, both alignments are centered
                    ' first. Frames that are already rotated keep their alignment.
                    If schrift(schrift(0).getIndex(rahmen(i).id)).winkel = 0 Then
                        schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Center
                        schrift(schrift(0).getIndex(rahmen(i).id)).StringformatLinealignment = StringAlignment.Center
                    End If
                    schrift(schrift(0).getIndex(rahmen(i).id)).winkel = NumericUpDownWinkelSchrift.Value
                ElseIf rahmen(i).selektiert = True And rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).winkel = NumericUpDownWinkelSchrift.Value
                ElseIf rahmen(i).selektiert = True And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).winkel = NumericUpDownWinkelSchrift.Value
                ElseIf rahmen(i).selektiert = True And rahmen(i).typ = ClassRahmen.MyRahmentyp.RTF Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.RTFänderung, rahmen(i).id, 0, 0)
                    rtf(rtf(0).getIndex(rahmen(i).id)).winkel = NumericUpDownWinkelSchrift.Value
                End If
            Next
            anzeige.paint()
        End If
    End Sub

#Region "Programminfo"
    Private Sub PanelTabPageProgramminfo_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPageProgramminfo.Paint
        Dim backgroundBrush As System.Drawing.Drawing2D.LinearGradientBrush
        Dim schriftschatten As System.Drawing.Drawing2D.LinearGradientBrush
        Dim schriftschatten2, schrift2 As System.Drawing.Drawing2D.LinearGradientBrush
        Dim auge As System.Drawing.Font
        Dim fühler As System.Drawing.Font
        Dim gesicht As System.Drawing.RectangleF
        Dim f As New System.Drawing.StringFormat()

        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias

        'Background
        backgroundBrush = New System.Drawing.Drawing2D.LinearGradientBrush(PanelTabPageProgramminfo.DisplayRectangle, ModInit.design.OptionenColor1, ModInit.design.OptionenColor2, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        e.Graphics.FillRectangle(backgroundBrush, PanelTabPageProgramminfo.DisplayRectangle)

        'Schrift
        gesicht = New Drawing.RectangleF
        gesicht.X = 3
        gesicht.Y = 43
        ' The text band takes its width from PanelTabPage1, so centering happens across that
        ' width. It is 40 pixels high, and each line is centered in it both ways.
        gesicht.Width = PanelTabPage1.Width
        gesicht.Height = 40


        f.Alignment = StringAlignment.Center
        f.LineAlignment = StringAlignment.Center

        auge = New Drawing.Font("Times New Roman", 14, FontStyle.Bold)
        gesicht.X = 2
        gesicht.Y = 42
        e.Graphics.DrawString(ModInit.sprache.GetString(ModInit.sf.ProgrammName), auge, Brushes.WhiteSmoke, gesicht, f)
        gesicht.X = 0
        gesicht.Y = 40
        ' The brush is built on the same rectangle as the text, so the colour runs from light at
        ' the top to darker at the bottom of the 40-pixel band.
        schriftschatten = New Drawing.Drawing2D.LinearGradientBrush(gesicht, Color.FromArgb(214, 223, 247), Color.FromArgb(104, 113, 137), Drawing.Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.DrawString(ModInit.sprache.GetString(ModInit.sf.ProgrammName), auge, schriftschatten, gesicht, f)

        fühler = New Drawing.Font("Times New Roman", 8, FontStyle.Bold)
        gesicht.X = 2
        gesicht.Y = 63
        e.Graphics.DrawString(ModInit.sprache.GetString("Version") & " " & ModInit.sf.ProgrammVersion, fühler, Brushes.WhiteSmoke, gesicht, f)
        gesicht.X = 0
        gesicht.Y = 61
        schriftschatten2 = New Drawing.Drawing2D.LinearGradientBrush(gesicht, Color.FromArgb(214, 223, 247), Color.FromArgb(64, 73, 97), Drawing.Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.DrawString(ModInit.sprache.GetString("Version") & " " & ModInit.sf.ProgrammVersion, fühler, schriftschatten2, gesicht, f)

        gesicht.X = 2
        gesicht.Y = 77
        e.Graphics.DrawString("(©)Max Beispiel 2005", fühler, Brushes.WhiteSmoke, gesicht, f)
        gesicht.X = 0
        gesicht.Y = 75
        schrift2 = New Drawing.Drawing2D.LinearGradientBrush(gesicht, Color.FromArgb(214, 223, 247), Color.FromArgb(64, 73, 97), Drawing.Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.DrawString("(©)Max Beispiel 2005", fühler, schrift2, gesicht, f)
    End Sub
#End Region

#Region "TAB"
    Private Sub PictureBoxTabPageTitel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPageTitel.Click

    End Sub
    ''' <summary>
    ''' The title button is painted as index 0. Pages 1 to 6 select their tab with
    ''' selectButtonRechts(n) on click and paint with index n.
    ''' </summary>
    Private Sub PictureBoxTabPageTitel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPageTitel.Paint
        tab.TabButtonPaint(e.Graphics, Me.PictureBoxTabPageTitel.Size, 0)
    End Sub
    Private Sub PictureBoxTabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage1.Click
        tab.selectButtonRechts(1)
    End Sub
    Private Sub PictureBoxTabPage1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage1.Paint
        tab.TabButtonPaint(e.Graphics, Me.PictureBoxTabPage1.Size, 1)
    End Sub
    Private Sub PictureBoxTabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage2.Click
        tab.selectButtonRechts(2)
    End Sub
    Private Sub PictureBoxTabPage2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage2.Paint
        ' Pages 2 to 6 pass PictureBoxTabPage1.Size, so they are painted at the first page
        ' button's size.
        tab.TabButtonPaint(e.Graphics, Me.PictureBoxTabPage1.Size, 2)
    End Sub
    Private Sub PictureBoxTabPage3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage3.Click
        tab.selectButtonRechts(3)
    End Sub
    Private Sub PictureBoxTabPage3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage3.Paint
        tab.TabButtonPaint(e.Graphics, Me.PictureBoxTabPage1.Size, 3)
    End Sub
    Private Sub PictureBoxTabPage4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage4.Click
        tab.selectButtonRechts(4)
    End Sub
    Private Sub PictureBoxTabPage4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage4.Paint
        tab.TabButtonPaint(e.Graphics, Me.PictureBoxTabPage1.Size, 4)
    End Sub
    Private Sub PictureBoxTabPage5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage5.Click
        tab.selectButtonRechts(5)
    End Sub
    Private Sub PictureBoxTabPage5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage5.Paint
        tab.TabButtonPaint(e.Graphics, Me.PictureBoxTabPage1.Size, 5)
    End Sub
    Private Sub PictureBoxTabPage6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage6.Click
        tab.selectButtonRechts(6)
    End Sub
    Private Sub PictureBoxTabPage6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage6.Paint
        tab.TabButtonPaint(e.Graphics, Me.PictureBoxTabPage1.Size, 6)
    End Sub
#End Region

End Class
