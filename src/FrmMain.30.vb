' Handles the main window's events for an editor whose documents are made of pages (seite) holding
' frames (rahmen). Each handler reads a control, changes shared state (the frame and page arrays,
' dokument(1), the anzeige display object, prg settings and undo lists) and then calls
' anzeige.paint() or a tab helper so the view follows the change. Frame arrays are walked from 1
' to ClassRahmen.count, while element 0 of rahmen and formen is used for calls such as
' selektierenAlleAus, optionen and getIndex. The flag prg.optionenSetzen is the shared guard: most
' value handlers do nothing while it is set, and code that sets a control itself raises the flag
' around that change so the matching handler skips its logic.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


#Region " Vom Windows Form Designer generierter Code "

#End Region


    ''' <summary>
    ''' Stretches each selected frame to fill the printable area of its own page, found through its
    ''' idSeite. Position goes to the left and top margins, and size becomes the page size minus
    ''' both opposing margins. For a page 21 wide with margins 2 left and 1.5 right, the frame gets
    ''' x = 2 and breite = 17.5. Selected frames on different pages each fit their own page.
    ''' </summary>
    Private Sub MenuItemVolleGröße_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemVolleGröße.Click
        Dim i%, breite%
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                rahmen(i).x = (breite - rahmen(i).breite) / 2
                rahmen(i).x = seite(rahmen(i).idSeite).randlinks
                rahmen(i).y = seite(rahmen(i).idSeite).randoben
                rahmen(i).breite = seite(rahmen(i).idSeite).breite - seite(rahmen(i).idSeite).randlinks - seite(rahmen(i).idSeite).randrechts
                rahmen(i).höhe = seite(rahmen(i).idSeite).höhe - seite(rahmen(i).idSeite).randoben - seite(rahmen(i).idSeite).randunten
            End If
        Next
        ' One repaint after the loop covers every resized frame.
        anzeige.paint()
        rahmen(0).optionen()
    End Sub

    ''' <summary>
    ''' Saves the program parameters through prg.parameterSpeichern once the window has closed.
    ''' </summary>
    Private Sub FrmMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        prg.parameterSpeichern()
    End Sub

    ''' <summary>
    ''' The five recent-file entries each pass one stored path, DateiLast1 through DateiLast5, to
    ''' daten.laden; the entry number matches the property number.
    ''' </summary>
    Private Sub MenuItemDatei1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDatei1.Click
        daten.laden(prg.DateiLast1)
    End Sub

    Private Sub MenuItemDatei2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDatei2.Click
        daten.laden(prg.DateiLast2)
    End Sub

    Private Sub MenuItemDatei3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDatei3.Click
        daten.laden(prg.DateiLast3)
    End Sub

    Private Sub MenuItemDatei4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDatei4.Click
        daten.laden(prg.DateiLast4)
    End Sub

    Private Sub MenuItemDatei5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDatei5.Click
        daten.laden(prg.DateiLast5)
    End Sub

    ''' <summary>
    ''' Clears the second status-bar panel whenever the pointer leaves the display picture box.
    ''' </summary>
    Private Sub PictureBoxAnzeige_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxAnzeige.MouseLeave
        StatusBarPanel2.Text = ""
    End Sub

    Private Sub PanelTabPageRechts_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPageRechts.Paint
    End Sub

    ''' <summary>
    ''' Steps back one page in dokument(1) unless it is already on page 1, then rebuilds every
    ''' navigation caption. Going from page 3 to 2 of 5, the text box shows the localized words for
    ''' 'Seite' and 'von' with 2 and 5, the back button reads '1&lt;' and the forward button
    ''' '&gt;3'. The undo and redo controls are disabled here, while the undo and redo lists are
    ''' left as they are.
    ''' </summary>
    Private Sub ButtonSeiteVor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSeiteVor.Click
        If dokument(1).seiteIndex > 1 Then
            dokument(1).seiteIndex -= 1
            TextBoxSeitenzahl.Text = sprache.GetString("Seite") & " " & dokument(1).seiteIndex & " " & sprache.GetString("von") & " " & dokument(1).seiteAnzahl
            ButtonSeiteVor.Text = CStr(dokument(1).seiteIndex - 1) & "<"
            ' On the first page the back button shows '1' instead of '0<'.
            If dokument(1).seiteIndex = 1 Then ButtonSeiteVor.Text = "1"
            ButtonSeiteNach.Text = ">" & CStr(dokument(1).seiteIndex + 1)
            ' On the last page the forward button shows the page count instead of a number past
            ' it; in a one-page document both buttons read '1'.
            If dokument(1).seiteIndex = dokument(1).seiteAnzahl Then ButtonSeiteNach.Text = CStr(dokument(1).seiteAnzahl)
            ' The page label is the localized bezeichnung of the page at ClassSeite.index.
            LabelSeitenbezeichnung.Text = sprache.GetString(seite(ClassSeite.index).bezeichnung)
            MenuItemWiederholen.Enabled = False
            MenuItemRückgängig.Enabled = False
            ToolBarButtonRedo.Enabled = False
            ToolBarButtonUndo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Advances one page while the index is below seiteAnzahl and refreshes the same captions as
    ''' the back handler. Going from page 4 to 5 of 5, the back button reads '4&lt;' and, because
    ''' the last page is reached, the forward button reads '5'.
    ''' </summary>
    Private Sub ButtonSeiteNach_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSeiteNach.Click
        If dokument(1).seiteIndex < dokument(1).seiteAnzahl Then
            dokument(1).seiteIndex += 1
            TextBoxSeitenzahl.Text = sprache.GetString("Seite") & " " & dokument(1).seiteIndex & " " & sprache.GetString("von") & " " & dokument(1).seiteAnzahl
            ButtonSeiteVor.Text = CStr(dokument(1).seiteIndex - 1) & "<"
            If dokument(1).seiteIndex = 1 Then ButtonSeiteVor.Text = "1"
            ButtonSeiteNach.Text = ">" & CStr(dokument(1).seiteIndex + 1)
            If dokument(1).seiteIndex = dokument(1).seiteAnzahl Then ButtonSeiteNach.Text = CStr(dokument(1).seiteAnzahl)
            LabelSeitenbezeichnung.Text = sprache.GetString(seite(ClassSeite.index).bezeichnung)
            ' Both undo lists are emptied on a forward page change, and the menu items and toolbar
            ' buttons are disabled to match the empty lists.
            prg.listUndo.Clear()
            prg.listRedo.Clear()
            MenuItemWiederholen.Enabled = False
            MenuItemRückgängig.Enabled = False
            ToolBarButtonRedo.Enabled = False
            ToolBarButtonUndo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the formatted page text when the box loses focus, replacing any number that was
    ''' typed but not confirmed with Enter.
    ''' </summary>
    Private Sub TextBoxSeitenzahl_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSeitenzahl.LostFocus
        TextBoxSeitenzahl.Text = sprache.GetString("Seite") & " " & dokument(1).seiteIndex & " " & sprache.GetString("von") & " " & dokument(1).seiteAnzahl
    End Sub

    ''' <summary>
    ''' On Enter, jumps to the typed page if it lies above 0 and at most seiteAnzahl, otherwise
    ''' keeps the current page, and in both cases rewrites all navigation captions. Val reads only
    ''' leading numeric characters, so '3' in a 5-page document selects page 3, while '7', '0' or
    ''' text that starts with letters leaves the index unchanged. Undo lists and controls are not
    ''' touched here.
    ''' </summary>
    Private Sub TextBoxSeitenzahl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxSeitenzahl.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' And evaluates both comparisons; CInt rounds a fractional entry, so '2.6' selects
            ' page 3.
            If Val(TextBoxSeitenzahl.Text) > 0 And Val(TextBoxSeitenzahl.Text) <= dokument(1).seiteAnzahl Then dokument(1).seiteIndex = CInt(Val(TextBoxSeitenzahl.Text))
            ButtonSeiteVor.Text = CStr(dokument(1).seiteIndex - 1) & "<"
            If dokument(1).seiteIndex = 1 Then ButtonSeiteVor.Text = "1"
            ButtonSeiteNach.Text = ">" & CStr(dokument(1).seiteIndex + 1)
            If dokument(1).seiteIndex = dokument(1).seiteAnzahl Then ButtonSeiteNach.Text = CStr(dokument(1).seiteAnzahl)
            LabelSeitenbezeichnung.Text = sprache.GetString(seite(ClassSeite.index).bezeichnung)
            ' The text box is rewritten last, so it shows the formatted page text whether the
            ' entry was taken or rejected.
            TextBoxSeitenzahl.Text = sprache.GetString("Seite") & " " & dokument(1).seiteIndex & " " & sprache.GetString("von") & " " & dokument(1).seiteAnzahl
        End If
    End Sub


    ''' <summary>
    ''' Zooms out by a fixed step of 0.25 with a floor of 0.1: from 0.25 the subtraction gives 0,
    ''' which is raised to 0.1. zoomsetzen then applies the stored factor.
    ''' </summary>
    Private Sub ButtonZoomVor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZoomVor.Click
        anzeige.Zoom -= 0.25
        If anzeige.Zoom < 0.1 Then anzeige.Zoom = 0.1
        anzeige.zoomsetzen(anzeige.Zoom)
    End Sub

    ''' <summary>
    ''' Zooms in by 0.25 with a ceiling of 10: from 9.9 the step gives 10.15, which is cut to 10.
    ''' </summary>
    Private Sub ButtonZoomNach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZoomNach.Click
        anzeige.Zoom += 0.25
        If anzeige.Zoom > 10 Then anzeige.Zoom = 10
        anzeige.zoomsetzen(anzeige.Zoom)
    End Sub

    ''' <summary>
    ''' On Enter, reads a percentage and stores it as a factor: '150' becomes 1.5, '2000' becomes 20
    ''' and is capped at 10, and '5' becomes 0.05 and is raised to 0.1. Input that Val reads as zero
    ''' or less, such as text starting with 'Zoom', leaves the zoom unchanged.
    ''' </summary>
    Private Sub TextBoxZoom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZoom.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Val(TextBoxZoom.Text) > 0 Then
                anzeige.Zoom = Val(TextBoxZoom.Text) / 100
                If anzeige.Zoom > 10 Then anzeige.Zoom = 10
                If anzeige.Zoom < 0.1 Then anzeige.Zoom = 0.1
                anzeige.zoomsetzen(anzeige.Zoom)
            End If
            ' Reformats the box after every Enter, taken or not; a factor of 1.5 shows as 'Zoom
            ' 150%'.
            formmain.TextBoxZoom.Text = "Zoom " & anzeige.Zoom * 100 & "%"
        End If
    End Sub


    ''' <summary>
    ''' On focus loss, an unconfirmed entry is replaced by the current factor in the same 'Zoom n%'
    ''' form.
    ''' </summary>
    Private Sub TextBoxZoom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxZoom.LostFocus
        formmain.TextBoxZoom.Text = "Zoom " & anzeige.Zoom * 100 & "%"
    End Sub

    Private Sub PictureBoxTabpageLinksTitel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabpageLinksTitel.Click
    End Sub

    ''' <summary>
    ''' Each left tab picture box paints itself through tab.TabButtonLinksPaint with its own index.
    ''' The title box passes 0 and buttons 1 to 6 pass the same number their click handlers give to
    ''' selectButtonLinks.
    ''' </summary>
    Private Sub PictureBoxTabpageLinksTitel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabpageLinksTitel.Paint
        tab.TabButtonLinksPaint(e.Graphics, PictureBoxTabpageLinksTitel.Size, 0)
    End Sub

    Private Sub PictureBoxTabPageLinks1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPageLinks1.Click
        Call tab.selectButtonLinks(1)
    End Sub

    Private Sub PictureBoxTabPageLinks1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPageLinks1.Paint
        tab.TabButtonLinksPaint(e.Graphics, PictureBoxTabPageLinks1.Size, 1)
    End Sub

    Private Sub PictureBoxTabPageLinks2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPageLinks2.Click
        Call tab.selectButtonLinks(2)
    End Sub

    Private Sub PictureBoxTabPageLinks2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPageLinks2.Paint
        Call tab.TabButtonLinksPaint(e.Graphics, PictureBoxTabPageLinks2.Size, 2)
    End Sub

    Private Sub PictureBoxTabPageLinks3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPageLinks3.Click
        Call tab.selectButtonLinks(3)
    End Sub

    Private Sub PictureBoxTabPageLinks3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPageLinks3.Paint
        Call tab.TabButtonLinksPaint(e.Graphics, PictureBoxTabPageLinks3.Size, 3)
    End Sub

    Private Sub PictureBoxTabpageLinks4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabpageLinks4.Click
        Call tab.selectButtonLinks(4)
    End Sub

    Private Sub PictureBoxTabpageLinks4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabpageLinks4.Paint
        Call tab.TabButtonLinksPaint(e.Graphics, PictureBoxTabpageLinks4.Size, 4)
    End Sub

    Private Sub PictureBoxTabPageLinks5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPageLinks5.Click
        Call tab.selectButtonLinks(5)
    End Sub

    Private Sub PictureBoxTabPageLinks5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPageLinks5.Paint
        Call tab.TabButtonLinksPaint(e.Graphics, PictureBoxTabPageLinks5.Size, 5)
    End Sub

    Private Sub PictureBoxTabPageLinks6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPageLinks6.Click
        Call tab.selectButtonLinks(6)
    End Sub

    Private Sub PictureBoxTabPageLinks6_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPageLinks6.Paint
        Call tab.TabButtonLinksPaint(e.Graphics, PictureBoxTabPageLinks6.Size, 6)
    End Sub


    Private Sub GroupBoxSeitenränder_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBoxSeitenränder.Enter

    End Sub

    ''' <summary>
    ''' Writes the current page's left margin from the spinner and repaints. When prg.inch is set,
    ''' the value is taken as inches and multiplied by 2.54 (centimetres per inch), so 1.5 is stored
    ''' as 3.81; otherwise it is stored as entered. Nothing happens while prg.optionenSetzen is set.
    ''' </summary>
    Private Sub NumericUpDownRandLinks_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownRandLinks.ValueChanged
        If Not prg.optionenSetzen Then
            If prg.inch Then
                seite(ClassSeite.index).randlinks = NumericUpDownRandLinks.Value * 2.54
            Else
                seite(ClassSeite.index).randlinks = NumericUpDownRandLinks.Value
            End If
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Same guard and inch conversion as the left margin, applied to the top margin.
    ''' </summary>
    Private Sub NumericUpDownRandOben_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownRandOben.ValueChanged
        If Not prg.optionenSetzen Then
            If prg.inch Then
                seite(ClassSeite.index).randoben = NumericUpDownRandOben.Value * 2.54
            Else
                seite(ClassSeite.index).randoben = NumericUpDownRandOben.Value
            End If
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Same guard and inch conversion, applied to the right margin.
    ''' </summary>
    Private Sub NumericUpDownRandRechts_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownRandRechts.ValueChanged
        If Not prg.optionenSetzen Then
            If prg.inch Then
                seite(ClassSeite.index).randrechts = NumericUpDownRandRechts.Value * 2.54
            Else
                seite(ClassSeite.index).randrechts = NumericUpDownRandRechts.Value
            End If
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Same guard and inch conversion, applied to the bottom margin.
    ''' </summary>
    Private Sub NumericUpDownRandUnten_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownRandUnten.ValueChanged
        If Not prg.optionenSetzen Then
            If prg.inch Then
                seite(ClassSeite.index).randunten = NumericUpDownRandUnten.Value * 2.54
            Else
                seite(ClassSeite.index).randunten = NumericUpDownRandUnten.Value
            End If
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Writes the left margin again on focus loss, with the same guard and conversion as
    ''' ValueChanged, so leaving the spinner also stores its current value.
    ''' </summary>
    Private Sub NumericUpDownRandLinks_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRandLinks.LostFocus
        If Not prg.optionenSetzen Then
            If prg.inch Then
                seite(ClassSeite.index).randlinks = NumericUpDownRandLinks.Value * 2.54
            Else
                seite(ClassSeite.index).randlinks = NumericUpDownRandLinks.Value
            End If
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Focus-loss twin of the top-margin ValueChanged handler.
    ''' </summary>
    Private Sub NumericUpDownRandOben_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRandOben.LostFocus
        If Not prg.optionenSetzen Then
            If prg.inch Then
                seite(ClassSeite.index).randoben = NumericUpDownRandOben.Value * 2.54
            Else
                seite(ClassSeite.index).randoben = NumericUpDownRandOben.Value
            End If
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Focus-loss twin of the right-margin ValueChanged handler.
    ''' </summary>
    Private Sub NumericUpDownRandRechts_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRandRechts.LostFocus
        If Not prg.optionenSetzen Then
            If prg.inch Then
                seite(ClassSeite.index).randrechts = NumericUpDownRandRechts.Value * 2.54
            Else
                seite(ClassSeite.index).randrechts = NumericUpDownRandRechts.Value
            End If
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Focus-loss twin of the bottom-margin ValueChanged handler.
    ''' </summary>
    Private Sub NumericUpDownRandUnten_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRandUnten.LostFocus
        If Not prg.optionenSetzen Then
            If prg.inch Then
                seite(ClassSeite.index).randunten = NumericUpDownRandUnten.Value * 2.54
            Else
                seite(ClassSeite.index).randunten = NumericUpDownRandUnten.Value
            End If
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the current page's frame keyed 'Hintergrund'. If the box is checked, each
    ''' matching frame becomes visible, the fill of its shape is turned on and the frame is
    ''' selected; if not, it is hidden and all selections are cleared. When the page has no such
    ''' frame, addHintergrund is called and the scan repeats.
    ''' </summary>
    Private Sub CheckBoxHintergrundAnzeigen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxHintergrundAnzeigen.CheckedChanged
        Dim found As Boolean = False
        Dim i As Integer
        If Not prg.optionenSetzen Then
            ' The While loop exits only after a pass that finds a matching frame, so
            ' addHintergrund must leave a frame keyed 'Hintergrund' on the current page.
            While found = False
                For i = 1 To ClassRahmen.count
                    ' A frame matches only when its key and its page id both fit; frames with the
                    ' same key on other pages are left alone.
                    If rahmen(i).key = "Hintergrund" And rahmen(i).idSeite = ClassSeite.index Then
                        found = True
                        If CheckBoxHintergrundAnzeigen.Checked Then
                            rahmen(i).sichtbar = True
                            ' formen(0).getIndex maps the frame id to the position of its shape in
                            ' formen, and that shape's fill is made visible along with the frame.
                            formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = True
                            rahmen(i).selektiere()
                        Else
                            rahmen(i).sichtbar = False
                            ' Hiding clears every selection through element 0, not only this
                            ' frame's.
                            rahmen(0).selektierenAlleAus()
                        End If
                    End If
                Next
                If Not found Then seite(ClassSeite.index).addHintergrund()
            End While
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Opens the page background for editing: it finds or creates the current page's 'Hintergrund'
    ''' frame, makes the frame and its shape fill visible and selects it, whatever state the
    ''' checkbox is in.
    ''' </summary>
    Private Sub LinkLabelHintergrundBearbeiten_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHintergrundBearbeiten.LinkClicked
        Dim found As Boolean = False
        Dim i As Integer
        If Not prg.optionenSetzen Then
            While found = False
                For i = 1 To ClassRahmen.count
                    If rahmen(i).key = "Hintergrund" And rahmen(i).idSeite = ClassSeite.index Then
                        found = True
                        rahmen(i).sichtbar = True
                        formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = True
                        rahmen(i).selektiere()
                    End If
                Next
                If Not found Then seite(ClassSeite.index).addHintergrund()
            End While
            anzeige.paint()
        End If
        ' The checkbox is then ticked while prg.optionenSetzen is true, so
        ' CheckBoxHintergrundAnzeigen_CheckedChanged sees the flag and skips its logic. These
        ' three lines run even if the handler began with the flag set, and they always leave it
        ' false.
        prg.optionenSetzen = True
        formmain.CheckBoxHintergrundAnzeigen.Checked = True
        prg.optionenSetzen = False
    End Sub

    ''' <summary>
    ''' Same pattern as the background checkbox, for the frame keyed 'Frame'; a missing one is
    ''' created by addUmrahmung before the scan repeats.
    ''' </summary>
    Private Sub CheckBoxRahmenAnzeigen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxRahmenAnzeigen.CheckedChanged
        Dim found As Boolean = False
        Dim i As Integer
        If Not prg.optionenSetzen Then
            While found = False
                For i = 1 To ClassRahmen.count
                    If rahmen(i).key = "Frame" And rahmen(i).idSeite = ClassSeite.index Then
                        found = True
                        If CheckBoxRahmenAnzeigen.Checked Then
                            rahmen(i).sichtbar = True
                            formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = True
                            rahmen(i).selektiere()
                        Else
                            rahmen(i).sichtbar = False
                            rahmen(0).selektierenAlleAus()
                        End If
                    End If
                Next
                If Not found Then seite(ClassSeite.index).addUmrahmung()
            End While
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Finds or creates the current page's 'Frame' frame, shows and selects it, then ticks its
    ''' checkbox under the optionenSetzen guard, as the background link does.
    ''' </summary>
    Private Sub LinkLabelRahmenBearbeiten_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelRahmenBearbeiten.LinkClicked
        Dim found As Boolean = False
        Dim i As Integer
        If Not prg.optionenSetzen Then
            While found = False
                For i = 1 To ClassRahmen.count
                    If rahmen(i).key = "Frame" And rahmen(i).idSeite = ClassSeite.index Then
                        found = True
                        rahmen(i).sichtbar = True
                        formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = True
                        rahmen(i).selektiere()
                    End If
                Next
                If Not found Then seite(ClassSeite.index).addUmrahmung()
            End While
            anzeige.paint()
        End If
        prg.optionenSetzen = True
        formmain.CheckBoxRahmenAnzeigen.Checked = True
        prg.optionenSetzen = False
    End Sub

    ''' <summary>
    ''' Shows or hides the current page's picture frame keyed 'Bild'. Unlike the background and
    ''' frame checkboxes there is no repeating loop: when no such frame is found, addBild is called
    ''' once and the new frame is not visited in this pass.
    ''' </summary>
    Private Sub CheckBoxBildLaden_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBildLaden.CheckedChanged
        Dim found As Boolean = False
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).key = "Bild" And rahmen(i).idSeite = ClassSeite.index Then
                    found = True
                    If CheckBoxBildLaden.Checked Then
                        rahmen(i).sichtbar = True
                        rahmen(i).selektiere()
                        tab.selectButtonRechts(5)
                    Else
                        rahmen(i).sichtbar = False
                        rahmen(0).selektierenAlleAus()
                    End If
                End If
            Next
            If Not found Then seite(ClassSeite.index).addBild()
            anzeige.paint()
            ' Runs on every path once the loop ends, after any call with 5 made inside it.
            tab.selectButtonRechts(1)
        End If
    End Sub


    ''' <summary>
    ''' Shows or hides the current page's frame keyed 'Text'. Hiding clears only that frame's
    ''' selektiert flag, so other selected frames stay selected. A missing text frame is added once
    ''' through addText, and right tab 2 is selected before the repaint on every path.
    ''' </summary>
    Private Sub CheckBoxTextanzeigen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTextanzeigen.CheckedChanged
        Dim found As Boolean = False
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).key = "Text" And rahmen(i).idSeite = ClassSeite.index Then
                    found = True
                    If CheckBoxTextanzeigen.Checked Then
                        rahmen(i).sichtbar = True
                        rahmen(i).selektiere()
                        tab.selectButtonRechts(5)
                    Else
                        rahmen(i).selektiert = False
                        rahmen(i).sichtbar = False
                    End If
                End If
            Next
            If Not found Then seite(ClassSeite.index).addText()
            tab.selectButtonRechts(2)
            anzeige.paint()
        End If
    End Sub


    ''' <summary>
    ''' Right tab buttons 7 to 11 each select and paint the tab whose number is in their name,
    ''' through selectButtonRechts and TabButtonPaint.
    ''' </summary>
    Private Sub PictureBoxTabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage7.Click
        Call tab.selectButtonRechts(7)
    End Sub

    Private Sub PictureBoxTabPage7_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage7.Paint
        tab.TabButtonPaint(e.Graphics, PictureBoxTabPage7.Size, 7)
    End Sub

    Private Sub PictureBoxTabPage8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage8.Click
        tab.selectButtonRechts(8)
    End Sub

    Private Sub PictureBoxTabPage8_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage8.Paint
        tab.TabButtonPaint(e.Graphics, PictureBoxTabPage8.Size, 8)
    End Sub

    Private Sub PictureBoxTabPage9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage9.Click
        tab.selectButtonRechts(9)
    End Sub

    Private Sub PictureBoxTabPage10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage10.Click
        tab.selectButtonRechts(10)
    End Sub

    Private Sub PictureBoxTabPage11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTabPage11.Click
        tab.selectButtonRechts(11)
    End Sub

    Private Sub PictureBoxTabPage9_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage9.Paint
        tab.TabButtonPaint(e.Graphics, PictureBoxTabPage9.Size, 9)
    End Sub

    Private Sub PictureBoxTabPage10_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage10.Paint
        tab.TabButtonPaint(e.Graphics, PictureBoxTabPage10.Size, 10)
    End Sub

    Private Sub PictureBoxTabPage11_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTabPage11.Paint
        tab.TabButtonPaint(e.Graphics, PictureBoxTabPage11.Size, 11)
    End Sub

    Private Sub PanelTabPage7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTabPage7.Paint

    End Sub


    ''' <summary>
    ''' Sets effekteSichtbar on each selected frame to the checkbox state. undoAdd records a
    ''' Rahmenänderung entry with the frame id before the property changes, so one click with three
    ''' frames selected adds three entries.
    ''' </summary>
    Private Sub CheckBoxEffekte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEffekte.CheckedChanged
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                    rahmen(i).effekteSichtbar = CheckBoxEffekte.Checked
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Applies the track bar value as the transparency of each selected frame and calls
    ''' effekteEinschalten on it. Each frame gets an undo entry before its value changes, and Scroll
    ''' fires for every step of a drag, so dragging over four steps with two frames selected adds
    ''' eight entries.
    ''' </summary>
    Private Sub TrackBarTransparenz_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTransparenz.Scroll
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                    rahmen(i).transparenz = TrackBarTransparenz.Value
                    rahmen(i).effekteEinschalten()
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub PictureBoxVerformung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxVerformung.Click
    End Sub

    Private Sub PictureBoxVerformung_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxVerformung.Paint
    End Sub

    ''' <summary>
    ''' Runs the same find, show-or-hide and add steps as CheckBoxBildLaden_CheckedChanged, using
    ''' the checkbox state at entry. It then ticks CheckBoxBildLaden while optionenSetzen is set, so
    ''' that handler does not run its logic again.
    ''' </summary>
    Private Sub LinkLabelBildBearbeiten_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBildBearbeiten.LinkClicked
        Dim found As Boolean = False
        Dim i As Integer
        If Not prg.optionenSetzen Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).key = "Bild" And rahmen(i).idSeite = ClassSeite.index Then
                    found = True
                    If CheckBoxBildLaden.Checked Then
                        rahmen(i).sichtbar = True
                        rahmen(i).selektiere()
                        tab.selectButtonRechts(5)
                    Else
                        rahmen(i).sichtbar = False
                        rahmen(0).selektierenAlleAus()
                    End If
                End If
            Next
            If Not found Then seite(ClassSeite.index).addBild()
            anzeige.paint()
            tab.selectButtonRechts(1)
        End If
        prg.optionenSetzen = True
        formmain.CheckBoxBildLaden.Checked = True
        prg.optionenSetzen = False
    End Sub

End Class
