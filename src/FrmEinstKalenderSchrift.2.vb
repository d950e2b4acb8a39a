' Lets the user configure the text elements of calendar frames: whether each linked text frame is
' shown, which font it uses and what size and offset percentages the calendar applies to it. Every
' handler walks the global rahmen array from index 1 to ClassRahmen.count and acts on
' calendar-type frames that are selected, or on all of them while prg.alleKalender is set. For
' each one it finds the calendar object through kalender(0).getIndex and, where needed, the linked
' text frame through rahmen(0).getIndex. It then adds an undo entry, changes the frame or
' calendar, and finally calls anzeige.paint once so the display shows the change. Checkbox
' handlers respect prg.optionenSetzen, while picture-box and trackbar handlers react to every
' click or release.
Partial Public Class FrmEinstKalenderSchrift
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows or hides the IdSchriftMonat text frame of every affected calendar to match the
    ''' checkbox. The checkbox state is copied as-is, so checking it while some calendars already
    ''' show the frame just sets them to True again, with an undo entry each.
    ''' </summary>
    Private Sub CheckBoxSchriftMonat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSchriftMonat.CheckedChanged
        ' CheckedChanged also fires when code sets Checked, so while prg.optionenSetzen is True
        ' the event changes no frames, adds no undo entries and skips the repaint.
        If prg.optionenSetzen = False Then
            ' The loop starts at 1 because slot 0 of rahmen (and of kalender) is only used to call
            ' getIndex; it is never treated as a real frame here.
            For i As Integer = 1 To ClassRahmen.count
                ' VB's Or and And do not short-circuit, so typ is read even when neither
                ' selektiert nor alleKalender holds. A frame passes only if it is a calendar and
                ' is either selected or prg.alleKalender is True.
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    ' The undo entry is of kind Rahmenänderung and names the text frame, not the
                    ' calendar frame, because sichtbar belongs to the text frame. In every handler
                    ' of this form the undo call comes before the change it records.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftMonat)).id, 0, 0)
                    ' Lookup trace: calendar frame rahmen(i).id goes to kalender(0).getIndex to
                    ' find the calendar, its IdSchriftMonat goes to rahmen(0).getIndex to find the
                    ' text frame, and that frame's sichtbar is set. For example, with two selected
                    ' calendars, two text frames change and two undo entries are added.
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftMonat)).sichtbar = CheckBoxSchriftMonat.Checked
                End If
            Next

            ' The display is repainted once after all calendars are updated, not once per
            ' calendar.
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Toggles only the IdSchriftDatumMontag text frame. The Samstag and Sonntag date frames have
    ''' font pickers on this form but their visibility is not changed by this checkbox.
    ''' </summary>
    Private Sub CheckBoxZahl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxZahl.CheckedChanged
        If prg.optionenSetzen = False Then
            For i As Integer = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumMontag)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumMontag)).sichtbar = CheckBoxZahl.Checked
                End If
            Next

            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Toggles only the IdSchriftWochentagMontag frame. The weekday frames for Samstag and Sonntag
    ''' keep their own sichtbar value.
    ''' </summary>
    Private Sub CheckBoxWochentag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWochentag.CheckedChanged
        If prg.optionenSetzen = False Then
            For i As Integer = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagMontag)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagMontag)).sichtbar = CheckBoxWochentag.Checked
                End If
            Next

            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the other visibility checkboxes, applied to the IdSchriftTermin text frame.
    ''' </summary>
    Private Sub CheckBoxTermin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTermin.CheckedChanged
        If prg.optionenSetzen = False Then
            For i As Integer = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTermin)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTermin)).sichtbar = CheckBoxTermin.Checked
                End If
            Next

            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Opens FrmToolFenster modally to edit the IdSchriftDatumMontag text frame of the affected
    ''' calendars. It marks those text frames selected for the duration of the dialog and clears the
    ''' marks afterwards.
    ''' </summary>
    Private Sub PictureBoxDatumMo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDatumMo.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' Kind Schriftänderung is recorded, keyed by the font frame id taken straight from
                ' the calendar. The visibility handlers instead pass the id read back from the
                ' looked-up frame.
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumMontag, 0, 0)
                ' ToolId is overwritten on each match, so after the loop it holds the id from the
                ' last matching calendar in array order. For example, with calendars at indices 2
                ' and 5 both selected, the dialog opens with the id from index 5, even though both
                ' text frames are marked selected.
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumMontag
                ' The text frame is found again through its id in ToolId and flagged selektiert =
                ' True before the dialog opens.
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        ' ShowDialog blocks until the tool window closes, so the deselect loop and repaint below
        ' run only after the user has finished editing.
        f.ShowDialog()

        ' The second loop uses the same condition as the first, so it reaches the same calendars
        ' as long as their selektiert flags and prg.alleKalender did not change while the dialog
        ' was open.
        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' Sets selektiert back to False on each text frame flagged before the dialog. A
                ' text frame that was already selected beforehand also ends up deselected.
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumMontag)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' The Samstag date frame is a separate text frame (IdSchriftDatumSamstag) with its own font.
    ''' It is edited through the same select, dialog and deselect sequence as the Montag one.
    ''' </summary>
    Private Sub PictureBoxDatumSa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDatumSa.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumSamstag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumSamstag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumSamstag)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Same dialog sequence for IdSchriftDatumSonntag. The Sonntag date text can therefore carry a
    ''' different font from the Montag and Samstag ones.
    ''' </summary>
    Private Sub PictureBoxDatumSo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDatumSo.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumSonntag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumSonntag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftDatumSonntag)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Font editing for the IdSchriftWochentagMontag frame, which is the same frame whose
    ''' visibility CheckBoxWochentag switches.
    ''' </summary>
    Private Sub PictureBoxWochentagMo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxWochentagMo.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagMontag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagMontag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagMontag)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Font editing for IdSchriftWochentagSamstag. No checkbox on this form changes this frame's
    ''' visibility.
    ''' </summary>
    Private Sub PictureBoxWochentagSa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxWochentagSa.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagSamstag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagSamstag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagSamstag)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Font editing for IdSchriftWochentagSonntag, following the same select, dialog and deselect
    ''' order as the other pickers.
    ''' </summary>
    Private Sub PictureBoxWochentagSo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxWochentagSo.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagSonntag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagSonntag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWochentagSonntag)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Font editing for the IdSchriftMonat frame, which is also toggled by CheckBoxSchriftMonat and
    ''' sized by TrackBarSchriftMonat.
    ''' </summary>
    Private Sub PictureBoxSchriftMonat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchriftMonat.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftMonat, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftMonat
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftMonat)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Visibility of the IdSchriftWoche text frame. It is guarded by prg.optionenSetzen like the
    ''' other checkboxes.
    ''' </summary>
    Private Sub CheckBoxWeek_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWeek.CheckedChanged
        If prg.optionenSetzen = False Then
            For i As Integer = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWoche)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWoche)).sichtbar = CheckBoxWeek.Checked
                End If
            Next

            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Font editing for IdSchriftWoche. The undo entry is keyed by that id before the dialog can
    ''' change the font.
    ''' </summary>
    Private Sub PictureBoxWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxWeek.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWoche, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWoche
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftWoche)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Font editing for IdSchriftTermin through the tool window.
    ''' </summary>
    Private Sub PictureBoxTermin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTermin.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTermin, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTermin
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTermin)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Visibility of the IdSchriftFeiertag text frame, with one Rahmenänderung undo entry per
    ''' affected calendar.
    ''' </summary>
    Private Sub CheckBoxHoliday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHoliday.CheckedChanged
        If prg.optionenSetzen = False Then
            For i As Integer = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftFeiertag)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftFeiertag)).sichtbar = CheckBoxHoliday.Checked
                End If
            Next

            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Font editing for IdSchriftFeiertag. As in every picker, ToolId ends up holding the last
    ''' matching calendar's id.
    ''' </summary>
    Private Sub PictureBoxHoliday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxHoliday.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftFeiertag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftFeiertag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftFeiertag)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Visibility of the IdSchriftTitel text frame. Titles follow the same checkbox pattern as the
    ''' other text elements.
    ''' </summary>
    Private Sub CheckBoxTitle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTitle.CheckedChanged
        If prg.optionenSetzen = False Then
            For i As Integer = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTitel)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTitel)).sichtbar = CheckBoxTitle.Checked
                End If
            Next

            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Font editing for IdSchriftTitel through the tool window.
    ''' </summary>
    Private Sub PictureBoxTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTitle.Click
        Dim f As New FrmToolFenster

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTitel, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTitel
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next

        f.ShowDialog()

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdSchriftTitel)).selektiert = False
            End If
        Next

        anzeige.paint()
    End Sub

    Private Sub TrackBarTitle_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTitle.Scroll
    End Sub

    ''' <summary>
    ''' Writes the bar's value into prozentSchriftTitel of each affected calendar when any mouse
    ''' button is released over the bar. Keyboard changes do not reach this handler. Every release
    ''' adds an undo entry per calendar, even if the value did not move.
    ''' </summary>
    Private Sub TrackBarTitle_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarTitle.MouseUp
        ' A right-click release resets the bar to 100 before the value is stored. 100 must lie
        ' within the bar's Minimum..Maximum, otherwise setting Value throws
        ' ArgumentOutOfRangeException.
        If e.Button = MouseButtons.Right Then
            TrackBarTitle.Value = 100
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' The percentage belongs to the calendar object, so the undo entry is of kind
                ' Kalenderänderung and keyed by the calendar frame's own id, not by a text frame
                ' id.
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                ' Worked case: dragging to 130 and releasing the left button stores 130.
                ' Right-clicking stores 100 in every selected calendar, or in all calendars while
                ' prg.alleKalender is set.
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentSchriftTitel = TrackBarTitle.Value
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Same release-to-apply logic for prozentSchriftMonat, with a right-click reset to 100.
    ''' </summary>
    Private Sub TrackBarSchriftMonat_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarSchriftMonat.MouseUp
        If e.Button = MouseButtons.Right Then
            TrackBarSchriftMonat.Value = 100
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentSchriftMonat = TrackBarSchriftMonat.Value
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Stores the bar value in prozentSchriftDatum. This single value is set here, while the date
    ''' text has three separate font frames (Montag, Samstag, Sonntag).
    ''' </summary>
    Private Sub TrackBarZahl_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarZahl.MouseUp
        If e.Button = MouseButtons.Right Then
            TrackBarZahl.Value = 100
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentSchriftDatum = TrackBarZahl.Value
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Stores the bar value in prozentSchriftWochentag, again one value for the weekday texts whose
    ''' fonts are picked separately above.
    ''' </summary>
    Private Sub TrackBarWochentag_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarWochentag.MouseUp
        If e.Button = MouseButtons.Right Then
            TrackBarWochentag.Value = 100
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentSchriftWochentag = TrackBarWochentag.Value
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Stores the bar value in ProzentSchriftTermin. A right-click gives 100.
    ''' </summary>
    Private Sub TrackBarTermin_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarTermin.MouseUp
        If e.Button = MouseButtons.Right Then
            TrackBarTermin.Value = 100
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).ProzentSchriftTermin = TrackBarTermin.Value
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Stores the bar value in prozentSchriftFeiertag, with one Kalenderänderung entry per affected
    ''' calendar.
    ''' </summary>
    Private Sub TrackBarHoliday_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHoliday.MouseUp
        If e.Button = MouseButtons.Right Then
            TrackBarHoliday.Value = 100
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentSchriftFeiertag = TrackBarHoliday.Value
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Stores the bar value in prozentSchriftWoche, with the same 100 reset on right-click.
    ''' </summary>
    Private Sub TrackBarWeek_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarWeek.MouseUp
        If e.Button = MouseButtons.Right Then
            TrackBarWeek.Value = 100
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentSchriftWoche = TrackBarWeek.Value
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Unlike the size bars, this one resets to 0 on right-click before writing
    ''' ProzentSchriftAusgleichMonat. 0 must therefore lie within the bar's range.
    ''' </summary>
    Private Sub TrackBarCMonth_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCMonth.MouseUp
        If e.Button = MouseButtons.Right Then
            ' For example, a right-click on a bar standing at 12 stores 0 in every affected
            ' calendar, while a left release stores 12.
            TrackBarCMonth.Value = 0
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).ProzentSchriftAusgleichMonat = TrackBarCMonth.Value
            End If
        Next

        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Same 0-reset pattern for ProzentSchriftAusgleichZahl. An undo entry keyed by the calendar
    ''' frame id is added before each assignment.
    ''' </summary>
    Private Sub TrackBarCDate_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCDate.MouseUp
        If e.Button = MouseButtons.Right Then
            TrackBarCDate.Value = 0
        End If

        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).ProzentSchriftAusgleichZahl = TrackBarCDate.Value
            End If
        Next

        anzeige.paint()
    End Sub

End Class
