' Applies six track bar values to calendar frames when the mouse button is released over a bar.
' Every handler takes the same path. A right-click first resets its bar to a fixed default. Then
' each calendar-type frame that is selected, or every calendar-type frame when prg.alleKalender is
' set, gets an undo entry, and one percentage field of its calendar is overwritten with the bar
' value. The calendar is found by passing the frame id to kalender(0).getIndex, and a single
' anzeige.paint call after the loop redraws the display.
Partial Public Class FrmEinstKalenderRahmen
    Inherits System.Windows.Forms.Form


    Private Sub TrackBarDateWeekday_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarDateWeekday.MouseUp
        ' A right-click resets the bar to 50 before the loop, so the reset value is written to the
        ' calendars just like a dragged value.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TrackBarDateWeekday.Value = 50
        End If
        Dim i As Integer
        ' Frames are visited from index 1 up to ClassRahmen.count. The parentheses make the type
        ' check apply in both cases, so non-calendar frames are skipped even when alleKalender is
        ' set. Or and And do not short-circuit here, so all three operands are read for every
        ' frame.
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' One undo entry is added for each matching calendar. A single release with three
                ' selected calendars adds three entries, each before its own field is changed.
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentRahmenWochentag = TrackBarDateWeekday.Value
            End If
        Next
        ' The repaint runs once after all changes, even when no frame matched.
        anzeige.paint()
    End Sub

    Private Sub TrackBarZahlWochentag_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarZahlWochentag.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TrackBarZahlWochentag.Value = 50
        End If
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentRahmenDatum = TrackBarZahlWochentag.Value
            End If
        Next
        anzeige.paint()
    End Sub

    Private Sub TrackBarTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarTitle.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The right-click default for this bar is 100, the same as TrackBarMonat; the picture
            ' and both weekday bars reset to 50.
            TrackBarTitle.Value = 100
        End If
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentRahmenTitel = TrackBarTitle.Value
            End If
        Next
        anzeige.paint()
    End Sub

    Private Sub TrackBarPicture_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarPicture.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TrackBarPicture.Value = 50
        End If
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentRahmenBild = TrackBarPicture.Value
            End If
        Next
        anzeige.paint()
    End Sub

    Private Sub TrackBarMonat_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarMonat.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TrackBarMonat.Value = 100
        End If

        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentRahmenMonat = TrackBarMonat.Value
            End If
        Next
        anzeige.paint()
    End Sub

    Private Sub TrackBarKalender_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarKalender.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' This bar resets to 0 on a right-click and writes prozentRandKalender.
            TrackBarKalender.Value = 0
        End If
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                kalender(kalender(0).getIndex(rahmen(i).id)).prozentRandKalender = TrackBarKalender.Value
            End If
        Next
        anzeige.paint()
    End Sub

End Class
