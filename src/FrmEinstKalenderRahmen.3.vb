' Settings-form handlers that change the sub-frames belonging to calendar frames. For each frame
' in rahmen(1 .. ClassRahmen.count) whose typ is Kalender and which is either selected or covered
' by prg.alleKalender, the handler finds the kalender entry with the same id and reads one of its
' sub-frame ids. Checkbox handlers set that sub-frame's sichtbar flag to the box state.
' Picture-box handlers mark the sub-frames selected, open a modal FrmToolFenster with ToolId set
' to a sub-frame id, and clear the marks after it closes. Each change is preceded by a prg.undoAdd
' entry, and every handler ends with anzeige.paint.
Partial Public Class FrmEinstKalenderRahmen
    Inherits System.Windows.Forms.Form

    Private Sub FrmEinstKalenderRahmen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Opens the tool window for the background sub-frames of the affected calendars. The method
    ''' has three phases: mark the targets and record undo entries, show the dialog modally, then
    ''' unmark the same targets. Example: calendars sit at rahmen(2) and rahmen(5), only rahmen(5)
    ''' is selected and alleKalender is False. One undo entry is added, one background frame is
    ''' marked, and ToolId holds its id. With alleKalender True, both calendars match, giving two
    ''' undo entries and two marked frames. ToolId ends with rahmen(5)'s background id because the
    ''' loop runs in ascending order.
    ''' </summary>
    Private Sub PictureBoxHintergrund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxHintergrund.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        ' Index 0 is never visited; rahmen(0) and kalender(0) serve only as the objects whose
        ' getIndex turns an id into an array index.
        For i = 1 To ClassRahmen.count
            ' VB's And/Or evaluate both operands, so typ and selektiert are read for every frame.
            ' A non-calendar frame is skipped even when alleKalender is True.
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' The kalender entry is found through the calendar frame's own id, so a calendar
                ' frame and its kalender entry share an id. The sub-frame id is converted to an
                ' index and back to an id before it is passed to undoAdd.
                prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenHintergrund)).id, 0, 0)
                ' ToolId is overwritten on each match, so after the loop it holds the id from the
                ' last matching calendar. Any earlier targets are reached only through their
                ' selektiert flag.
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenHintergrund
                ' The selected flag goes on the sub-frame, not on the calendar frame. The
                ' condition in the later clearing loop therefore still sees the same calendars as
                ' this loop.
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        ' ShowDialog blocks, so the sub-frames stay marked for as long as the tool window is open,
        ' and the clearing loop runs only after it closes.
        f.ShowDialog()
        ' The targets are found again with the same condition rather than kept in a list. Any
        ' flags the dialog changes on calendar frames affect which sub-frames get unmarked here.
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenHintergrund)).selektiert = False
            End If
        Next j
        ' The repaint comes after the dialog and the unmarking, so the display shows the edited
        ' frames without selection marks.
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This follows the same mark, dialog and unmark sequence, applied to each affected calendar's
    ''' month sub-frame (IDRahmenMonat). Its undo entries are recorded as Rahmenänderung.
    ''' </summary>
    Private Sub PictureBoxMonat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxMonat.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IDRahmenMonat)).id, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IDRahmenMonat
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IDRahmenMonat)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This follows the same sequence, applied to the IdRahmenKalender sub-frame of each matching
    ''' calendar. The undo kind is Rahmenänderung and the id comes from the index round-trip.
    ''' </summary>
    Private Sub PictureBoxKalender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxKalender.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenKalender)).id, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenKalender
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenKalender)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This follows the same sequence for the IdRahmenTermin sub-frame, recorded as Rahmenänderung.
    ''' </summary>
    Private Sub PictureBoxTermin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTermin)).id, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTermin
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenTermin)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This sets the visibility of every matching calendar's background sub-frame to the checkbox
    ''' state. No dialog is opened and the selected flags are left untouched.
    ''' </summary>
    Private Sub CheckBoxHintergrund_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHintergrund.CheckedChanged
        ' While prg.optionenSetzen is True, a checked-state change is ignored. When code loads the
        ' checkbox from frame data, no undo entries are added and no frame is written back.
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenHintergrund)).id, 0, 0)
                    ' The undo entry above is added before this assignment, so it is recorded
                    ' while the sub-frame still has its previous sichtbar value. Every matching
                    ' calendar gets the same value, even calendars whose sub-frames differed
                    ' before.
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenHintergrund)).sichtbar = CheckBoxHintergrund.Checked
                End If
            Next i
            ' The repaint happens once after all calendars are updated, not once per calendar, and
            ' it is skipped together with everything else while optionenSetzen is set.
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' This toggles sichtbar on the IDRahmenMonat sub-frame of each selected calendar, or of every
    ''' calendar when alleKalender is set. Each change is recorded first as a Rahmenänderung.
    ''' </summary>
    Private Sub CheckBoxMonat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMonat.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IDRahmenMonat)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IDRahmenMonat)).sichtbar = CheckBoxMonat.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' This sets the IdRahmenKalender sub-frame's visibility from CheckBoxKalender for each
    ''' matching calendar, with the same optionenSetzen guard and undo-before-change order.
    ''' </summary>
    Private Sub CheckBoxKalender_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxKalender.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenKalender)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenKalender)).sichtbar = CheckBoxKalender.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' This checkbox writes only to the frame referenced by IdRahmenDatumMontag. The
    ''' IdRahmenDatumSamstag and IdRahmenDatumSonntag frames keep their sichtbar value here.
    ''' </summary>
    Private Sub CheckBoxDatum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDatum.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    ' Although the picture-box handlers record these date sub-frames as
                    ' Formenänderung, the visibility change is recorded as Rahmenänderung.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenDatumMontag)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenDatumMontag)).sichtbar = CheckBoxDatum.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' As with the date checkbox, only the IdRahmenTerminMontag frame is written. The Saturday and
    ''' Sunday term frames are not touched by this handler.
    ''' </summary>
    Private Sub CheckBoxTermin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTermin.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTerminMontag)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTerminMontag)).sichtbar = CheckBoxTermin.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' This opens the tool window for the IdRahmenDatumMontag sub-frames. It differs from the frame
    ''' handlers above in passing the kalender's stored id straight to undoAdd, recorded as
    ''' Formenänderung, with no index round-trip.
    ''' </summary>
    Private Sub PictureBoxDatumMo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDatumMo.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' The id is taken directly from the kalender entry. Only the following line
                ' converts it to a rahmen index, to set the selected flag.
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenDatumMontag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenDatumMontag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenDatumMontag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This is the Saturday date counterpart: it marks the IdRahmenDatumSamstag frames, sets ToolId
    ''' to the last one found, shows the dialog and unmarks them.
    ''' </summary>
    Private Sub PictureBoxDatumSa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDatumSa.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenDatumSamstag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenDatumSamstag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenDatumSamstag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This is the Sunday date counterpart, using IdRahmenDatumSonntag. If no calendar matches,
    ''' ToolId is never assigned, no frame is marked and the dialog still opens.
    ''' </summary>
    Private Sub PictureBoxDatumSo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDatumSo.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenDatumSonntag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenDatumSonntag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenDatumSonntag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This opens the tool window for the IdRahmenTerminMontag sub-frames, with Formenänderung undo
    ''' entries. The visibility of these same frames is driven by CheckBoxTermin.
    ''' </summary>
    Private Sub PictureBoxTerminMo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTerminMo.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTerminMontag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTerminMontag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenTerminMontag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This is the Saturday term counterpart, operating on IdRahmenTerminSamstag for each matching
    ''' calendar.
    ''' </summary>
    Private Sub PictureBoxTerminSa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTerminSa.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTerminSamstag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTerminSamstag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenTerminSamstag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This is the Sunday term counterpart, operating on IdRahmenTerminSonntag. The unmarking loop
    ''' depends on the kalender entries still holding the same ids after the dialog closes.
    ''' </summary>
    Private Sub PictureBoxTerminSo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTerminSo.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTerminSonntag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTerminSonntag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenTerminSonntag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This shows or hides the IdRahmenTagMontag frame of each matching calendar. The Saturday and
    ''' Sunday day frames edited by the picture boxes below are left unchanged here.
    ''' </summary>
    Private Sub CheckBoxTag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTag.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTagMontag)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTagMontag)).sichtbar = CheckBoxTag.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' This opens the tool window for the IdRahmenTagMontag sub-frames and records a Formenänderung
    ''' for each matching calendar.
    ''' </summary>
    Private Sub PictureBoxTagMo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTagMo.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTagMontag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTagMontag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenTagMontag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This is the Saturday day counterpart using IdRahmenTagSamstag. With alleKalender set, every
    ''' calendar's frame is marked and edited, whatever the current selection.
    ''' </summary>
    Private Sub PictureBoxTagSa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTagSa.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTagSamstag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTagSamstag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenTagSamstag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' This is the Sunday day counterpart using IdRahmenTagSonntag.
    ''' </summary>
    Private Sub PictureBoxTagSo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTagSo.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTagSonntag, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTagSonntag
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenTagSonntag)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    Private Sub TrackBarDateWeekday_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarDateWeekday.Scroll

    End Sub

    ''' <summary>
    ''' This sets the visibility of each matching calendar's IdRahmenTitel frame from CheckBoxTitle.
    ''' The title frame's undo entry is recorded as Rahmenänderung here but as Formenänderung in the
    ''' picture-box handler.
    ''' </summary>
    Private Sub CheckBoxTitle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTitle.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTitel)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTitel)).sichtbar = CheckBoxTitle.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' This opens the tool window for the IdRahmenTitel sub-frames with the same mark, dialog and
    ''' unmark sequence, adding a Formenänderung entry per matching calendar.
    ''' </summary>
    Private Sub PictureBoxTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTitle.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' Each matching calendar gets its own undo entry, so with alleKalender set there
                ' are as many entries as there are calendars.
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTitel, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenTitel
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenTitel)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    Private Sub TrackBarTitle_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTitle.Scroll

    End Sub

    ''' <summary>
    ''' This sets the visibility of each matching calendar's IdRahmenBild frame and, when the box is
    ''' checked, also makes the main form's calendar-picture group visible.
    ''' </summary>
    Private Sub CheckBoxPicture_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPicture.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenBild)).id, 0, 0)
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenBild)).sichtbar = CheckBoxPicture.Checked
                End If
            Next i
            ' The group box is only ever shown from here; unchecking hides the picture frames but
            ' leaves the group box as it was.
            If CheckBoxPicture.Checked Then
                If Not formmain.GroupBoxKalenderbilder.Visible Then
                    formmain.GroupBoxKalenderbilder.Visible = True
                End If
            End If
            ' The repaint follows both the frame changes and the group-box change, and is skipped
            ' while optionenSetzen is set.
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' This opens the tool window for the IdRahmenBild sub-frames, using Formenänderung undo
    ''' entries and the same selection marking and clearing as the other picture-box handlers.
    ''' </summary>
    Private Sub PictureBoxPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxPicture.Click
        Dim f As New FrmToolFenster
        Dim i As Integer
        Dim j As Integer
        For i = 1 To ClassRahmen.count
            If (rahmen(i).selektiert Or prg.alleKalender) And rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenBild, 0, 0)
                f.ToolId = kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenBild
                rahmen(rahmen(0).getIndex(f.ToolId)).selektiert = True
            End If
        Next i
        f.ShowDialog()
        For j = 1 To ClassRahmen.count
            If (rahmen(j).selektiert Or prg.alleKalender) And rahmen(j).typ = ClassRahmen.MyRahmentyp.Kalender Then
                rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(j).id)).IdRahmenBild)).selektiert = False
            End If
        Next j
        anzeige.paint()
    End Sub

    Private Sub TrackBarPicture_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarPicture.Scroll

    End Sub

End Class
