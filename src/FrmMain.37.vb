' Handles the main form's rotation menu items and its quick links, all working on the shared
' arrays rahmen, formen, schrift and kalender. The rotation handlers change drehung90 by 90 for
' the content behind every selected frame, wrap it so a value starting in 0 to 359 stays there,
' and copy it into winkel. The quick-link handlers clear the selection and select one linked item
' of every calendar frame. They then record undo entries, open FrmToolFenster modally and deselect
' those items again once it closes. Throughout, element 0 of each array only answers getIndex,
' which maps a frame id to a position, and frames are walked from 1 to ClassRahmen.count. Every
' handler that changes data ends with anzeige.paint().
Imports System.Data.OleDb
Imports System.Web.HttpUtility

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Controls"

#End Region

    ' Drehen unter Rahmen, Form, Schrift
    Private Sub MenuItemRotateLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemRotateLeft.Click
        ' Lowers drehung90 by 90 for the content of every selected frame, then repaints once after
        ' the whole loop rather than once per frame.
        Dim i As Integer
        Dim art As ClassRahmen.MyRahmentyp
        Dim index As Integer
        ' Position 0 is only used as the object that answers getIndex lookups, so it is never
        ' rotated itself.
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert) Then
                ' The undo entry is added for every selected frame before its type is checked, so
                ' a frame of a type not listed below also gets an entry even though Case Else
                ' leaves it unchanged.
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                ' The type is read again through getIndex on the frame's own id; with unique ids
                ' this finds rahmen(i) itself.
                art = rahmen(rahmen(0).getIndex(rahmen(i).id)).typ
                Select Case art
                    Case ClassRahmen.MyRahmentyp.Form
                        ' Each kind of content lives in its own array, so the frame id has to be
                        ' mapped to a position in formen, schrift or kalender before its angle can
                        ' be changed.
                        index = formen(0).getIndex(rahmen(i).id)
                        formen(index).drehung90 -= 90
                        ' Wrap below zero: a value of 0 becomes -90 here and then 270, so the
                        ' angle stays within 0 to 359 when it started there.
                        If formen(formen(0).getIndex(rahmen(i).id)).drehung90 < 0 Then
                            index = formen(0).getIndex(rahmen(i).id)
                            formen(index).drehung90 += 360
                        End If
                        ' winkel is overwritten with the quarter-turn value, so whatever angle it
                        ' held before the turn is replaced.
                        formen(formen(0).getIndex(rahmen(i).id)).winkel = formen(formen(0).getIndex(rahmen(i).id)).drehung90
                    Case ClassRahmen.MyRahmentyp.Schrift
                        index = schrift(0).getIndex(rahmen(i).id)
                        schrift(index).drehung90 -= 90
                        ' Text frames follow the same rule as forms; 90 becomes 0 with no wrap,
                        ' and 0 becomes 270.
                        If schrift(schrift(0).getIndex(rahmen(i).id)).drehung90 < 0 Then
                            index = schrift(0).getIndex(rahmen(i).id)
                            schrift(index).drehung90 += 360
                        End If

                        schrift(schrift(0).getIndex(rahmen(i).id)).winkel = schrift(schrift(0).getIndex(rahmen(i).id)).drehung90
                    Case ClassRahmen.MyRahmentyp.Kalender
                        index = kalender(0).getIndex(rahmen(i).id)
                        kalender(index).drehung90 -= 90
                        ' Calendars are turned through their own drehung90 as one unit; nothing in
                        ' this handler touches their linked items.
                        If kalender(kalender(0).getIndex(rahmen(i).id)).drehung90 < 0 Then
                            index = kalender(0).getIndex(rahmen(i).id)
                            kalender(index).drehung90 += 360
                        End If
                        kalender(kalender(0).getIndex(rahmen(i).id)).winkel = kalender(kalender(0).getIndex(rahmen(i).id)).drehung90
                    Case Else
                End Select
            End If
        Next i
        ' A single repaint after all frames; if nothing was selected the loop changes nothing and
        ' only the repaint happens.
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' Mirror of the left rotation: same undo entry, type lookup and single repaint, but drehung90
    ''' grows by 90 and the wrap check sits at the upper end instead of below zero.
    ''' </summary>
    Private Sub MenuItemRotateRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemRotateRight.Click
        Dim i As Integer
        Dim art As ClassRahmen.MyRahmentyp
        Dim index As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert) Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                art = rahmen(rahmen(0).getIndex(rahmen(i).id)).typ
                Select Case art
                    Case ClassRahmen.MyRahmentyp.Form
                        index = formen(0).getIndex(rahmen(i).id)
                        formen(index).drehung90 += 90
                        ' 360 wraps to 0, as a left turn from 0 gives 270.
                        If formen(formen(0).getIndex(rahmen(i).id)).drehung90 >= 360 Then
                            index = formen(0).getIndex(rahmen(i).id)
                            formen(index).drehung90 -= 360
                        End If
                        formen(formen(0).getIndex(rahmen(i).id)).winkel = formen(formen(0).getIndex(rahmen(i).id)).drehung90
                    Case ClassRahmen.MyRahmentyp.Schrift
                        index = schrift(0).getIndex(rahmen(i).id)
                        ' A right turn from 90 gives 180 with no wrap needed; only 270 reaches the
                        ' check.
                        schrift(index).drehung90 += 90
                        If schrift(schrift(0).getIndex(rahmen(i).id)).drehung90 >= 360 Then
                            index = schrift(0).getIndex(rahmen(i).id)
                            schrift(index).drehung90 -= 360
                        End If

                        ' As with the left turn, winkel simply takes the new quarter-turn value.
                        schrift(schrift(0).getIndex(rahmen(i).id)).winkel = schrift(schrift(0).getIndex(rahmen(i).id)).drehung90
                    Case ClassRahmen.MyRahmentyp.Kalender
                        index = kalender(0).getIndex(rahmen(i).id)
                        kalender(index).drehung90 += 90
                        If kalender(kalender(0).getIndex(rahmen(i).id)).drehung90 >= 360 Then
                            index = kalender(0).getIndex(rahmen(i).id)
                            kalender(index).drehung90 -= 360
                        End If
                        kalender(kalender(0).getIndex(rahmen(i).id)).winkel = kalender(kalender(0).getIndex(rahmen(i).id)).drehung90
                    Case Else
                End Select
            End If
        Next i
        anzeige.paint()

    End Sub


