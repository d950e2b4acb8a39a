' Lets the user edit the font, alignment, text and data binding of every selected text frame at
' once. Each editing handler walks rahmen from 1 to ClassRahmen.count, keeps frames that are
' selected and of type Schrift, finds the matching schrift entry through schrift(0).getIndex with
' the frame id, records an undo entry with prg.undoAdd, assigns the new value and then repaints
' through anzeige.paint. Most handlers do nothing while prg.optionenSetzen is raised; the two
' combo boxes instead act only while they hold the focus. The text box handlers also keep
' prg.textEingabeAktiv and prg.Texteingabesteuerung in step with typing and focus changes.
Option Strict Off
Option Explicit On
Imports CALVILIN.ModInit
''' <summary>
''' Holds no fields of its own; all state it reads or writes lives in the shared objects rahmen,
''' schrift, prg, anzeige and formmain.
''' </summary>
Public Class FrmEinstSchrift

    Public Sub New()
        MyBase.New()

        'Wird vom Windows Form-Designer benötigt.
        InitializeComponent()

        'Hinzufügen eventueller Initialisierungen nach dem InitializeComponent()-Aufruf.

    End Sub

    Private Sub FormEinstSchrift_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Applies the chosen font name to every selected text frame.
    ''' </summary>
    Private Sub ComboBoxSchriftart_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSchriftart.SelectedIndexChanged
        ' The change is applied only while the combo box holds the input focus, so setting its
        ' value from code while the focus is elsewhere neither writes back nor adds undo entries.
        If ComboBoxSchriftart.Focused Then
            Dim i As Integer
            ' Frames are visited from index 1 upward. schrift(0) is used only to call getIndex,
            ' which maps a frame id to the slot of its schrift entry.
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    ' The undo entry is recorded before the assignment, one per affected frame, so
                    ' a change across three selected text frames yields three entries.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).fontName = ComboBoxSchriftart.Text
                End If
            Next i
            ' Repaints once after the loop, not once per frame.
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Turns the typed or picked size into a whole number from 1 to 999 and applies it to every
    ''' selected text frame.
    ''' </summary>
    Private Sub ComboBoxSchriftgröße_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSchriftgröße.TextChanged
        Dim size As Integer

        ' Val reads only the leading number, so "12pt" gives 12 and "abc" gives 0. CInt then
        ' rounds to even, so 10.5 becomes 10 and 11.5 becomes 12.
        size = CInt(Val(ComboBoxSchriftgröße.Text))
        ' Clamping: 0 or a negative value becomes 1, and 1500 becomes 999.
        If size < 1 Then
            size = 1
        End If
        If size > 999 Then
            size = 999
        End If
        If ComboBoxSchriftgröße.Focused Then
            ' The raw value is checked again, so an empty box or "0" applies nothing, even though
            ' the clamping above would have turned it into 1.
            If Val(ComboBoxSchriftgröße.Text) > 0 Then
                Dim i As Integer
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).Size = size
                    End If
                Next i
                anzeige.paint()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Applies the bold flag to every selected text frame.
    ''' </summary>
    Private Sub CheckBoxBold_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBold.CheckedChanged
        Dim i As Integer
        ' While prg.optionenSetzen is raised the handler does nothing, so checkbox changes made
        ' under that flag are not written back and leave no undo entry.
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).Bold = CheckBoxBold.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as bold, for the italic flag.
    ''' </summary>
    Private Sub CheckBoxKursif_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxKursif.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).Italic = CheckBoxKursif.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as bold, for underline.
    ''' </summary>
    Private Sub CheckBoxUnterstrichen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUnterstrichen.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).Underline = CheckBoxUnterstrichen.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as bold, for strikeout.
    ''' </summary>
    Private Sub CheckBoxDurchgestrichen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDurchgestrichen.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).Strike = CheckBoxDurchgestrichen.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as bold, for the kreisförmig flag of the schrift entry.
    ''' </summary>
    Private Sub CheckBoxKreisförmig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxKreisförmig.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).kreisförmig = CheckBoxKreisförmig.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as bold, for the gefüllt flag of the schrift entry.
    ''' </summary>
    Private Sub CheckBoxgefüllt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxgefüllt.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).gefüllt = CheckBoxgefüllt.Checked
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Sets the horizontal alignment of selected text frames to Near, which is the left edge for
    ''' left-to-right text.
    ''' </summary>
    Private Sub RadioButtonLinksbündig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLinksbündig.CheckedChanged
        Dim i As Integer
        ' A radio button raises CheckedChanged both when it is cleared and when it is set. Testing
        ' Checked means only the newly chosen button writes, so a switch from left to right
        ' creates one undo entry per frame, not two.
        If Not prg.optionenSetzen And RadioButtonLinksbündig.Checked Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Near
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Sets the horizontal alignment to Far, the right edge for left-to-right text.
    ''' </summary>
    Private Sub RadioButtonRechtsbündig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRechtsbündig.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen And RadioButtonRechtsbündig.Checked Then

            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Far
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Sets the horizontal alignment to Center.
    ''' </summary>
    Private Sub RadioButtonZentriert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonZentriert.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen And RadioButtonZentriert.Checked Then

            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Center
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Sets the vertical line alignment to Near, the top of the frame. The Checked test works the
    ''' same way as for the horizontal buttons.
    ''' </summary>
    Private Sub RadioButtonOben_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOben.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen And RadioButtonOben.Checked Then

            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).StringformatLinealignment = StringAlignment.Near
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Sets the vertical line alignment to Far, the bottom of the frame.
    ''' </summary>
    Private Sub RadioButtonUnten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonUnten.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen And RadioButtonUnten.Checked Then

            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).StringformatLinealignment = StringAlignment.Far
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Sets the vertical line alignment to Center.
    ''' </summary>
    Private Sub RadioButtonZentriertVertikal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonZentriertVertikal.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen And RadioButtonZentriertVertikal.Checked Then

            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).StringformatLinealignment = StringAlignment.Center
                End If
            Next i
            anzeige.paint()
        End If
    End Sub


    ''' <summary>
    ''' Writes the text into the selected frames on every change, not only when the field is left,
    ''' and records an undo entry each time. Repainting is left to LostFocus and Escape.
    ''' </summary>
    Private Sub TextBoxText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxText.TextChanged
        Dim i As Integer

        If Not prg.optionenSetzen Then

            ' Marks that text entry through this box is in progress. TextBoxText_LostFocus resets
            ' it to 0.
            prg.Texteingabesteuerung = 1
            For i = 1 To ClassRahmen.count

                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).text = TextBoxText.Text
                    ' Falls Schrift im Projektfenster geändert wird -> Schrift in Key ändern
                    If rahmen(i).key = "Text" Then
                        formmain.TextBoxTextKey.Text = TextBoxText.Text
                    End If
                End If
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Commits the final text once more when the box loses focus, adding a closing undo entry per
    ''' frame, then clears the typing marker and repaints.
    ''' </summary>
    Private Sub TextBoxText_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxText.LostFocus
        If Not prg.optionenSetzen Then
            ' durch TextChanged wird zwischendurch (nicht nur wenn der cursor wechselt) im objekt schrift(..).text getauscht
            ' wichtig ist aber nur, ob nach dem Austritt ein undo-Eintrag gemacht wird -> hier am Benutzeraustritt, beim Doppelklick des Objekts
            ' und falls die Texteingabesteuerung nicht aktiv ist auch als TextEnter
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).text = TextBoxText.Text
                End If
            Next i
            prg.Texteingabesteuerung = 0
            anzeige.paint()
        End If
        ' Sits outside the If, so the active-input flag set in GotFocus is cleared on every focus
        ' loss, even while prg.optionenSetzen is raised.
        prg.textEingabeAktiv = False
    End Sub

    ''' <summary>
    ''' Escape commits the current text and repaints just as leaving the field does. It does not
    ''' check prg.optionenSetzen and leaves prg.Texteingabesteuerung and prg.textEingabeAktiv
    ''' unchanged.
    ''' </summary>
    Private Sub TextBoxText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxText.KeyDown
        Dim i As Integer
        If e.KeyCode = Keys.Escape Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).text = TextBoxText.Text
                End If
            Next i
            anzeige.paint()
        ElseIf e.KeyCode = Keys.Delete Then
        End If
    End Sub
    ''' <summary>
    ''' Marks that the text box is being edited. The flag is cleared again in TextBoxText_LostFocus.
    ''' </summary>
    Private Sub TextBoxText_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxText.GotFocus
        prg.textEingabeAktiv = True
    End Sub
    ''' <summary>
    ''' A right click labels the 33 insert entries of formmain's text code menu with the captions of
    ''' columns 0 to 32 of the first table in prg.dataset, then opens that menu.
    ''' </summary>
    Private Sub TextBoxText_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxText.MouseDown
        If e.Button = MouseButtons.Right Then
            ' The mouse position is relative to the text box, and ContextMenu.Show takes a point
            ' relative to the given control, so the menu opens under the cursor.
            Dim p As New Point
            p.X = e.X
            p.Y = e.Y

            With formmain
                ' The first table must have at least 33 columns; with fewer, indexing Columns by
                ' number throws and the menu is not shown.
                .MenuItemIns0.Text = prg.dataset.Tables(0).Columns(0).Caption
                .MenuItemIns1.Text = prg.dataset.Tables(0).Columns(1).Caption
                .MenuItemIns2.Text = prg.dataset.Tables(0).Columns(2).Caption
                .MenuItemIns3.Text = prg.dataset.Tables(0).Columns(3).Caption
                .MenuItemIns4.Text = prg.dataset.Tables(0).Columns(4).Caption
                .MenuItemIns5.Text = prg.dataset.Tables(0).Columns(5).Caption
                .MenuItemIns6.Text = prg.dataset.Tables(0).Columns(6).Caption
                .MenuItemIns7.Text = prg.dataset.Tables(0).Columns(7).Caption
                .MenuItemIns8.Text = prg.dataset.Tables(0).Columns(8).Caption
                .MenuItemIns9.Text = prg.dataset.Tables(0).Columns(9).Caption
                .MenuItemIns10.Text = prg.dataset.Tables(0).Columns(10).Caption
                .MenuItemIns11.Text = prg.dataset.Tables(0).Columns(11).Caption
                .MenuItemIns12.Text = prg.dataset.Tables(0).Columns(12).Caption
                .MenuItemIns13.Text = prg.dataset.Tables(0).Columns(13).Caption
                .MenuItemIns14.Text = prg.dataset.Tables(0).Columns(14).Caption
                .MenuItemIns15.Text = prg.dataset.Tables(0).Columns(15).Caption
                .MenuItemIns16.Text = prg.dataset.Tables(0).Columns(16).Caption
                .MenuItemIns17.Text = prg.dataset.Tables(0).Columns(17).Caption
                .MenuItemIns18.Text = prg.dataset.Tables(0).Columns(18).Caption
                .MenuItemIns19.Text = prg.dataset.Tables(0).Columns(19).Caption
                .MenuItemIns20.Text = prg.dataset.Tables(0).Columns(20).Caption
                .MenuItemIns21.Text = prg.dataset.Tables(0).Columns(21).Caption
                .MenuItemIns22.Text = prg.dataset.Tables(0).Columns(22).Caption
                .MenuItemIns23.Text = prg.dataset.Tables(0).Columns(23).Caption
                .MenuItemIns24.Text = prg.dataset.Tables(0).Columns(24).Caption
                .MenuItemIns25.Text = prg.dataset.Tables(0).Columns(25).Caption
                .MenuItemIns26.Text = prg.dataset.Tables(0).Columns(26).Caption
                .MenuItemIns27.Text = prg.dataset.Tables(0).Columns(27).Caption
                .MenuItemIns28.Text = prg.dataset.Tables(0).Columns(28).Caption
                .MenuItemIns29.Text = prg.dataset.Tables(0).Columns(29).Caption
                .MenuItemIns30.Text = prg.dataset.Tables(0).Columns(30).Caption
                .MenuItemIns31.Text = prg.dataset.Tables(0).Columns(31).Caption
                .MenuItemIns32.Text = prg.dataset.Tables(0).Columns(32).Caption

                .ContextMenuTextCodes.Show(Me.TextBoxText, p)
            End With
        End If
    End Sub
    ''' <summary>
    ''' Binds selected text frames to a data field by storing the position picked in the list.
    ''' SelectedIndex is -1 when nothing is picked, and that value is stored as is.
    ''' </summary>
    Private Sub ComboBoxDatabaseText_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDatabaseText.SelectedIndexChanged
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And (rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).dataBind = ComboBoxDatabaseText.SelectedIndex
                End If
            Next i
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' On each repaint of the form, the size box, the database group and the text box are turned on
    ''' or off depending on whether the current frame has idSeite -1.
    ''' </summary>
    Private Sub FrmEinstSchrift_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Reads the frame at ClassRahmen.index, so that index must point to a valid entry of
        ' rahmen whenever the form paints.
        If rahmen(ClassRahmen.index).idSeite = -1 Then
            ComboBoxSchriftgröße.Enabled = False
            GroupBoxDatabase.Visible = False
            TextBoxText.Enabled = False
        Else
            ' The text box state stands for all three controls, so they are turned back on only
            ' when moving from the disabled state, not on every repaint.
            If TextBoxText.Enabled = False Then
                ComboBoxSchriftgröße.Enabled = True
                GroupBoxDatabase.Visible = True
                TextBoxText.Enabled = True
            End If

        End If
    End Sub
End Class
