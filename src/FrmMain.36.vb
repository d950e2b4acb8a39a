' Event handlers of the main form that move user input between controls and the shared calendar
' data, then trigger a redraw through anzeige.paint or the first kalender entry. Three tab panels
' get their child form embedded on first paint. Appointment text and background colour are kept
' per month and day in the termin and terminFarbeHintergrund arrays, reached from a selected list
' row through datesJahr, and can be exported to and imported from a 12×31 record file.
' prg.optionenSetzen is a guard: while it is set, change handlers do nothing, so filling controls
' from code does not write back into the data. Editing handlers set prg.Texteingabesteuerung to 1
' after a change, and focus handlers keep prg.textEingabeAktiv true only while a text box has
' focus.
Imports System.Data.OleDb
Imports System.IO
Imports CALVILIN.ClassSFTool
Imports CALVILIN.ClassKalender
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paint fires often, so the empty-panel check makes the embedding happen once, on the first
    ''' paint while the form is enabled, and only when sf.ProgrammName is "SF-Kalender".
    ''' rahmen(0).optionen() runs once the child form is shown.
    ''' </summary>
    Private Sub PanelTabPage9_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage9.Paint

        If PanelTabPage9.Controls.Count = 0 And Me.Enabled = True Then
            If sf.ProgrammName = "SF-Kalender" Then
                ' A form must have TopLevel set to False before it can be added to another
                ' control's Controls collection; WinForms rejects top-level forms as children.
                formKalenderSchrift.TopLevel = False
                PanelTabPage9.Controls.Add(formKalenderSchrift)
                formKalenderSchrift.Dock = DockStyle.Fill
                formKalenderSchrift.Show()
                formKalenderSchrift.AutoScroll = True
                rahmen(0).optionen()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same one-time embedding as PanelTabPage9, here for formKalenderRahmen, again followed by
    ''' rahmen(0).optionen().
    ''' </summary>
    Private Sub PanelTabPage10_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage10.Paint
        If PanelTabPage10.Controls.Count = 0 And Me.Enabled = True Then
            If sf.ProgrammName = "SF-Kalender" Then
                formKalenderRahmen.TopLevel = False
                PanelTabPage10.Controls.Add(formKalenderRahmen)
                formKalenderRahmen.Dock = DockStyle.Fill
                formKalenderRahmen.Show()
                formKalenderRahmen.AutoScroll = True
                rahmen(0).optionen()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the two panels above, this one has no program-name check and creates a new
    ''' FrmEinstRTF instance, docked at the top instead of filling the panel.
    ''' </summary>
    Private Sub PanelTabPage11_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage11.Paint
        If PanelTabPage11.Controls.Count = 0 And Me.Enabled = True Then
            Dim formEinstRTF As New FrmEinstRTF
            formEinstRTF.TopLevel = False
            PanelTabPage11.Controls.Add(formEinstRTF)
            formEinstRTF.Dock = DockStyle.Top
            formEinstRTF.Show()
        End If
    End Sub


    ''' <summary>
    ''' Only flags the calendar image for rebuilding; the year itself is parsed and stored in
    ''' TextBoxYear_LostFocus.
    ''' </summary>
    Private Sub TextBoxYear_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxYear.TextChanged
        If Not prg.optionenSetzen Then
            kalender(0).imageNeuzeichnen()
        End If
    End Sub

    ''' <summary>
    ''' Lets digits and control keys such as Backspace through and swallows every other key.
    ''' Char.IsNumber also accepts non-ASCII numerals, and pasted text never passes through
    ''' KeyPress, which is why LostFocus parses with TryParse.
    ''' </summary>
    Private Sub TextBoxYear_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxYear.KeyPress
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Commits the year. Text that TryParse rejects, including numbers beyond the Integer range,
    ''' becomes 0, and anything below 1 falls back to the current year: "abc" gives 0, which becomes
    ''' Today.Year; "25" is stored as 25.
    ''' </summary>
    Private Sub TextBoxYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxYear.LostFocus
        If Not prg.optionenSetzen Then
            prg.textEingabeAktiv = False
            Dim eingabe As Integer
            If Integer.TryParse(TextBoxYear.Text, eingabe) Then jahr = eingabe Else jahr = 0
            If jahr < 1 Then jahr = Today.Year
            anzeige.paint()
        End If
    End Sub


    ''' <summary>
    ''' Moving focus away raises LostFocus, so pressing Enter commits the year through the handler
    ''' above.
    ''' </summary>
    Private Sub TextBoxYear_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxYear.KeyUp
        If e.KeyCode = Keys.Enter Then PictureBoxAnzeige.Focus()
    End Sub

    Private Sub LinkLabelHolidays_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHolidays.LinkClicked
        MenuItemOption.PerformClick()
    End Sub

    ''' <summary>
    ''' Stores the holiday switch and repaints at once, unless controls are being filled from code.
    ''' </summary>
    Private Sub CheckBoxHolidays_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHolidays.CheckedChanged
        If Not prg.optionenSetzen Then
            feiertageAn = CheckBoxHolidays.Checked
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Fills the editing controls from the current date selection. optionenSetzen is raised for the
    ''' whole block so that setting the text box and check box below does not fire their handlers
    ''' and write back into the arrays; it is lowered again at the end.
    ''' </summary>
    Private Sub ListBoxTerminDatum_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxTerminDatum.SelectedIndexChanged
        If Not prg.optionenSetzen Then
            prg.optionenSetzen = True
            If ListBoxTerminDatum.SelectedItems.Count > 0 Then

                TextBoxTerminText.Enabled = True
                CheckBoxTerminfarbe.Enabled = True
                PictureBoxTerminfarbe.Enabled = True

                ' With one selection SelectedIndex is that row, and datesJahr holds the date for
                ' each list row, so its Month and Day address the arrays.
                If ListBoxTerminDatum.SelectedItems.Count = 1 Then
                    TextBoxTerminText.Text = termin(datesJahr(ListBoxTerminDatum.SelectedIndex).Month, datesJahr(ListBoxTerminDatum.SelectedIndex).Day)
                    PictureBoxTerminfarbe.BackColor = terminFarbeHintergrund(datesJahr(ListBoxTerminDatum.SelectedIndex).Month, datesJahr(ListBoxTerminDatum.SelectedIndex).Day)
                    ' A day counts as coloured unless its stored colour is Color.Transparent,
                    ' which is the value the colour check box writes when cleared.
                    If PictureBoxTerminfarbe.BackColor.ToKnownColor = KnownColor.Transparent Then
                        CheckBoxTerminfarbe.Checked = False
                    Else
                        CheckBoxTerminfarbe.Checked = True
                    End If
                Else
                    ' For several selected days the text box is cleared and the check box is
                    ' ticked if at least one of them has a colour. Example: three days selected,
                    ' one of them red, so the box ends up checked while the swatch shows
                    ' Transparent.
                    Dim clr As Color
                    Dim auswahl As Integer
                    CheckBoxTerminfarbe.Checked = False
                    For auswahl = 0 To ListBoxTerminDatum.SelectedItems.Count - 1
                        ' Each selected item is mapped back to its row position with IndexOf, and
                        ' that position indexes datesJahr.
                        Dim index As Integer = ListBoxTerminDatum.Items.IndexOf(ListBoxTerminDatum.SelectedItems.Item(auswahl))
                        clr = terminFarbeHintergrund(datesJahr(index).Month, datesJahr(index).Day)
                        If Not clr.ToKnownColor = KnownColor.Transparent Then CheckBoxTerminfarbe.Checked = True
                    Next
                    TextBoxTerminText.Text = ""
                    PictureBoxTerminfarbe.BackColor = Color.Transparent
                End If
            Else
                ' With nothing selected, every editing control is cleared and disabled.
                TextBoxTerminText.Text = ""
                TextBoxTerminText.Enabled = False
                CheckBoxTerminfarbe.Checked = False
                CheckBoxTerminfarbe.Enabled = False
                PictureBoxTerminfarbe.Enabled = False
            End If
            prg.optionenSetzen = False
            ' Only a positive value is reset to 1; a value of 0 stays 0.
            If prg.Texteingabesteuerung > 0 Then prg.Texteingabesteuerung = 1
        End If
    End Sub

    ''' <summary>
    ''' Every selected day receives the same text, so typing while five dates are selected
    ''' overwrites all five entries on each keystroke.
    ''' </summary>
    Private Sub TextBoxTerminText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTerminText.TextChanged
        If Not prg.optionenSetzen Then
            If ListBoxTerminDatum.SelectedItems.Count > 0 Then
                Dim auswahl As Integer
                For auswahl = 0 To ListBoxTerminDatum.SelectedItems.Count - 1
                    Dim index As Integer = ListBoxTerminDatum.Items.IndexOf(ListBoxTerminDatum.SelectedItems.Item(auswahl))
                    termin(datesJahr(index).Month, datesJahr(index).Day) = TextBoxTerminText.Text
                Next
                prg.Texteingabesteuerung = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes typed text once more and rebuilds the date list only here, not on every keystroke, so
    ''' list entries update when editing ends. Left without typing, the days keep their texts.
    ''' </summary>
    Private Sub TextBoxTerminText_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTerminText.LostFocus
        prg.textEingabeAktiv = False
        If ListBoxTerminDatum.SelectedItems.Count > 0 Then
            Dim auswahl As Integer
            For auswahl = 0 To ListBoxTerminDatum.SelectedItems.Count - 1
                Dim index As Integer = ListBoxTerminDatum.Items.IndexOf(ListBoxTerminDatum.SelectedItems.Item(auswahl))
                If TextBoxTerminText.Modified Then termin(datesJahr(index).Month, datesJahr(index).Day) = TextBoxTerminText.Text
            Next
            kalender(0).terminrefreshListbox()
        End If
        ' Clearing Modified makes a later focus loss without new typing leave the day texts as
        ' they are.
        TextBoxTerminText.Modified = False
    End Sub

    ''' <summary>
    ''' The dialog starts from the swatch colour, and the chosen colour is written to every selected
    ''' day. If the dialog is not confirmed with OK, nothing changes.
    ''' </summary>
    Private Sub PictureBoxTerminfarbe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTerminfarbe.Click
        If ListBoxTerminDatum.SelectedItems.Count > 0 Then
            If ListBoxTerminDatum.SelectedItems.Count >= 1 Then ColorDialog1.Color = PictureBoxTerminfarbe.BackColor
            If ColorDialog1.ShowDialog() = DialogResult.OK Then
                Dim auswahl As Integer
                For auswahl = 0 To ListBoxTerminDatum.SelectedItems.Count - 1
                    Dim index As Integer = ListBoxTerminDatum.Items.IndexOf(ListBoxTerminDatum.SelectedItems.Item(auswahl))
                    terminFarbeHintergrund(datesJahr(index).Month, datesJahr(index).Day) = ColorDialog1.Color
                Next
                prg.Texteingabesteuerung = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking the box opens the colour dialog preset to the swatch and then writes
    ''' ColorDialog1.Color to every selected day. Unchecking writes Color.Transparent, which the
    ''' selection handler reads as "no colour".
    ''' </summary>
    Private Sub CheckBoxTerminfarbe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTerminfarbe.CheckedChanged
        If Not prg.optionenSetzen Then
            If ListBoxTerminDatum.SelectedItems.Count > 0 Then
                Dim index As Integer
                Dim auswahl As Integer
                If CheckBoxTerminfarbe.Checked Then
                    ColorDialog1.Color = PictureBoxTerminfarbe.BackColor
                    If ColorDialog1.ShowDialog() = DialogResult.OK Then
                    End If
                    For auswahl = 0 To ListBoxTerminDatum.SelectedItems.Count - 1
                        index = ListBoxTerminDatum.Items.IndexOf(ListBoxTerminDatum.SelectedItems.Item(auswahl))
                        terminFarbeHintergrund(datesJahr(index).Month, datesJahr(index).Day) = ColorDialog1.Color
                    Next
                Else
                    For auswahl = 0 To ListBoxTerminDatum.SelectedItems.Count - 1
                        index = ListBoxTerminDatum.Items.IndexOf(ListBoxTerminDatum.SelectedItems.Item(auswahl))
                        terminFarbeHintergrund(datesJahr(index).Month, datesJahr(index).Day) = Color.Transparent
                    Next
                End If
                prg.Texteingabesteuerung = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends a page to dokument(1), jumps to it, and labels the navigation buttons with the
    ''' neighbouring page numbers. Pages are counted from 1, since the new index equals seiteAnzahl.
    ''' </summary>
    Private Sub MenuItemNeueSeite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemNeueSeite.Click
        dokument(1).addSeite()
        dokument(1).seiteIndex = dokument(1).seiteAnzahl
        ButtonSeiteVor.Text = CStr(dokument(1).seiteIndex - 1) & "<"
        If dokument(1).seiteIndex = 1 Then ButtonSeiteVor.Text = "1"
        ' + binds tighter than &, so the sum is formed first: index 2 gives ">3". Example: after
        ' the add, with 3 pages, index is 3, so the buttons read "2<" and "3".
        ButtonSeiteNach.Text = ">" & dokument(1).seiteIndex + 1
        If dokument(1).seiteIndex = dokument(1).seiteAnzahl Then ButtonSeiteNach.Text = CStr(dokument(1).seiteAnzahl)
        LabelSeitenbezeichnung.Text = sprache.GetString(seite(ClassSeite.index).bezeichnung)
        anzeige.paint()
        ' Builds the localized "page X of Y" text, for example the words for Seite and von around
        ' 3 and 3.
        TextBoxSeitenzahl.Text = sprache.GetString("Seite") & " " & CStr(dokument(1).seiteIndex) & " " & sprache.GetString("von") & " " & dokument(1).seiteAnzahl
    End Sub

    ''' <summary>
    ''' Together with the matching LostFocus handlers, keeps prg.textEingabeAktiv true only while
    ''' one of these text boxes has focus.
    ''' </summary>
    Private Sub TextBoxTerminText_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTerminText.GotFocus
        prg.textEingabeAktiv = True
    End Sub

    ''' <summary>
    ''' The title is stored on every keystroke, not only when focus leaves the box.
    ''' </summary>
    Private Sub TextBoxTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTitle.TextChanged
        If Not prg.optionenSetzen Then
            titel = TextBoxTitle.Text
            prg.Texteingabesteuerung = 1
        End If
    End Sub

    Private Sub TextBoxTitle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTitle.GotFocus
        prg.textEingabeAktiv = True
    End Sub

    Private Sub TextBoxTitle_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTitle.LostFocus
        prg.textEingabeAktiv = False
    End Sub

    Private Sub TextBoxYear_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxYear.GotFocus
        prg.textEingabeAktiv = True
    End Sub

    ''' <summary>
    ''' pictureMonat is indexed from 1 while list rows start at 0, so row 0 reads pictureMonat(1).
    ''' With nothing selected SelectedIndex is -1, which reads element 0.
    ''' </summary>
    Private Sub ListBoxPictures_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxPictures.SelectedIndexChanged
        TextBoxMonat.Text = pictureMonat(ListBoxPictures.SelectedIndex + 1)
    End Sub

    ''' <summary>
    ''' Accepts only a file that exists. Setting TextBoxMonat.Text also raises
    ''' TextBoxMonat_TextChanged, which stores the same path again and flags the image for
    ''' rebuilding. The repaint at the end runs even when the dialog is cancelled.
    ''' </summary>
    Private Sub ButtonMonat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMonat.Click
        OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien
        OpenFileDialog1.Filter = "JPG/BMP-Grafik (*.jpg *.bmp)|*.jpg;*.bmp|JPG-Grafik (*.jpg)|*.jpg|BMP-Grafik (*.bmp)|*.bmp"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.DefaultExt = "*.jpg;*.bmp"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            If File.Exists(OpenFileDialog1.FileName) Then
                TextBoxMonat.Text = OpenFileDialog1.FileName
                pictureMonat(ListBoxPictures.SelectedIndex + 1) = OpenFileDialog1.FileName
            End If

        End If
        anzeige.paint()
    End Sub

    Private Sub PanelTabPageLinks6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPageLinks6.Paint

    End Sub

    Private Sub TextBoxMonat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMonat.TextChanged
        If Not prg.optionenSetzen Then
            ' Writes the typed path under the selected list row with the same +1 offset as
            ' ListBoxPictures_SelectedIndexChanged.
            pictureMonat(ListBoxPictures.SelectedIndex + 1) = TextBoxMonat.Text
            ' The calendars keep a cached picture; it is rebuilt only when flagged.
            kalender(0).imageNeuzeichnen()
            prg.Texteingabesteuerung = 1
        End If
    End Sub


    Private Sub TextBoxMonat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMonat.GotFocus
        prg.textEingabeAktiv = True
    End Sub

    Private Sub TextBoxMonat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMonat.LostFocus
        prg.textEingabeAktiv = False
    End Sub

    ''' <summary>
    ''' Stores the back-side setting without repainting.
    ''' </summary>
    Private Sub CheckBoxUseBackside_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseBackside.CheckedChanged
        If Not prg.optionenSetzen Then dokument(1).benutzeRückseite = CheckBoxUseBackside.Checked
    End Sub

    Private Sub PictureBoxAnzeige_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxAnzeige.Click
    End Sub

    ''' <summary>
    ''' Reads the file that MenuItemTermExport_Click writes. There is one record for each of the
    ''' 12×31 = 372 month/day slots, including days that do not exist such as February 30. A record
    ''' is the first text line, further lines until a "-1" marker, one extra field, and the colour.
    ''' Input and WriteLine are the paired Visual Basic file functions, so quoted fields come back
    ''' without their quotes.
    ''' </summary>
    Private Sub MenuItemTermImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTermImport.Click
        OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien
        OpenFileDialog1.Filter = sprache.GetString("Termine") & " (*.sfd)|*.sfd"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.DefaultExt = "*.sfd"
        Dim zeichenfolge As String
        Dim iMonat, iTag As Integer
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
            Try
            ' The Finally block closes file number 1 even if Input fails partway, for example on a
            ' file with fewer than 372 records. The exception then still propagates, and the list
            ' refresh and repaint below are skipped.
            For iMonat = 1 To 12
                For iTag = 1 To 31
                    Input(1, zeichenfolge)
                    ' Every field passes through sf.stringSave, the same call the export applies
                    ' to the text before writing it.
                    termin(iMonat, iTag) = sf.stringSave(zeichenfolge)
                    Input(1, zeichenfolge)
                    zeichenfolge = sf.stringSave(zeichenfolge)
                    ' Extra fields are joined to the day text with CrLf until the "-1" marker. A
                    ' day exported as a single field therefore reads its text, meets "-1" at once,
                    ' and keeps the text as it was.
                    Do Until zeichenfolge = "-1"
                        termin(iMonat, iTag) = termin(iMonat, iTag) & vbCrLf & zeichenfolge
                        Input(1, zeichenfolge)
                        zeichenfolge = sf.stringSave(zeichenfolge)
                    Loop
                    ' Reads and discards the field that the export writes directly after the "-1"
                    ' marker.
                    Input(1, zeichenfolge)
                    ' The last field is the background colour as a signed ARGB integer. An empty
                    ' field leaves the day's current colour unchanged; alpha 0, as the export
                    ' writes a day without a colour, is Color.Transparent again.
                    Input(1, zeichenfolge)
                    If Not zeichenfolge = "" Then terminFarbeHintergrund(iMonat, iTag) = _
                    Color.FromArgb(CType(zeichenfolge, Integer))
                    If terminFarbeHintergrund(iMonat, iTag).A = 0 Then terminFarbeHintergrund(iMonat, iTag) = Color.Transparent
                Next
            Next
            Finally
                FileClose(1)
            End Try
            kalender(0).terminrefreshListbox()
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Writes four fields per slot in month-then-day order: the day text, the "-1" marker, a
    ''' further field that the import skips, and the colour as a signed ARGB integer.
    ''' </summary>
    Private Sub MenuItemTermExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTermExport.Click
        SaveFileDialog1.InitialDirectory = sf.PfadEigeneDateien
        SaveFileDialog1.Filter = sprache.GetString("Termine") & " (*.sfd )|*.sfd"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.DefaultExt = "*.sfd"
        Dim zeichenfolge As String
        Dim iMonat, iTag As Integer
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
                For iMonat = 1 To 12
                    For iTag = 1 To 31
                        WriteLine(1, sf.stringSave(termin(iMonat, iTag)))
                        WriteLine(1, "-1")
                        WriteLine(1, zeichenfolge)
                        ' ToArgb is a signed 32-bit value. Opaque red (alpha 255, red 255) becomes
                        ' -65536, and Color.Transparent has ARGB 0x00FFFFFF, so it becomes
                        ' 16777215 with alpha 0, which the import maps back to Transparent.
                        WriteLine(1, terminFarbeHintergrund(iMonat, iTag).ToArgb.ToString)
                    Next
                Next
                ' File number 1 is closed on both the success path and the error path. The error
                ' path first shows the localized save-error message together with the exception
                ' text.
                FileClose(1)
            Catch ex As Exception
                sf.MSG(sprache.GetString("Fehlermeldung"), sprache.GetString("Fehler beim Speichern der Datei!") & vbCr & vbLf & ex.Message, ClassSFTool.MyMessageBox.Ok)
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub StatusBar1_PanelClick(ByVal sender As Object, ByVal e As System.Windows.Forms.StatusBarPanelClickEventArgs) Handles StatusBar1.PanelClick

    End Sub

    Private Sub PanelSeite_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelSeite.Paint

    End Sub

    ''' <summary>
    ''' Sets formKalenderSchrift to scroll with a minimum height of 600 and shows its height next to
    ''' PanelTabPage9's height in a message box.
    ''' </summary>
    Private Sub MenuItemTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemTest.Click
        formKalenderSchrift.AutoScroll = True
        formKalenderSchrift.AutoScrollMinSize = New Size(1, 600)
        sf.MSG("test", CStr(formKalenderSchrift.Height) & " - " & CStr(formmain.PanelTabPage9.Height), MyMessageBox.Ok)
    End Sub

    ''' <summary>
    ''' Flips prg.alleKalender and mirrors the new value in the menu item's check mark.
    ''' </summary>
    Private Sub MenuItemAlleKalender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAlleKalender.Click
        prg.alleKalender = Not prg.alleKalender
        If prg.alleKalender Then
            MenuItemAlleKalender.Checked = True
        Else
            MenuItemAlleKalender.Checked = False
        End If
    End Sub

    Private Sub NumericUpDownKarteBreite_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteBreite.ValueChanged
    End Sub

    Private Sub NumericUpDownKarteHöhe_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteHöhe.ValueChanged
    End Sub


    Private Sub FrmMain_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp

    End Sub

    ''' <summary>
    ''' Each of the 32 data text boxes, TextBoxData1 to TextBoxData32, sets prg.Texteingabesteuerung
    ''' to 1 when it loses focus, whether or not its text changed.
    ''' </summary>
    Private Sub TextBoxData1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData1.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData2.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData3.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData4.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData5.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData6.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData7.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData8.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData9.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData10.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData11.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData12.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData13.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData14.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData15.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData16.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData17.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData18.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData19.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData20.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData21.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData22.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData23.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData24.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData25.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData26.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData27.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData28.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData29.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData30_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData30.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData31_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData31.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub
    Private Sub TextBoxData32_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxData32.LostFocus
        prg.Texteingabesteuerung = 1
    End Sub


    ''' <summary>
    ''' Opens the tool window for the title fonts of all calendar frames. rahmen is walked from 1 to
    ''' ClassRahmen.count, while rahmen(0) and kalender(0) serve only for the getIndex lookups and
    ''' selektierenAlleAus. For each calendar frame, its kalender entry is found by frame id, and
    ''' the IdSchriftTitel of that entry is itself the id of another frame.
    ''' </summary>
    Private Sub PictureBoxTitle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxTitle.Click
        If ClassRahmen.count > 0 Then
            Dim formToolFenster As New FrmToolFenster
            ' Clears every selection first, so that only the title-font frames selected in the
            ' loop are selected while the dialog is open.
            rahmen(0).selektierenAlleAus()
            Dim indexRahmen As Integer
            Dim indexElement As Integer
            For indexRahmen = 1 To ClassRahmen.count
                ' For each calendar frame, an undo entry is recorded and its title-font frame is
                ' selected. Example: with two calendar frames there are two undo entries, two
                ' selected title frames, and ToolId ends up holding the second frame's title-font
                ' id.
                If rahmen(indexRahmen).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, kalender(kalender(0).getIndex(rahmen(indexRahmen).id)).IdSchriftTitel, 0, 0)
                    formToolFenster.ToolId = kalender(kalender(0).getIndex(rahmen(indexRahmen).id)).IdSchriftTitel
                    rahmen(rahmen(0).getIndex(formToolFenster.ToolId)).selektiert = True
                End If

            Next
            ' ShowDialog blocks until the tool window closes. The title frames are deselected only
            ' afterwards, and the page is repainted last.
            formToolFenster.ShowDialog()
            For indexElement = 1 To ClassRahmen.count
                If rahmen(indexElement).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(indexElement).id)).IdSchriftTitel)).selektiert = False
                End If

            Next
            anzeige.paint()
        End If
    End Sub

End Class
