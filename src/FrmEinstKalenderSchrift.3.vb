' Copies the values of four track bars into percentage properties of calendars when the mouse is
' released over a bar. Each handler follows the same pattern. A right-click first resets its bar
' to 0. The handler then walks the frame list from index 1 and applies the bar's value to every
' qualifying calendar frame, adding an undo entry before each change. It repaints the display once
' at the end.
Partial Public Class FrmEinstKalenderSchrift
    Inherits System.Windows.Forms.Form

    Private Sub TrackBarCWeekday_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCWeekday.MouseUp
        ' Because the reset happens before the loop, a right-click also writes 0 to every affected
        ' calendar.
        If e.Button = MouseButtons.Right Then
            TrackBarCWeekday.Value = 0
        End If
        For i As Integer = 1 To ClassRahmen.count
            ' Frames that are not calendars are skipped even when prg.alleKalender is set;
            ' otherwise only selected calendar frames change.
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' The undo entry is added before the property is changed, one entry per calendar
                ' touched.
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                ' kalender(0).getIndex maps the frame id to this calendar's slot in kalender.
                kalender(kalender(0).getIndex(rahmen(i).id)).ProzentSchriftAusgleichWochentag = TrackBarCWeekday.Value
            End If
        Next
        ' Repainting once after the loop shows every changed calendar together.
        anzeige.paint()
    End Sub

    Private Sub TrackBarCTerm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCTerm.MouseUp
        ' Follows the weekday handler, but writes the term percentage.
        If e.Button = MouseButtons.Right Then
            TrackBarCTerm.Value = 0
        End If
        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).ProzentSchriftAusgleichTermin = TrackBarCTerm.Value
            End If
        Next
        anzeige.paint()
    End Sub

    Private Sub TrackBarCHoliday_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCHoliday.MouseUp
        ' Follows the weekday handler, but writes the holiday percentage.
        If e.Button = MouseButtons.Right Then
            TrackBarCHoliday.Value = 0
        End If
        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).ProzentSchriftAusgleichFeiertag = TrackBarCHoliday.Value
            End If
        Next
        anzeige.paint()
    End Sub

    Private Sub TrackBarCWeek_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCWeek.MouseUp
        ' Follows the weekday handler, but writes the week percentage.
        If e.Button = MouseButtons.Right Then
            TrackBarCWeek.Value = 0
        End If
        For i As Integer = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentSchriftAusgleichWoche = TrackBarCWeek.Value
            End If
        Next
        anzeige.paint()
    End Sub
End Class
