Imports System.IO
Imports System.Reflection

''' <summary>
''' The right tool tabs change the selected frames through their own handlers and the page
''' shows it; selecting a frame shows its values in the tabs (ClassRahmen.optionen). Runs in
''' SF-Kalender, the variant with all tabs, on a new own-layout document; frames are made the way
''' the insert path makes them.
''' </summary>
Public Class WerkzeugTests
    Private Shared ReadOnly Bildfarbe As Color = Color.FromArgb(0, 128, 1)
    ' The picture that the file dialogs pick lies alone in its folder, which they show again.
    Private Shared ReadOnly Bilddatei As String = Bild(Path.Combine("Dialog", "werkzeug"))
    ' Frames and the open file dialog of the running test, kept inside the program's domain.
    Private Shared t, t2, f, g, k As ClassRahmen
    Private Shared dialog As FileDialog

    <Fact>
    Public Sub WerkzeugeÄndernDenGewähltenRahmen()
        Dim p = NeuesDokument()
        p.Ausführen(AddressOf TextUndFormÄndern)
        BildVerknüpfen(p, AddressOf FüllbildVerknüpfen)
        p.Ausführen(AddressOf FüllbildUndKalenderÄndern)
    End Sub

    Private Shared Sub TextUndFormÄndern()
        ' Text frame: blue from the Farbe palette, then 30 pt typed into the Schrift size box.
        t = NeuerRahmen(ClassRahmen.MyRahmentyp.Schrift, 5, 5, 50, 12)
        schrift(t.idObj).text = "Werkzeug"
        t.selektiere()
        Register(5)
        Auslösen(formColor.PictureBoxFüllungFarbe1, "OnClick", EventArgs.Empty)
        Maus(formColor.PictureBoxFüllungFarbwahl, 90, 35)
        Assert.Equal(Color.Blue.ToArgb, schrift(t.idObj).füllungColor1.ToArgb)
        Dim blau = Punkte(Color.Blue)
        Assert.True(blau > 0)
        Register(2)
        formSchrift.ComboBoxSchriftgröße.Focus()
        Application.DoEvents()
        ' At 10 pt the text is as high and as bold as the font draws it in pixels (not on a
        ' millimetre grid, not thickened at the page's own scale).
        formSchrift.ComboBoxSchriftgröße.Text = "10"
        Dim zoom = anzeige.Zoom
        For Each stufe In {3, 1}
            anzeige.zoomsetzen(stufe)
            Using muster As New Bitmap(400, 200), gr = Graphics.FromImage(muster), schriftart As New Font(schrift(t.idObj).fontName, CSng(sf.ZollinMM(10 / 72) * stufe * anzeige.x_mm), GraphicsUnit.Pixel)
                gr.Clear(Color.White)
                gr.DrawString("Werkzeug", schriftart, Brushes.Black, 10, 10, StringFormat.GenericTypographic)
                Dim tinte = Enumerable.Range(0, 400 * 200).Count(Function(i) Nah(muster.GetPixel(i Mod 400, i \ 400), Color.Black))
                Assert.InRange(Höhe(Seitenbild(), Color.Blue), Höhe(muster, Color.Black) - 3, Höhe(muster, Color.Black) + 3)
                Assert.InRange(Punkte(Color.Blue), tinte * 0.75, tinte * 1.25)
            End Using
        Next
        anzeige.zoomsetzen(zoom)
        ' A size below 1 point is stored as 1.
        formSchrift.ComboBoxSchriftgröße.Text = "0.4"
        Assert.Equal(1, schrift(t.idObj).Size)
        formSchrift.ComboBoxSchriftgröße.Text = "30"
        Assert.Equal(30, schrift(t.idObj).Size)
        Assert.True(Punkte(Color.Blue) > blau)
        ' Under an Effekte clip shape at 50 %, the text still shows around the shape.
        Register(7)
        Maus(formmain.PictureBoxClipping, 20, 20)
        formmain.TrackBarClipping.Value = 50
        Auslösen(formmain.TrackBarClipping, "OnScroll", EventArgs.Empty)
        Assert.True(Punkte(Color.Blue, t) > 0)
        ' A ring text with a word wider than its frame still bends onto its ring.
        t2 = NeuerRahmen(ClassRahmen.MyRahmentyp.Schrift, 60, 5, 40, 40)
        schrift(t2.idObj).text = "Kreisförmig" : schrift(t2.idObj).Size = 24
        t2.selektiere()
        formSchrift.CheckBoxKreisförmig.Checked = True
        Assert.True(Punkte(Color.Black, t2) > 0)
        ' A blended shadow from light grey to black still draws its frame.
        With schrift(t2.idObj)
            .schattenSichtbar = True : .schattenVerlauf = True : .schattenFarbart = 2
            .schattenColor1 = Color.LightGray : .schattenColor2 = Color.Black
        End With
        Assert.True(Punkte(Color.Black, t2) > 0)

        ' Shape: hatch fill (tile 6, cell 2 + 1 * 7), then a magenta shadow to the bottom right.
        f = NeuerRahmen(ClassRahmen.MyRahmentyp.Form, 5, 22, 30, 15)
        f.selektiere()
        Dim orange = Punkte(Color.DarkOrange)
        Register(5)
        Auslösen(formColor.PictureBoxFüllungFarbverlauf6, "OnClick", EventArgs.Empty)
        Maus(formColor.PictureBoxFüllungFüllmuster, 40, 20)
        Assert.Equal(6, formen(f.idObj).füllungFarbart)
        Assert.Equal(9, formen(f.idObj).füllungHatchmuster)
        Assert.InRange(Punkte(Color.DarkOrange), 1, orange - 1)
        Register(6)
        formSchatten.CheckBoxSchatten.Checked = True
        Auslösen(formSchatten.PictureBoxSchatten1, "OnClick", EventArgs.Empty)
        Auslösen(formSchatten.PictureBoxSchattenFarbe1, "OnClick", EventArgs.Empty)
        Maus(formSchatten.PictureBoxSchattenFarbwahl, 100, 35)
        Assert.True(formen(f.idObj).schattenSichtbar)
        Assert.Equal(1, formen(f.idObj).schattenRichtung)
        Assert.Equal(Color.Magenta.ToArgb, formen(f.idObj).schattenColor1.ToArgb)
        Assert.True(Punkte(Color.Magenta) > 0)

        ' The picture tile, whose file link FüllbildVerknüpfen follows.
        Register(5)
        Auslösen(formColor.PictureBoxFüllungFarbverlauf7, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub FüllbildVerknüpfen()
        dialog = formColor.OpenFileDialog1
        Verknüpfung(formColor.LinkLabelFüllungMusterdatei)
    End Sub

    Private Shared Sub FüllbildUndKalenderÄndern()
        Assert.Equal(7, formen(f.idObj).füllungFarbart)
        Assert.Equal(0, formen(f.idObj).füllungBildmuster)
        Assert.Equal(Bilddatei, formen(f.idObj).füllungBildmusterFile)
        Assert.Equal(Bilddatei, formColor.TextBoxBilddatei.Text)

        ' Helligkeit: the fill's gamma, from the slider, changes the picture's pixels on the page.
        Dim helligkeit = formColor.TrackBarFüllungBildmusterhelligkeit
        helligkeit.Value = 1
        Auslösen(helligkeit, "OnScroll", EventArgs.Empty)
        Dim dunkel = Farbe(20, 29.5)
        helligkeit.Value = 20
        Auslösen(helligkeit, "OnScroll", EventArgs.Empty)
        Assert.NotEqual(dunkel, Farbe(20, 29.5))

        ' Transparent, the slider in the middle: the picture's own colour (its top-left pixel's)
        ' lets a shape placed beneath show (left of the shadow, clear of the selection handles).
        helligkeit.Value = 10
        Auslösen(helligkeit, "OnScroll", EventArgs.Empty)
        NeuerRahmen(ClassRahmen.MyRahmentyp.Form, f.x, f.y, f.breite, f.höhe).selektiere()
        formmain.MenuItemPosHintergrund.PerformClick()
        f.selektiere()
        Register(5)
        formColor.CheckBoxTransparent.Checked = True
        Assert.True(Nah(Farbe(5.6, 26), Color.DarkOrange))
        ' The picture centred and turned: a shape drawn after it keeps its place.
        formColor.CheckBoxImageCenter.Checked = True
        Register(1)
        formmain.NumericUpDownWinkelSchrift.Focus()
        Application.DoEvents()
        formmain.NumericUpDownWinkelSchrift.Value = 30
        NeuerRahmen(ClassRahmen.MyRahmentyp.Form, 40, 60, 20, 10)
        anzeige.paint()
        Assert.True(Nah(Farbe(42, 65), Color.DarkOrange))

        ' Calendar frame: Monday first and May as the first month through the Kalender tab.
        k = NeuerRahmen(ClassRahmen.MyRahmentyp.Kalender, 5, 45, 60, 45)
        Dim kal = kalender(kalender(0).getIndex(k.id))
        k.selektiere()
        Register(8)
        Dim vorher = Seitenbild()
        formKalender.CheckBoxMontagStart.Checked = Not kal.montagStart
        formKalender.NumericUpDownKalMonatStart.Focus()
        Application.DoEvents()
        formKalender.NumericUpDownKalMonatStart.Value = 5
        Assert.Equal(formKalender.CheckBoxMontagStart.Checked, kal.montagStart)
        Assert.Equal(5, kal.monat)
        Dim nachher = Seitenbild()
        Dim anders = 0
        For x = 0 To nachher.Width - 1
            For y = 0 To nachher.Height - 1
                If vorher.GetPixel(x, y) <> nachher.GetPixel(x, y) Then anders += 1
            Next
        Next
        Assert.True(anders > 0)
    End Sub

    <Fact>
    Public Sub VerlaufUndBildrahmenAufDerSeite()
        Dim p = NeuesDokument()
        p.Ausführen(AddressOf VerlaufUndBildrahmenWählen)
        BildVerknüpfen(p, AddressOf RahmenbildVerknüpfen)
        p.Ausführen(AddressOf VerlaufUndBildrahmenPrüfen)
    End Sub

    Private Shared Sub VerlaufUndBildrahmenWählen()
        ' A text frame and a shape selected: the horizontal gradient tile of the Farbe tab, then
        ' the picture tile of the Rahmen tab, 1.5 mm wide, whose file link follows.
        TextUndFormWählen()
        Register(5)
        Auslösen(formColor.PictureBoxFüllungFarbverlauf2, "OnClick", EventArgs.Empty)
        Register(4)
        Auslösen(formRahmen.PictureBoxFarbverlauf7, "OnClick", EventArgs.Empty)
        formRahmen.NumericUpDownFormRahmenStärke.Focus()
        Application.DoEvents()
        formRahmen.NumericUpDownFormRahmenStärke.Value = 1.5D
    End Sub

    Private Shared Sub RahmenbildVerknüpfen()
        dialog = formmain.OpenFileDialog1
        Verknüpfung(formRahmen.LinkLabel1)
    End Sub

    Private Shared Sub VerlaufUndBildrahmenPrüfen()
        Assert.Equal(2, formen(f.idObj).füllungFarbart)
        Assert.Equal(Bilddatei, schrift(t.idObj).rahmenBildmusterFile)
        ' A row of the shape inside its border (clear of the selection handles) runs once from
        ' orange (blue 0) to white (blue 255): blue rises and never falls back.
        Dim bild = Seitenbild()
        Dim blau As New List(Of Integer)
        For x = Pixel(f.x + 2) To Pixel(f.x + f.breite - 2)
            blau.Add(bild.GetPixel(x, Pixel(f.y + f.höhe / 4)).B)
        Next
        Assert.InRange(blau.First, 0, 60)
        Assert.InRange(blau.Last, 195, 255)
        For i = 1 To blau.Count - 1
            Assert.True(blau(i) >= blau(i - 1) - 8, String.Join(" ", blau))
        Next
        ' The picture's colour lies along the shape's edge and the text.
        Assert.True(Punkte(Bildfarbe, f) > 0)
        Assert.True(Punkte(Bildfarbe, t) > 0)
        ' The solid border tile: the shape's 1.5 mm border is as wide on the page, all of it inside
        ' the shape's edge (Inset).
        f.selektiere()
        Register(4)
        Auslösen(formRahmen.PictureBoxFarbverlauf1, "OnClick", EventArgs.Empty)
        bild = Seitenbild()
        Dim breite = Function(von As Single) Enumerable.Range(Pixel(von), Pixel(f.x + 2) - Pixel(von)).Sum(Function(x) 255 - bild.GetPixel(x, Pixel(f.y + f.höhe / 4)).R) / 255
        Assert.InRange(breite(f.x - 2), Pixel(1.5) - 1, Pixel(1.5) + 1)
        Assert.InRange(breite(f.x), Pixel(1.5) - 1, Pixel(1.5) + 1)
        ' The hatch tiles of border and fill, both vertical: as many hatch lines along the top
        ' border as along a row of the fill.
        Auslösen(formRahmen.PictureBoxFarbverlauf6, "OnClick", EventArgs.Empty)
        Register(5)
        Auslösen(formColor.PictureBoxFüllungFarbverlauf6, "OnClick", EventArgs.Empty)
        formen(f.idObj).rahmenHatchmuster = Drawing2D.HatchStyle.Vertical
        formen(f.idObj).füllungHatchmuster = Drawing2D.HatchStyle.Vertical
        anzeige.paint()
        bild = Seitenbild()
        Dim linien = Function(y As Single) Enumerable.Range(Pixel(f.x + 2), Pixel(11)).Count(Function(x) bild.GetPixel(x, Pixel(y)).GetBrightness() < 0.6 And bild.GetPixel(x - 1, Pixel(y)).GetBrightness() >= 0.6)
        Dim füllung = linien(f.y + f.höhe / 4)
        Assert.InRange(füllung, 4, 99)
        Assert.InRange(linien(f.y + 0.75), füllung - 1, füllung + 1)
        ' A calendar's day cells, 0.2 mm borders drawn without smoothing, at 50 %, where they are
        ' under one pixel: a column clear of text crosses a line between every two of its rows.
        k = NeuerRahmen(ClassRahmen.MyRahmentyp.Kalender, 40, 20, 100, 120)
        anzeige.zoomsetzen(0.5)
        bild = Seitenbild()
        Dim spalte = Enumerable.Range(Pixel(k.y), Pixel(k.höhe)).Select(Function(y) bild.GetPixel(Pixel(k.x + 0.6 * k.breite), y).GetBrightness() < 0.5).ToList()
        Assert.InRange(Enumerable.Range(1, spalte.Count - 1).Count(Function(y) spalte(y) And Not spalte(y - 1)), 32, 99)
        ' Its outer lines too, on the edges of the calendar's own picture: left, right and bottom.
        Dim rand = Function(x As Integer, y As Integer, dx As Integer, dy As Integer) Math.Min(bild.GetPixel(x, y).GetBrightness(), bild.GetPixel(x + dx, y + dy).GetBrightness()) < 0.45
        Dim zeile = Pixel(k.y + 0.8F * k.höhe)
        Assert.True(rand(Pixel(k.x), zeile, 1, 0) And rand(Pixel(k.x + k.breite) - 2, zeile, 1, 0) And rand(Pixel(k.x + 0.6F * k.breite), Pixel(k.y + k.höhe) - 2, 0, 1))
    End Sub

    <Fact>
    Public Sub RegisterZeigenDenGewähltenRahmen()
        NeuesDokument().Ausführen(AddressOf RegisterZeigenDenGewähltenRahmenImProgramm)
    End Sub

    Private Shared Sub RegisterZeigenDenGewähltenRahmenImProgramm()
        ' Two text frames with their own font and picture files, a shape with picture files for
        ' fill and border and a built-in pattern for its shadow, a calendar with its appointment
        ' field hidden and a month balance of 20.
        t = NeuerRahmen(ClassRahmen.MyRahmentyp.Schrift, 5, 5, 50, 12)
        With schrift(t.idObj)
            .text = "Erster" : .Size = 20 : .Bold = True
            .füllungFarbart = 7 : .füllungBildmuster = 0 : .füllungBildmusterFile = Bild("füllung")
            .rahmenFarbart = 7 : .rahmenBildmuster = 0 : .rahmenBildmusterFile = Bild("rand")
        End With
        f = NeuerRahmen(ClassRahmen.MyRahmentyp.Form, 5, 20, 30, 15)
        With formen(f.idObj)
            .füllungFarbart = 7 : .füllungBildmuster = 0 : .füllungBildmusterFile = Bild("formfüllung")
            .rahmenFarbart = 7 : .rahmenBildmuster = 0 : .rahmenBildmusterFile = Bild("formrand")
            .schattenFarbart = 7 : .schattenBildmuster = 2 : .schattenBildmusterFile = Bild("alt")
        End With
        t2 = NeuerRahmen(ClassRahmen.MyRahmentyp.Schrift, 40, 5, 50, 12)
        With schrift(t2.idObj)
            .text = "Zweiter" : .Size = 12 : .Bold = False
            .schattenFarbart = 7 : .schattenBildmuster = 0 : .schattenBildmusterFile = Bild("schatten")
        End With
        k = NeuerRahmen(ClassRahmen.MyRahmentyp.Kalender, 5, 45, 60, 45)
        Dim kal = kalender(kalender(0).getIndex(k.id))
        k.selektiere()
        Register(10)
        formKalenderRahmen.CheckBoxTermin.Checked = False
        kal.ProzentSchriftAusgleichMonat = 20

        t.selektiere()
        Assert.Equal(5D, formmain.NumericUpDownRahmenLinks.Value)
        Assert.Equal("Erster", formSchrift.TextBoxText.Text)
        Assert.Equal("20", formSchrift.ComboBoxSchriftgröße.Text)
        Assert.True(formSchrift.CheckBoxBold.Checked)
        Assert.Equal(Bild("füllung"), formColor.TextBoxBilddatei.Text)
        Assert.Equal(Bild("rand"), formRahmen.TextBoxRahmenBilddatei.Text)
        t2.selektiere()
        Assert.Equal(40D, formmain.NumericUpDownRahmenLinks.Value)
        Assert.Equal("Zweiter", formSchrift.TextBoxText.Text)
        Assert.Equal("12", formSchrift.ComboBoxSchriftgröße.Text)
        Assert.False(formSchrift.CheckBoxBold.Checked)
        Assert.Equal(Bild("schatten"), formSchatten.TextBoxSchattenBilddatei.Text)
        f.selektiere()
        Assert.Equal(Bild("formfüllung"), formColor.TextBoxBilddatei.Text)
        Assert.Equal(Bild("formrand"), formRahmen.TextBoxRahmenBilddatei.Text)
        Assert.Equal("", formSchatten.TextBoxSchattenBilddatei.Text)
        k.selektiere()
        Assert.True(formKalenderRahmen.CheckBoxTag.Checked)
        Assert.False(formKalenderRahmen.CheckBoxTermin.Checked)
        Assert.Equal(20, formKalenderSchrift.TrackBarCMonth.Value)
    End Sub

    <Fact>
    Public Sub MehrfachauswahlÄndertAlleGewählten()
        NeuesDokument().Ausführen(AddressOf MehrfachauswahlÄndertAlleGewähltenImProgramm)
    End Sub

    Private Shared Sub MehrfachauswahlÄndertAlleGewähltenImProgramm()
        ' Two text frames and a shape selected, a second shape not.
        t = NeuerRahmen(ClassRahmen.MyRahmentyp.Schrift, 5, 5, 50, 12)
        t2 = NeuerRahmen(ClassRahmen.MyRahmentyp.Schrift, 5, 20, 50, 12)
        f = NeuerRahmen(ClassRahmen.MyRahmentyp.Form, 5, 35, 30, 15)
        g = NeuerRahmen(ClassRahmen.MyRahmentyp.Form, 40, 35, 30, 15)
        rahmen(0).selektierenAlleAus()
        t.selektiert = True : t2.selektiert = True : f.selektiert = True
        rahmen(0).optionen()

        Register(5)
        Auslösen(formColor.PictureBoxFüllungFarbe1, "OnClick", EventArgs.Empty)
        Maus(formColor.PictureBoxFüllungFarbwahl, 90, 35)
        Assert.Equal(Color.Blue.ToArgb, schrift(t.idObj).füllungColor1.ToArgb)
        Assert.Equal(Color.Blue.ToArgb, schrift(t2.idObj).füllungColor1.ToArgb)
        Assert.Equal(Color.Blue.ToArgb, formen(f.idObj).füllungColor1.ToArgb)
        Assert.Equal(Color.DarkOrange.ToArgb, formen(g.idObj).füllungColor1.ToArgb)
        Register(6)
        formSchatten.CheckBoxSchatten.Checked = Not formSchatten.CheckBoxSchatten.Checked
        Assert.True(schrift(t.idObj).schattenSichtbar And schrift(t2.idObj).schattenSichtbar And formen(f.idObj).schattenSichtbar)
        Assert.False(formen(g.idObj).schattenSichtbar)
        Register(7)
        formmain.TrackBarTransparenz.Value = 100
        Auslösen(formmain.TrackBarTransparenz, "OnScroll", EventArgs.Empty)
        Register(1)
        formmain.NumericUpDownRahmenLinks.Focus()
        Application.DoEvents()
        formmain.NumericUpDownRahmenLinks.Value = 20
        For Each r In {t, t2, f}
            Assert.Equal(100, r.transparenz)
            Assert.Equal(20.0!, r.x)
        Next
        Assert.Equal(255, g.transparenz)
        Assert.Equal(40.0!, g.x)
    End Sub

    <Fact>
    Public Sub SchattenbildEffekteUndSchraffurraster()
        Dim p = NeuesDokument()
        p.Ausführen(AddressOf TextUndFormWählen)
        BildVerknüpfen(p, AddressOf SchattenbildVerknüpfen)
        p.Ausführen(AddressOf SchattenbildEffekteUndSchraffurrasterPrüfen)
    End Sub

    Private Shared Sub TextUndFormWählen()
        t = NeuerRahmen(ClassRahmen.MyRahmentyp.Schrift, 5, 5, 50, 12)
        f = NeuerRahmen(ClassRahmen.MyRahmentyp.Form, 5, 20, 30, 15)
        rahmen(0).selektierenAlleAus()
        t.selektiert = True : f.selektiert = True
        rahmen(0).optionen()
        Register(6)
    End Sub

    Private Shared Sub SchattenbildVerknüpfen()
        ' The shadow's picture link sits on formSchatten and opens the main window's file dialog.
        dialog = formmain.OpenFileDialog1
        Auslösen(formSchatten.PictureBoxSchattenFarbverlauf7, "OnClick", EventArgs.Empty)
        Verknüpfung(formSchatten.LinkLabelSchattenBilddatei)
    End Sub

    Private Shared Sub SchattenbildEffekteUndSchraffurrasterPrüfen()
        Assert.Equal(Bilddatei, formSchatten.TextBoxSchattenBilddatei.Text)
        Assert.Equal(Bilddatei, schrift(t.idObj).schattenBildmusterFile)
        Assert.Equal(Bilddatei, formen(f.idObj).schattenBildmusterFile)
        Assert.Equal(0, formen(f.idObj).schattenBildmuster)
        Assert.True(schrift(t.idObj).schattenSichtbar And formen(f.idObj).schattenSichtbar)
        ' The picture's colour lies in the shadow 1 mm right of the shape and in the text's.
        Assert.True(Nah(Farbe(f.x + f.breite + 0.5, f.y + f.höhe / 4), Bildfarbe))
        Assert.True(Punkte(Bildfarbe, t) > 0)

        ' The Effekte box stores its own state, whatever the fill box on the Farbe tab shows.
        Assert.True(formColor.CheckBoxFüllung.Checked)
        Register(7)
        formmain.CheckBoxEffekte.Checked = False
        Assert.False(t.effekteSichtbar Or f.effekteSichtbar)

        ' The Farbe hatch grid marks the fill's hatch (9), not the border's (2).
        f.selektiere()
        Register(4)
        Maus(formRahmen.PictureBoxFüllmuster, 40, 5)
        ' The empty cell after the last style (52) changes nothing.
        Maus(formRahmen.PictureBoxFüllmuster, 72, 116)
        Register(5)
        Maus(formColor.PictureBoxFüllungFüllmuster, 40, 20)
        Assert.Equal(2, formen(f.idObj).rahmenHatchmuster)
        Assert.Equal(9, formen(f.idObj).füllungHatchmuster)
        Assert.True(Markiert(formColor.PictureBoxFüllungFüllmuster, 9))
        Assert.False(Markiert(formColor.PictureBoxFüllungFüllmuster, 2))

        ' The shadow grid of a text frame whose index lies past the last shape marks its own hatch.
        t2 = NeuerRahmen(ClassRahmen.MyRahmentyp.Schrift, 5, 40, 50, 12)
        t2.selektiere()
        Register(6)
        Maus(formSchatten.PictureBoxSchattenFüllmuster, 72, 20)
        Assert.Equal(11, schrift(t2.idObj).schattenHatchmuster)
        Assert.True(Markiert(formSchatten.PictureBoxSchattenFüllmuster, 11))
    End Sub

    ' --- Helpers: document, frames, tabs, events the user raises, page pictures.

    Private Shared Function NeuesDokument() As Programm
        Dim p = Programm.Variante("SF-Kalender")
        p.Anstoßen(AddressOf NeuKlicken)
        p.Ausführen(AddressOf NichtSpeichern)
        p.Titel("FrmNeuerKalender")
        p.Ausführen(AddressOf EigenesLayout)
        Return p
    End Function

    Private Shared Sub NeuKlicken()
        formmain.ButtonNeu.PerformClick()
    End Sub

    Private Shared Sub NichtSpeichern()
        For Each frage In Application.OpenForms.OfType(Of FrmMsg).ToArray()
            If frage.Visible Then frage.ButtonNein.PerformClick()
        Next
    End Sub

    Private Shared Sub EigenesLayout()
        Dim assistent = Application.OpenForms.OfType(Of FrmNeuerKalender).First()
        assistent.RadioButtonOwn.Checked = True
        assistent.ButtonOk.PerformClick()
        ' Zoom 100 % (menu), so the page shows its frames at a size the colour counts can see.
        formmain.MenuItem6.PerformClick()
    End Sub

    Private Shared Function NeuerRahmen(ByVal typ As ClassRahmen.MyRahmentyp, ByVal x As Single, ByVal y As Single, ByVal breite As Single, ByVal höhe As Single) As ClassRahmen
        ' addRahmen grows the rahmen array, so the id is taken before the array is indexed.
        Dim id = seite(ClassSeite.index).addRahmen(typ)
        Dim r = rahmen(rahmen(0).getIndex(id))
        r.x = x : r.y = y : r.breite = breite : r.höhe = höhe
        r.clip = True : r.sichtbar_rahmen = True : r.sichtbar = True : r.vergrößerbar = True
        Return r
    End Function

    ''' <summary>
    ''' Clicks tab button n on the right; the tab's form is embedded when its panel first paints.
    ''' </summary>
    Private Shared Sub Register(ByVal n As Integer)
        Auslösen(formmain.Controls.Find("PictureBoxTabPage" & n, True)(0), "OnClick", EventArgs.Empty)
        Application.DoEvents()
    End Sub

    Private Shared Sub Auslösen(ByVal steuerelement As Control, ByVal methode As String, ByVal e As EventArgs)
        steuerelement.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(steuerelement, New Object() {e})
    End Sub

    Private Shared Sub Maus(ByVal steuerelement As Control, ByVal x As Integer, ByVal y As Integer)
        Auslösen(steuerelement, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Private Shared Sub Verknüpfung(ByVal link As LinkLabel)
        Auslösen(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ''' <summary>
    ''' Types Bilddatei into the open file dialog (Mono's own dialog form) and presses its open
    ''' button.
    ''' </summary>
    Private Shared Sub BilddateiWählen()
        Dim feld = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
        CType(feld("fileNameComboBox"), ComboBox).Text = Bilddatei
        CType(feld("openSaveButton"), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' A small picture file in Bildfarbe in the temp folder.
    ''' </summary>
    Private Shared Function Bild(ByVal name As String) As String
        Dim datei = Path.Combine(Path.GetTempPath(), name & ".bmp")
        Directory.CreateDirectory(Path.GetDirectoryName(datei))
        Using b As New Bitmap(20, 20, Imaging.PixelFormat.Format24bppRgb), g = Graphics.FromImage(b)
            g.Clear(Bildfarbe)
            b.Save(datei, Imaging.ImageFormat.Bmp)
        End Using
        Return datei
    End Function

    ''' <summary>
    ''' A picture link clicked, its file dialog answered with the test picture, and the link
    ''' handler past the dialog.
    ''' </summary>
    Private Shared Sub BildVerknüpfen(ByVal p As Programm, ByVal verknüpfen As CrossAppDomainDelegate)
        p.Anstoßen(verknüpfen)
        p.Dateidialog()
        p.Ausführen(AddressOf BilddateiWählen)
        NachDemDialog(p)
    End Sub

    ''' <summary>
    ''' Waits until the link handler is past its file dialog: an Invoke can still run inside the
    ''' dialog's modal loop right after the dialog was answered.
    ''' </summary>
    Private Shared Sub NachDemDialog(ByVal p As Programm)
        For versuch = 1 To 50
            Try
                p.Ausführen(AddressOf DialogZu)
                Return
            Catch
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Private Shared Sub DialogZu()
        If New StackTrace().GetFrames().Any(Function(r) r.GetMethod().DeclaringType Is GetType(CommonDialog)) Then Throw New InvalidOperationException()
    End Sub

    Private Shared Function Bildvon(ByVal steuerelement As Control) As Bitmap
        Dim bild As New Bitmap(steuerelement.Width, steuerelement.Height)
        steuerelement.DrawToBitmap(bild, New Rectangle(0, 0, bild.Width, bild.Height))
        Return bild
    End Function

    Private Shared Function Seitenbild() As Bitmap
        Return Bildvon(formmain.PictureBoxAnzeige)
    End Function

    ''' <summary>
    ''' The number of page pixels close to that colour (text edges are smoothed), on the whole page
    ''' or within 1.5 mm of a frame.
    ''' </summary>
    Private Shared Function Punkte(ByVal farbe As Color, Optional ByVal r As ClassRahmen = Nothing) As Integer
        Dim bild = Seitenbild()
        Dim bereich As New Rectangle(0, 0, bild.Width, bild.Height)
        If r IsNot Nothing Then bereich.Intersect(Rectangle.FromLTRB(Pixel(r.x - 1.5), Pixel(r.y - 1.5), Pixel(r.x + r.breite + 1.5), Pixel(r.y + r.höhe + 1.5)))
        For x = bereich.Left To bereich.Right - 1
            For y = bereich.Top To bereich.Bottom - 1
                If Nah(bild.GetPixel(x, y), farbe) Then Punkte += 1
            Next
        Next
    End Function

    ''' <summary>The height in pixels of the rows that hold that colour.</summary>
    Private Shared Function Höhe(ByVal bild As Bitmap, ByVal farbe As Color) As Integer
        Dim zeilen = Enumerable.Range(0, bild.Height).Where(Function(y) Enumerable.Range(0, bild.Width).Any(Function(x) Nah(bild.GetPixel(x, y), farbe))).ToList()
        Return zeilen.Last() - zeilen.First() + 1
    End Function

    Private Shared Function Nah(ByVal c As Color, ByVal farbe As Color) As Boolean
        Return Math.Abs(CInt(c.R) - farbe.R) + Math.Abs(CInt(c.G) - farbe.G) + Math.Abs(CInt(c.B) - farbe.B) < 90
    End Function

    ''' <summary>
    ''' The page picture's pixel for a page position in millimetres, and its colour.
    ''' </summary>
    Private Shared Function Pixel(ByVal mm As Single) As Integer
        Return CInt(mm * anzeige.Zoom * anzeige.x_mm)
    End Function

    Private Shared Function Farbe(ByVal x As Single, ByVal y As Single) As Color
        Return Seitenbild().GetPixel(Pixel(x), Pixel(y))
    End Function

    ''' <summary>
    ''' Whether hatch cell n of a grid (16 px cells, seven to a row) is drawn in the green of the
    ''' chosen style rather than yellow and red.
    ''' </summary>
    Private Shared Function Markiert(ByVal raster As PictureBox, ByVal n As Integer) As Boolean
        Dim bild = Bildvon(raster)
        For x = (n Mod 7) * 16 + 2 To (n Mod 7) * 16 + 13
            For y = (n \ 7) * 16 + 2 To (n \ 7) * 16 + 13
                Dim c = bild.GetPixel(x, y)
                If c.G > 100 And c.R < 160 Then Return True
            Next
        Next
        Return False
    End Function
End Class
