''' <summary>
''' Applies the calendar settings edited in this options window to calendar frames, and redraws the
''' display after each change. Every handler walks frames 1 through ClassRahmen.count and keeps only
''' Kalender-type frames. Most handlers also keep a frame only if it is selected or prg.alleKalender
''' is set. For each kept frame it first records a Kalenderänderung undo entry under the frame id,
''' then finds the matching calendar through kalender(0).getIndex and sets one property from its
''' control. Numeric controls act only while focused, and check and radio boxes only while
''' prg.optionenSetzen is off, so filling the controls from code writes nothing back.
''' </summary>
Public Class FrmEinstKalender

    ''' <summary>
    ''' Has no body, so entering this group box changes no calendar setting.
    ''' </summary>
    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub NumericUpDownKalMonatStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownKalMonatStart.ValueChanged
        ' The Focused test means only a user edit writes through; a value set from code while the
        ' control is not focused, such as the clamp that follows a lowered Maximum, does nothing
        ' here.
        If NumericUpDownKalMonatStart.Focused Then
            Dim i As Integer
            ' Unlike the other handlers, this one looks only at selected frames; prg.alleKalender
            ' is not consulted, so the start month is never spread to unselected calendars.
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    ' The undo entry is added before the assignment, so it is recorded while the
                    ' calendar still holds its old state.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    ' kalender(0) is used only to call getIndex, which maps the frame id to the
                    ' position of that frame's calendar in kalender.
                    kalender(kalender(0).getIndex(rahmen(i).id)).monat = NumericUpDownKalMonatStart.Value
                End If
            Next
            ' Repaints once after the loop, even when no frame matched, rather than once per
            ' calendar.
            anzeige.paint()
        End If
    End Sub

    Private Sub NumericUpDownKalMonatX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownKalMonatX.ValueChanged
        ' Only a focused control passes, so loading a frame's value into this control from code
        ' does not re-apply it to other calendars.
        If NumericUpDownKalMonatX.Focused Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                ' With prg.alleKalender on, every calendar frame is changed whether selected or
                ' not; otherwise only selected ones.
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    ' Each changed calendar gets its own undo entry, keyed by its frame id.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).AnzahlMonatX = NumericUpDownKalMonatX.Value
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub NumericUpDownKalMonatY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownKalMonatY.ValueChanged
        If NumericUpDownKalMonatY.Focused Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).AnzahlMonatY = NumericUpDownKalMonatY.Value
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub NumericUpDownKalDateSpalten_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownKalDateSpalten.ValueChanged
        ' Same focus gate and selection rule as the other numeric handlers; only the spalten
        ' property is written.
        If NumericUpDownKalDateSpalten.Focused Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).spalten = NumericUpDownKalDateSpalten.Value
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxDatumObenNachUnten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDatumObenNachUnten.CheckedChanged
        ' prg.optionenSetzen stands in for the focus test here, because a check box's Checked
        ' value is also set from code when options are loaded, and that must not count as a user
        ' change.
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    ' The Checked state is copied as is, so clearing the box turns the option off
                    ' on every matching calendar.
                    kalender(kalender(0).getIndex(rahmen(i).id)).obenNachUnten = CheckBoxDatumObenNachUnten.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxBlankFrames_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBlankFrames.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    ' The box CheckBoxBlankFrames feeds the calendar property alleKalenderRahmen.
                    kalender(kalender(0).getIndex(rahmen(i).id)).alleKalenderRahmen = CheckBoxBlankFrames.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxWochentagUnterDatum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWochentagUnterDatum.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).wochentagUnterZahl = CheckBoxWochentagUnterDatum.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxTerminUnterDatum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTerminUnterDatum.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).terminUnterWochentag = CheckBoxTerminUnterDatum.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub NumericUpDownTermRows_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTermRows.ValueChanged
        ' Focus-gated like the other numeric controls; the value goes to terminZeilen.
        If NumericUpDownTermRows.Focused Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).terminZeilen = NumericUpDownTermRows.Value
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Switching radio buttons raises CheckedChanged on both, once for the button losing its
        ' check and once for the one gaining it, so this handler also runs when RadioButton2 is
        ' chosen.
        If Not prg.optionenSetzen Then
            ' The start-month limit follows the mode: 12 when RadioButton1 is checked, 54
            ' otherwise. Lowering Maximum below the current Value makes the control clamp Value,
            ' but that change fails the start-month handler's focus test.
            If RadioButton1.Checked Then
                NumericUpDownKalMonatStart.Maximum = 12
            Else
                NumericUpDownKalMonatStart.Maximum = 54
            End If

            Dim i As Integer
            For i = 1 To ClassRahmen.count
                ' Checked is part of the condition, so the run raised by RadioButton1 losing its
                ' check only resets the Maximum; it adds no undo entry and changes no calendar.
                If RadioButton1.Checked And (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    ' The calendar is switched to the month type.
                    kalender(kalender(0).getIndex(rahmen(i).id)).typ = ClassKalender.MyKalendertyp.Monat
                    ' Clamps a value kept from week mode into the month range; for example, monat
                    ' 30 becomes Math.Min(30, 12) = 12, while monat 5 stays 5.
                    kalender(kalender(0).getIndex(rahmen(i).id)).monat = Math.Min(kalender(kalender(0).getIndex(rahmen(i).id)).monat, 12)
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                ' Only the run where RadioButton2 becomes checked writes; the run for it losing
                ' its check falls through to the repaint alone.
                If RadioButton2.Checked And (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    ' No clamp is needed in this direction: a month value of at most 12 already
                    ' lies within the week limit of 54 set by RadioButton1's handler.
                    kalender(kalender(0).getIndex(rahmen(i).id)).typ = ClassKalender.MyKalendertyp.Woche
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub NumericUpDownTextSpace_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTextSpace.ValueChanged
        ' Focus-gated so that loading the spacing from a frame does not write it back.
        If NumericUpDownTextSpace.Focused Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).Textabstand = NumericUpDownTextSpace.Value
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxPoint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPoint.CheckedChanged
        ' Guarded by prg.optionenSetzen so that setting the box from code is not taken as an edit.
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).punktNachZahl = CheckBoxPoint.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxMontagStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMontagStart.CheckedChanged
        ' Same guard and selection rule; the Checked state goes to montagStart.
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).montagStart = CheckBoxMontagStart.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxMonthafterDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMonthafterDate.CheckedChanged
        ' Guarded the same way; the Checked state is copied to monatNachDatum.
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).monatNachDatum = CheckBoxMonthafterDate.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub NumericUpDownLenWeekday_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLenWeekday.ValueChanged
        ' Only a user edit in the focused control reaches wochentagTextlänge.
        If NumericUpDownLenWeekday.Focused Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).wochentagTextlänge = NumericUpDownLenWeekday.Value
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxYearAfterMonth_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxYearAfterMonth.CheckedChanged
        ' Guarded by prg.optionenSetzen like the other check boxes; the Checked state goes to
        ' jahrNachMonat.
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).jahrNachMonat = CheckBoxYearAfterMonth.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxTermOrHoliday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTermOrHoliday.CheckedChanged
        ' Same pattern: an undo entry per calendar, then the Checked state into
        ' terminOderFeiertag, then one repaint.
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Kalenderänderung, rahmen(i).id, 0, 0)
                    kalender(kalender(0).getIndex(rahmen(i).id)).terminOderFeiertag = CheckBoxTermOrHoliday.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Has no body, so clicking this label changes nothing.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Also has no body; the start month is set only through NumericUpDownKalMonatStart.
    ''' </summary>
    Private Sub LabelFirstMonth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelFirstMonth.Click

    End Sub
End Class
