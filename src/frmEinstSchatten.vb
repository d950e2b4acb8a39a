' Applies the shadow settings chosen on this dialog to every selected frame, and shows which
' options the current frame has. Each change handler walks rahmen(1) through
' rahmen(ClassRahmen.count). For each selected frame of type Form or Schrift it first calls
' prg.undoAdd with the frame id, then finds the object's slot with formen(0).getIndex or
' schrift(0).getIndex and writes one shadow property there. Most handlers then call
' schattenEinschalten on the frame, and every change handler ends with anzeige.paint so the
' drawing shows the change. The Paint handlers read the frame in rahmen_select, indexing formen or
' schrift by its idObj(), and colour their box green when it matches and orange or red otherwise,
' which is why each click handler refreshes its whole group of boxes.
Partial Public Class FrmEinstSchatten
    Inherits System.Windows.Forms.Form

    Private Sub FrmEinstSchatten_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CheckBoxSchatten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSchatten.CheckedChanged

        ' While prg.optionenSetzen is True the handler does nothing, so setting Checked from code
        ' under that flag records no undo entry and changes no object.
        If (prg.optionenSetzen = False) Then

            ' Frames are visited from 1 to ClassRahmen.count, so rahmen(0) is never tested for
            ' selection here; selected frames whose typ is neither Form nor Schrift fall through
            ' both branches unchanged.
            For i As Integer = 1 To ClassRahmen.count

                If rahmen(i).selektiert = True Then

                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        ' The undo entry is recorded before the property is written and carries
                        ' only the undo kind and the frame id; the two trailing arguments are zero
                        ' in every call in this form.
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        ' The frame's id, not the loop index i, identifies the object:
                        ' formen(0).getIndex turns that id into the slot in formen that receives
                        ' the new visibility, e.g. a selected frame with id 7 writes to
                        ' formen(formen(0).getIndex(7)).
                        formen(formen(0).getIndex(rahmen(i).id)).schattenSichtbar = CheckBoxSchatten.Checked
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        ' Same lookup for text objects through schrift(0).getIndex; unlike the
                        ' other change handlers, this one does not call schattenEinschalten on the
                        ' frame.
                        schrift(schrift(0).getIndex(rahmen(i).id)).schattenSichtbar = CheckBoxSchatten.Checked
                    End If
                End If

            Next
            ' One repaint after the loop covers all changed frames; it is skipped together with
            ' everything else when optionenSetzen is set.
            anzeige.paint()
        End If

    End Sub

    ''' <summary>
    ''' Toggles the shadow gradient flag on every selected Form or Schrift object, with the same
    ''' optionenSetzen guard as the visibility checkbox.
    ''' </summary>
    Private Sub CheckBoxSchattenverlauf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSchattenverlauf.CheckedChanged

        If (prg.optionenSetzen = False) Then

            For i As Integer = 1 To ClassRahmen.count

                If rahmen(i).selektiert = True Then

                    ' The Schrift case is tested first here, the reverse of the other handlers;
                    ' the two types exclude each other, so the order does not change the outcome.
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).schattenVerlauf = Me.CheckBoxSchattenverlauf.Checked
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(i).id)).schattenVerlauf = Me.CheckBoxSchattenverlauf.Checked
                    End If
                    ' Runs for every selected frame, including one whose type matched neither
                    ' branch, so such a frame still goes through schattenEinschalten although no
                    ' property was written for it.
                    rahmen(i).schattenEinschalten()
                End If

            Next

            ' Only this handler calls rahmen(0).optionen() after the loop; it runs before the
            ' repaint and uses slot 0, which the loop itself never visits.
            rahmen(0).optionen()
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Sets shadow direction 1 on all selected objects. The click handlers have no optionenSetzen
    ''' or focus guard, unlike the checkbox and spinner handlers.
    ''' </summary>
    Private Sub PictureBoxSchatten1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchatten1.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    ' Direction is stored as a plain number from 1 to 8; each of the eight picture
                    ' boxes writes its own number, and its Paint handler draws the matching
                    ' offset.
                    formen(formen(0).getIndex(rahmen(i).id)).schattenRichtung = 1
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenRichtung = 1
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        ' All eight boxes are refreshed, not only this one, so the box that was green for the old
        ' direction repaints orange and this box repaints green.
        Me.PictureBoxSchatten1.Refresh()
        Me.PictureBoxSchatten2.Refresh()
        Me.PictureBoxSchatten3.Refresh()
        Me.PictureBoxSchatten4.Refresh()
        Me.PictureBoxSchatten5.Refresh()
        Me.PictureBoxSchatten6.Refresh()
        Me.PictureBoxSchatten7.Refresh()
        Me.PictureBoxSchatten8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Draws a 12 by 12 swatch at (4,4) over a black 12 by 12 square. The black square sits at
    ''' (6,6), so it shows 2 pixels to the right and 2 below: the preview for direction 1.
    ''' </summary>
    Private Sub PictureBoxSchatten1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchatten1.Paint

        Dim backgroundbrush As New System.Drawing.SolidBrush(Color.Orange)

        ' Any frame type other than Form is read from schrift, and both arrays are indexed by
        ' rahmen_select.idObj() directly, rather than through getIndex as the click handlers do.
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj()).schattenRichtung = 1 Then
                backgroundbrush.Color = Color.Green
            End If
        Else
            If schrift(rahmen_select.idObj()).schattenRichtung = 1 Then
                backgroundbrush.Color = Color.Green
            End If
        End If

        ' Black is filled first and the swatch on top, so only the offset edge of the black square
        ' stays visible as the shadow.
        e.Graphics.FillRectangle(Brushes.Black, 6, 6, 12, 12)
        e.Graphics.FillRectangle(backgroundbrush, 4, 4, 12, 12)
        ' Only the brush created here is disposed; Brushes.Black is a shared system brush and must
        ' not be disposed.
        backgroundbrush.Dispose()

    End Sub

    ''' <summary>
    ''' Direction 2 follows the same flow as direction 1, storing the number 2.
    ''' </summary>
    Private Sub PictureBoxSchatten2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchatten2.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenRichtung = 2
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenRichtung = 2
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.PictureBoxSchatten1.Refresh()
        Me.PictureBoxSchatten2.Refresh()
        Me.PictureBoxSchatten3.Refresh()
        Me.PictureBoxSchatten4.Refresh()
        Me.PictureBoxSchatten5.Refresh()
        Me.PictureBoxSchatten6.Refresh()
        Me.PictureBoxSchatten7.Refresh()
        Me.PictureBoxSchatten8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Preview for direction 2: black square at (2,6) against the swatch at (4,4), that is 2 pixels
    ''' left and 2 below.
    ''' </summary>
    Private Sub PictureBoxSchatten2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchatten2.Paint
        Dim backgroundbrush As New System.Drawing.SolidBrush(Color.Orange)

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj()).schattenRichtung = 2 Then
                backgroundbrush.Color = Color.Green
            End If
        Else
            If schrift(rahmen_select.idObj()).schattenRichtung = 2 Then
                backgroundbrush.Color = Color.Green
            End If
        End If

        e.Graphics.FillRectangle(Brushes.Black, 2, 6, 12, 12)
        e.Graphics.FillRectangle(backgroundbrush, 4, 4, 12, 12)
        backgroundbrush.Dispose()
    End Sub

    ''' <summary>
    ''' Direction 3 is written to the selected objects exactly as in the other direction handlers.
    ''' </summary>
    Private Sub PictureBoxSchatten3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchatten3.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenRichtung = 3
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenRichtung = 3
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.PictureBoxSchatten1.Refresh()
        Me.PictureBoxSchatten2.Refresh()
        Me.PictureBoxSchatten3.Refresh()
        Me.PictureBoxSchatten4.Refresh()
        Me.PictureBoxSchatten5.Refresh()
        Me.PictureBoxSchatten6.Refresh()
        Me.PictureBoxSchatten7.Refresh()
        Me.PictureBoxSchatten8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Preview for direction 3: black at (2,2), 2 pixels left and 2 above the swatch.
    ''' </summary>
    Private Sub PictureBoxSchatten3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchatten3.Paint

        Dim backgroundbrush As New System.Drawing.SolidBrush(Color.Orange)

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj()).schattenRichtung = 3 Then
                backgroundbrush.Color = Color.Green
            End If
        Else
            If schrift(rahmen_select.idObj()).schattenRichtung = 3 Then
                backgroundbrush.Color = Color.Green
            End If
        End If
        e.Graphics.FillRectangle(Brushes.Black, 2, 2, 12, 12)
        e.Graphics.FillRectangle(backgroundbrush, 4, 4, 12, 12)
        backgroundbrush.Dispose()

    End Sub

    ''' <summary>
    ''' Direction 4 handler; only the stored number differs from the other seven.
    ''' </summary>
    Private Sub PictureBoxSchatten4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchatten4.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenRichtung = 4
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenRichtung = 4
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.PictureBoxSchatten1.Refresh()
        Me.PictureBoxSchatten2.Refresh()
        Me.PictureBoxSchatten3.Refresh()
        Me.PictureBoxSchatten4.Refresh()
        Me.PictureBoxSchatten5.Refresh()
        Me.PictureBoxSchatten6.Refresh()
        Me.PictureBoxSchatten7.Refresh()
        Me.PictureBoxSchatten8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Preview for direction 4: black at (6,2), 2 pixels right and 2 above.
    ''' </summary>
    Private Sub PictureBoxSchatten4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchatten4.Paint
        Dim backgroundbrush As New System.Drawing.SolidBrush(Color.Orange)

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj()).schattenRichtung = 4 Then
                backgroundbrush.Color = Color.Green
            End If
        Else
            If schrift(rahmen_select.idObj()).schattenRichtung = 4 Then
                backgroundbrush.Color = Color.Green
            End If
        End If
        e.Graphics.FillRectangle(Brushes.Black, 6, 2, 12, 12)
        e.Graphics.FillRectangle(backgroundbrush, 4, 4, 12, 12)
        backgroundbrush.Dispose()

    End Sub

    ''' <summary>
    ''' Direction 5 handler; from direction 5 onward, each offset lies along one axis only.
    ''' </summary>
    Private Sub PictureBoxSchatten5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchatten5.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenRichtung = 5
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenRichtung = 5
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.PictureBoxSchatten1.Refresh()
        Me.PictureBoxSchatten2.Refresh()
        Me.PictureBoxSchatten3.Refresh()
        Me.PictureBoxSchatten4.Refresh()
        Me.PictureBoxSchatten5.Refresh()
        Me.PictureBoxSchatten6.Refresh()
        Me.PictureBoxSchatten7.Refresh()
        Me.PictureBoxSchatten8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Preview for direction 5: black at (6,4), 2 pixels right with no vertical shift.
    ''' </summary>
    Private Sub PictureBoxSchatten5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchatten5.Paint

        Dim backgroundbrush As New System.Drawing.SolidBrush(Color.Orange)

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj()).schattenRichtung = 5 Then
                backgroundbrush.Color = Color.Green
            End If
        Else
            If schrift(rahmen_select.idObj()).schattenRichtung = 5 Then
                backgroundbrush.Color = Color.Green
            End If
        End If
        e.Graphics.FillRectangle(Brushes.Black, 6, 4, 12, 12)
        e.Graphics.FillRectangle(backgroundbrush, 4, 4, 12, 12)
        backgroundbrush.Dispose()

    End Sub

    ''' <summary>
    ''' Direction 6 handler, storing 6.
    ''' </summary>
    Private Sub PictureBoxSchatten6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchatten6.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenRichtung = 6
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenRichtung = 6
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.PictureBoxSchatten1.Refresh()
        Me.PictureBoxSchatten2.Refresh()
        Me.PictureBoxSchatten3.Refresh()
        Me.PictureBoxSchatten4.Refresh()
        Me.PictureBoxSchatten5.Refresh()
        Me.PictureBoxSchatten6.Refresh()
        Me.PictureBoxSchatten7.Refresh()
        Me.PictureBoxSchatten8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Preview for direction 6: black at (4,6), 2 pixels below with no horizontal shift.
    ''' </summary>
    Private Sub PictureBoxSchatten6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchatten6.Paint

        Dim backgroundbrush As New System.Drawing.SolidBrush(Color.Orange)

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj()).schattenRichtung = 6 Then
                backgroundbrush.Color = Color.Green
            End If
        Else
            If schrift(rahmen_select.idObj()).schattenRichtung = 6 Then
                backgroundbrush.Color = Color.Green
            End If
        End If
        e.Graphics.FillRectangle(Brushes.Black, 4, 6, 12, 12)
        e.Graphics.FillRectangle(backgroundbrush, 4, 4, 12, 12)
        backgroundbrush.Dispose()

    End Sub

    ''' <summary>
    ''' Direction 7 handler, storing 7.
    ''' </summary>
    Private Sub PictureBoxSchatten7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchatten7.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenRichtung = 7
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenRichtung = 7
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.PictureBoxSchatten1.Refresh()
        Me.PictureBoxSchatten2.Refresh()
        Me.PictureBoxSchatten3.Refresh()
        Me.PictureBoxSchatten4.Refresh()
        Me.PictureBoxSchatten5.Refresh()
        Me.PictureBoxSchatten6.Refresh()
        Me.PictureBoxSchatten7.Refresh()
        Me.PictureBoxSchatten8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Preview for direction 7: black at (2,4), 2 pixels left with no vertical shift.
    ''' </summary>
    Private Sub PictureBoxSchatten7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchatten7.Paint

        Dim backgroundbrush As New System.Drawing.SolidBrush(Color.Orange)

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj()).schattenRichtung = 7 Then
                backgroundbrush.Color = Color.Green
            End If
        Else
            If schrift(rahmen_select.idObj()).schattenRichtung = 7 Then
                backgroundbrush.Color = Color.Green
            End If
        End If
        e.Graphics.FillRectangle(Brushes.Black, 2, 4, 12, 12)
        e.Graphics.FillRectangle(backgroundbrush, 4, 4, 12, 12)
        backgroundbrush.Dispose()

    End Sub

    ''' <summary>
    ''' Direction 8 handler, storing 8.
    ''' </summary>
    Private Sub PictureBoxSchatten8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchatten8.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenRichtung = 8
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenRichtung = 8
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.PictureBoxSchatten1.Refresh()
        Me.PictureBoxSchatten2.Refresh()
        Me.PictureBoxSchatten3.Refresh()
        Me.PictureBoxSchatten4.Refresh()
        Me.PictureBoxSchatten5.Refresh()
        Me.PictureBoxSchatten6.Refresh()
        Me.PictureBoxSchatten7.Refresh()
        Me.PictureBoxSchatten8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Preview for direction 8: black at (4,2), 2 pixels above with no horizontal shift.
    ''' </summary>
    Private Sub PictureBoxSchatten8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchatten8.Paint

        Dim backgroundbrush As New System.Drawing.SolidBrush(Color.Orange)

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj()).schattenRichtung = 8 Then
                backgroundbrush.Color = Color.Green
            End If
        Else
            If schrift(rahmen_select.idObj()).schattenRichtung = 8 Then
                backgroundbrush.Color = Color.Green
            End If
        End If
        e.Graphics.FillRectangle(Brushes.Black, 4, 2, 12, 12)
        e.Graphics.FillRectangle(backgroundbrush, 4, 4, 12, 12)
        backgroundbrush.Dispose()

    End Sub

    ''' <summary>
    ''' Writes the spinner value as shadow strength. The Focused test limits this to changes made
    ''' while the control has focus; a Value set from code while focus is elsewhere still raises the
    ''' event but changes nothing.
    ''' </summary>
    Private Sub NumericUpDownSchatten_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSchatten.ValueChanged

        If Me.NumericUpDownSchatten.Focused = True Then
            For i As Integer = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        ' Value is a Decimal and is converted with CSng, so 2.5 is stored as 2.5F.
                        ' Each ValueChanged event adds one undo entry per selected frame.
                        formen(formen(0).getIndex(rahmen(i).id)).schattenStärke = CSng(NumericUpDownSchatten.Value)
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).schattenStärke = CSng(NumericUpDownSchatten.Value)
                    End If
                    ' schattenEinschalten is called after the write, as in the direction handlers.
                    rahmen(i).schattenEinschalten()
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Sets shadow colour kind 1 on the selected objects, then rearranges the dialog for it: the
    ''' second colour box and the fill and picture pattern groups are hidden and the colour choice
    ''' group is shown.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbverlauf1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbverlauf1.Click

        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenFarbart = 1
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenFarbart = 1
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.GroupBoxSchattenBildmuster.Visible = False
        Me.PictureBoxSchattenFarbe2.Visible = False
        ' The Fixed3D border on the first colour box is set only here; the kind 6 handler leaves
        ' that border as it is.
        Me.PictureBoxSchattenFarbe1.BorderStyle = BorderStyle.Fixed3D
        Me.GroupBoxSchattenFüllmuster.Visible = False
        Me.GroupBoxSchattenBildmuster.Visible = False
        Me.GroupBoxSchattenFarbwahl.Visible = True
        ' All eight Farbverlauf boxes are refreshed so each one repaints against the new kind.
        Me.PictureBoxSchattenFarbverlauf1.Refresh()
        Me.PictureBoxSchattenFarbverlauf2.Refresh()
        Me.PictureBoxSchattenFarbverlauf3.Refresh()
        Me.PictureBoxSchattenFarbverlauf4.Refresh()
        Me.PictureBoxSchattenFarbverlauf5.Refresh()
        Me.PictureBoxSchattenFarbverlauf6.Refresh()
        Me.PictureBoxSchattenFarbverlauf7.Refresh()
        Me.PictureBoxSchattenFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Green when the current frame's colour kind is 1, red otherwise. i starts at 0, so a frame
    ''' that is neither Form nor Schrift paints red.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbverlauf1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFarbverlauf1.Paint
        Dim i As Integer
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            i = formen(rahmen_select.idObj()).schattenFarbart
        End If
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            i = schrift(rahmen_select.idObj()).schattenFarbart
        End If
        Dim c As Color
        If i = 1 Then
            c = Color.Green
        Else
            c = Color.Red
        End If
        Using b As New SolidBrush(c)
            ' The filled area takes its width and height from formRahmen.PictureBoxFarbverlauf1, a
            ' control on another form, not from this box's own size; Using disposes the brush
            ' afterwards.
            e.Graphics.FillRectangle(b, 0, 0, formRahmen.PictureBoxFarbverlauf1.Width, formRahmen.PictureBoxFarbverlauf1.Height)
        End Using
    End Sub

    ''' <summary>
    ''' Sets colour kind 6: the second colour box and the fill pattern group become visible, the
    ''' picture pattern group is hidden and the colour choice group is shown.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbverlauf6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbverlauf6.Click
        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert = True Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).schattenFarbart = 6
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenFarbart = 6
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        Me.PictureBoxSchattenFarbe2.Visible = True
        Me.GroupBoxSchattenFüllmuster.Visible = True
        Me.GroupBoxSchattenBildmuster.Visible = False
        Me.GroupBoxSchattenFarbwahl.Visible = True
        ' Refreshes the same eight boxes as kind 1, so the kind 1 box turns red once kind 6 is
        ' stored.
        Me.PictureBoxSchattenFarbverlauf1.Refresh()
        Me.PictureBoxSchattenFarbverlauf2.Refresh()
        Me.PictureBoxSchattenFarbverlauf3.Refresh()
        Me.PictureBoxSchattenFarbverlauf4.Refresh()
        Me.PictureBoxSchattenFarbverlauf5.Refresh()
        Me.PictureBoxSchattenFarbverlauf6.Refresh()
        Me.PictureBoxSchattenFarbverlauf7.Refresh()
        Me.PictureBoxSchattenFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub

End Class
