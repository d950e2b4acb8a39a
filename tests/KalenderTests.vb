''' <summary>
''' The holidays, weekdays and calendar weeks that ClassKalender.berechne and GetCalendarWeek
''' give the calendar pages, and a page drawn by ClassKalender.paint, in the running SF-Kalender
''' with its German holiday settings.
''' </summary>
Public Class KalenderTests
    Private Shared Function FeiertagAm(ByVal jahr As Integer, ByVal monat As Integer, ByVal tag As Integer) As String
        ClassKalender.jahr = jahr
        kalender(0).berechne()
        Return ClassKalender.feiertag(monat, tag)
    End Function

    <Fact>
    Public Sub FeiertageEinesJahres()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf FeiertageEinesJahresImProgramm)
    End Sub

    Private Shared Sub FeiertageEinesJahresImProgramm()
        ' Easter Sunday 2025 is 20 April; the movable holidays hang on it, the fixed ones on dates.
        Assert.Equal("Rosenmontag", FeiertagAm(2025, 3, 3))
        Assert.Equal("Karfreitag", FeiertagAm(2025, 4, 18))
        Assert.Equal("Ostersonntag", FeiertagAm(2025, 4, 20))
        Assert.Equal("Christi Himmelfahrt", FeiertagAm(2025, 5, 29))
        Assert.Equal("Pfingstmontag", FeiertagAm(2025, 6, 9))
        Assert.Equal("Fronleichnam", FeiertagAm(2025, 6, 19))
        Assert.Equal("Buß- und Bettag", FeiertagAm(2025, 11, 19))
        Assert.Equal("1. Advent", FeiertagAm(2025, 11, 30))
        Assert.Equal("Neujahr", FeiertagAm(2025, 1, 1))
        Assert.Equal("Tag der Deutschen Einheit", FeiertagAm(2025, 10, 3))
        Assert.Equal("1. Weihnachtsfeiertag", FeiertagAm(2025, 12, 25))
        Assert.Equal("", FeiertagAm(2025, 4, 17))
        ' Easter Sunday 2024 is 31 March.
        Assert.Equal("Ostermontag", FeiertagAm(2024, 4, 1))
    End Sub

    <Fact>
    Public Sub ZweiFeiertageAnEinemTag()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf ZweiFeiertageAnEinemTagImProgramm)
    End Sub

    Private Shared Sub ZweiFeiertageAnEinemTagImProgramm()
        ' 2008: Mother's Day would fall on Whit Sunday and moves a week back; Ascension falls on
        ' 1 May, where the fixed holiday written later wins.
        Assert.Equal("Pfingstsonntag", FeiertagAm(2008, 5, 11))
        Assert.Equal("Muttertag", FeiertagAm(2008, 5, 4))
        Assert.Equal("Maifeiertag", FeiertagAm(2008, 5, 1))
    End Sub

    <Fact>
    Public Sub AbgeschalteteUndEigeneFeiertage()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf AbgeschalteteUndEigeneFeiertageImProgramm)
    End Sub

    Private Shared Sub AbgeschalteteUndEigeneFeiertageImProgramm()
        Try
            ' A holiday switched off disappears at the next berechne.
            ClassKalender.feiertagKarfreitag = False
            Assert.Equal("", FeiertagAm(2025, 4, 18))
            ' An own holiday replaces the one on its day.
            ClassKalender.feiertagOwn1 = True
            ClassKalender.feiertagOwn1Text = "Betriebsfeier"
            ClassKalender.feiertagOwn1Date = New Date(2025, 12, 24)
            Assert.Equal("Betriebsfeier", FeiertagAm(2025, 12, 24))
            ' Holidays off (ModInit.main switches them on only for German users): none at all.
            ClassKalender.feiertageAn = False
            kalender(0).berechne()
            For monat = 1 To 12
                For tag = 1 To ClassKalender.tageImMonat(monat)
                    Assert.Equal("", ClassKalender.feiertag(monat, tag))
                Next
            Next
        Finally
            ClassKalender.feiertagKarfreitag = True
            ClassKalender.feiertagOwn1 = False
            ClassKalender.feiertageAn = True
        End Try
    End Sub

    <Fact>
    Public Sub WochentageUndMonatslängen()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf WochentageUndMonatslängenImProgramm)
    End Sub

    Private Shared Sub WochentageUndMonatslängenImProgramm()
        ClassKalender.jahr = 2024
        kalender(0).berechne()
        Assert.Equal(29, ClassKalender.tageImMonat(2))
        Assert.Equal("Samstag", ClassKalender.wochentag(4, 20))
        ClassKalender.jahr = 2025
        kalender(0).berechne()
        Assert.Equal(28, ClassKalender.tageImMonat(2))
        Assert.Equal(31, ClassKalender.tageImMonat(12))
        Assert.Equal("Sonntag", ClassKalender.wochentag(4, 20))
    End Sub

    ''' <summary>
    ''' A new page with one calendar frame inserted over it, as the insert tool does.
    ''' </summary>
    Friend Shared Function Neu(ByVal typ As ClassKalender.MyKalendertyp, ByVal jahr As Integer, ByVal blatt As Integer) As ClassKalender
        Dim assistent As New FrmNeuerKalender
        assistent.Show()
        assistent.RadioButtonOwn.Checked = True
        assistent.ComboBoxPaper.SelectedIndex = 0
        assistent.ButtonOk.PerformClick()
        Dim id = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Kalender)
        rahmen(rahmen(0).getIndex(id)).rect = New RectangleF(10, 10, 190, 277)
        Dim k = kalender(kalender(0).getIndex(id))
        k.typ = typ
        k.monat = blatt
        ClassKalender.jahr = jahr
        Return k
    End Function

    ''' <summary>
    ''' The page drawn the way the page area draws it at 100 %; the texts that ClassKalender.paint
    ''' hands its text frames stay behind.
    ''' </summary>
    Friend Shared Function Gezeichnet() As Bitmap
        anzeige.zoomsetzen(1)
        Return Seitenbild()
    End Function

    ''' <summary>The page as the page area paints it now, at the zoom it has.</summary>
    Private Shared Function Seitenbild() As Bitmap
        Dim bild As New Bitmap(formmain.PictureBoxAnzeige.Width, formmain.PictureBoxAnzeige.Height)
        formmain.PictureBoxAnzeige.DrawToBitmap(bild, New Rectangle(Point.Empty, bild.Size))
        Return bild
    End Function

    ''' <summary>
    ''' The pixel row inside a day of the drawn page from Neu in month mode: one day per row of
    ''' 7.725 mm below the title and the month header (10 + 13.85 + 23.68 mm).
    ''' </summary>
    Friend Shared Function Zeile(ByVal tag As Integer) As Integer
        Return CInt((47.53 + (tag - 0.6) * 7.725) * anzeige.y_mm)
    End Function

    Private Shared Function Text(ByVal id As Integer) As String
        Return schrift(schrift(0).getIndex(id)).text
    End Function

    <Fact>
    Public Sub KalenderblattMitFeiertagenTerminenUndWochen()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf KalenderblattMitFeiertagenTerminenUndWochenImProgramm)
    End Sub

    Private Shared Sub KalenderblattMitFeiertagenTerminenUndWochenImProgramm()
        ' April 2025 as one day per row; an appointment on the 10th, the 11th coloured, as the
        ' calendar panel's appointment box and colour dialog set them.
        Dim k = Neu(ClassKalender.MyKalendertyp.Monat, 2025, 4)
        ClassKalender.termin(4, 10) = "Zahnarzt"
        ClassKalender.terminFarbeHintergrund(4, 11) = Color.Yellow
        Dim bild = Gezeichnet()
        Assert.Equal("April", Text(k.IdSchriftMonat))
        Assert.Equal("Zahnarzt", Text(k.IdSchriftTermin))
        ' Holidays of the month in order, the last one stays: Weißer Sonntag on the 27th; the
        ' last Monday, the 28th, carries week 18.
        Assert.Equal("Weißer Sonntag", Text(k.IdSchriftFeiertag))
        Assert.Equal("18", Text(k.IdSchriftWoche))
        ' On screen Good Friday (18th) has the holiday fill, the day before is a plain weekday,
        ' the 11th has its appointment colour.
        Assert.Equal(Color.LightGray.ToArgb, bild.GetPixel(CInt(12 * anzeige.x_mm), Zeile(18)).ToArgb)
        Assert.Equal(Color.White.ToArgb, bild.GetPixel(CInt(12 * anzeige.x_mm), Zeile(17)).ToArgb)
        Assert.Equal(Color.Yellow.ToArgb, bild.GetPixel(CInt(150 * anzeige.x_mm), Zeile(11)).ToArgb)
        ' A stretched text takes four fifths of its frame's height (month header 23.68 mm).
        Dim zeilenhöhe = New Font(schrift(schrift(0).getIndex(k.IdSchriftMonat)).fontName, schrift(schrift(0).getIndex(k.IdSchriftMonat)).Size).GetHeight(25.4F)
        Assert.InRange(zeilenhöhe, 0.7 * 23.68, 0.85 * 23.68)
    End Sub

    <Fact>
    Public Sub KalenderbildFolgtGrößeUndSchriften()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf KalenderbildFolgtGrößeUndSchriftenImProgramm)
    End Sub

    Private Shared Sub KalenderbildFolgtGrößeUndSchriftenImProgramm()
        ' April 2025 drawn; then its frame made narrower (as a drag or the Position field does it)
        ' and its weekday names hidden by their check box: the next paint at the same zoom shows
        ' what a calendar drawn anew shows.
        Dim k = Neu(ClassKalender.MyKalendertyp.Monat, 2025, 4)
        Gezeichnet()
        Dim r = rahmen(rahmen(0).getIndex(k.id))
        r.breite = 120
        Dim bild = Png(Seitenbild())
        kalender(0).imageNeuzeichnen()
        Assert.Equal(Png(Seitenbild()), bild)
        rahmen(0).selektierenAlleAus()
        r.selektiert = True
        rahmen(0).optionen()
        Assert.True(formKalenderSchrift.CheckBoxWochentag.Checked)
        formKalenderSchrift.CheckBoxWochentag.Checked = False
        Dim ohne = Png(Seitenbild())
        Assert.NotEqual(bild, ohne)
        kalender(0).imageNeuzeichnen()
        Assert.Equal(Png(Seitenbild()), ohne)
    End Sub

    <Fact>
    Public Sub TagestexteInJederRahmengröße()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf TagestexteInJederRahmengrößeImProgramm)
    End Sub

    Private Shared Sub TagestexteInJederRahmengrößeImProgramm()
        ' January 2026 in a 152 x 114 mm frame: day rows of 3.38 mm. Saturday the 31st, the last
        ' date drawn, shows its red text in the date cell its frame was last placed at.
        Dim k = Neu(ClassKalender.MyKalendertyp.Monat, 2026, 1)
        Dim r = rahmen(rahmen(0).getIndex(k.id))
        r.breite = 152 : r.höhe = 114
        Dim bild = Gezeichnet()
        Dim d = rahmen(rahmen(0).getIndex(k.IdRahmenDatumSamstag))
        Dim rot = 0
        For x = CInt((r.x + d.x) * anzeige.x_mm) To CInt((r.x + d.x + d.breite) * anzeige.x_mm)
            For y = CInt((r.y + d.y) * anzeige.y_mm) To CInt((r.y + d.y + d.höhe) * anzeige.y_mm)
                Dim c = bild.GetPixel(x, y)
                If c.R > 150 And c.G < 100 And c.B < 100 Then rot += 1
            Next
        Next
        Assert.True(rot > 0)
    End Sub

    Friend Shared Function Png(ByVal bild As Bitmap) As Byte()
        Using m As New IO.MemoryStream
            bild.Save(m, Imaging.ImageFormat.Png)
            Return m.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub WochenblätterZählenAbDerWocheDesNeujahrs()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf WochenblätterZählenAbDerWocheDesNeujahrsImProgramm)
    End Sub

    Private Shared Sub WochenblätterZählenAbDerWocheDesNeujahrsImProgramm()
        ' 2025: week 1 begins on 30 December 2024 and holds New Year, so sheet 1 is week 1 and
        ' sheet 16 is week 16.
        Dim k = Neu(ClassKalender.MyKalendertyp.Woche, 2025, 1)
        Gezeichnet()
        Assert.Equal("1", Text(k.IdSchriftWoche))
        Assert.Equal("5", Text(k.IdSchriftDatumSonntag))
        k.monat = 16
        Gezeichnet()
        Assert.Equal("16", Text(k.IdSchriftWoche))
        ' 2021: New Year lies in week 53 of 2020, which is sheet 1.
        k.monat = 1
        ClassKalender.jahr = 2021
        Gezeichnet()
        Assert.Equal("53", Text(k.IdSchriftWoche))
        Assert.Equal("3", Text(k.IdSchriftDatumSonntag))
        Assert.Equal(2021, ClassKalender.jahr)
    End Sub

    <Fact>
    Public Sub KalenderwochenAmJahreswechsel()
        ' ISO weeks: 31.12.2014 is in week 1 of 2015, 1.1.2016 in week 53 of 2015, 4.1.2021 in
        ' week 1 of 2021.
        Dim kw = ClassKalender.GetCalendarWeek(New Date(2014, 12, 31))
        Assert.Equal(1, kw.Week) : Assert.Equal(2015, kw.Year)
        kw = ClassKalender.GetCalendarWeek(New Date(2016, 1, 1))
        Assert.Equal(53, kw.Week) : Assert.Equal(2015, kw.Year)
        kw = ClassKalender.GetCalendarWeek(New Date(2021, 1, 4))
        Assert.Equal(1, kw.Week) : Assert.Equal(2021, kw.Year)
        kw = ClassKalender.GetCalendarWeek(New Date(2025, 6, 15))
        Assert.Equal(24, kw.Week) : Assert.Equal(2025, kw.Year)
    End Sub
End Class