#Region "Quick Links"

    ''' <summary>
    ''' Opens the tool window for the IdSchriftTitel item of every calendar at once. Everything is
    ''' deselected first, so only these items end up selected while the dialog is open.
    ''' </summary>
    Private Sub LinkLabelQuickTitleFont_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelQuickTitleFont.LinkClicked
        ' With no frames at all nothing happens, not even a repaint.
        If (ClassRahmen.count > 0) Then
            Dim frmTool As New FrmToolFenster
            rahmen(0).selektierenAlleAus()
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    ' One undo entry per calendar's item is recorded before the dialog opens and
                    ' can change it.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTitel, 0, 0)
                    ' ToolId is overwritten on each pass, so after the loop it holds the id of the
                    ' last calendar's item; with no calendar frames it is never set.
                    frmTool.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTitel
                    ' The item is found in rahmen by its own id, so each calendar's linked items
                    ' have to exist as frames of their own for this lookup to work.
                    rahmen(rahmen(0).getIndex(frmTool.ToolId)).selektiert = True
                End If
            Next
            ' ShowDialog blocks until the tool window closes, so the deselection below runs only
            ' after the user is done with it.
            frmTool.ShowDialog()
            For i = 1 To ClassRahmen.count
                ' Afterwards the title items of all calendars are deselected again.
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTitel)).selektiert = False
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for each calendar's IdRahmenTitel item, recorded in undo as Formenänderung
    ''' rather than Schriftänderung.
    ''' </summary>
    Private Sub LinkLabelQuickTitleBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelQuickTitleBack.LinkClicked
        If (ClassRahmen.count > 0) Then
            Dim frmTool As New FrmToolFenster
            rahmen(0).selektierenAlleAus()
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTitel, 0, 0)
                    frmTool.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTitel
                    rahmen(rahmen(0).getIndex(frmTool.ToolId)).selektiert = True
                End If
            Next
            frmTool.ShowDialog()
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTitel)).selektiert = False
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for each calendar's IdSchriftMonat item, recorded as Schriftänderung.
    ''' </summary>
    Private Sub LinkLabelQuickMonth_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelQuickMonth.LinkClicked
        If (ClassRahmen.count > 0) Then
            Dim frmTool As New FrmToolFenster
            rahmen(0).selektierenAlleAus()
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftMonat, 0, 0)
                    frmTool.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftMonat
                    rahmen(rahmen(0).getIndex(frmTool.ToolId)).selektiert = True
                End If
            Next
            frmTool.ShowDialog()
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftMonat)).selektiert = False
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for each calendar's IDRahmenMonat item, recorded as Formenänderung.
    ''' </summary>
    Private Sub LinkLabelQuickMonthback_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelQuickMonthback.LinkClicked
        If (ClassRahmen.count > 0) Then
            Dim frmTool As New FrmToolFenster
            rahmen(0).selektierenAlleAus()
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IDRahmenMonat, 0, 0)
                    frmTool.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IDRahmenMonat
                    rahmen(rahmen(0).getIndex(frmTool.ToolId)).selektiert = True
                End If
            Next
            frmTool.ShowDialog()
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    ' The deselection uses the same property as the selection loop above, so
                    ' exactly the items selected there are cleared.
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IDRahmenMonat)).selektiert = False
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for each calendar's IdSchriftTermin item, recorded as Schriftänderung.
    ''' </summary>
    Private Sub LinkLabelQuickTerm_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelQuickTerm.LinkClicked
        If (ClassRahmen.count > 0) Then
            Dim frmTool As New FrmToolFenster
            rahmen(0).selektierenAlleAus()
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTermin, 0, 0)
                    frmTool.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTermin
                    rahmen(rahmen(0).getIndex(frmTool.ToolId)).selektiert = True
                End If
            Next
            frmTool.ShowDialog()
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTermin)).selektiert = False
                End If
            Next
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for each calendar's IdSchriftFeiertag item, recorded as Schriftänderung.
    ''' </summary>
    Private Sub LinkLabelQuickHolliday_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelQuickHolliday.LinkClicked
        If (ClassRahmen.count > 0) Then
            Dim frmTool As New FrmToolFenster
            rahmen(0).selektierenAlleAus()
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftFeiertag, 0, 0)
                    frmTool.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftFeiertag
                    rahmen(rahmen(0).getIndex(frmTool.ToolId)).selektiert = True
                End If
            Next
            frmTool.ShowDialog()
            For i = 1 To ClassRahmen.count
                If (rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender) Then
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftFeiertag)).selektiert = False
                End If
            Next
            ' Repaint after the dialog and deselection, so the view shows both the changes and the
            ' cleared selection.
            anzeige.paint()
        End If
    End Sub
    Private Sub LinkLabelTermineImport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelTermineImport.LinkClicked
        ' Delegates to the menu item, so the link and the menu run the same handler.
        MenuItemTermImport.PerformClick()
    End Sub
    Private Sub LinkLabelTermineExport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelTermineExport.LinkClicked
        ' Delegates to the menu item, so the link and the menu run the same handler.
        MenuItemTermExport.PerformClick()
    End Sub
    Private Sub ButtonAktualisieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAktualisieren.Click
        ' Only repaints; no data is changed here.
        anzeige.paint()
    End Sub
    Private Sub TextBoxTitle_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxTitle.KeyDown
        ' Only Enter triggers a repaint, so typing in the box does not redraw on every key.
        If e.KeyCode = Keys.Enter Then
            anzeige.paint()
        End If
    End Sub

#End Region

End Class
