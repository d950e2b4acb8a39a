Imports System.IO
Imports System.Reflection

''' <summary>
''' Frames inserted by dragging on the page, selected and moved by mouse and keys, a picture
''' dropped; stacking order, alignment and rotation; zoom, grid snapping and the pages. All
''' through the page's own mouse, key and paint handlers in a new business card (SF-Visitenkarte).
''' </summary>
Public Class BearbeitenTests
    <Fact>
    Public Sub RahmenEinfügenAuswählenUndVerschieben()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf EinfügenUndVerschieben)
        ' The picture button and a drag, its file dialog cancelled: nothing to undo is added.
        p.Anstoßen(AddressOf BildAufziehen)
        p.Titel("DialogForm")
        p.Ausführen(AddressOf BildwahlAbbrechen)
        p.Warten(AddressOf EinfügenBeendet)
        p.Ausführen(AddressOf NichtsRückgängigZuMachen)
    End Sub

    Private Shared undoEinträge As Integer

    Private Shared Sub BildAufziehen()
        undoEinträge = prg.listUndo.Count
        Knopf(2)
        Ziehen(10.5, 30.5, 50.5, 40.5)
    End Sub

    Private Shared Sub BildwahlAbbrechen()
        CType(GetType(FileDialog).GetField("cancelButton", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(formmain.OpenFileDialog1), Button).PerformClick()
    End Sub

    Private Shared Function EinfügenBeendet() As Boolean
        Return formmain.ToolBarButtonInsPfeil.Pushed
    End Function

    Private Shared Sub NichtsRückgängigZuMachen()
        Assert.Equal(undoEinträge, prg.listUndo.Count)
    End Sub

    Private Shared Sub EinfügenUndVerschieben()
        ' Text button, then a drag from 20.5/10.5 to 61/26 mm: a selected text frame there, on the
        ' millimetre grid.
        Knopf(1)
        Assert.True(prg.einfügen)
        Ziehen(20.5, 10.5, 61, 26)
        Dim text = rahmen(ClassRahmen.count)
        Assert.Equal(ClassRahmen.MyRahmentyp.Schrift, text.typ)
        Assert.Equal(New RectangleF(20, 10, 40, 15), text.rect)
        Assert.True(text.selektiert)
        Assert.False(prg.einfügen)
        Assert.True(formmain.ToolBarButtonInsPfeil.Pushed)
        ' "Linie —", then a drag: a horizontal line shape, the text frame no longer selected.
        Knopf(6)
        Ziehen(10.5, 30.5, 50.5, 40.5)
        Dim linie = rahmen(ClassRahmen.count)
        Assert.Equal(ClassRahmen.MyRahmentyp.Form, linie.typ)
        Assert.Equal(New RectangleF(0, 50, 100, 0), prg.path(formen(formen(0).getIndex(linie.id)).formtyp).GetBounds())
        Assert.False(text.selektiert)
        ' A click on the text frame selects it alone; the arrow keys on the page move it by 1 mm.
        Maus("Down", 30.5, 15.5)
        Maus("Up", 30.5, 15.5)
        Assert.True(text.selektiert)
        Assert.False(linie.selektiert)
        Taste(Keys.Right)
        Taste(Keys.Right)
        Taste(Keys.Down)
        Assert.Equal(New PointF(22, 11), text.rect.Location)
        ' Dragging its middle moves it by the mouse offset (9.5 mm, 4.5 mm, on the millimetre grid).
        Ziehen(30.5, 15.5, 40, 20)
        Assert.Equal(New PointF(31, 15), text.rect.Location)
    End Sub

    <Fact>
    Public Sub FormknöpfeFügenIhreFormEin()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf FormenPrüfen)
    End Sub

    Private Shared Sub FormenPrüfen()
        ' Each shape button (4 to 10) inserts the shape it is named after, checked in the 100 x
        ' 100 box of its path: points inside (+) and outside (-) the shape.
        Dim erwartet As New Dictionary(Of String, String) From {
            {"Kreis", "+50,50 -3,3 -97,97"},
            {"Dreieck", "+50,90 -10,10 -90,10"},
            {"Linie —", "0,50,100,0"},
            {"Linie |", "50,0,0,100"},
            {"Pfeil", "+90,50 +10,50 -10,10 -90,10"},
            {"Stern", "+50,5 +95,50 -20,20 -80,80"},
            {"Herz", "+50,60 +25,25 -50,10 -10,90"}}
        For nr = 4 To 10
            Knopf(nr)
            Ziehen(10.5, 10.5, 30.5, 30.5)
            Dim pfad = prg.path(formen(formen(0).getIndex(rahmen(ClassRahmen.count).id)).formtyp)
            Dim name = formmain.ToolBarInsert.Buttons(nr).Text
            For Each punkt In erwartet(name).Split(" "c)
                If punkt.StartsWith("+") Or punkt.StartsWith("-") Then
                    Dim xy = punkt.Substring(1).Split(","c)
                    Assert.True(pfad.IsVisible(CSng(xy(0)), CSng(xy(1))) = punkt.StartsWith("+"), name & " " & punkt)
                Else
                    Assert.Equal(punkt, String.Join(",", pfad.GetBounds().X, pfad.GetBounds().Y, pfad.GetBounds().Width, pfad.GetBounds().Height))
                End If
            Next
        Next
    End Sub

    <Fact>
    Public Sub BildDateiFallenLassen()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf BildFallenLassen)
    End Sub

    Private Shared Sub BildFallenLassen()
        ' A dropped JPG (as a file manager offers it: FileDrop and FileName) becomes a selected
        ' picture frame of its proportion at 10/10 mm, and the page shows the picture.
        Dim datei = Path.Combine(sf.PfadEigeneDateien, "Blau.jpg")
        Using b As New Bitmap(80, 40), g = Graphics.FromImage(b)
            g.Clear(Color.Blue)
            b.Save(datei, Imaging.ImageFormat.Jpeg)
        End Using
        Dim daten As New DataObject(DataFormats.FileDrop, New String() {datei})
        daten.SetData("FileName", New String() {datei})
        Dim fallen As New DragEventArgs(daten, 0, 100, 100, DragDropEffects.Copy Or DragDropEffects.Link, DragDropEffects.None)
        Aufrufen(formmain.PictureBoxAnzeige, "OnDragOver", fallen)
        Assert.Equal(DragDropEffects.Copy, fallen.Effect)
        Dim vorher = ClassRahmen.count
        Aufrufen(formmain.PictureBoxAnzeige, "OnDragDrop", fallen)
        Assert.Equal(vorher + 1, ClassRahmen.count)
        Dim bild = rahmen(ClassRahmen.count)
        Assert.True(bild.selektiert)
        Assert.Equal(2.0F, bild.proportion)
        Assert.Equal(New RectangleF(10, 10, 50, 25), bild.rect)
        Assert.Equal(Color.Blue.ToArgb() And &HF0F0F0, Pixel(2, 35, 22) And &HF0F0F0)
        ' A damaged JPG adds no frame.
        File.WriteAllText(datei, "kein Bild")
        Aufrufen(formmain.PictureBoxAnzeige, "OnDragDrop", fallen)
        Assert.Equal(vorher + 1, ClassRahmen.count)
        File.Delete(datei)
    End Sub

    <Fact>
    Public Sub StapelnUndAusrichten()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf StapelnAusrichten)
    End Sub

    Private Shared Sub StapelnAusrichten()
        Dim eins = Form(10, 10, 20, 10)
        Dim zwei = Form(40, 30, 30, 20)
        Dim s = seite(ClassSeite.index)
        Dim a = rahmen(rahmen(0).getIndex(eins))
        Dim b = rahmen(rahmen(0).getIndex(zwei))
        ' Stacking the selected frame: to the back, one forward, to the front, one back.
        Auswählen(a)
        formmain.MenuItemPosHintergrund.PerformClick()
        Assert.Equal(eins, s(1))
        formmain.MenuItemPosEinsvor.PerformClick()
        Assert.Equal(eins, s(2))
        formmain.MenuItemPosVordergrund.PerformClick()
        Assert.Equal(eins, s(s.rahmenAnzahl))
        Assert.Equal(zwei, s(s.rahmenAnzahl - 1))
        formmain.MenuItemPosEinsHinten.PerformClick()
        Assert.Equal(zwei, s(s.rahmenAnzahl))
        ' To the page: right margin edge, centred across and down, full size inside the margins.
        formmain.MenuItemPosRechts.PerformClick()
        Assert.Equal(s.breite - s.randrechts, a.x2)
        formmain.MenuItemPosHorizontal.PerformClick()
        formmain.MenuItemPosVertikal.PerformClick()
        Assert.Equal(New PointF((s.breite - 20) / 2, (s.höhe - 10) / 2), a.rect.Location)
        ' To each other (both selected): left edges, bottom edges, the larger width.
        a.x = 10 : a.y = 10
        b.selektiert = True
        formmain.MenuItemGruppeLinks.PerformClick()
        formmain.MenuItemGruppeUnten.PerformClick()
        formmain.MenuItemGruppeBreite.PerformClick()
        Assert.Equal(New RectangleF(10, 40, 30, 10), a.rect)
        Assert.Equal(New RectangleF(10, 30, 30, 20), b.rect)
        b.selektiert = False
        formmain.MenuItemVolleGröße.PerformClick()
        Assert.Equal(New RectangleF(s.randlinks, s.randoben, s.breite - s.randlinks - s.randrechts, s.höhe - s.randoben - s.randunten), a.rect)
    End Sub

    <Fact>
    Public Sub ZoomUndSeiten()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf ZoomenUndBlättern)
    End Sub

    Private Shared Sub ZoomenUndBlättern()
        ' Menu 100 %, the + and - buttons, the zoom box and the wheel set the zoom, the box text and
        ' the size of the page on screen.
        formmain.MenuItem6.PerformClick()
        Assert.Equal(1.0F, anzeige.Zoom)
        formmain.ButtonZoomNach.PerformClick()
        formmain.ButtonZoomNach.PerformClick()
        Assert.Equal(1.5F, anzeige.Zoom)
        Assert.Equal("Zoom 150%", formmain.TextBoxZoom.Text)
        Assert.Equal(CInt(seite(ClassSeite.index).breite * 1.5 * anzeige.x_mm), formmain.PictureBoxAnzeige.Width)
        formmain.ButtonZoomVor.PerformClick()
        Assert.Equal("Zoom 125%", formmain.TextBoxZoom.Text)
        formmain.TextBoxZoom.Text = "200"
        Aufrufen(formmain.TextBoxZoom, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal(2.0F, anzeige.Zoom)
        Aufrufen(formmain, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
        Assert.Equal("Zoom 175%", formmain.TextBoxZoom.Text)
        ' The page is drawn at that zoom: a shape from 10 to 30 mm covers 25 mm on screen.
        Dim f = Form(10, 10, 20, 20)
        Assert.Equal(formen(formen(0).getIndex(f)).füllungColor1.ToArgb(), Pixel(1.75, 25, 25))
        ' Next page: the back of the card, with its name and the buttons around it.
        formmain.ButtonSeiteNach.PerformClick()
        Assert.Equal(2, dokument(1).seiteIndex)
        Assert.Equal("Seite 2 von 2", formmain.TextBoxSeitenzahl.Text)
        Assert.Equal("Rückseite", formmain.LabelSeitenbezeichnung.Text)
        Assert.Equal("1<", formmain.ButtonSeiteVor.Text)
        formmain.ButtonSeiteVor.PerformClick()
        Assert.Equal(1, dokument(1).seiteIndex)
    End Sub

    <Fact>
    Public Sub AmRasterFangen()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf RasterFangen)
    End Sub

    Private Shared Sub RasterFangen()
        Dim r = RahmenVon(Form(10, 10, 20, 10))
        Try
            ' Grid lines (5 mm): a drag by 7.3/3.6 mm puts the frame on the grid lines before.
            If Not prg.AusrichtenRasterlinien Then formmain.MenuItemAusrichtenLinien.PerformClick()
            Assert.False(prg.AusrichtenMMRaster)
            Auswählen(r)
            Ziehen(15.5, 15.5, 22.8, 19.1)
            Assert.Equal(New RectangleF(15, 10, 20, 10), r.rect)
            ' Millimetre grid, which turns the grid lines off: whole millimetres.
            formmain.MenuItemAusrichtenMM.PerformClick()
            Assert.False(prg.AusrichtenRasterlinien)
            Ziehen(20.5, 15.5, 28, 19)
            Assert.Equal(New RectangleF(22, 13, 20, 10), r.rect)
        Finally
            If Not prg.AusrichtenMMRaster Then formmain.MenuItemAusrichtenMM.PerformClick()
        End Try
    End Sub

    <Fact>
    Public Sub ProportionalVergrößern()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf ProportionalZiehen)
    End Sub

    Private Shared Sub ProportionalZiehen()
        ' A proportional frame (2:1) dragged at its bottom right corner keeps its proportion; a
        ' free one takes the dragged size.
        Dim r = RahmenVon(Form(10, 10, 20, 10))
        r.proportional = True
        r.proportion = 2
        Auswählen(r)
        Ziehen(29.7, 19.7, 49.7, 24.7)
        Assert.Equal(2.0, r.breite / r.höhe, 3)
        Assert.InRange(r.höhe, 14.5F, 15.5F)
        r.proportional = False
        r.breite = 30 : r.höhe = 15
        Ziehen(39.7, 24.7, 45.2, 35.2)
        Assert.Equal(New SizeF(35, 25), r.rect.Size)
    End Sub

    <Fact>
    Public Sub GummibandAuswahl()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf Gummiband)
    End Sub

    Private Shared Sub Gummiband()
        ' A drag over empty page selects the frames it touches; with Ctrl held one more is added to
        ' the selection, without Ctrl the selection starts anew.
        Dim a = RahmenVon(Form(5, 30, 10, 10))
        Dim b = RahmenVon(Form(20, 35, 10, 10))
        Dim c = RahmenVon(Form(60, 30, 10, 10))
        Ziehen(2.5, 25.5, 22.5, 50.5)
        Assert.True(a.selektiert And b.selektiert)
        Assert.False(c.selektiert)
        Taste(Keys.ControlKey)
        Ziehen(55.5, 25.5, 75.5, 50.5)
        Aufrufen(formmain, "OnKeyUp", New KeyEventArgs(Keys.ControlKey))
        Assert.True(a.selektiert And b.selektiert And c.selektiert)
        Ziehen(55.5, 25.5, 75.5, 50.5)
        Assert.False(a.selektiert Or b.selektiert)
        Assert.True(c.selektiert)
    End Sub

    <Fact>
    Public Sub UmNeunzigGradDrehen()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf Drehen)
    End Sub

    Private Shared Sub Drehen()
        ' Right turns add 90 degrees, left turns take 90 off, both wrapping at 360; shape and text
        ' frames turn, the angle follows.
        Dim id = Form(10, 10, 20, 10)
        Dim f = formen(formen(0).getIndex(id))
        Dim t = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        Dim s = schrift(schrift(0).getIndex(t))
        rahmen(0).selektierenAlleAus()
        rahmen(rahmen(0).getIndex(f.id)).selektiert = True
        rahmen(rahmen(0).getIndex(t)).selektiert = True
        formmain.MenuItemRotateLeft.PerformClick()
        Assert.Equal(270, f.drehung90)
        Assert.Equal(270, s.drehung90)
        formmain.MenuItemRotateRight.PerformClick()
        formmain.MenuItemRotateRight.PerformClick()
        Assert.Equal(90, f.drehung90)
        Assert.Equal(90, f.winkel)
        Assert.Equal(90, s.drehung90)
        ' Deleting a text frame before it moves the turned text down a slot by a copy: it keeps its turn.
        Auswählen(rahmen.Skip(1).First(Function(r) r.typ = ClassRahmen.MyRahmentyp.Schrift))
        formmain.MenuItemLöschen.PerformClick()
        Assert.Equal(90, schrift(schrift(0).getIndex(t)).drehung90)
        ' Three more right turns come back to 0, which the Drehwinkel box holds.
        Auswählen(rahmen(rahmen(0).getIndex(t)))
        For i = 1 To 3
            formmain.MenuItemRotateRight.PerformClick()
        Next
        Assert.Equal(0, schrift(schrift(0).getIndex(t)).drehung90)
    End Sub

    <Fact>
    Public Sub ErsterRahmenAufLeererSeite()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf ErsterRahmen)
    End Sub

    Private Shared Sub ErsterRahmen()
        ' With no frame left in the document, a rectangle dragged from 20.5/10.5 to 61/26 mm takes
        ' the dragged size, as every later one does.
        While ClassRahmen.count > 0
            rahmen(0).delete(rahmen(ClassRahmen.count).id)
        End While
        Knopf(3)
        Ziehen(20.5, 10.5, 61, 26)
        Assert.Equal(New RectangleF(20, 10, 40, 15), rahmen(ClassRahmen.count).rect)
    End Sub

    <Fact>
    Public Sub NichtsGewähltUnterEinemDialog()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf NichtsGewählt)
    End Sub

    Private Shared Sub NichtsGewählt()
        ' A shape drawn (its tool tabs show), then a click beside the page selects nothing. While a
        ' dialog (save, open, print, options) is open, Mono repaints every visible control of the
        ' main window: each must paint with no frame selected.
        Knopf(3)
        Ziehen(10.5, 10.5, 30.5, 20.5)
        Aufrufen(formmain.PanelSeite, "OnClick", EventArgs.Empty)
        Assert.Null(rahmen_select)
        Dim sichtbar As New List(Of Control) From {formmain}
        Dim i = 0
        While i < sichtbar.Count
            sichtbar.AddRange(sichtbar(i).Controls.Cast(Of Control).Where(Function(c) c.Visible And c.Width > 0 And c.Height > 0))
            i += 1
        End While
        For Each c In sichtbar.OfType(Of PictureBox)()
            Using b As New Bitmap(c.Width, c.Height)
                c.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AusschneidenNimmtDenRahmenVomBildschirm()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf Ausschneiden)
    End Sub

    Private Shared Sub Ausschneiden()
        ' The screen shows the cut shape no longer.
        Dim r = RahmenVon(Form(10, 10, 20, 10))
        Dim farbe = formen(formen(0).getIndex(r.id)).füllungColor1.ToArgb()
        Assert.Equal(farbe, Bildschirm(20, 15))
        Auswählen(r)
        formmain.MenuItemAusschneiden.PerformClick()
        Clipboard.Clear()
        Assert.NotEqual(farbe, Bildschirm(20, 15))
    End Sub

    <Fact>
    Public Sub FixierterRahmenBleibtStehen()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf Fixiert)
    End Sub

    Private Shared Sub Fixiert()
        ' "Position fixieren" on an unselected shape: a drag across it moves it neither sideways
        ' nor down.
        Dim r = RahmenVon(Form(10, 10, 20, 10))
        Auswählen(r)
        formmain.CheckBoxVerschiebbar.Checked = True
        rahmen(0).selektierenAlleAus()
        Ziehen(15.5, 15.5, 30.5, 15.5)
        Ziehen(15.5, 15.5, 15.5, 30.5)
        Assert.Equal(New PointF(10, 10), r.rect.Location)
    End Sub

    <Fact>
    Public Sub DrehknopfEinesZahlenfelds()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf AufDenDrehknopf)
        p.Warten(AddressOf Breiter)
    End Sub

    Private Shared Sub AufDenDrehknopf()
        ' A real click (X server) on the up button of the Position tab's width field widens the
        ' selected shape by 1 mm, as the field's Enter does.
        Auswählen(RahmenVon(Form(10, 10, 20, 10)))
        rahmen(0).optionen()
        tab.selectButtonRechts(1)
        Dim knopf = formmain.NumericUpDownRahmenBreite.Controls.Cast(Of Control).First(Function(c) Not TypeOf c Is TextBox)
        Dim punkt = knopf.PointToScreen(New Point(knopf.Width \ 2, knopf.Height \ 4))
        Process.Start("xdotool", String.Format("mousemove {0} {1} sleep 0.3 click 1", punkt.X, punkt.Y))
    End Sub

    Private Shared Function Breiter() As Boolean
        Return rahmen_select.breite = 21
    End Function

    <Fact>
    Public Sub EinfügenOhneZwischenablage()
        Dim p = NeueVisitenkarte()
        p.Ausführen(AddressOf OhneZwischenablage)
        ' A picture that another program holds (Mono throws reading it) is nothing to paste either:
        ' neither the timer that enables Einfügen nor Einfügen itself ends the program.
        Dim bild = Path.Combine(Path.GetTempPath(), "Zwischenablage.png")
        Using b As New Bitmap(4, 4)
            b.Save(bild, Imaging.ImageFormat.Png)
        End Using
        Process.Start("xclip", "-selection clipboard -t image/png -i " & bild).WaitForExit()
        Threading.Thread.Sleep(3000)
        Assert.True(p.Läuft())
        p.Ausführen(AddressOf NichtsEingefügt)
        ' Taking the clipboard back ends xclip.
        p.Ausführen(AddressOf Clipboard.Clear)
    End Sub

    Private Shared Sub OhneZwischenablage()
        ' With no owner of the clipboard (Mono's GetDataObject gives Nothing), Einfügen pastes
        ' nothing and the program goes on.
        Clipboard.Clear()
        NichtsEingefügt()
        ' Off, as before anything is copied, so the timer asks the clipboard whether to enable it.
        formmain.MenuItemEinfügen.Enabled = False
    End Sub

    Private Shared Sub NichtsEingefügt()
        Dim anzahl = ClassRahmen.count
        formmain.MenuItemEinfügen.PerformClick()
        Assert.Equal(anzahl, ClassRahmen.count)
    End Sub

#Region "Helfer"
    ''' <summary>
    ''' A new business card from File > New and the wizard's OK, not saving the one before.
    ''' </summary>
    Private Shared Function NeueVisitenkarte() As Programm
        Dim p = Programm.Variante("SF-Visitenkarte")
        p.Anstoßen(AddressOf NeuKlicken)
        p.Titel("FrmNeueVisitenkarte")
        p.Ausführen(AddressOf VisitenkarteOk)
        p.Ausführen(AddressOf Leeren)
        Return p
    End Function

    Private Shared Sub NeuKlicken()
        ' The question whether to save the card before is answered "Nein" once it shows.
        Dim antwort As New Timer With {.Interval = 100}
        AddHandler antwort.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                         If TypeOf f Is FrmMsg And f.Visible Then CType(f, FrmMsg).ButtonNein.PerformClick()
                                         If TypeOf f Is FrmNeueVisitenkarte Then antwort.Dispose()
                                     Next
                                 End Sub
        antwort.Start()
        formmain.MenuItemNeu.PerformClick()
    End Sub

    Private Shared Sub VisitenkarteOk()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If TypeOf f Is FrmNeueVisitenkarte Then CType(f, FrmNeueVisitenkarte).ButtonOk.PerformClick()
        Next
        ' The drag tests count on the mouse handlers' millimetre grid (the default).
        Assert.True(prg.AusrichtenMMRaster)
    End Sub

    ''' <summary>
    ''' The card's data text frames are hidden, so the mouse meets only the frames a test makes.
    ''' </summary>
    Private Shared Sub Leeren()
        For j = 1 To ClassRahmen.count
            rahmen(j).sichtbar = False
        Next
    End Sub

    ''' <summary>
    ''' A shape frame on the current page at x, y with that size, resizable as the insert path makes
    ''' it; returns its id.
    ''' </summary>
    Private Shared Function Form(ByVal x As Single, ByVal y As Single, ByVal breite As Single, ByVal höhe As Single) As Integer
        Dim id = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Form)
        With rahmen(rahmen(0).getIndex(id))
            .x = x : .y = y : .breite = breite : .höhe = höhe
            .vergrößerbar = True
        End With
        anzeige.paint()
        Return id
    End Function

    Private Shared Function RahmenVon(ByVal id As Integer) As ClassRahmen
        Return ModInit.rahmen(ModInit.rahmen(0).getIndex(id))
    End Function

    Private Shared Sub Auswählen(ByVal r As ClassRahmen)
        rahmen(0).selektierenAlleAus()
        r.selektiert = True
    End Sub

    ''' <summary>A toolbar button of the insert toolbar clicked (a toggle button is pushed first).</summary>
    Private Shared Sub Knopf(ByVal nr As Integer)
        Dim b = formmain.ToolBarInsert.Buttons(nr)
        b.Pushed = True
        Aufrufen(formmain.ToolBarInsert, "OnButtonClick", New ToolBarButtonClickEventArgs(b))
    End Sub

    ''' <summary>
    ''' The mouse on the page at x, y mm: "Down", "Move" or "Up" with the left button, "Hover" moves
    ''' it with no button.
    ''' </summary>
    Private Shared Sub Maus(ByVal art As String, ByVal x As Single, ByVal y As Single)
        Dim knopf = If(art = "Hover", MouseButtons.None, MouseButtons.Left)
        Dim e As New MouseEventArgs(knopf, 1, CInt(x * anzeige.Zoom * anzeige.x_mm), CInt(y * anzeige.Zoom * anzeige.y_mm), 0)
        Aufrufen(formmain.PictureBoxAnzeige, "OnMouse" & If(art = "Hover", "Move", art), e)
    End Sub

    ''' <summary>A drag as the user makes it: the mouse comes to the start point, then is pressed there.</summary>
    Private Shared Sub Ziehen(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        Maus("Hover", x1, y1)
        Maus("Down", x1, y1)
        Maus("Move", x2, y2)
        Maus("Up", x2, y2)
    End Sub

    ''' <summary>A key pressed on the page, taken as the page takes it (arrow keys are input keys).</summary>
    Private Shared Sub Taste(ByVal taste As Keys)
        Dim vorschau As New PreviewKeyDownEventArgs(taste)
        Aufrufen(formmain.PanelSeite, "OnPreviewKeyDown", vorschau)
        If taste <> Keys.ControlKey Then Assert.True(vorschau.IsInputKey)
        Aufrufen(formmain, "OnKeyDown", New KeyEventArgs(taste))
    End Sub

    Private Shared Sub Aufrufen(ByVal control As Object, ByVal methode As String, ByVal e As Object)
        control.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {e.GetType()}, Nothing).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>The colour the screen shows at x, y mm of the page.</summary>
    Private Shared Function Bildschirm(ByVal x As Single, ByVal y As Single) As Integer
        Dim punkt = formmain.PictureBoxAnzeige.PointToScreen(New Point(CInt(x * anzeige.Zoom * anzeige.x_mm), CInt(y * anzeige.Zoom * anzeige.y_mm)))
        Using b As New Bitmap(1, 1), g = Graphics.FromImage(b)
            g.CopyFromScreen(punkt, Point.Empty, b.Size)
            Return b.GetPixel(0, 0).ToArgb()
        End Using
    End Function

    ''' <summary>The colour of the page at x, y mm, painted by the page's paint handler at that zoom.</summary>
    Private Shared Function Pixel(ByVal zoom As Single, ByVal x As Single, ByVal y As Single) As Integer
        anzeige.zoomsetzen(zoom)
        Using b As New Bitmap(formmain.PictureBoxAnzeige.Width, formmain.PictureBoxAnzeige.Height)
            Using g = Graphics.FromImage(b)
                Aufrufen(formmain.PictureBoxAnzeige, "OnPaint", New PaintEventArgs(g, New Rectangle(0, 0, b.Width, b.Height)))
            End Using
            Return b.GetPixel(CInt(x * zoom * anzeige.x_mm), CInt(y * zoom * anzeige.y_mm)).ToArgb()
        End Using
    End Function
#End Region
End Class
