' Handles the main form's menu, toolbar, link-label and keyboard events. These switch insert
' modes, move, align and reorder selected frames, toggle grid display and snapping, delete, and
' copy selected frames into the program's own clipboard list. The insert-mode handlers keep three
' things in step: the menu check marks, the pushed states of the ToolBarInsert buttons and
' prg.einfügen. Button 0 is pushed whenever no insert mode is active. Frame handlers loop over
' rahmen(1) to rahmen(ClassRahmen.count) and act on frames whose selektiert flag is set, then
' repaint through anzeige.paint. Collection-wide work goes through rahmen(0), and many link labels
' and context items forward to a menu item with PerformClick, so each action's logic lives in a
' single handler.
#Region "Imports"

Imports Microsoft.Win32

#End Region

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Toggles text insert mode, which maps to toolbar button 1. Checking it unchecks the four
    ''' other insert items, so at most one insert item is checked after any of these handlers runs.
    ''' </summary>
    Private Sub MenuItemSchriftEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSchriftEinfügen.Click
        If Not MenuItemSchriftEinfügen.Checked Then
            MenuItemSchriftEinfügen.Checked = True
            MenuItemBildEinfügen.Checked = False
            MenuItemFormEinfügen.Checked = False
            MenuItemKalender.Checked = False
            MenuItemRTFEinfügen.Checked = False
            prg.einfügen = True
            ' Selection is cleared before the paint, so the repaint already shows the page without
            ' selected frames while insert mode is on.
            rahmen(0).selektierenAlleAus()

            anzeige.paint()

            ' The mode button is pressed and the other mode buttons released before button 0 is
            ' released, so switching from another mode leaves only this one pressed.
            ToolBarInsert.Buttons(2).Pushed = False
            ToolBarInsert.Buttons(3).Pushed = False
            ToolBarInsert.Buttons(4).Pushed = False
            ToolBarInsert.Buttons(1).Pushed = True

            If ToolBarInsert.Buttons(0).Pushed Then
                ToolBarInsert.Buttons(0).Pushed = False
            End If
        Else
            ' Turning the mode off leaves no insert mode active, which the toolbar shows by
            ' pushing button 0. Only this mode's button needs releasing, because the others were
            ' released when this mode was switched on.
            ToolBarInsert.Buttons(0).Pushed = True
            ToolBarInsert.Buttons(1).Pushed = False
            MenuItemSchriftEinfügen.Checked = False
            prg.einfügen = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles shape insert mode on toolbar button 3. The calendar handler below pushes and
    ''' releases the same button 3, so the toolbar alone does not distinguish these two modes.
    ''' </summary>
    Private Sub MenuItemFormEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemFormEinfügen.Click
        If Not MenuItemFormEinfügen.Checked Then
            MenuItemSchriftEinfügen.Checked = False

            ToolBarInsert.Buttons(1).Pushed = False
            ToolBarInsert.Buttons(2).Pushed = False
            ToolBarInsert.Buttons(4).Pushed = False
            ToolBarInsert.Buttons(3).Pushed = True

            If ToolBarInsert.Buttons(0).Pushed Then
                ToolBarInsert.Buttons(0).Pushed = False
            End If

            If MenuItemBildEinfügen.Checked Then
                MenuItemBildEinfügen.Checked = False
            End If

            If Not MenuItemFormEinfügen.Checked Then
                MenuItemFormEinfügen.Checked = True
            End If

            If MenuItemKalender.Checked Then
                MenuItemKalender.Checked = False
            End If

            If MenuItemRTFEinfügen.Checked Then
                MenuItemRTFEinfügen.Checked = False
            End If

            ' As in every insert handler, prg.einfügen is set only on the switch-on path and
            ' cleared on the switch-off path, so it stays true while switching directly from one
            ' mode to another.
            prg.einfügen = True
            rahmen(0).selektierenAlleAus()

            anzeige.paint()
        Else
            MenuItemFormEinfügen.Checked = False
            ToolBarInsert.Buttons(0).Pushed = True
            ToolBarInsert.Buttons(3).Pushed = False
            prg.einfügen = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles image insert mode on toolbar button 2. The sequence is the same as the text handler,
    ''' except that the repaint runs before the toolbar buttons are updated.
    ''' </summary>
    Private Sub MenuItemBildEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBildEinfügen.Click
        If Not MenuItemBildEinfügen.Checked Then
            MenuItemSchriftEinfügen.Checked = False
            MenuItemBildEinfügen.Checked = True
            MenuItemFormEinfügen.Checked = False
            MenuItemKalender.Checked = False
            MenuItemRTFEinfügen.Checked = False
            prg.einfügen = True
            rahmen(0).selektierenAlleAus()
            anzeige.paint()

            ToolBarInsert.Buttons(1).Pushed = False
            ToolBarInsert.Buttons(3).Pushed = False
            ToolBarInsert.Buttons(4).Pushed = False
            If Not ToolBarInsert.Buttons(2).Pushed Then
                ToolBarInsert.Buttons(2).Pushed = True
            End If

            If ToolBarInsert.Buttons(0).Pushed Then
                ToolBarInsert.Buttons(0).Pushed = False
            End If
        Else
            MenuItemBildEinfügen.Checked = False
            ToolBarInsert.Buttons(0).Pushed = True
            ToolBarInsert.Buttons(2).Pushed = False
            prg.einfügen = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles calendar insert mode. It pushes toolbar button 3, the same button the shape mode
    ''' uses.
    ''' </summary>
    Private Sub MenuItemKalender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemKalender.Click
        If Not MenuItemKalender.Checked Then
            MenuItemSchriftEinfügen.Checked = False
            MenuItemBildEinfügen.Checked = False
            MenuItemFormEinfügen.Checked = False
            MenuItemKalender.Checked = True
            MenuItemRTFEinfügen.Checked = False
            prg.einfügen = True
            rahmen(0).selektierenAlleAus()
            anzeige.paint()

            ToolBarInsert.Buttons(1).Pushed = False
            ToolBarInsert.Buttons(2).Pushed = False
            ToolBarInsert.Buttons(4).Pushed = False
            ToolBarInsert.Buttons(3).Pushed = True

            If ToolBarInsert.Buttons(0).Pushed Then
                ToolBarInsert.Buttons(0).Pushed = False
            End If
        Else
            MenuItemKalender.Checked = False
            ToolBarInsert.Buttons(0).Pushed = True
            ToolBarInsert.Buttons(3).Pushed = False
            prg.einfügen = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles RTF insert mode on toolbar button 4, the last of the insert buttons 1 to 4.
    ''' </summary>
    Private Sub MenuItemRTFEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemRTFEinfügen.Click
        If Not MenuItemRTFEinfügen.Checked Then
            MenuItemSchriftEinfügen.Checked = False
            MenuItemBildEinfügen.Checked = False
            MenuItemFormEinfügen.Checked = False
            MenuItemKalender.Checked = False
            MenuItemRTFEinfügen.Checked = True
            prg.einfügen = True
            rahmen(0).selektierenAlleAus()
            anzeige.paint()
            ToolBarInsert.Buttons(1).Pushed = False
            ToolBarInsert.Buttons(2).Pushed = False
            ToolBarInsert.Buttons(3).Pushed = False
            ToolBarInsert.Buttons(4).Pushed = True
            If ToolBarInsert.Buttons(0).Pushed Then
                ToolBarInsert.Buttons(0).Pushed = False
            End If
        Else
            MenuItemRTFEinfügen.Checked = False
            ToolBarInsert.Buttons(0).Pushed = True
            ToolBarInsert.Buttons(4).Pushed = False
            prg.einfügen = False
        End If
    End Sub

    ''' <summary>
    ''' Progress of the Shift+F12 then Shift+F11 key sequence. Value 1 means Shift+F12 was the last
    ''' key; 0 means no sequence is in progress. It is a field so that it survives between KeyDown
    ''' events.
    ''' </summary>
    Private adminSchritt As Integer

    Private Sub FrmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The admin menu item appears only for Shift+F11 directly after Shift+F12; Shift+F12 sets
        ' adminSchritt to 1, and any other key press except Shift itself (pressed again for F11)
        ' falls into the Else below and resets the sequence.
        If e.KeyCode = Windows.Forms.Keys.F11 And e.Shift And adminSchritt = 1 Then
            MenuItemAdmin.Visible = True
        ElseIf e.KeyCode <> Windows.Forms.Keys.ShiftKey Then
            adminSchritt = 0
        End If
        ' Everything below is skipped while prg.textEingabeAktiv is set, so arrows, Delete and
        ' Escape reach text input instead of moving frames. The admin check and reset above still
        ' run during text input.
        If Not prg.textEingabeAktiv Then
            ' The reset above runs first for every key, F12 included, and only then is the step
            ' set to 1. With the opposite order, the reset would immediately undo the arming.
            If e.KeyCode = Windows.Forms.Keys.F12 Then
                If e.Shift = True Then
                    adminSchritt = 1
                End If
            ElseIf e.KeyCode = Windows.Forms.Keys.Escape Then
                rahmen(0).selektierenAlleAus()

                anzeige.paint()
            ElseIf e.KeyCode = Windows.Forms.Keys.ControlKey Then
                ' Marks Ctrl as held. FrmMain_KeyUp clears the flag on the release of any key, not
                ' only Ctrl.
                strg = True
            ElseIf e.KeyCode = Keys.Delete Then
                If Not prg.textEingabeAktiv Then
                    ' Routing Delete through the menu item means the calendar confirmation in
                    ' MenuItemLöschen_Click applies to keyboard deletion as well.
                    MenuItemLöschen.PerformClick()
                End If
            ElseIf e.KeyCode = Keys.Down Then
                ' Each selected frame moves down by prg.InchWert per key press. A frame moves only
                ' if y2 + 1 still fits the current page's height, so a frame at the bottom edge
                ' stays put while other selected frames still move. The test uses
                ' seite(ClassSeite.index), not the frame's own idSeite.
                If ClassRahmen.selektiertRahmen = True Then
                    Dim i As Integer
                    For i = 1 To ClassRahmen.count
                        If rahmen(i).selektiert Then
                            If rahmen(i).y2 + 1 <= seite(ClassSeite.index).höhe Then
                                rahmen(i).y += 1 * prg.InchWert
                            End If
                        End If
                    Next
                    anzeige.paint()
                End If
            ElseIf e.KeyCode = Keys.Up Then
                ' Moves selected frames up by prg.InchWert. Each frame is tested on its own, so a
                ' frame already at y = 0 stays while the rest move.
                If ClassRahmen.selektiertRahmen = True Then
                    Dim i As Integer
                    For i = 1 To ClassRahmen.count
                        If rahmen(i).selektiert Then
                            If rahmen(i).y - 1 >= 0 Then
                                rahmen(i).y -= 1 * prg.InchWert
                            End If
                        End If
                    Next
                    anzeige.paint()
                End If
            ElseIf e.KeyCode = Keys.Right Then
                ' Moves selected frames right. The limit is x2 + 1 against the width of the
                ' current page.
                If ClassRahmen.selektiertRahmen = True Then
                    Dim i As Integer
                    For i = 1 To ClassRahmen.count
                        If rahmen(i).selektiert Then
                            If rahmen(i).x2 + 1 <= seite(ClassSeite.index).breite Then
                                rahmen(i).x += 1 * prg.InchWert
                            End If
                        End If
                    Next
                    anzeige.paint()
                End If
            ElseIf e.KeyCode = Keys.Left Then
                ' Moves selected frames left, and only those whose x - 1 is still at least 0.
                If ClassRahmen.selektiertRahmen = True Then
                    Dim i As Integer
                    For i = 1 To ClassRahmen.count
                        If rahmen(i).selektiert Then
                            If rahmen(i).x - 1 >= 0 Then
                                rahmen(i).x -= 1 * prg.InchWert
                            End If
                        End If
                    Next
                    anzeige.paint()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The four z-order link labels only forward to the matching MenuItemPos items, so the order
    ''' logic exists only in those handlers.
    ''' </summary>
    Private Sub LinkLabelVordergrund_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelVordergrund.LinkClicked
        MenuItemPosVordergrund.PerformClick()
    End Sub

    Private Sub LinkLabelHintergrund_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHintergrund.LinkClicked
        MenuItemPosHintergrund.PerformClick()
    End Sub

    Private Sub LinkLabelEinsvorne_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEinsvorne.LinkClicked
        MenuItemPosEinsvor.PerformClick()
    End Sub

    Private Sub LinkLabelEinshinten_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEinshinten.LinkClicked
        MenuItemPosEinsHinten.PerformClick()
    End Sub

    ''' <summary>
    ''' Any key release clears strg, so releasing another key while Ctrl is still down also reports
    ''' Ctrl as not held.
    ''' </summary>
    Private Sub FrmMain_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        strg = False
    End Sub


    ''' <summary>
    ''' The z-order changes act on the selection through rahmen(0) and record no undo entry here.
    ''' Unlike the alignment handlers, they do not call rahmen(0).optionen afterwards.
    ''' </summary>
    Private Sub MenuItemPosVordergrund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosVordergrund.Click
        rahmen(0).bringToFront()
        anzeige.paint()
    End Sub

    Private Sub MenuItemPosHintergrund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosHintergrund.Click
        rahmen(0).bringToBack()
        anzeige.paint()
    End Sub

    Private Sub MenuItemPosEinsvor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosEinsvor.Click
        rahmen(0).bringForward()
        anzeige.paint()
    End Sub

    Private Sub MenuItemPosEinsHinten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosEinsHinten.Click
        rahmen(0).bringBackward()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Aligns every selected frame to the left margin. The undo entry for each frame is added
    ''' before its coordinate changes, so the entry can hold the old position.
    ''' </summary>
    Private Sub MenuItemPosLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosLinks.Click
        'linksbündig

        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)

                ' The margin comes from the frame's own page through idSeite, not from the page
                ' currently shown.
                rahmen(i).x = seite(rahmen(i).idSeite).randlinks
            End If
        Next
        Anzeige.paint()
        rahmen(0).optionen()
    End Sub

    ''' <summary>
    ''' Sets each selected frame's right edge x2 to the page width minus the right margin. For
    ''' example, breite 210 and randrechts 10 give x2 = 200.
    ''' </summary>
    Private Sub MenuItemPosRechts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosRechts.Click
        'rechtsbündig
        Dim i As Integer
        Dim b As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                b = seite(rahmen(i).idSeite).breite - seite(rahmen(i).idSeite).randrechts
                rahmen(i).x2 = b
            End If
        Next

        Anzeige.paint()
        ' optionen runs after the repaint, once for the whole selection rather than per frame.
        rahmen(0).optionen()
    End Sub

    ''' <summary>
    ''' Sets y of each selected frame to the top margin of that frame's page.
    ''' </summary>
    Private Sub MenuItemPosOben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosOben.Click
        'oben

        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                rahmen(i).y = seite(rahmen(i).idSeite).randoben
            End If
        Next
        Anzeige.paint()
        rahmen(0).optionen()
    End Sub

    ''' <summary>
    ''' Bottom alignment. A frame inside a group (idGruppenRahmen &gt; 0) gets y2 equal to the group
    ''' frame's height, looked up by id through getIndex. Any other frame gets the page height minus
    ''' the bottom margin, so höhe 297 and randunten 15 give y2 = 282.
    ''' </summary>
    Private Sub MenuItemPosUnten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosUnten.Click
        'unten
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).selektiert Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)

                    If rahmen(i).idGruppenRahmen > 0 Then
                        rahmen(i).y2 = rahmen(rahmen(0).getIndex(rahmen(i).idGruppenRahmen)).höhe
                    Else
                        rahmen(i).y2 = seite(rahmen(i).idSeite).höhe - seite(rahmen(i).idSeite).randunten
                    End If
                End If
            End If
        Next

        Anzeige.paint()
        rahmen(0).optionen()
    End Sub

    ''' <summary>
    ''' Centres selected frames vertically within the group frame's height if grouped, otherwise
    ''' within the page height. The inner repeat of the selektiert test always holds inside the
    ''' outer one, so b is always set before it is used.
    ''' </summary>
    Private Sub MenuItemPosVertikal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosVertikal.Click
        'vertikal
        Dim i, b As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).selektiert Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                    If rahmen(i).idGruppenRahmen > 0 Then
                        b = rahmen(rahmen(0).getIndex(rahmen(i).idGruppenRahmen)).höhe
                    Else
                        b = seite(rahmen(i).idSeite).höhe
                    End If
                End If

                ' The / operator yields a Double. For example, b = 297 and a frame height of 100
                ' give 98.5, which is then converted to the type of y on assignment.
                rahmen(i).y = (b - rahmen(i).höhe) / 2
            End If
        Next
        Anzeige.paint()
        rahmen(0).optionen()
    End Sub

    ''' <summary>
    ''' Centres selected frames horizontally using the same group-or-page choice for the available
    ''' width. For example, a page breite of 210 and a frame breite of 50 give x = 80.
    ''' </summary>
    Private Sub MenuItemPosHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPosHorizontal.Click
        'horizontal
        Dim i, b As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).selektiert Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)

                    If rahmen(i).idGruppenRahmen > 0 Then
                        b = rahmen(rahmen(0).getIndex(rahmen(i).idGruppenRahmen)).breite
                    Else
                        b = seite(rahmen(i).idSeite).breite
                    End If
                End If
                rahmen(i).x = (b - rahmen(i).breite) / 2
            End If
        Next
        Anzeige.paint()
        rahmen(0).optionen()
    End Sub

    Private Sub MenuItemAnsichtAktualisieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        anzeige.paint()
    End Sub

    Private Sub LinkLabelUpdate_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelUpdate.LinkClicked
        MenuItemAktualisieren.PerformClick()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        MenuItemHilfe.PerformClick()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        MenuItemHomepage.PerformClick()
    End Sub

    ''' <summary>
    ''' The dialog menu items select right-hand tab buttons by number: position 1, text 2, shape 3,
    ''' border 4, fill 5 and shadow 6. The fill and border numbers do not follow the menu order.
    ''' </summary>
    Private Sub MenuItemDiaPositioin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDiaPositioin.Click
        tab.selectButtonRechts(1)
    End Sub

    Private Sub MenuItemDiaSchrift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDiaSchrift.Click
        tab.selectButtonRechts(2)
    End Sub

    Private Sub MenuItemDiaForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDiaForm.Click
        tab.selectButtonRechts(3)
    End Sub

    Private Sub MenuItemDiaFüllung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDiaFüllung.Click
        tab.selectButtonRechts(5)
    End Sub

    Private Sub MenuItemDiaRand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDiaRand.Click
        tab.selectButtonRechts(4)
    End Sub

    Private Sub MenuItemDiaSchatten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDiaSchatten.Click
        tab.selectButtonRechts(6)
    End Sub

    ''' <summary>
    ''' Flips prg.RasterlinienAnzeigen and then makes both the menu check and ToolBarButtonGrid
    ''' match the new value. This also corrects them if they had fallen out of step.
    ''' </summary>
    Private Sub MenuItemRasterlinien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemRasterlinien.Click
        prg.RasterlinienAnzeigen = Not prg.RasterlinienAnzeigen
        If prg.RasterlinienAnzeigen Then
            MenuItemRasterlinien.Checked = True
            If Not ToolBarButtonGrid.Pushed Then
                ToolBarButtonGrid.Pushed = True
            End If
        Else
            MenuItemRasterlinien.Checked = False
            If ToolBarButtonGrid.Pushed Then
                ToolBarButtonGrid.Pushed = False
            End If
        End If
        Anzeige.paint()
    End Sub

    ''' <summary>
    ''' Snapping to grid lines and snapping to the millimetre grid exclude each other. This handler
    ''' always clears the millimetre option first and then toggles the grid-line option. For
    ''' example, with millimetre snapping on, one click turns it off and turns grid-line snapping
    ''' on.
    ''' </summary>
    Private Sub MenuItemAusrichtenLinien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAusrichtenLinien.Click
        MenuItemAusrichtenMM.Checked = False
        prg.AusrichtenMMRaster = False

        prg.AusrichtenRasterlinien = Not prg.AusrichtenRasterlinien
        If prg.AusrichtenRasterlinien Then
            MenuItemAusrichtenLinien.Checked = True

        Else
            MenuItemAusrichtenLinien.Checked = False
        End If
        Anzeige.paint()
    End Sub

    ''' <summary>
    ''' The mirror of the handler above: it always clears grid-line snapping, then toggles
    ''' millimetre snapping.
    ''' </summary>
    Private Sub MenuItemAusrichtenMM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAusrichtenMM.Click
        MenuItemAusrichtenLinien.Checked = False
        prg.AusrichtenRasterlinien = False

        prg.AusrichtenMMRaster = Not prg.AusrichtenMMRaster
        If prg.AusrichtenMMRaster Then
            MenuItemAusrichtenMM.Checked = True
        Else
            MenuItemAusrichtenMM.Checked = False
        End If
        Anzeige.paint()
    End Sub

    Private Sub MenuItemConVordergrund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MenuItemPosVordergrund.PerformClick()
    End Sub

    Private Sub MenuItemConHintergrund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MenuItemPosHintergrund.PerformClick()
    End Sub

    Private Sub MenuItemConEinsvor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MenuItemPosEinsvor.PerformClick()
    End Sub

    Private Sub MenuItemConEinshinten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MenuItemPosEinsHinten.PerformClick()
    End Sub

    ''' <summary>
    ''' Context-menu delete forwards to MenuItemLöschen, so the calendar confirmation applies there
    ''' too.
    ''' </summary>
    Private Sub MenuItemConlöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConlöschen.Click
        MenuItemLöschen.PerformClick()
    End Sub

    ''' <summary>
    ''' Deletes all selected frames, but first asks once for each selected calendar frame. A single
    ''' "nein" cancels the whole deletion, and later calendars are still asked after such an answer.
    ''' </summary>
    Private Sub MenuItemLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemLöschen.Click
        Dim abbruch As Boolean = False


        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' Only the exact string "nein" counts as refusal. Any other return value from
                ' sf.MSG lets deletion go ahead.
                If sf.MSG("", sprache.GetString("Wirklich löschen"), ClassSFTool.MyMessageBox.Frage) = "nein" Then
                    abbruch = True
                End If
            End If
        Next
        If Not abbruch Then
            ' deleteSelect runs before selektierenAlleAus; in the opposite order, no frame would
            ' still be selected for deletion.
            rahmen(0).deleteSelect()
            rahmen(0).selektierenAlleAus()

            anzeige.paint()
        End If
    End Sub

    Private Sub MenuItemConKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConKopieren.Click
        MenuItemKopieren.PerformClick()
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        MenuItemLöschen.PerformClick()
    End Sub

    ''' <summary>
    ''' Copies the selected frames of the current page. The system clipboard only receives the
    ''' marker string "SF-Rahmen", kept after the application exits because the second argument is
    ''' True. The actual copies go into prg.listClipboard.
    ''' </summary>
    Private Sub MenuItemKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemKopieren.Click
        System.Windows.Forms.Clipboard.SetDataObject("SF-Rahmen", True)
        prg.listClipboard.Clear()
        ' The list is cleared and Einfügen is enabled even when nothing is selected, so a copy
        ' with an empty selection replaces an earlier copy with an empty list.
        MenuItemEinfügen.Enabled = True

        Dim i As Integer
        Dim r As ClassRahmen
        For i = 1 To seite(ClassSeite.index).rahmenAnzahl
            ' Frames are visited in the order of the page's GruppenId entries, 1 to rahmenAnzahl,
            ' and each is found by id through getIndex. That order therefore fixes the order of
            ' frames in the list.
            r = rahmen(rahmen(0).getIndex((seite(ClassSeite.index).GruppenId(i))))

            If r.selektiert Then
                MenuItemEinfügen.Enabled = True
                ToolBarButtonPaste.Enabled = True

                ' The frame copy always comes first, followed by its content entries. Frame types
                ' without a branch below, such as image frames, add only this one entry.
                prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(seite(ClassSeite.index).GruppenId(i)))))

                ' Text, shape and RTF frames add their content found by the frame id.
                If r.typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(r.id))))
                ElseIf r.typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(r.id))))
                ElseIf r.typ = ClassRahmen.MyRahmentyp.RTF Then
                    prg.listClipboard.Add(rtf(0).copy(rtf(rtf(0).getIndex(r.id))))
                ElseIf r.typ = ClassRahmen.MyRahmentyp.Kalender Then
                    ' The calendar object is found by the frame's id, and its id is then used
                    ' again to make the copy.
                    Dim k As ClassKalender = kalender(kalender(0).getIndex(r.id))
                    prg.listClipboard.Add(kalender(0).copy(kalender(kalender(0).getIndex(k.id))))

                    ' A calendar is a flat sequence of parts. After the calendar copy come 15
                    ' frames looked up by the IdRahmen ids, 11 frames looked up by the IdSchrift
                    ' ids, 15 shapes and 11 text objects. With the outer frame, each selected
                    ' calendar adds 54 entries in this fixed order.
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenDatumMontag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenDatumSamstag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenDatumSonntag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenHintergrund))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenKalender))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IDRahmenMonat))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenTagMontag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenTagSamstag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenTagSonntag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenTermin))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenTerminMontag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenTerminSamstag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenTerminSonntag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenTitel))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdRahmenBild))))

                    ' The IdSchrift ids are also looked up among the frames, so each text part of
                    ' a calendar has both a frame and a text object under the same id.
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftTitel))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftDatumMontag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftDatumSamstag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftDatumSonntag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftFeiertag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftMonat))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftTermin))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftWoche))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftWochentagMontag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftWochentagSamstag))))
                    prg.listClipboard.Add(rahmen(0).Copy(rahmen(rahmen(0).getIndex(k.IdSchriftWochentagSonntag))))

                    ' Each IdRahmen part also has a shape stored under the same id, so it is
                    ' copied again from formen in the same order as the frames above.
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenDatumMontag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenDatumSamstag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenDatumSonntag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenHintergrund))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenKalender))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IDRahmenMonat))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenTagMontag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenTagSamstag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenTagSonntag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenTermin))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenTerminMontag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenTerminSamstag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenTerminSonntag))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenTitel))))
                    prg.listClipboard.Add(formen(0).Copy(formen(formen(0).GetIndex(k.IdRahmenBild))))

                    ' The text objects follow in a different order from the IdSchrift frames
                    ' above: here the title comes last instead of first.
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftDatumMontag))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftDatumSamstag))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftDatumSonntag))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftFeiertag))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftMonat))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftTermin))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftWoche))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftWochentagMontag))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftWochentagSamstag))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftWochentagSonntag))))
                    prg.listClipboard.Add(schrift(0).copy(schrift(schrift(0).getIndex(k.IdSchriftTitel))))

                    k = Nothing
                End If

            End If
            r = Nothing
        Next
    End Sub
End Class
