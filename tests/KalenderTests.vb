''' <summary>
''' J10: the holidays, weekdays and calendar weeks that ClassKalender.berechne and GetCalendarWeek
''' give the calendar pages, in the running SF-Kalender with its German holiday settings.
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
