Imports System.Globalization
Imports System.Resources

' The tests share the program's globals (ModInit, Shared fields), so they must not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Stand-in for ModInit.sprache: gives back the key instead of the text from Resource1, so a test
''' sees which text the program picked, in any language and before Resource1.resx exists.
''' </summary>
Public Class Schlüsselsprache
    Inherits ResourceManager
    Public Overrides Function GetString(ByVal name As String) As String
        Return name
    End Function
    Public Overrides Function GetString(ByVal name As String, ByVal culture As CultureInfo) As String
        Return name
    End Function
End Class

''' <summary>
''' Sets up only the globals that the code under test reads, as ModInit.main sets them, without
''' any window.
''' </summary>
Public Module Programmzustand
    ''' <summary>
    ''' Calendar state of ModInit.main (lines kalender(0), ClassKalender.feiertag*, sprache) for a
    ''' German user, plus Tag der Deutschen Einheit, which only the options dialog switches on.
    ''' Returns a calendar like kalender(0).
    ''' </summary>
    Public Function KalenderVorbereiten() As ClassKalender
        sprache = New Schlüsselsprache
        kalender(0) = New ClassKalender
        ClassKalender.feiertageAn = True
        ClassKalender.feiertagAdvent1 = True
        ClassKalender.feiertagAdvent2 = True
        ClassKalender.feiertagAdvent3 = True
        ClassKalender.feiertagAdvent4 = True
        ClassKalender.feiertagAllerheiligen = True
        ClassKalender.feiertagAschermittwoch = True
        ClassKalender.feiertagBußUndBettag = True
        ClassKalender.feiertagChristiHimmelfahrt = True
        ClassKalender.feiertagFronleichnam = True
        ClassKalender.feiertagHeiligabend = True
        ClassKalender.feiertagHeiligeDreiKönige = True
        ClassKalender.feiertagKarfreitag = True
        ClassKalender.feiertagMariaHimmelfahrt = True
        ClassKalender.feiertagMuttertag = True
        ClassKalender.feiertagNeujahr = True
        ClassKalender.feiertagOstermontag = True
        ClassKalender.feiertagOstersonntag = True
        ClassKalender.feiertagPfingstmontag = True
        ClassKalender.feiertagPfingstsonntag = True
        ClassKalender.feiertagReformationstag = True
        ClassKalender.feiertagSilvester = True
        ClassKalender.feiertagMaifeiertag = True
        ClassKalender.feiertagValentinstag = True
        ClassKalender.feiertagWeihnachtsfeiertag1 = True
        ClassKalender.feiertagWeihnachtsfeiertag2 = True
        ClassKalender.feiertagWeißerSonntag = True
        ClassKalender.feiertagRosenmontag = True
        ClassKalender.feiertagTagDerDeutschenEinheit = True
        ClassKalender.feiertagOwn1 = False ' the program's default; a test may have switched it on
        ClassKalender.jahr = Today.Year
        Return kalender(0)
    End Function
End Module
