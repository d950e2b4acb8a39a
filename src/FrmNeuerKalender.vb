''' <summary>
''' Dialog that starts a new document, either as a blank page or from one of the numbered calendar
''' templates stored beside the program, while the main window stays disabled. On load it probes the
''' template folder for consecutive preview images and fills an owner-drawn list with their numbers.
''' The OK handler rebuilds the shared document array and applies the chosen unit and paper size to
''' both the document and the display. For a template it also loads the template's data, wipes its
''' appointments and refits its calendar frames to the new paper. Finally the display is given the
''' screen's pixels per millimetre and is reinitialised on the current page whenever no file is
''' still pending.
''' </summary>
Public Class FrmNeuerKalender

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist fr den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fgen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' Locks the main window while the dialog is open and presets the unit and paper controls from
    ''' the stored program settings.
    ''' </summary>
    Private Sub FrmNeuerKalender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formmain.Enabled = False
        If prg.inch Then
            RadioButtonInch.Checked = True
        Else
            RadioButtonMM.Checked = True
        End If
        ComboBoxPaper.SelectedIndex = prg.papierart
        Dim i As Integer
        ' Counts templates by probing Kalender1.jpg, Kalender2.jpg and so on until one is missing;
        ' with files 1 to 3 present the list holds 1, 2, 3 and the scan stops at the fourth probe,
        ' so a gap in the numbering hides every later file.
        Do While System.IO.File.Exists(sf.PfadProgramm & "\Daten\Kalender" & CStr(i + 1) & ".jpg")
            i = i + 1
            ListBox1.Items.Add(i)
        Loop
        ' Preselects the first template so that OK starts from a valid list position.
        ListBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Builds the new document from the dialog's choices and then closes the dialog; the template
    ''' branch and the final display block both depend on prg.ladefile, which the template branch
    ''' sets and later clears.
    ''' </summary>
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Dim graph As System.Drawing.Graphics
        Dim printDok As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings
        Dim i, j, k, index As Integer

        formmain.GroupBoxKalenderbilder.Visible = False
        formmain.PanelSetiensteuerung.Visible = True

        ' zur Sicherheit setzen
        sf.FileSelect = ""

        formmain.StatusBarPanel1.Text = "Dokument: "
        Dim maxRand As Integer
        ' die Max.Randeinstellung auf den Druckereinstellungen herausfinden
        maxRand = printDok.DefaultPageSettings.Margins.Left()
        maxRand = System.Math.Max(maxRand, printDok.DefaultPageSettings.Margins.Right())
        maxRand = System.Math.Max(maxRand, printDok.DefaultPageSettings.Margins.Top())
        maxRand = System.Math.Max(maxRand, printDok.DefaultPageSettings.Margins.Bottom())

        ' The old document is cleared before ReDim discards the array, then two fresh documents
        ' are created and the shared index points at the second, which is the one filled in below.
        dokument(0).clear()
        ReDim dokument(1)
        dokument(0) = New ClassDokument
        dokument(1) = New ClassDokument
        ClassDokument.index = 1 ' die neue dokumentIndexNr setzen !!!

        ' setzen der Formateinstellungen
        If RadioButtonInch.Checked Then
            prg.inch = True
        Else
            prg.inch = False
        End If
        prg.papierart = ComboBoxPaper.SelectedIndex
        prg.menüleisenteEnable()

        ' Document and display receive the same size in millimetres with 10 mm margins; landscape
        ' swaps the sides, e.g. A4 landscape gives 297 wide by 210 high instead of 210 by 297.
        With dokument(1)
            .randlinks = 10
            .randoben = 10
            .randrechts = 10
            .randunten = 10
            .querformat = CheckBoxQuerformat.Checked
            Select Case ComboBoxPaper.SelectedIndex
                Case 0 'A4
                    If .querformat Then
                        .breite = 297
                        anzeige.Breite = 297
                        .höhe = 210
                        anzeige.Höhe = 210
                        .Key = "A4"
                    Else
                        .breite = 210
                        anzeige.Breite = 210
                        .höhe = 297
                        anzeige.Höhe = 297
                        .Key = "A4"
                    End If
                Case 1 'A3
                    If .querformat Then
                        .breite = 420
                        anzeige.Breite = 420
                        .höhe = 297
                        anzeige.Höhe = 297
                        .Key = "A3"
                    Else
                        .breite = 297
                        anzeige.Breite = 297
                        .höhe = 420
                        anzeige.Höhe = 420
                        .Key = "A3"
                    End If
                Case 2 'Letter
                    If .querformat Then
                        .breite = 279
                        anzeige.Breite = 279
                        .höhe = 216
                        anzeige.Höhe = 216
                        .Key = "Letter"
                    Else
                        .breite = 216
                        anzeige.Breite = 216
                        .höhe = 278
                        anzeige.Höhe = 278
                        .Key = "Letter"
                    End If
                Case 3 'Executive
                    If .querformat Then
                        .breite = 267
                        anzeige.Breite = 267
                        .höhe = 184
                        anzeige.Höhe = 184
                        .Key = "Executive"
                    Else
                        .breite = 184
                        anzeige.Breite = 184
                        .höhe = 267
                        anzeige.Höhe = 267
                        .Key = "Executiv"
                    End If
            End Select
        End With

        ' A blank document gets a single page, which becomes the current page.
        If RadioButtonOwn.Checked Then
            dokument(1).addSeite()
            dokument(1).seiteIndex = 1
        ElseIf RadioButtonQuick.Checked Then
            ' List position and template number differ by one: position 0 loads Kalender1.kal,
            ' matching the preview image drawn for that row.
            prg.kalenderNr = ListBox1.SelectedIndex + 1
            prg.ladefile = sf.PfadProgramm & "\Daten\Kalender" & CStr(ListBox1.SelectedIndex + 1) & ".kal"
            prg.optionenSetzen = True

            ' die Anzeige initialisieren
            If prg.ladefile = "" Then anzeige.init()

            ' die Tabulatoren setzen
            tab.optionenLinks()

            ' ladefile was just set, so this branch runs for every template; clearing it
            ' afterwards is what lets the final block further down also run for templates.
            If prg.ladefile <> "" Then
                daten.laden(prg.ladefile)
                prg.ladefile = ""
                ' den Dateinameanzeigelbe löschen
                sf.FileSelect = ""
                '  und auch nicht in der Statuszeile anzeigen
                formmain.StatusBarPanel1.Text = ""
                ' Die Statusleite aktualisieren
                formmain.StatusBar1.Refresh()

                ' die Daten löschen
                For i = 1 To 12
                    For j = 1 To 31
                        ClassKalender.termin(i, j) = ""
                        ClassKalender.terminFarbeHintergrund(i, j) = System.Drawing.Color.Transparent
                    Next
                Next

                ' die Papiereinstellung übernehmen
                If prg.papierart > 0 Then
                    ' zuerst alle Seitengröße anpassen
                    For index = 1 To ClassSeite.count
                        ' The A4 case is not listed, so template pages keep their stored size when
                        ' A4 is chosen; any other paper resizes every page to the chosen format
                        ' and orientation.
                        With seite(index)
                            Select Case prg.papierart
                                Case 1 'A3
                                    If dokument(1).querformat Then
                                        .breite = 420
                                        .höhe = 297
                                    Else
                                        .breite = 297
                                        .höhe = 420
                                    End If
                                Case 2 'Letter
                                    If dokument(1).querformat Then
                                        .breite = 279
                                        .höhe = 216
                                    Else
                                        .breite = 216
                                        .höhe = 278
                                    End If
                                Case 3 'Executive
                                    If dokument(1).querformat Then
                                        .breite = 267
                                        .höhe = 184
                                    Else
                                        .breite = 184
                                        .höhe = 267
                                    End If
                            End Select
                        End With
                    Next
                    ' die Dokumenteinstellungen setzen
                    With dokument(1)
                        ' The document and display get the same new size as the pages so all three
                        ' agree before the frames are refitted.
                        Select Case prg.papierart
                            Case 1 'A3
                                If .querformat Then
                                    .breite = 420
                                    anzeige.Breite = 420
                                    .höhe = 297
                                    anzeige.Höhe = 297
                                    .Key = "A3"
                                Else
                                    .breite = 297
                                    anzeige.Breite = 297
                                    .höhe = 420
                                    anzeige.Höhe = 420
                                    .Key = "A3"
                                End If
                            Case 2 'Letter
                                If .querformat Then
                                    .breite = 279
                                    anzeige.Breite = 279
                                    .höhe = 216
                                    anzeige.Höhe = 216
                                    .Key = "Letter"
                                Else
                                    .breite = 216
                                    anzeige.Breite = 216
                                    .höhe = 278
                                    anzeige.Höhe = 278
                                    .Key = "Letter"
                                End If
                            Case 3 'Executive
                                If .querformat Then
                                    .breite = 267
                                    anzeige.Breite = 267
                                    .höhe = 184
                                    anzeige.Höhe = 184
                                    .Key = "Executive"
                                Else
                                    .breite = 184
                                    anzeige.Breite = 184
                                    .höhe = 267
                                    anzeige.Höhe = 267
                                    .Key = "Executiv"
                                End If
                        End Select
                    End With
                End If

                ' den Kalender skalieren und positionieren, dass er in die Seite passt
                If prg.papierart > 0 Then
                    ' Which calendar frames move depends on the template number; frames of other
                    ' types, and templates not listed here, keep the positions they were loaded
                    ' with.
                    Select Case prg.kalenderNr
                        Case 1, 3, 8, 9, 10, 11, 12, 13, 14, 15, 16, 18, 20, 21, 23, 24, 25
                            ' diese skalieren
                            For index = 1 To ClassRahmen.count
                                If rahmen(index).typ = ClassRahmen.MyRahmentyp.Kalender Then
                                    ' The frame fills its page inside the margins; e.g. an A3
                                    ' portrait page with 10 mm margins on every side gives a frame
                                    ' at (10, 10) sized 277 by 400.
                                    rahmen(index).x = seite(rahmen(index).idSeite).randlinks
                                    rahmen(index).y = seite(rahmen(index).idSeite).randoben
                                    rahmen(index).breite = seite(rahmen(index).idSeite).breite - seite(rahmen(index).idSeite).randlinks - seite(rahmen(index).idSeite).randrechts
                                    rahmen(index).höhe = seite(rahmen(index).idSeite).höhe - seite(rahmen(index).idSeite).randoben - seite(rahmen(index).idSeite).randunten
                                End If
                            Next
                        Case 2
                            For index = 1 To ClassRahmen.count
                                If rahmen(index).typ = ClassRahmen.MyRahmentyp.Kalender Then
                                    rahmen(index).x = seite(rahmen(index).idSeite).randlinks
                                    ' Only the vertical position shifts, by half of page 1's
                                    ' height beyond 294; on A3 portrait (420 high) that is (420 -
                                    ' 294) / 2 = 63, while the frame height stays as loaded.
                                    rahmen(index).y = rahmen(index).y + (seite(1).höhe - 294) / 2 ' die Seite immer im Format A4
                                    rahmen(index).breite = seite(rahmen(index).idSeite).breite - seite(rahmen(index).idSeite).randlinks - seite(rahmen(index).idSeite).randrechts
                                End If
                            Next
                        Case 4, 5 ' die Monatsblätter vertikal zentrieren
                            For index = 1 To ClassRahmen.count
                                If rahmen(index).typ = ClassRahmen.MyRahmentyp.Kalender Then
                                    ' Frames are centred vertically on page 1; a frame lying more
                                    ' than 20 mm from the left counts as a right-hand one and is
                                    ' pushed against the right margin, e.g. a 120 wide frame on a
                                    ' 297 wide page with a 10 mm margin ends up at x = 167.
                                    rahmen(index).y = (seite(1).höhe - rahmen(index).höhe) / 2
                                    If rahmen(index).x > 20 Then
                                        rahmen(index).x = seite(1).breite - rahmen(index).breite - seite(1).randrechts
                                    End If
                                End If
                            Next
                        Case 17
                            For index = 1 To ClassRahmen.count
                                If rahmen(index).typ = ClassRahmen.MyRahmentyp.Kalender Then
                                    ' Horizontal fit only: the frame spans the margins while its y
                                    ' and height stay as loaded.
                                    rahmen(index).x = seite(rahmen(index).idSeite).randlinks
                                    rahmen(index).breite = seite(rahmen(index).idSeite).breite - seite(rahmen(index).idSeite).randlinks - seite(rahmen(index).idSeite).randrechts
                                End If
                            Next
                    End Select
                    ' die Anzeige neu berechnen
                    anzeige.init()
                End If
            End If

            ' auch die Tabulatoren deaktivieren
            prg.Texteingabesteuerung = 0
        End If

        ' hier das graph definieren, damit die Anzeige berechnet wird, Zoom > 100 %
        graph = Me.CreateGraphics()
        ' Pixels per millimetre from the form's screen resolution; at 96 dpi that is 96 / 25.4,
        ' about 3.78.
        anzeige.x_mm = graph.DpiX / 25.4F
        anzeige.y_mm = graph.DpiY / 25.4F
        graph.Dispose()

        ' Runs for blank documents and, because the template branch clears ladefile, after a
        ' template load too; the display then takes the size of the current page rather than the
        ' document's.
        If prg.ladefile = "" Then
            ' das löschen, um keine falschen Werte anzuzeigen
            For i = 1 To 12
                For j = 1 To 31
                    ClassKalender.termin(i, j) = ""
                    ClassKalender.terminFarbeHintergrund(i, j) = System.Drawing.Color.Transparent
                Next
            Next
            ' Zoom is held as a fraction, so a value of 1 is shown as Zoom 100%.
            formmain.TextBoxZoom.Text = "Zoom " & anzeige.Zoom * 100 & "%"
            anzeige.Seiten_id = dokument(1).seiteIndex
            ' setzen der Breite
            anzeige.Breite = seite(dokument(1).seiteIndex).breite
            ' setzen der Höhe
            anzeige.Höhe = seite(dokument(1).seiteIndex).höhe
            anzeige.init()
        End If

        ' Close raises the Closing handler, which re-enables the main window.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel leaves the current document untouched; closing alone re-enables the main window.
    ''' </summary>
    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' das wird nicht mehr benötigt
    End Sub


    ''' <summary>
    ''' Owner-drawn row: the preview is read from disk on every paint and disposed at the end, and
    ''' row e.Index shows Kalender(e.Index + 1).jpg, the same number the list item holds.
    ''' </summary>
    Private Sub ListBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBox1.DrawItem
        ' hier werden die Seitenweisen Daten aufgefrischt
        Dim picKalender As System.Drawing.Image = System.Drawing.Image.FromFile(sf.PfadProgramm & "/Daten/Kalender" & CStr(e.Index + 1) & ".jpg")

        ' The selected row gets a vertical gradient in the title colours peaking at 30 % of its
        ' height; every other row is filled with the form's background.
        If e.Index = ListBox1.SelectedIndex Then
            Dim bg As New System.Drawing.Drawing2D.LinearGradientBrush(e.Bounds, design.ColorTitel1, design.ColorTitel2, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
            bg.SetBlendTriangularShape(0.3)
            e.Graphics.FillRectangle(bg, e.Bounds)
            bg.Dispose()
        Else
            Dim sb As New System.Drawing.SolidBrush(BackColor)
            e.Graphics.FillRectangle(sb, e.Bounds)
            sb.Dispose()
        End If
        ' The image is centred using integer division; a 100 pixel wide image in a 140 pixel wide
        ' row starts 20 pixels in.
        e.Graphics.DrawImage(picKalender, e.Bounds.X + (e.Bounds.Width - picKalender.Width) \ 2, e.Bounds.Y + (e.Bounds.Height - picKalender.Height) \ 2, picKalender.Width, picKalender.Height)

        Dim f As System.Drawing.StringFormat = New System.Drawing.StringFormat
        f.Alignment = System.Drawing.StringAlignment.Far
        Dim fnt As New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
        ' The number is drawn right-aligned twice, first in grey one pixel lower and one further
        ' right, then in black, which gives a drop shadow.
        e.Graphics.DrawString("Nr. " & CStr(e.Index + 1), fnt, System.Drawing.Brushes.Gray, New System.Drawing.RectangleF(e.Bounds.X, e.Bounds.Y + 11, e.Bounds.Width - 4, e.Bounds.Height), f)
        e.Graphics.DrawString("Nr. " & CStr(e.Index + 1), fnt, System.Drawing.Brushes.Black, New System.Drawing.RectangleF(e.Bounds.X, e.Bounds.Y + 10, e.Bounds.Width - 5, e.Bounds.Height), f)
        fnt.Dispose()
        f.Dispose()
        picKalender.Dispose()

    End Sub

    ''' <summary>
    ''' A double-click acts like OK for the clicked template.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ButtonOk.PerformClick()
    End Sub

    ''' <summary>
    ''' Pressing on the list switches to the template option; if that option was not already
    ''' checked, its handler selects row 0 before the click moves the selection to the pressed row.
    ''' </summary>
    Private Sub ListBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDown
        RadioButtonQuick.Checked = True
        RadioButtonOwn.Checked = False
    End Sub

    ''' <summary>
    ''' Choosing a blank document drops the list selection and repaints so that no row stays
    ''' highlighted.
    ''' </summary>
    Private Sub RadioButtonOwn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOwn.CheckedChanged
        If RadioButtonOwn.Checked Then
            ListBox1.SelectedIndex = -1
            ListBox1.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Returning to templates selects the first row, provided any template was found.
    ''' </summary>
    Private Sub RadioButtonQuick_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonQuick.CheckedChanged
        If RadioButtonQuick.Checked And ListBox1.Items.Count > 0 Then
            ListBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub CheckBoxQuerformat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxQuerformat.CheckedChanged

    End Sub

    ''' <summary>
    ''' Re-enables the main window that Load disabled, whichever button or route closed the dialog.
    ''' </summary>
    Private Sub FrmNeuerKalender_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        formmain.Enabled = True
    End Sub
End Class
