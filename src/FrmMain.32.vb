' Event handlers of the main form that drive the side panels for clip art, clipping shapes, clip
' positions, backgrounds, frames and fonts, along with menu forwarders and text placeholder
' inserts. The picture-strip handlers turn a mouse position into a 1-based template index. They
' then either restyle every selected frame, or rebuild the page's keyed frame ("Bild",
' "Hintergrund", "Frame", "Text") from a stored template, recording an undo entry first and
' repainting through anzeige.paint. Several handlers do their work only while prg.optionenSetzen
' is false, and the code raises that flag around its own checkbox updates. Many buttons and
' context items just call PerformClick on a menu item, so the menu handler holds the real logic.
Imports System.Drawing.Drawing2D

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Context-menu items forward to the matching position menu items via PerformClick, so each
    ''' action is defined once in the menu handler; the same pattern runs through
    ''' MenuItemConFullSize.
    ''' </summary>
    Private Sub MenuItemConFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConFront.Click
        MenuItemPosVordergrund.PerformClick()
    End Sub
    Private Sub MenuItemConBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConBack.Click
        MenuItemPosHintergrund.PerformClick()
    End Sub
    Private Sub MenuItemConOneFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConOneFront.Click
        MenuItemPosEinsvor.PerformClick()
    End Sub
    Private Sub MenuItemConOneBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConOneBack.Click
        MenuItemPosEinsHinten.PerformClick()
    End Sub
    Private Sub MenuItemConLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConLeft.Click
        MenuItemPosLinks.PerformClick()
    End Sub
    Private Sub MenuItemConRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConRight.Click
        MenuItemPosRechts.PerformClick()
    End Sub
    Private Sub MenuItemConTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConTop.Click
        MenuItemPosOben.PerformClick()
    End Sub
    Private Sub MenuItemConButtom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConButtom.Click
        MenuItemPosUnten.PerformClick()
    End Sub
    Private Sub MenuItemConHor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConHor.Click
        MenuItemPosHorizontal.PerformClick()
    End Sub
    Private Sub MenuItemConVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConVert.Click
        MenuItemPosVertikal.PerformClick()
    End Sub
    Private Sub MenuItemConFullSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConFullSize.Click
        MenuItemVolleGröße.PerformClick()
    End Sub
    ''' <summary>
    ''' prg.textEingabeAktiv is true while TextBoxTextKey has focus and is cleared again when the
    ''' display picture box takes focus.
    ''' </summary>
    Private Sub TextBoxTextKey_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTextKey.GotFocus
        prg.textEingabeAktiv = True
    End Sub
    Private Sub PictureBoxAnzeige_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxAnzeige.GotFocus
        prg.textEingabeAktiv = False
    End Sub
    ''' <summary>
    ''' Toolbar buttons reuse the menu commands through PerformClick.
    ''' </summary>
    Private Sub ButtonNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNeu.Click
        MenuItemNeu.PerformClick()
    End Sub
    Private Sub ButtonLaden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLaden.Click
        MenuItemLaden.PerformClick()
    End Sub

    Private Sub PictureBoxCliparts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxCliparts.Click
    End Sub
    Private Sub PictureBoxCliparts_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxCliparts.Paint

    End Sub
    ''' <summary>
    ''' The clip-art strip is one column of 48-pixel cells. A click picks a clip art, which becomes
    ''' a stretched, transparent image fill of the current page's "Bild" frame; that frame is
    ''' created first if the page has none.
    ''' </summary>
    Private Sub PictureBoxCliparts_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxCliparts.MouseDown
        Dim index As Integer
        ' Only clicks inside the 48-pixel-wide column count. There e.X \ 48 is always 0, so the
        ' index is the row plus one: e.Y = 100 gives 100 \ 48 = 2 and index 3. Outside the column,
        ' index keeps its default 0 and the range test below rejects it.
        If e.X < 48 And e.X > 0 And e.Y > 0 Then
            index = CInt(e.X \ 48) + CInt(e.Y \ 48) + 1
        End If
        If index > 0 And index <= prg.countCliparts Then
            ' Pads the number to four digits for the file name, e.g. index 7 becomes "0007".
            Dim connectString As String = CStr(index)
            While Len(connectString) < 4
                connectString = "0" + connectString
            End While

            ' exist records whether the current page already owns a "Bild" frame. The first loop
            ' also applies CheckBoxBildLaden to show or hide each such frame.
            Dim exist As Boolean = False
            If Not prg.optionenSetzen Then
                Dim i, i2 As Integer
                For i = 1 To ClassRahmen.count
                    If rahmen(i).key = "Bild" And rahmen(i).idSeite = ClassSeite.index Then
                        exist = True
                        ' With the box checked, the frame is shown and selected, and right tab
                        ' button 5 is picked. Unchecked hides the frame and clears the whole
                        ' selection via rahmen(0).
                        If CheckBoxBildLaden.Checked Then
                            rahmen(i).sichtbar = True
                            rahmen(i).selektiere()
                            tab.selectButtonRechts(5)
                        Else
                            rahmen(i).sichtbar = False
                            rahmen(0).selektierenAlleAus()
                        End If
                    End If
                Next
                ' The page creates a frame only when no "Bild" frame existed, so the second loop
                ' finds either the old frame or the new one.
                If Not exist Then
                    seite(ClassSeite.index).addBild()
                End If
                For i = 1 To ClassRahmen.count
                    If rahmen(i).key = "Bild" And rahmen(i).idSeite = ClassSeite.index Then
                        ' The undo entry is recorded before any form property changes, so the
                        ' state before the clip art can be restored.
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        ' Each line looks up formen by frame id through formen(0).getIndex; the
                        ' frame's id is what ties it to its form entry.
                        formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = ClassForm.MyFüllungFarbart.Bild
                        formen(formen(0).getIndex(rahmen(i).id)).füllungBildmusterFile = prg.pfadClipart + "/SFTClipart" + connectString + ".bmp"
                        formen(formen(0).getIndex(rahmen(i).id)).füllungBildmuster = 0
                        formen(formen(0).getIndex(rahmen(i).id)).stretch = True
                        formen(formen(0).getIndex(rahmen(i).id)).transparent = True
                        ' The size and position steps run only if the bitmap file exists;
                        ' otherwise the form still keeps the fill settings and file name set
                        ' above.
                        If IO.File.Exists(formen(formen(0).getIndex(rahmen(i).id)).füllungBildmusterFile) Then
                            With rahmen(i)
                                ' The image is opened only to read its aspect ratio and is
                                ' disposed at the end of the With block; e.g. 200 x 100 pixels
                                ' gives proportion 2.
                                Dim img As Image = Image.FromFile(formen(formen(0).getIndex(rahmen(i).id)).füllungBildmusterFile)
                                .proportional = True
                                .proportion = CSng(img.Width / img.Height)
                                .clip = True
                                .sichtbar_rahmen = True
                                .sichtbar = True
                                .selektiert = True
                                .vergrößerbar = True
                                ' The frame gets half the page's width and height, is snapped by
                                ' raster(), then centred with x = breite \ 4 + (breite / 2 - frame
                                ' width) / 2. On a page 200 wide, a 100-wide frame sits at 50; if
                                ' raster shrinks it to 96, x becomes 52, so it stays centred.
                                .breite = CLng(seite(ClassSeite.index).breite) \ 2
                                .höhe = CLng(seite(ClassSeite.index).höhe) \ 2
                                .raster()
                                .x = CLng(seite(ClassSeite.index).breite) \ 4 + (seite(ClassSeite.index).breite / 2 - .breite) / 2
                                .y = CLng(seite(ClassSeite.index).höhe) \ 4 + (seite(ClassSeite.index).höhe / 2 - .höhe) / 2
                                img.Dispose()
                            End With
                        End If
                    End If
                Next
            End If
            anzeige.paint()

            ' After loading, the right tab goes back to button 1. The checkbox is ticked with
            ' optionenSetzen raised, so handlers that test the flag do not treat the programmatic
            ' change as a user action.
            tab.selectButtonRechts(1)
            prg.optionenSetzen = True
            formmain.CheckBoxBildLaden.Checked = True
            prg.optionenSetzen = False
        End If

        ' Repaints even when the click hit no valid clip art.
        anzeige.paint()
    End Sub

    Private Sub PictureBoxClipping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxClipping.Click
    End Sub
    ''' <summary>
    ''' Draws one 48-pixel cell per clipping path in a vertical column. The selected frame's current
    ''' clipPath is drawn in green, the others in yellow to red.
    ''' </summary>
    Private Sub PictureBoxClipping_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxClipping.Paint
        ' Zoomfaktor
        Const index As Integer = 48
        ' Graphic Path
        Dim path As Drawing2D.GraphicsPath
        ' Matrix
        Dim mtx As New Drawing2D.Matrix()
        Dim brushGray As System.Drawing.SolidBrush
        Dim penLine As Pen

        Dim color1, color2 As System.Drawing.Color
        brushGray = New SolidBrush(Color.LightGray)
        penLine = New Pen(Color.LightGray)
        penLine.Width = 3

        Dim rectF As RectangleF
        rectF.X = 0
        rectF.Y = 0
        rectF.Width = 48
        rectF.Height = 48
        For i As Integer = 1 To prg.countClipPath
            If rahmen_select.clipPath = i Then
                color1 = Color.LightGreen
                color2 = Color.DarkGreen
            Else
                color1 = Color.Yellow
                color2 = Color.Red
            End If
            ' A new gradient brush is made for each cell so the diagonal gradient follows that
            ' cell's rectangle; the brush and pen are disposed at the end of each pass.
            Dim brushL = New LinearGradientBrush(rectF, color1, color2, LinearGradientMode.ForwardDiagonal)
            Dim penFild As New System.Drawing.Pen(Color.Black)
            penFild.Width = 2
            penFild.Brush = brushL

            ' Schatten
            path = CType((prg.pathClip(i)).Clone, GraphicsPath)
            mtx.Reset()
            mtx.Translate(rectF.X + 8, rectF.Y + 8)
            ' Scale (48 - 8) / 100 = 0.4 maps a path 100 units wide to 40 pixels. The shadow is
            ' offset by 8 pixels and the coloured shape by 4, so the grey shadow shows 4 pixels
            ' down and to the right.
            mtx.Scale(CSng((index - 8) / 100), CSng(index - 8) / 100)
            path.Transform(mtx)
            e.Graphics.FillPath(brushGray, path)
            e.Graphics.DrawPath(penLine, path)
            path.Dispose()

            ' Frame
            path = CType((prg.pathClip(i)).Clone, GraphicsPath)
            mtx.Reset()
            mtx.Translate(rectF.X + 4, rectF.Y + 4)
            mtx.Scale(CSng((index - 8) / 100), CSng(index - 8) / 100)
            path.Transform(mtx)
            e.Graphics.FillPath(brushL, path)
            e.Graphics.DrawPath(penFild, path)
            path.Dispose()

            brushL.Dispose()
            penFild.Dispose()

            ' The next cell starts 48 pixels lower, matching the row calculation in
            ' PictureBoxClipping_MouseDown.
            rectF.Y += 48
        Next
        mtx.Dispose()
        brushGray.Dispose()
        penLine.Dispose()
    End Sub

    ''' <summary>
    ''' Moving the slider sets the clip percentage of every selected frame, adding one undo entry
    ''' per frame before its change. It is ignored while optionenSetzen is set, so programmatic
    ''' slider updates change nothing.
    ''' </summary>
    Private Sub TrackBarClipping_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarClipping.Scroll
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                    rahmen(i).clipProzente = TrackBarClipping.Value
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same row calculation as the clip-art strip: index = e.Y \ 48 + 1 for clicks inside
    ''' the 48-pixel column. Each selected frame gets that clip path after an undo entry; then the
    ''' display and this strip are redrawn so the green highlight moves.
    ''' </summary>
    Private Sub PictureBoxClipping_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxClipping.MouseDown
        Dim index, iv As Integer

        If e.X < 48 And e.X > 0 And e.Y > 0 Then
            index = CInt(e.X \ 48) + CInt(e.Y \ 48) + 1
        End If

        If index >= 0 And index <= prg.countClipPath Then
            For i As Integer = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                    rahmen(i).clipPath = index

                End If
            Next
            anzeige.paint()
            PictureBoxClipping.Refresh()
        End If
    End Sub
    Private Sub PictureBoxClipPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxClipPosition.Click
    End Sub
    ''' <summary>
    ''' Draws a 3 by 3 grid of 12-pixel cells on a gradient background, all using prg.path(21). The
    ''' cell equal to the selected frame's clipPosition is green.
    ''' </summary>
    Private Sub PictureBoxClipPosition_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxClipPosition.Paint

        Dim brushHG As New LinearGradientBrush(PictureBoxClipPosition.DisplayRectangle, design.OptionenColor1, design.OptionenColor2, LinearGradientMode.Horizontal)
        e.Graphics.FillRectangle(brushHG, PictureBoxClipPosition.DisplayRectangle)
        brushHG.Dispose()

        ' Zoomfaktor
        Const index As Integer = 12
        ' Graphic Path
        Dim path As Drawing2D.GraphicsPath
        ' Matrix
        Dim mtx As New Drawing2D.Matrix()
        Dim brushGray As System.Drawing.SolidBrush
        Dim penLine As Pen

        Dim color1, color2 As System.Drawing.Color
        brushGray = New SolidBrush(Color.LightGray)
        penLine = New Pen(Color.LightGray)
        penLine.Width = 3

        Dim rectF As RectangleF
        rectF.X = 0
        rectF.Y = 0
        rectF.Width = 12
        rectF.Height = 12
        For i As Integer = 1 To 9
            If rahmen_select.clipPosition = i Then
                color1 = Color.LightGreen
                color2 = Color.DarkGreen
            Else
                color1 = Color.Yellow
                color2 = Color.Red
            End If
            Dim brushL = New LinearGradientBrush(rectF, color1, color2, LinearGradientMode.ForwardDiagonal)
            Dim penFild As New System.Drawing.Pen(Color.Black)
            penFild.Width = 2
            penFild.Brush = brushL

            ' Schatten
            path = CType((prg.path(21)).Clone, GraphicsPath)
            mtx.Reset()
            mtx.Translate(rectF.X + 4, rectF.Y + 4)
            ' Scale (12 - 4) / 100 = 0.08 makes a 100-unit path 8 pixels across; shadow offset 4
            ' and shape offset 2 give a 2-pixel shadow.
            mtx.Scale(CSng((index - 4) / 100), CSng(index - 4) / 100)
            path.Transform(mtx)
            e.Graphics.FillPath(brushGray, path)
            e.Graphics.DrawPath(penLine, path)
            path.Dispose()

            ' Frame
            path = CType((prg.path(21)).Clone, GraphicsPath)
            mtx.Reset()
            mtx.Translate(rectF.X + 2, rectF.Y + 2)
            mtx.Scale(CSng((index - 4) / 100), CSng(index - 4) / 100)
            path.Transform(mtx)
            e.Graphics.FillPath(brushL, path)
            e.Graphics.DrawPath(penFild, path)
            path.Dispose()
            brushL.Dispose()
            penFild.Dispose()

            ' Cells advance 12 pixels to the right. Once X passes 30 (after 0, 12 and 24 it
            ' reaches 36), it wraps to 0 on the next row, giving three columns by three rows for
            ' the nine positions.
            rectF.X += 12
            If rectF.X > 30 Then
                rectF.X = 0
                rectF.Y += 12
            End If
        Next
        mtx.Dispose()
        brushGray.Dispose()
        penLine.Dispose()
    End Sub
    Private Sub PictureBoxClipPosition_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxClipPosition.MouseDown
        Dim index, iv As Integer

        ' Maps a click to positions 1 to 9 in row-major order using 13-pixel steps: index = e.X \
        ' 13 + (e.Y \ 13) * 3 + 1, e.g. X 20, Y 30 gives 1 + 6 + 1 = 8.
        If e.X < 40 And e.X > 0 And e.Y > 0 Then
            index = CInt(e.X \ 13) + CInt(e.Y \ 13) * 3 + 1
        End If

        If index >= 0 And index <= 9 Then
            For i As Integer = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                    rahmen(i).clipPosition = index
                End If
            Next
            anzeige.paint()
            PictureBoxClipPosition.Refresh()
        End If
    End Sub

    Private Sub PanelCliparts_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelCliparts.Paint

    End Sub
    Private Sub PanelCliparts_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelCliparts.MouseWheel
    End Sub
    Private Sub PictureBoxBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxBackground.Click

    End Sub
    Private Sub PictureBoxBackground_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxBackground.Paint

    End Sub
    ''' <summary>
    ''' Replaces the current page's "Hintergrund" frame and its form with copies of background
    ''' template index, keeping the old frame's id, page, position and size.
    ''' </summary>
    Private Sub PictureBoxBackground_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxBackground.MouseDown
        Dim index, iv As Integer

        If e.X < 48 And e.X > 0 And e.Y > 0 Then
            index = CInt(e.X \ 48) + CInt(e.Y \ 48) + 1
        End If

        If index > 0 And index <= prg.countHintergründe Then
            Dim exist As Boolean = False
            If Not prg.optionenSetzen Then
                ' The loop repeats until a pass finds a background frame; if none exists,
                ' addHintergrund is called and the next pass styles what it finds.
                While Not exist
                    For i As Integer = 1 To ClassRahmen.count
                        If rahmen(i).key = "Hintergrund" And rahmen(i).idSeite = ClassSeite.index Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                            exist = True
                            ' Position, size, id, page and form index are saved first, because the
                            ' copies below overwrite the whole frame and form with the template's
                            ' values.
                            Dim x, y, b, h As Single
                            Dim id, idSeite, idForm As Integer
                            x = rahmen(i).x
                            y = rahmen(i).y
                            b = rahmen(i).breite
                            h = rahmen(i).höhe
                            id = rahmen(i).id
                            idSeite = rahmen(i).idSeite
                            idForm = formen(0).getIndex(rahmen(i).id)
                            ' The form slot keeps its place in formen but receives a copy of the
                            ' template, then gets the frame's id back so getIndex still finds it.
                            formen(idForm) = formen(0).copy(prg.FormHintergrund(index))
                            formen(idForm).id = id

                            rahmen(i) = rahmen(0).copy(prg.RahmenHintergrund(index))
                            rahmen(i).id = id
                            rahmen(i).idSeite = idSeite
                            rahmen(i).x = x
                            rahmen(i).y = y
                            rahmen(i).breite = b
                            rahmen(i).höhe = h
                            rahmen(i).sichtbar = True
                            ' The background is made unselectable and immovable. Its key is
                            ' restored so later lookups by "Hintergrund" still match.
                            rahmen(i).seleketierbar = False
                            rahmen(i).verschiebbar = False
                            rahmen(i).key = "Hintergrund"
                            formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = True
                            rahmen(i).selektiere()
                        End If
                    Next
                    If Not exist Then
                        seite(ClassSeite.index).addHintergrund()
                    End If
                End While
                anzeige.paint()
            End If

            ' Ticks the background checkbox with optionenSetzen raised so handlers guarded by the
            ' flag ignore the change.
            prg.optionenSetzen = True
            formmain.CheckBoxHintergrundAnzeigen.Checked = True
            prg.optionenSetzen = False
        End If
    End Sub

    ''' <summary>
    ''' Only for a selected frame of type Form: stores a copy of the frame and its form as a new
    ''' background template, then writes the templates. The frame variant below follows the same
    ''' steps.
    ''' </summary>
    Private Sub MenuItemAdminBackgroundSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAdminBackgroundSave.Click
        If ClassRahmen.selektiertRahmen Then
            If rahmen(ClassRahmen.index).typ = ClassRahmen.MyRahmentyp.Form Then
                prg.addBackgrounds(rahmen(0).copy(rahmen(ClassRahmen.index)), formen(0).copy(formen(formen(0).getIndex(rahmen(ClassRahmen.index).id))))
                prg.saveVorlagen()
            End If
        End If
    End Sub
    Private Sub MenuItemAdminFrameSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAdminFrameSave.Click
        If ClassRahmen.selektiertRahmen Then
            If rahmen(ClassRahmen.index).typ = ClassRahmen.MyRahmentyp.Form Then
                prg.addFrames(rahmen(0).copy(rahmen(ClassRahmen.index)), formen(0).copy(formen(formen(0).getIndex(rahmen(ClassRahmen.index).id))))
                prg.saveVorlagen()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Font templates need a selected frame of type Schrift and copy its schrift entry instead of a
    ''' form.
    ''' </summary>
    Private Sub MenuItemAdminFontSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAdminFontSave.Click
        If ClassRahmen.selektiertRahmen Then
            If rahmen(ClassRahmen.index).typ = ClassRahmen.MyRahmentyp.Schrift Then
                prg.addFonts(rahmen(0).copy(rahmen(ClassRahmen.index)), schrift(0).copy(schrift(schrift(0).getIndex(rahmen(ClassRahmen.index).id))))
                prg.saveVorlagen()
            End If
        End If
    End Sub

    Private Sub PictureBoxFrame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFrame.Click
    End Sub
    ''' <summary>
    ''' Works like the background strip, but for the page's "Frame" frame and the frame templates.
    ''' The whole handler, including the checkbox update, is skipped while optionenSetzen is set.
    ''' </summary>
    Private Sub PictureBoxFrame_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxFrame.MouseDown
        Dim index, iv As Integer
        If e.X < 48 And e.X > 0 And e.Y > 0 Then
            index = CInt(e.X \ 48) + CInt(e.Y \ 48) + 1
        End If

        If index > 0 And index <= prg.countFrames And Not prg.optionenSetzen Then
            Dim exist As Boolean = False
            While Not exist
                For i As Integer = 1 To ClassRahmen.count
                    If rahmen(i).key = "Frame" And rahmen(i).idSeite = ClassSeite.index Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        exist = True
                        Dim x, y, b, h As Single
                        Dim id, idSeite, idForm As Integer
                        x = rahmen(i).x
                        y = rahmen(i).y
                        b = rahmen(i).breite
                        h = rahmen(i).höhe
                        id = rahmen(i).id
                        idSeite = rahmen(i).idSeite
                        idForm = formen(0).getIndex(rahmen(i).id)
                        formen(idForm) = formen(0).copy(prg.FormFrame(index))
                        formen(idForm).id = id

                        rahmen(i) = rahmen(0).copy(prg.RahmenFrame(index))
                        rahmen(i).idSeite = idSeite
                        rahmen(i).id = id
                        rahmen(i).x = x
                        rahmen(i).y = y
                        rahmen(i).breite = b
                        rahmen(i).höhe = h
                        rahmen(i).sichtbar = True
                        rahmen(i).seleketierbar = False
                        rahmen(i).verschiebbar = False
                        rahmen(i).key = "Frame"

                        formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = True

                        rahmen(i).selektiere()
                    End If
                Next
                If Not exist Then
                    seite(ClassSeite.index).addUmrahmung()
                End If
            End While
            prg.optionenSetzen = True
            formmain.CheckBoxRahmenAnzeigen.Checked = True
            prg.optionenSetzen = False
            anzeige.paint()
        End If
    End Sub
    Private Sub PictureBoxFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFont.Click
    End Sub
    ''' <summary>
    ''' Applies font template idx to the current page's "Text" frame, calling addText first if the
    ''' page has none. It keeps the entry's id, Size, alignment, line alignment, text, dataBind and
    ''' dataTable.
    ''' </summary>
    Private Sub PictureBoxFont_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxFont.MouseDown
        Dim idx, iv As Integer

        If e.X < 48 And e.X > 0 And e.Y > 0 Then
            idx = CInt(e.X \ 48) + CInt(e.Y \ 48) + 1
        End If


        If idx > 0 And idx <= prg.countFonts Then
            Dim exist As Boolean = False
            If Not prg.optionenSetzen Then
                While Not exist
                    For i As Integer = 1 To ClassRahmen.count
                        If rahmen(i).key = "Text" And rahmen(i).idSeite = ClassSeite.index Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                            exist = True
                            Dim x, y, b, h As Single
                            Dim id, idSeite, idSchr, alignment, lineAlignment, Size As Integer
                            Dim strTextgröße As String
                            x = rahmen(i).x
                            y = rahmen(i).y
                            b = rahmen(i).breite
                            h = rahmen(i).höhe
                            id = rahmen(i).id
                            ' These values are read before the copy because schrift(0).copy
                            ' replaces the whole entry; the StringFormat only carries the two
                            ' alignment values across.
                            idSchr = schrift(0).getIndex(rahmen(i).id)
                            idSeite = schrift(idSchr).dataBind
                            alignment = schrift(idSchr).dataTable
                            Size = schrift(idSchr).Size
                            Dim formatF As New StringFormat
                            strTextgröße = schrift(idSchr).text
                            formatF.Alignment = schrift(idSchr).StringformatAlignment
                            formatF.LineAlignment = schrift(idSchr).StringformatLinealignment

                            ' After the copy, the saved values are written back, so only the
                            ' template's other style settings take effect.
                            schrift(idSchr) = schrift(0).copy(prg.Font(idx))
                            schrift(idSchr).id = id

                            schrift(idSchr).Size = Size
                            schrift(idSchr).StringformatAlignment = formatF.Alignment
                            schrift(idSchr).StringformatLinealignment = formatF.LineAlignment

                            schrift(idSchr).dataBind = idSeite
                            schrift(idSchr).dataTable = alignment
                            schrift(idSchr).text = strTextgröße

                            rahmen(i).selektiere()
                            anzeige.paint()
                        End If
                    Next
                    If Not exist Then
                        seite(ClassSeite.index).addText()
                    End If
                End While
            End If
            anzeige.paint()

            ' Ticks the text checkbox with optionenSetzen raised, as the other strips do.
            prg.optionenSetzen = True
            formmain.CheckBoxTextanzeigen.Checked = True
            prg.optionenSetzen = False

        End If
    End Sub

    Private Sub LinkLabelGrafikpaket_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelGrafikpaket.LinkClicked
        MenuItemGrafikpaket.PerformClick()
    End Sub
    ''' <summary>
    ''' Opens the download page with the system's default handler; any failure to start it is caught
    ''' and ignored.
    ''' </summary>
    Private Sub MenuItemGrafikpaket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGrafikpaket.Click
        Try
            System.Diagnostics.Process.Start("http://www.vendor.example/steuerung.aspx?seite=download&programm=Grafikpakt")
        Catch
        End Try
    End Sub
    Private Sub LinkLabelOrder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelOrder.LinkClicked
        MenuItemBestellen.PerformClick()
    End Sub
    Private Sub LinkLabelVerbesserungsvorschlag_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelVerbesserungsvorschlag.LinkClicked
        MenuItemMeinung.PerformClick()
    End Sub
    ''' <summary>
    ''' Starts a mail message whose subject holds the localized program name and version; errors
    ''' from Process.Start are swallowed.
    ''' </summary>
    Private Sub MenuItemMeinung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMeinung.Click
        Try
            System.Diagnostics.Process.Start("mailto:info@vendor.example?subject=Fehlermeldung: " & sprache.GetString(sf.ProgrammName) & " " & sf.ProgrammVersion)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the zoom or page-number box clears it so a new value can be typed from scratch.
    ''' </summary>
    Private Sub TextBoxZoom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxZoom.MouseDown
        TextBoxZoom.Text = ""
    End Sub
    Private Sub TextBoxSeitenzahl_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxSeitenzahl.MouseDown
        TextBoxSeitenzahl.Text = ""
    End Sub

    ''' <summary>
    ''' The database editor is shown modally, so the main form waits until it closes.
    ''' </summary>
    Private Sub MenuItemDatabaseEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDatabaseEdit.Click
        Dim FrmDatabase As New FrmDatabase
        FrmDatabase.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each insert item puts a placeholder "#word#" at the caret of formSchrift's text box. The
    ''' word comes from the current language via sprache.GetString, and the caret position is read
    ''' before Text is reassigned.
    ''' </summary>
    Private Sub MenuItemInsDatum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInsDatum.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#" & sprache.GetString("Datum") & "#")
    End Sub
    Private Sub MenuItemInsZeit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInsZeit.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#" & sprache.GetString("Zeit") & "#")
    End Sub
    Private Sub MenuItemInsTag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInsTag.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#" & sprache.GetString("Tag") & "#")
    End Sub
    Private Sub MenuItemInsMonat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInsMonat.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#" & sprache.GetString("Monat") & "#")
    End Sub
    Private Sub MenuItemInsJahr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInsJahr.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#" & sprache.GetString("Jahr") & "#")
    End Sub
    Private Sub MenuItemInsWochentag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInsWochentag.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#" & sprache.GetString("Wochentag") & "#")
    End Sub
    Private Sub MenuItemInsSeriennummer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInsSeriennummer.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#" & sprache.GetString("Seriennummer") & "#")
    End Sub

    ''' <summary>
    ''' Data-field placeholders use "#Data" plus a column name. Columns(n) needs the first table of
    ''' prg.dataset to have more than n columns, so MenuItemIns4 needs at least five.
    ''' </summary>
    Private Sub MenuItemIns0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns0.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(0).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns1.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(1).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns2.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(2).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns3.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(3).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns4.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(4).ColumnName & "#")
    End Sub


End Class
