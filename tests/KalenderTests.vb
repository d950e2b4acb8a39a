''' <summary>
''' J10: the holidays, weekdays and calendar weeks that ClassKalender.berechne and GetCalendarWeek
''' give paint for the calendar pages.
''' </summary>
Public Class KalenderTests
    Private ReadOnly k As ClassKalender = KalenderVorbereiten()

    Private Function FeiertagAm(ByVal jahr As Integer, ByVal monat As Integer, ByVal tag As Integer) As String
        ClassKalender.jahr = jahr
        k.berechne()
        Return ClassKalender.feiertag(monat, tag)
    End Function

    <Theory>
    <InlineData(2024, 2, 12, "FeiertagRosenmontag")>
    <InlineData(2024, 3, 29, "FeiertagKarfreitag")>
    <InlineData(2024, 3, 31, "FeiertagOstersonntag")>
    <InlineData(2024, 4, 1, "FeiertagOstermontag")>
    <InlineData(2024, 4, 7, "FeiertagWeißerSonntag")>
    <InlineData(2024, 5, 9, "FeiertagChristiHimmelfahrt")>
    <InlineData(2024, 5, 19, "FeiertagPfingstsonntag")>
    <InlineData(2024, 5, 20, "FeiertagPfingstmontag")>
    <InlineData(2024, 5, 30, "FeiertagFronleichnam")>
    <InlineData(2024, 5, 12, "FeiertagMuttertag")>
    <InlineData(2024, 11, 20, "FeiertagBußUndBettag")>
    <InlineData(2024, 12, 1, "FeiertagAdvent1")>
    <InlineData(2024, 12, 22, "FeiertagAdvent4")>
    <InlineData(2025, 3, 3, "FeiertagRosenmontag")>
    <InlineData(2025, 3, 5, "FeiertagAschermittwoch")>
    <InlineData(2025, 4, 18, "FeiertagKarfreitag")>
    <InlineData(2025, 4, 20, "FeiertagOstersonntag")>
    <InlineData(2025, 4, 21, "FeiertagOstermontag")>
    <InlineData(2025, 4, 27, "FeiertagWeißerSonntag")>
    <InlineData(2025, 5, 29, "FeiertagChristiHimmelfahrt")>
    <InlineData(2025, 6, 8, "FeiertagPfingstsonntag")>
    <InlineData(2025, 6, 9, "FeiertagPfingstmontag")>
    <InlineData(2025, 6, 19, "FeiertagFronleichnam")>
    <InlineData(2025, 11, 30, "FeiertagAdvent1")>
    <InlineData(2025, 12, 7, "FeiertagAdvent2")>
    <InlineData(2025, 12, 14, "FeiertagAdvent3")>
    <InlineData(2025, 12, 21, "FeiertagAdvent4")>
    <InlineData(2008, 3, 23, "FeiertagOstersonntag")>
    <InlineData(2008, 5, 11, "FeiertagPfingstsonntag")>
    <InlineData(2008, 5, 4, "FeiertagMuttertag")>
    <InlineData(2008, 5, 1, "FeiertagMaifeiertag")>
    Public Sub BeweglicheFeiertageLiegenAmRichtigenTag(ByVal jahr As Integer, ByVal monat As Integer, ByVal tag As Integer, ByVal schlüssel As String)
        ' 2008: Muttertag would fall on Pfingstsonntag and moves a week back; Christi Himmelfahrt
        ' falls on 1 May, where the fixed holiday written later wins.
        Assert.Equal(schlüssel, FeiertagAm(jahr, monat, tag))
    End Sub

    <Theory>
    <InlineData(1, 1, "FeiertagNeujahr")>
    <InlineData(1, 6, "FeiertagHeiligeDreiKönige")>
    <InlineData(2, 14, "FeiertagValentinstag")>
    <InlineData(5, 1, "FeiertagMaifeiertag")>
    <InlineData(8, 15, "FeiertagMariaHimmelfahrt")>
    <InlineData(10, 3, "FeiertagTagderDeutschenEinheit")>
    <InlineData(10, 31, "FeiertagReformationstag")>
    <InlineData(11, 1, "FeiertagAllerheiligen")>
    <InlineData(12, 24, "FeiertagHeiligabend")>
    <InlineData(12, 25, "FeiertagWeihnachtsfeiertag1")>
    <InlineData(12, 26, "FeiertagWeihnachtsfeiertag2")>
    <InlineData(12, 31, "FeiertagSilvester")>
    Public Sub FesteFeiertageLiegenAmRichtigenTag(ByVal monat As Integer, ByVal tag As Integer, ByVal schlüssel As String)
        Assert.Equal(schlüssel, FeiertagAm(2025, monat, tag))
        Assert.Equal(schlüssel, FeiertagAm(2026, monat, tag))
    End Sub

    <Fact>
    Public Sub AbgeschalteteUndEigeneFeiertage()
        Assert.Equal("FeiertagKarfreitag", FeiertagAm(2025, 4, 18))
        ' A holiday switched off disappears at the next berechne.
        ClassKalender.feiertagKarfreitag = False
        Assert.Equal("", FeiertagAm(2025, 4, 18))
        ' An own holiday replaces the one on its day.
        ClassKalender.feiertagOwn1 = True
        ClassKalender.feiertagOwn1Text = "Betriebsfeier"
        ClassKalender.feiertagOwn1Date = New Date(2025, 12, 24)
        Assert.Equal("Betriebsfeier", FeiertagAm(2025, 12, 24))
        ' Not German (ModInit.main: feiertageAn only with sf.deutsch): no holiday on any day.
        ClassKalender.feiertageAn = False
        k.berechne()
        For monat = 1 To 12
            For tag = 1 To ClassKalender.tageImMonat(monat)
                Assert.Equal("", ClassKalender.feiertag(monat, tag))
            Next
        Next
    End Sub

    <Theory>
    <InlineData(2024, 29, "Wochentag7")>
    <InlineData(2025, 28, "Wochentag1")>
    Public Sub WochentageUndMonatslängen(ByVal jahr As Integer, ByVal tageImFebruar As Integer, ByVal wochentag20April As String)
        ' Resource keys Wochentag1 (Sunday) to Wochentag7 (Saturday), as VB's Weekday counts.
        ClassKalender.jahr = jahr
        k.berechne()
        Assert.Equal(tageImFebruar, ClassKalender.tageImMonat(2))
        Assert.Equal(31, ClassKalender.tageImMonat(12))
        Assert.Equal(wochentag20April, ClassKalender.wochentag(4, 20))
    End Sub

    <Theory>
    <InlineData(2014, 12, 31, 1, 2015)>
    <InlineData(2016, 1, 1, 53, 2015)>
    <InlineData(2021, 1, 3, 53, 2020)>
    <InlineData(2021, 1, 4, 1, 2021)>
    <InlineData(2025, 6, 15, 24, 2025)>
    <InlineData(2025, 12, 29, 1, 2026)>
    <InlineData(2026, 12, 31, 53, 2026)>
    Public Sub Kalenderwochen(ByVal jahr As Integer, ByVal monat As Integer, ByVal tag As Integer, ByVal woche As Integer, ByVal wochenjahr As Integer)
        Dim kw = ClassKalender.GetCalendarWeek(New Date(jahr, monat, tag))
        Assert.Equal(woche, kw.Week)
        Assert.Equal(wochenjahr, kw.Year)
    End Sub
End Class
