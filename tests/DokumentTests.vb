Imports System.IO

''' <summary>
''' Documents saved and opened again (File > Save, Save as, Open, recent files, default file)
''' and the file format under them. Cut, copy, paste, duplicate, delete, undo and redo of the
''' frames on a page.
''' </summary>
Public Class DokumentTests
    ''' <summary>The file a test saves and opens; set inside the program's domain.</summary>
    Private Shared datei As String
    ''' <summary>What the document showed when it was saved (see Inhalt).</summary>
    Private Shared gespeichert As String
    ''' <summary>The frames of page 1 before a delete, and the ones it must leave.</summary>
    Private Shared vorher, nachher As Integer()

    <Fact>
    Public Sub SpeichernUndWiederÖffnen()
        Dim p = Programm.Variante("SF-Karte")
        NeueKarte(p)
        p.Ausführen(AddressOf KarteBeschriften)
        ' The first Save asks for a name (Save as); the file becomes the first recent file.
        p.Anstoßen(AddressOf SpeichernKlicken)
        p.Titel("DialogForm")
        p.Ausführen(AddressOf DateiWählen)
        Bis(p, AddressOf GespeichertPrüfen)
        ' A new card with another text replaces it (not saved); File > Open brings the saved one
        ' back unchanged.
        NeueKarte(p)
        p.Ausführen(AddressOf KarteEntwerfen)
        p.Anstoßen(AddressOf ÖffnenKlicken)
        p.Titel("DialogForm")
        p.Ausführen(AddressOf DateiWählen)
        Bis(p, AddressOf GeöffnetPrüfen)
    End Sub

    Private Shared Sub KarteBeschriften()
        datei = Path.Combine(sf.PfadEigeneDateien, "Karte." & sf.ProgrammExtension)
        Dim t = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        schrift(schrift(0).getIndex(t)).text = "Alles Gute"
        rahmen(rahmen(0).getIndex(t)).x = 20
        Dim f = seite(2).addRahmen(ClassRahmen.MyRahmentyp.Form)
        formen(formen(0).getIndex(f)).füllungColor1 = Color.Red
        Dim z = prg.dataset.Tables(0).NewRow()
        z(4) = "Erika" : z(5) = "Mustermann"
        prg.dataset.Tables(0).Rows.Add(z)
        gespeichert = Inhalt()
    End Sub

    Private Shared Sub KarteEntwerfen()
        Dim t = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        schrift(schrift(0).getIndex(t)).text = "Entwurf"
    End Sub

    Private Shared Sub SpeichernKlicken()
        formmain.MenuItemSpeichern.PerformClick()
    End Sub

    Private Shared Sub ÖffnenKlicken()
        formmain.MenuItemLaden.PerformClick()
    End Sub

    Private Shared Sub GespeichertPrüfen()
        Assert.True(File.Exists(datei))
        Assert.Equal("Dokument: " & datei, formmain.StatusBarPanel1.Text)
        Assert.True(formmain.MenuItemDatei1.Visible)
        Assert.Equal("Karte." & sf.ProgrammExtension, formmain.MenuItemDatei1.Text)
    End Sub

    Private Shared Sub GeöffnetPrüfen()
        Assert.Equal(gespeichert, Inhalt())
        Assert.Equal(datei, sf.FileSelect)
    End Sub

    <Fact>
    Public Sub ZuletztBenutzteDateienUndStandarddatei()
        Dim p = Programm.Variante("SF-Karte")
        NeueKarte(p)
        p.Ausführen(AddressOf ZuletztBenutzte)
        ' A file of another program is refused with a message; the open document stays.
        p.Anstoßen(AddressOf FremdeDateiÖffnen)
        p.Titel("FrmMsg")
        p.Ausführen(AddressOf MeldungBestätigen)
        ' laden ends after its message: the refused file leaves the page repainting.
        p.Warten(AddressOf Zeichnet)
        p.Ausführen(AddressOf UnverändertPrüfen)
    End Sub

    Private Shared Function Zeichnet() As Boolean
        Return Not prg.optionenSetzen
    End Function

    Private Shared Sub ZuletztBenutzte()
        Dim a = Path.Combine(sf.PfadEigeneDateien, "A." & sf.ProgrammExtension)
        Dim b = Path.Combine(sf.PfadEigeneDateien, "B." & sf.ProgrammExtension)
        Dim t = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        schrift(schrift(0).getIndex(t)).text = "A"
        daten.speichern(a)
        schrift(schrift(0).getIndex(t)).text = "B"
        daten.speichern(b)
        ' Saving the same file again does not move the list.
        daten.speichern(b)
        Assert.Equal(b, prg.DateiLast1)
        Assert.Equal(a, prg.DateiLast2)
        Assert.Equal("B." & sf.ProgrammExtension, formmain.MenuItemDatei1.Text)
        Assert.Equal("A." & sf.ProgrammExtension, formmain.MenuItemDatei2.Text)
        ' Each entry opens its own file.
        formmain.MenuItemDatei2.PerformClick()
        Assert.Equal("A", schrift(schrift(0).getIndex(t)).text)
        Assert.Equal(a, sf.FileSelect)
        ' config.xml keeps the list and the default file for the next start, which opens
        ' sf.FileStandard (FrmStart's Closed handler, FrmMain's Load).
        prg.DateiDefault = a
        prg.parameterSpeichern()
        prg.DateiLast1 = "" : prg.DateiLast2 = "" : prg.DateiDefault = ""
        prg.parameterLaden()
        Assert.Equal(b, prg.DateiLast1)
        Assert.Equal(a, prg.DateiLast2)
        Assert.Equal(a, sf.FileStandard)
        gespeichert = Inhalt()
    End Sub

    Private Shared Sub FremdeDateiÖffnen()
        datei = Path.Combine(sf.PfadEigeneDateien, "Fremd." & sf.ProgrammExtension)
        File.WriteAllText(datei, """SF-Kalender""" & vbCrLf & """3.0""" & vbCrLf)
        daten.laden(datei)
    End Sub

    Private Shared Sub UnverändertPrüfen()
        Assert.Equal(gespeichert, Inhalt())
        Assert.NotEqual(datei, sf.FileSelect)
    End Sub

    <Fact>
    Public Sub DateiformatAllerRahmenarten()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf DateiformatAllerRahmenartenImProgramm)
    End Sub

    Private Shared Sub DateiformatAllerRahmenartenImProgramm()
        NeuerKalender()
        Dim t = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        schrift(schrift(0).getIndex(t)).text = "Familienkalender"
        Dim f = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Form)
        formen(formen(0).getIndex(f)).füllungColor1 = Color.Red
        ' Half transparent: paint writes the alpha into the colour, and the file keeps all its bits.
        Dim h = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Form)
        rahmen(rahmen(0).getIndex(h)).transparenz = 128
        formen(formen(0).getIndex(h)).füllungColor1 = Color.FromArgb(18, 52, 86)
        Dim r = seite(1).addRahmen(ClassRahmen.MyRahmentyp.RTF)
        Dim k = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Kalender)
        kalender(kalender(0).getIndex(k)).monat = 3
        ClassKalender.titel = "Familie"
        ClassKalender.termin(3, 14) = "Zahnarzt" & vbCrLf & "10 Uhr"
        ClassKalender.terminFarbeHintergrund(3, 14) = Color.Red
        Dim z = prg.dataset.Tables(0).NewRow()
        z(1) = "Oma" : z(2) = "Geburtstag"
        prg.dataset.Tables(0).Rows.Add(z)
        Dim a = Path.Combine(sf.PfadEigeneDateien, "Kalender." & sf.ProgrammExtension)
        Dim b = Path.Combine(sf.PfadEigeneDateien, "Kalender2." & sf.ProgrammExtension)
        Malen()
        daten.speichern(a)
        Dim gezeigt = Inhalt()
        schrift(schrift(0).getIndex(t)).text = ""
        ClassKalender.termin(3, 14) = ""
        ClassKalender.titel = ""
        prg.dataset.Tables(0).Clear()

        daten.laden(a)
        Assert.Equal(gezeigt, Inhalt())
        Assert.Equal("Familie", ClassKalender.titel)
        Assert.Equal("Zahnarzt" & vbCrLf & "10 Uhr", ClassKalender.termin(3, 14))
        Assert.Equal(Color.Red.ToArgb(), ClassKalender.terminFarbeHintergrund(3, 14).ToArgb())
        ' Every frame finds its content again, the RTF frame too (its id is in the file).
        Assert.Equal(r, rtf(rtf(0).getIndex(r)).id)
        Dim kal = kalender(kalender(0).getIndex(k))
        Assert.Equal(3, kal.monat)
        Assert.True(schrift(0).getIndex(kal.IdSchriftTermin) > 0)
        Assert.True(formen(0).getIndex(kal.IdRahmenKalender) > 0)
        ' Written again, the file is the same line for line: load reads every field save writes.
        Malen()
        daten.speichern(b)
        Assert.Equal(File.ReadAllLines(a), File.ReadAllLines(b))
    End Sub

    <Fact>
    Public Sub KopierenAusschneidenEinfügenLöschenRückgängig()
        Dim p = Programm.Variante("SF-Karte")
        NeueKarte(p)
        p.Ausführen(AddressOf BearbeitenImProgramm)
    End Sub

    Private Shared Sub BearbeitenImProgramm()
        Dim t = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        schrift(schrift(0).getIndex(t)).text = "Hallo"
        ' Copy and paste: a second text frame with the same text, 10 mm further on.
        NurAuswählen(t)
        formmain.MenuItemKopieren.PerformClick()
        formmain.MenuItemEinfügen.PerformClick()
        Assert.Equal(2, seite(1).rahmenAnzahl)
        Dim kopie = seite(1)(2)
        Assert.True(rahmen(rahmen(0).getIndex(kopie)).selektiert)
        Assert.Equal("Hallo", schrift(schrift(0).getIndex(kopie)).text)
        Assert.Equal(rahmen(rahmen(0).getIndex(t)).x + 10, rahmen(rahmen(0).getIndex(kopie)).x)
        ' Cut and paste: the frame goes and comes back.
        NurAuswählen(kopie)
        formmain.MenuItemAusschneiden.PerformClick()
        Assert.Equal(1, seite(1).rahmenAnzahl)
        formmain.MenuItemEinfügen.PerformClick()
        Assert.Equal(2, seite(1).rahmenAnzahl)
        kopie = seite(1)(2)
        Assert.Equal("Hallo", schrift(schrift(0).getIndex(kopie)).text)
        ' Delete, undo, redo.
        NurAuswählen(kopie)
        formmain.MenuItemLöschen.PerformClick()
        Assert.Equal(1, seite(1).rahmenAnzahl)
        formmain.MenuItemRückgängig.PerformClick()
        Assert.Equal(kopie, seite(1)(2))
        Assert.Equal("Hallo", schrift(schrift(0).getIndex(kopie)).text)
        formmain.MenuItemWiederholen.PerformClick()
        Assert.Equal(1, seite(1).rahmenAnzahl)
        ' A frame behind a deleted one keeps its data field.
        Dim feld = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        rahmen(rahmen(0).getIndex(feld)).dataSpalte = 4
        NurAuswählen(t)
        formmain.MenuItemLöschen.PerformClick()
        Assert.Equal(4, rahmen(rahmen(0).getIndex(feld)).dataSpalte)
        ClipboardFreigeben()
    End Sub

    <Fact>
    Public Sub EinfügenJederRahmenart()
        Dim p = Programm.Variante("SF-Kalender")
        p.Ausführen(AddressOf EinfügenJederRahmenartImProgramm)
        ' Deleting a calendar asks first; "Nein" keeps every selected frame, "Ja" deletes them.
        p.Anstoßen(AddressOf KalenderUndFormLöschen)
        p.Titel("FrmMsg")
        p.Ausführen(AddressOf Verneinen)
        Bis(p, AddressOf NichtsGelöscht)
        p.Anstoßen(AddressOf KalenderUndFormLöschen)
        p.Titel("FrmMsg")
        p.Ausführen(AddressOf Bejahen)
        Bis(p, AddressOf BeideGelöscht)
    End Sub

    Private Shared Sub EinfügenJederRahmenartImProgramm()
        NeuerKalender()
        Dim f = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Form)
        formen(formen(0).getIndex(f)).füllungColor1 = Color.Red
        Dim r = seite(1).addRahmen(ClassRahmen.MyRahmentyp.RTF)
        Dim k = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Kalender)
        kalender(kalender(0).getIndex(k)).monat = 5
        Malen()
        ' A shape, an RTF frame and a calendar copied together come once more, in their order.
        NurAuswählen(f)
        rahmen(rahmen(0).getIndex(r)).selektiert = True
        rahmen(rahmen(0).getIndex(k)).selektiert = True
        formmain.MenuItemKopieren.PerformClick()
        Dim alle = {ClassRahmen.count, ClassForm.count, ClassSchrift.count}
        formmain.MenuItemEinfügen.PerformClick()
        Assert.Equal({f, r, k, seite(1)(4), seite(1)(5), seite(1)(6)}, Liste())
        Assert.Equal(Color.Red.ToArgb(), formen(formen(0).getIndex(seite(1)(4))).füllungColor1.ToArgb())
        Assert.Equal(seite(1)(5), rtf(rtf(0).getIndex(seite(1)(5))).id)
        Dim neu = kalender(kalender(0).getIndex(seite(1)(6)))
        Assert.Equal(5, neu.monat)
        ' The calendar's 26 parts (15 shapes, 11 texts) are made once, as its own, not shared.
        Assert.Equal({alle(0) + 3 + 26, alle(1) + 1 + 15, alle(2) + 11}, {ClassRahmen.count, ClassForm.count, ClassSchrift.count})
        Assert.NotEqual(kalender(kalender(0).getIndex(k)).IdSchriftTermin, neu.IdSchriftTermin)
        Assert.True(schrift(0).getIndex(neu.IdSchriftTermin) > 0)
        Malen()
        ' Cut takes the calendar with its parts, paste brings it back.
        NurAuswählen(k)
        formmain.MenuItemAusschneiden.PerformClick()
        Assert.Equal(alle(0) + 3 + 26 - 27, ClassRahmen.count)
        formmain.MenuItemEinfügen.PerformClick()
        Assert.Equal(alle(0) + 3 + 26, ClassRahmen.count)
        Assert.Equal(5, kalender(kalender(0).getIndex(seite(1)(6))).monat)
        ' Duplicate copies and pastes in one step.
        NurAuswählen(f)
        formmain.MenuItemVerdoppeln.PerformClick()
        Assert.Equal(ClassRahmen.MyRahmentyp.Form, rahmen(rahmen(0).getIndex(seite(1)(7))).typ)
        ' Other text on the clipboard becomes a new text frame.
        rahmen(0).selektierenAlleAus()
        Clipboard.SetDataObject("Urlaub", True)
        formmain.MenuItemEinfügen.PerformClick()
        Assert.Equal("Urlaub", schrift(schrift(0).getIndex(seite(1)(8))).text)
        ClipboardFreigeben()
        ' A calendar not painted yet is deleted with its parts.
        Dim anzahl = ClassRahmen.count
        rahmen(0).delete(seite(1).addRahmen(ClassRahmen.MyRahmentyp.Kalender))
        Assert.Equal(anzahl, ClassRahmen.count)
    End Sub

    Private Shared Sub KalenderUndFormLöschen()
        Dim k = Liste().First(Function(id) rahmen(rahmen(0).getIndex(id)).typ = ClassRahmen.MyRahmentyp.Kalender)
        NurAuswählen(seite(1)(1))
        rahmen(rahmen(0).getIndex(k)).selektiert = True
        vorher = Liste()
        nachher = vorher.Where(Function(id) id <> k And id <> vorher(0)).ToArray()
        formmain.MenuItemLöschen.PerformClick()
    End Sub

    Private Shared Sub NichtsGelöscht()
        Assert.Equal(vorher, Liste())
    End Sub

    Private Shared Sub BeideGelöscht()
        Assert.Equal(nachher, Liste())
    End Sub

    Private Shared Sub Bejahen()
        CType(Offen("FrmMsg"), FrmMsg).ButtonJa.PerformClick()
    End Sub

    <Fact>
    Public Sub RückgängigUndWiederholen()
        Dim p = Programm.Variante("SF-Karte")
        NeueKarte(p)
        p.Ausführen(AddressOf RückgängigUndWiederholenImProgramm)
    End Sub

    Private Shared Sub RückgängigUndWiederholenImProgramm()
        Dim a = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Form)
        Dim b = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        rahmen(rahmen(0).getIndex(a)).x = 50
        ' A change of place (align left) goes back and comes again.
        NurAuswählen(a)
        formmain.MenuItemPosLinks.PerformClick()
        Assert.Equal(seite(1).randlinks, rahmen(rahmen(0).getIndex(a)).x)
        formmain.MenuItemRückgängig.PerformClick()
        Assert.Equal(50, rahmen(rahmen(0).getIndex(a)).x)
        formmain.MenuItemWiederholen.PerformClick()
        Assert.Equal(seite(1).randlinks, rahmen(rahmen(0).getIndex(a)).x)
        ' A pasted shape goes and comes back onto its page.
        NurAuswählen(a)
        formmain.MenuItemKopieren.PerformClick()
        formmain.MenuItemEinfügen.PerformClick()
        Dim c = seite(1)(3)
        formmain.MenuItemRückgängig.PerformClick()
        Assert.Equal({a, b}, Liste())
        formmain.MenuItemWiederholen.PerformClick()
        Assert.Equal({a, b, c}, Liste())
        ' The frame brought back is the current one.
        Assert.Same(rahmen(rahmen(0).getIndex(c)), rahmen_select)
        ' A deleted frame comes back at its place in the stacking order.
        NurAuswählen(a)
        formmain.MenuItemLöschen.PerformClick()
        Assert.Equal({b, c}, Liste())
        formmain.MenuItemRückgängig.PerformClick()
        Assert.Equal({a, b, c}, Liste())
        Assert.Same(rahmen(rahmen(0).getIndex(a)), rahmen_select)
        Assert.True(formmain.MenuItemWiederholen.Enabled)
        ' A new change drops the steps that could be redone.
        NurAuswählen(b)
        formmain.MenuItemPosLinks.PerformClick()
        Assert.False(formmain.MenuItemWiederholen.Enabled)
        ClipboardFreigeben()
    End Sub

    '----------------------------------------------------------------------------------------------

    ''' <summary>
    ''' A new card through File > New: a document already open is not saved, the wizard's OK.
    ''' </summary>
    Private Shared Sub NeueKarte(ByVal p As Programm)
        p.Anstoßen(AddressOf NeuKlicken)
        p.Ausführen(AddressOf Verneinen)
        p.Titel("FrmNeueKarte")
        p.Ausführen(AddressOf KarteOk)
    End Sub

    Private Shared Sub NeuKlicken()
        formmain.ButtonNeu.PerformClick()
    End Sub

    ''' <summary>Answers an open question with "Nein".</summary>
    Private Shared Sub Verneinen()
        Dim frage = Offen("FrmMsg")
        If frage IsNot Nothing Then CType(frage, FrmMsg).ButtonNein.PerformClick()
    End Sub

    Private Shared Sub KarteOk()
        CType(Offen("FrmNeueKarte"), FrmNeueKarte).ButtonOk.PerformClick()
    End Sub

    ''' <summary>
    ''' A new calendar of its own layout through the wizard's OK handler, its paper box set as its
    ''' Load sets it. The wizard is not shown: without quick templates in Daten/ its Load fails,
    ''' which leaves it disabled under Mono. Its OK is raised as a mouse click raises it, since
    ''' PerformClick does nothing on a form that is not shown.
    ''' </summary>
    Private Shared Sub NeuerKalender()
        Dim w As New FrmNeuerKalender
        w.ComboBoxPaper.SelectedIndex = prg.papierart
        w.RadioButtonOwn.Checked = True
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.ButtonOk, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Answers Mono's file dialog: the name goes into its file name box (the first box that shows
    ''' no file filter), then its Save or Open button.
    ''' </summary>
    Private Shared Sub DateiWählen()
        Dim f = Offen("DialogForm")
        f.Controls.OfType(Of ComboBox)().First(Function(c) Not c.Text.Contains("*.")).Text = datei
        CType(f.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs a check until it passes, for at most 10 s: a dialog just answered may still take a
    ''' call from outside before its command goes on.
    ''' </summary>
    Private Shared Sub Bis(ByVal p As Programm, ByVal prüfung As CrossAppDomainDelegate)
        For versuch = 1 To 50
            Try
                p.Ausführen(prüfung)
                Return
            Catch When versuch < 50
                Threading.Thread.Sleep(200)
            End Try
        Next
    End Sub

    Private Shared Sub MeldungBestätigen()
        CType(Offen("FrmMsg"), FrmMsg).ButtonOk.PerformClick()
    End Sub

    Private Shared Function Offen(ByVal klasse As String) As Form
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.GetType().Name = klasse And f.Visible)
    End Function

    ''' <summary>
    ''' Gives the clipboard up. Each variant runs in its own AppDomain with its own X connection, which
    ''' stays open when the domain ends; a clipboard left owned by it makes every later variant wait
    ''' about 80 s on each clipboard request (paste, and the paste timer).
    ''' </summary>
    Private Shared Sub ClipboardFreigeben()
        Clipboard.Clear()
    End Sub

    ''' <summary>The ids of the frames on page 1, bottom to top.</summary>
    Private Shared Function Liste() As Integer()
        Return Enumerable.Range(1, seite(1).rahmenAnzahl).Select(Function(j) seite(1)(j)).ToArray()
    End Function

    Private Shared Sub NurAuswählen(ByVal id As Integer)
        rahmen(0).selektierenAlleAus()
        rahmen(rahmen(0).getIndex(id)).selektiert = True
    End Sub

    ''' <summary>
    ''' Draws the current page as the display's Paint does (calendars anew), which marks its frames
    ''' drawn.
    ''' </summary>
    Private Shared Sub Malen()
        kalender(0).imageNeuzeichnen()
        Using bild As New Bitmap(100, 100), g = Graphics.FromImage(bild)
            g.PageUnit = GraphicsUnit.Millimeter
            anzeige.Graphics = g
            seite(ClassSeite.index).paint(g)
        End Using
    End Sub

    ''' <summary>
    ''' What a document shows: its pages with their frames in stacking order (type, place, size,
    ''' text or fill colour) and its data records.
    ''' </summary>
    Private Shared Function Inhalt() As String
        Dim s As New System.Text.StringBuilder
        For i = 1 To dokument(1).seiteAnzahl
            With seite(dokument(1)(i))
                s.AppendLine(String.Format("Seite {0} {1}x{2}", .key, .breite, .höhe))
                For j = 1 To .rahmenAnzahl
                    Dim r = rahmen(rahmen(0).getIndex(.GruppenId(j)))
                    s.Append(String.Format(" {0} {1} {2},{3} {4}x{5}", r.id, r.typ, r.x, r.y, r.breite, r.höhe))
                    If r.typ = ClassRahmen.MyRahmentyp.Schrift Then s.Append(" " & schrift(schrift(0).getIndex(r.id)).text)
                    If r.typ = ClassRahmen.MyRahmentyp.Form Then s.Append(" " & formen(formen(0).getIndex(r.id)).füllungColor1.ToArgb())
                    s.AppendLine()
                Next
            End With
        Next
        For Each z As DataRow In prg.dataset.Tables(0).Rows
            s.AppendLine(String.Join("|", z.ItemArray))
        Next
        Return s.ToString()
    End Function
End Class
