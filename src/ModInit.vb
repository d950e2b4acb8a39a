' Starts the application and holds its shared state. The module fields carry the documents, pages,
' shapes, settings objects and settings windows that the rest of the program reads and writes.
' main runs once per process: it refuses a second instance through a named mutex and fills prg,
' sf, anzeige, design and the calendar's shared fields with defaults. It then loads stored
' parameters, applies the chosen UI language, registers the built-in shape paths, pattern
' thumbnails, cliparts and templates, builds the forms and tab captions, and hands control to the
' main form. datenbankInit builds or relabels the address table in prg.dataset and must run after
' main has set sprache, because column names are looked up through it.
Imports System.Globalization
Imports System.Resources
Imports System.Threading
Imports System.IO
Imports Microsoft.Win32.Registry
Imports System.Configuration
Imports System.Drawing.Drawing2D

Module ModInit
    Public design As New ClassDesign
    ''' <summary>
    ''' Each of these arrays is declared with upper bound 1, so it holds slots 0 and 1. main fills
    ''' slot 0 of dokument through rtf with fresh objects and leaves bildmuster unfilled.
    ''' </summary>
    Public dokument(1) As ClassDokument
    Public seite(1) As ClassSeite
    Public gruppe(1) As ClassGruppe
    Public rahmen(1) As ClassRahmen
    Public formen(1) As ClassForm
    Public schrift(1) As ClassSchrift
    Public kalender(1) As ClassKalender
    Public rtf(1) As ClassRTF
    Public bildmuster(1) As Image
    Public startfenster As Boolean = True

    ''' <summary>
    ''' These settings windows stay Nothing until main constructs them, which it does before
    ''' constructing FrmMain.
    ''' </summary>
    Public formColor As FrmEinstColor
    Public formRahmen As FrmEinstRahmen
    Public formSchrift As FrmEinstSchrift
    Public formFormen As FrmEinstForm
    Public formSchatten As FrmEinstSchatten
    Public formKalender As FrmEinstKalender
    Public formKalenderRahmen As FrmEinstKalenderRahmen
    Public formKalenderSchrift As FrmEinstKalenderSchrift

    ' im Programm benötigte Variablen
    Public sprache As ResourceManager              ' für Sprachabhängige Textausgabe
    Public formSelect As ClassForm                 ' Dient zur Übergabe zu den Einstellfenstern
    Public schriftSelect As ClassSchrift           ' Dient zur Übergabe zu den Einstellfenstern
    Public zoom As Double                          ' Vergröserungs/verkleinerungswert
    Public tab As ClassTabPage                     ' Register
    Public druck_verschiebeX As Integer            ' Verschiebekoordinaten Drucker
    Public druck_verschiebey As Integer
    Public druck_groesseX As Integer               ' Größe des Papiers
    Public druck_groessey As Integer
    Public index_seite As Integer                  ' Seitenzählung
    Public index_Gruppe As Integer                 ' GruppenZählung
    Public x_screen As Double                      ' Bildschirmkoordinaten
    Public y_screen As Double
    Public steuerung_rahmen As Integer             ' Steuerung
    Public steuerung_x As Single
    Public steuerung_y As Single
    Public seite_std As ClassSeite
    Public file_backup As Boolean
    Public sf As ClassSFTool                       ' Tools
    Public prg As ClassProgramm                    ' Programmeinstellungen + Variabler Speicher
    Public anzeige As ClassAnzeige                 ' Bildschirm Anzeigewerte
    Public daten As ClassDaten                     ' Einstellungen der Datengrid in Teilprogramm Adressen
    Public rahmen_select As ClassRahmen
    Public formmain As FrmMain
    Public optionen_rahmenfärbung As Integer
    ''' <summary>
    ''' Declared without an As clause, so it is typed Object and takes whatever value is assigned.
    ''' </summary>
    Public optionen_füllungfärbung


    ' *******************************************************************
    ' * Prozedur       main                                             *
    ' * Parameter    :                                                  *
    ' * zweck        : Punkt für den Beginn des Programms               *
    ' * Start        : Start des Programms                              *
    ' * return       :                                                  *
    ' *******************************************************************
    <STAThread()> _
    Public Sub main()
        Dim Zähler As Integer
        Dim nummer As Integer
        Dim dateiname_Rahmen As String
        Dim Result As Boolean
        ' The mutex name is system-wide. Result comes back False when another process already
        ' created a mutex of that name, and End then stops this process before any initialisation
        ' runs.
        Dim m As New Mutex(False, "{23C0770C-4B0A-4541-A129-BD5BCFE606AA}", Result)
        If Result = False Then End
        ' *******************************
        ' * Initialisierung der Variablen
        ' *******************************
        Application.EnableVisualStyles()
        Application.DoEvents()
        zoom = 1
        index_seite = 1
        index_Gruppe = 1
        sf = New ClassSFTool
        prg = New ClassProgramm
        ' These four values come from the appSettings section of the application configuration; a
        ' missing key yields Nothing.
        sf.ProgrammExtension = ConfigurationSettings.AppSettings("Programmextension")
        sf.ProgrammName = ConfigurationSettings.AppSettings("Programmname")
        sf.ProgrammVersion = ConfigurationSettings.AppSettings("Programmversion")
        ' CSng parses with the current culture, so the decimal separator in the setting must match
        ' it; text that is not a number throws, and main has no handler around it, while a missing
        ' key converts to 0.
        sf.preis = CSng(ConfigurationSettings.AppSettings("Preis"))
        sf.FileSelect = ""
        sf.Init()
        sf.test = False
        daten = New ClassDaten
        prg.InchWert = 1
        ' *** Einheit
        If sf.englisch Then
            prg.inch = True
            prg.papierart = 2
        Else
            prg.inch = False
            prg.papierart = 0
        End If
        ' *** Druckereinstellungen
        prg.DruckKalibrierungX = 0
        prg.DruckKalibrierungY = 0
        prg.DruckProzentX = 1
        prg.DruckProzentY = 1
        prg.FensterX = 0
        prg.FensterY = 0
        prg.FensterBreite = 800
        prg.FensterHöhe = 600
        prg.fensterMaximize = True
        prg.AusrichtenRasterlinien = False
        prg.DateiDefault = ""
        prg.DateiLast1 = ""
        prg.DateiLast2 = ""
        prg.DateiLast3 = ""
        prg.DateiLast4 = ""
        prg.DateiLast5 = ""
        prg.DruckerName = ""
        prg.RahmenAlleAnzeigen = False
        prg.RasterlinienAnzeigen = False
        prg.optionenSetzen = True
        prg.DpiExport = 300
        prg.DpiMail = 300
        prg.AusrichtenMMRaster = True
        prg.RasterlinienAnzeigen = True
        prg.rasterLinieX = 5
        prg.rasterLinieY = 5
        prg.tabText = ""
        prg.tabPosition = 1
        prg.tabDrucken = False
        prg.tabColor = Color.Orange
        prg.alleKalender = True
        prg.drucken = False
        ' Two columns by five rows of 85 by 54 cards. Across the page: 15 + 85 + 10 + 85 = 195,
        ' which leaves 15 on the right of a 210 wide page. Down the page: 13.5 + 5 × 54 = 283.5,
        ' which leaves 13.5 at the bottom of 297.
        If sf.ProgrammName = "SF-Visitenkarte" Then
            prg.KarteAbstandX = 10 : prg.KarteAbstandY = 0
            prg.karteAnzahlX = 2 : prg.karteAnzahlY = 5
            prg.KarteRandLinks = 15 : prg.KarteRandOben = 13.5
            prg.KarteBreite = 85 : prg.KarteHöhe = 54
            prg.etikettenLaden()
            prg.druckSeitenweise = True
        ElseIf sf.ProgrammName = "SF-Etikett" Then
            prg.KarteAbstandX = 0 : prg.KarteAbstandY = 0
            prg.karteAnzahlX = 3 : prg.karteAnzahlY = 5
            prg.KarteRandLinks = 0 : prg.KarteRandOben = 0
            prg.KarteBreite = 70 : prg.KarteHöhe = 58
            prg.etikettenLaden()
            prg.druckSeitenweise = False
        End If
        ' A Muster folder inside a shared package folder beside the program's directory takes
        ' precedence; otherwise the Muster folder inside the program directory is used. The test
        ' uses backslashes while the stored path uses forward slashes, and Windows accepts both.
        ' The stored path gets no trailing separator.
        If Directory.Exists(Directory.GetParent(sf.PfadProgramm).ToString + "\SF-Grafikpaket\Muster") Then
            prg.pfadMuster = Directory.GetParent(sf.PfadProgramm).ToString + "/SF-Grafikpaket/Muster"
        Else
            prg.pfadMuster = sf.PfadProgramm + "/Muster"
        End If
        ' Same lookup for the clipart folder, with the same preference for the shared package
        ' folder.
        If Directory.Exists(Directory.GetParent(sf.PfadProgramm).ToString + "\SF-Grafikpaket\Cliparts") Then
            prg.pfadClipart = Directory.GetParent(sf.PfadProgramm).ToString + "/SF-Grafikpaket/Cliparts"
        Else
            prg.pfadClipart = sf.PfadProgramm + "/Cliparts"
        End If
        anzeige = New ClassAnzeige
        ' Replaces the instance created by the field initializer, so main works on a fresh
        ' ClassDesign object from here on.
        design = New ClassDesign
        anzeige.Color = Color.Tomato
        anzeige.Lineal_breite = 20
        anzeige.Lineal_Color = System.Drawing.Color.LightGoldenrodYellow
        anzeige.Zoom = 1
        anzeige.rasterX = 1
        anzeige.rasterY = 1
        ' Slot 0 of every object array is filled with a blank instance before any window exists.
        dokument(0) = New ClassDokument
        ClassDokument.count = 0 ' hier, weil im neu() bei +1 aufgerechnet wird
        gruppe(0) = New ClassGruppe
        seite(0) = New ClassSeite
        rahmen(0) = New ClassRahmen
        formen(0) = New ClassForm
        schrift(0) = New ClassSchrift
        kalender(0) = New ClassKalender
        rtf(0) = New ClassRTF
        ' ********************************************
        ' * Temporaäre Darstellung zum Aufzeichnen der 
        ' * neuen Form via Mouse 
        ' ********************************************
        formSelect = New ClassForm
        schriftSelect = New ClassSchrift
        tab = New ClassTabPage
        seite_std = New ClassSeite
        ' 210 by 297 with zero margins matches an A4 portrait page in millimetres; this is the
        ' default page template.
        seite_std.breite = 210 : seite_std.höhe = 297 : seite_std.querformat = False
        seite_std.randlinks = 0 : seite_std.randoben = 0 : seite_std.randrechts = 0 : seite_std.randunten = 0
        ' *******
        ' Kalender
        ' *******
        ClassKalender.feiertageAn = True : If Not sf.deutsch Then ClassKalender.feiertageAn = False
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
        ClassKalender.feiertagTagDerDeutschenEinheit = True
        ClassKalender.feiertagMaifeiertag = True
        ClassKalender.feiertagValentinstag = True
        ClassKalender.feiertagWeihnachtsfeiertag1 = True
        ClassKalender.feiertagWeihnachtsfeiertag2 = True
        ClassKalender.feiertagWeißerSonntag = True
        ClassKalender.feiertagRosenmontag = True
        ' The calendar year defaults to the current year, and the five user-defined dates default
        ' to 31 December of that same year.
        ClassKalender.jahr = Today.Year
        ClassKalender.feiertagOwn1Date = New Date(Today.Year, 12, 31)
        ClassKalender.feiertagOwn2Date = New Date(Today.Year, 12, 31)
        ClassKalender.feiertagOwn3Date = New Date(Today.Year, 12, 31)
        ClassKalender.feiertagOwn4Date = New Date(Today.Year, 12, 31)
        ClassKalender.feiertagOwn5Date = New Date(Today.Year, 12, 31)
        ' Sets a transparent background for every slot indexed (month, day), for days 1 to 31 in
        ' all twelve months, including day numbers a short month never reaches; index 0 is left
        ' untouched.
        For Zähler = 1 To 31
            For i As Integer = 1 To 12
                ClassKalender.terminFarbeHintergrund(i, Zähler) = Color.Transparent
            Next
        Next
        If sf.test Then
            ClassKalender.termin(1, 3) = "Termin 3.Jan"
            ClassKalender.termin(2, 20) = "Termin 2 Zeilen" + vbNewLine + "2. Zeile"
        End If
        ' *******
        ' Design
        ' *******
        design.Ziehpunkt_farbe = Color.Gray
        design.Ziehpunkt_größe = 2
        design.Ziehrahmen_breite = 0.2
        design.Ziehrahmen_farbe = Color.Gray
        design.OptionenColor1 = Color.FromArgb(255, 214, 223, 247)
        design.OptionenColor2 = Color.FromArgb(255, 214, 223, 247)
        design.ColorTabButtonSchriftSelect1 = Color.White
        design.ColorTabButtonSchriftSelect2 = Color.White
        design.ColorTabButtonNotSchriftSelect1 = Color.CornflowerBlue
        design.ColorTabButtonNotSchriftSelect2 = Color.DarkBlue
        design.ColorTitel1 = Color.Orange
        design.ColorTitel2 = Color.White
        design.ColorTitelText = Color.Black
        design.ColorTitelSchatten = Color.LightGray
        design.ColorTextbox = Color.AliceBlue
        design.ColorTabButtonSelect2 = Color.FromArgb(255, 35, 90, 203)
        design.ColorTabButtonSelect = Color.FromArgb(255, 35, 90, 203)
        design.ColorTabButtonNotSelect2 = Color.FromArgb(255, 214, 223, 247)
        design.ColorTabButtonNotSelect1 = Color.White
        ' Parameter laden
        prg.parameterLaden()
        ' An empty culture keeps the system UI culture and the language flags from sf.Init.
        ' Otherwise the UI culture is switched, and the flags follow it. "de" or "de-at" sets
        ' German on and English off. "en" sets German off and English on. For "fr", German is
        ' turned off and English keeps its earlier value. For "en-us", German goes off and English
        ' is also left as it was, since only the exact text "en" switches it on.
        If prg.sprachKultur <> "" Then
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(prg.sprachKultur)
            If prg.sprachKultur = "de" Or prg.sprachKultur = "de-at" Then
                sf.deutsch = True : sf.englisch = False
            Else
                sf.deutsch = False
                If prg.sprachKultur = "en" Then sf.englisch = True
            End If
        End If
        ' One reusable path builds each shape. Every shape is stored as a Clone (a deep copy of
        ' the GraphicsPath), and blu is then Reset, so later drawing never changes a stored shape.
        ' All shapes are laid out in a 0 to 100 square, with a few Bezier control points outside
        ' it.
        Dim blu As New Drawing2D.GraphicsPath

        ' The first four paths are single strokes: the horizontal and vertical centre lines, then
        ' the two diagonals.
        blu.AddLine(0, 50, 100, 50)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(50, 0, 50, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 0, 100, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 0, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        ' StartFigure begins a new subpath, so the two strokes are not joined. Without it, GDI+
        ' would connect the end of the first line, (100,50), to the start of the second, (50,0),
        ' with an extra diagonal.
        blu.AddLine(0, 50, 100, 50)
        blu.StartFigure()
        blu.AddLine(50, 0, 50, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 0, 100, 100)
        blu.StartFigure()
        blu.AddLine(100, 0, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Single edges of the square, in order top, right, bottom, left.
        blu.AddLine(0, 0, 100, 0)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 0, 100, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 100, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 0, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Two AddLine calls in one figure are joined end to start. The first line ends at (0,0)
        ' and the second starts at (100,0), so the connecting segment retraces the top edge, and
        ' the visible result is the top and right edges; the next three pairs work the same way
        ' for the other corners.
        blu.AddLine(100, 0, 0, 0)
        blu.AddLine(100, 0, 100, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 100, 100, 0)
        blu.AddLine(100, 100, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 100, 0, 100)
        blu.AddLine(0, 0, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 0, 100, 0)
        blu.AddLine(0, 0, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Opposite edge pairs use StartFigure so no connecting diagonal is drawn between them.
        blu.AddLine(0, 0, 100, 0)
        blu.StartFigure()
        blu.AddLine(100, 100, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 0, 100, 100)
        blu.StartFigure()
        blu.AddLine(0, 0, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Chevrons pointing down, up, left and right; each pair of lines shares its apex point, so
        ' the joining segment overlaps the first line.
        blu.AddLine(50, 100, 0, 0)
        blu.AddLine(50, 100, 100, 0)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(50, 0, 0, 100)
        blu.AddLine(50, 0, 100, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 50, 100, 0)
        blu.AddLine(0, 50, 100, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 50, 0, 0)
        blu.AddLine(100, 50, 0, 100)
        prg.addPath(blu.Clone)
        blu.Reset()
        ' The rectangle is the twenty-first path added; everything from here on is a closed
        ' outline.
        blu.AddRectangle(New Rectangle(0, 0, 100, 100))
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Rounded square: straight sides from 10 to 90 joined by Bezier corners 10 units wide, so
        ' the top-right corner runs from (90,0) to (100,10).
        blu.AddLine(10, 0, 90, 0)
        blu.AddBezier(90, 0, 95, 0, 100, 5, 100, 10)
        blu.AddLine(100, 10, 100, 90)
        blu.AddBezier(100, 90, 100, 95, 95, 100, 90, 100)
        blu.AddLine(90, 100, 10, 100)
        blu.AddBezier(10, 100, 5, 100, 0, 95, 0, 90)
        blu.AddLine(0, 90, 0, 10)
        blu.AddBezier(0, 10, 0, 5, 5, 0, 10, 0)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Same outline with the corner curves reversed; the control points bend toward the inside,
        ' so each corner is cut in concavely.
        blu.AddLine(10, 0, 90, 0)
        blu.AddBezier(90, 0, 90, 5, 95, 10, 100, 10)
        blu.AddLine(100, 10, 100, 90)
        blu.AddBezier(100, 90, 95, 90, 90, 95, 90, 100)
        blu.AddLine(90, 100, 10, 100)
        blu.AddBezier(10, 100, 10, 95, 5, 90, 0, 90)
        blu.AddLine(0, 90, 0, 10)
        blu.AddBezier(0, 10, 5, 10, 10, 5, 10, 0)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Left and right sides bow inward through control points at x 90 and x 10; at t = 0.5 the
        ' right side reaches x = 100·0.125 + 90·0.375 + 90·0.375 + 100·0.125 = 92.5.
        blu.AddLine(0, 0, 100, 0)
        blu.AddBezier(100, 0, 90, 40, 90, 60, 100, 100)
        blu.AddLine(100, 100, 0, 100)
        blu.AddBezier(0, 100, 10, 60, 10, 40, 0, 0)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Zigzag sides that alternate between x 100 and x 90 on the right, and between x 0 and x
        ' 10 on the left, every 10 units, giving five inward points per side.
        blu.AddLine(0, 0, 100, 0)
        blu.AddLine(100, 0, 90, 10)
        blu.AddLine(90, 10, 100, 20)
        blu.AddLine(100, 20, 90, 30)
        blu.AddLine(90, 30, 100, 40)
        blu.AddLine(100, 40, 90, 50)
        blu.AddLine(90, 50, 100, 60)
        blu.AddLine(100, 60, 90, 70)
        blu.AddLine(90, 70, 100, 80)
        blu.AddLine(100, 80, 90, 90)
        blu.AddLine(90, 90, 100, 100)
        blu.AddLine(100, 100, 0, 100)
        blu.AddLine(0, 100, 10, 90)
        blu.AddLine(10, 90, 0, 80)
        blu.AddLine(0, 80, 10, 70)
        blu.AddLine(10, 70, 0, 60)
        blu.AddLine(0, 60, 10, 50)
        blu.AddLine(10, 50, 0, 40)
        blu.AddLine(0, 40, 10, 30)
        blu.AddLine(10, 30, 0, 20)
        blu.AddLine(0, 20, 10, 10)
        blu.AddLine(10, 10, 0, 0)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Octagon with each corner cut 20 units along both edges; the octagon after the circle
        ' cuts 30 units.
        blu.AddLine(20, 0, 80, 0)
        blu.AddLine(80, 0, 100, 20)
        blu.AddLine(100, 20, 100, 80)
        blu.AddLine(100, 80, 80, 100)
        blu.AddLine(80, 100, 20, 100)
        blu.AddLine(20, 100, 0, 80)
        blu.AddLine(0, 80, 0, 20)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddEllipse(New Rectangle(0, 0, 100, 100))
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(30, 0, 70, 0)
        blu.AddLine(70, 0, 100, 30)
        blu.AddLine(100, 30, 100, 70)
        blu.AddLine(100, 70, 70, 100)
        blu.AddLine(70, 100, 30, 100)
        blu.AddLine(30, 100, 0, 70)
        blu.AddLine(0, 70, 0, 30)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' AddPie angles run clockwise from the positive x axis because y points down. Start 90
        ' with sweep 180 is the left half, 180 the top half, 270 the right half and 360 the bottom
        ' half.
        blu.AddPie(0, 0, 100, 100, 90, 180)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddPie(0, 0, 100, 100, 180, 180)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddPie(0, 0, 100, 100, 270, 180)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddPie(0, 0, 100, 100, 360, 180)
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Quarter pies: start 180 gives the top-left quadrant, 270 the top-right, 360 the
        ' bottom-right and 90 the bottom-left.
        blu.AddPie(0, 0, 100, 100, 180, 90)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddPie(0, 0, 100, 100, 270, 90)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddPie(0, 0, 100, 100, 360, 90)
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddPie(0, 0, 100, 100, 90, 90)
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Triangles pointing up, right, down and left, each spanning the full square.
        blu.AddLine(0, 100, 50, 0)
        blu.AddLine(50, 0, 100, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 0, 100, 50)
        blu.AddLine(100, 50, 0, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 0, 50, 100)
        blu.AddLine(50, 100, 100, 0)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 0, 0, 50)
        blu.AddLine(0, 50, 100, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Block arrows pointing right, down, left and up. Each has a shaft 40 units wide, from 30
        ' to 70, and a head occupying the last 30 units.
        blu.AddLine(0, 30, 70, 30)
        blu.AddLine(70, 30, 70, 0)
        blu.AddLine(70, 0, 100, 50)
        blu.AddLine(100, 50, 70, 100)
        blu.AddLine(70, 100, 70, 70)
        blu.AddLine(70, 70, 0, 70)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(30, 0, 30, 70)
        blu.AddLine(30, 70, 0, 70)
        blu.AddLine(0, 70, 50, 100)
        blu.AddLine(50, 100, 100, 70)
        blu.AddLine(100, 70, 70, 70)
        blu.AddLine(70, 70, 70, 0)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 30, 30, 30)
        blu.AddLine(30, 30, 30, 0)
        blu.AddLine(30, 0, 0, 50)
        blu.AddLine(0, 50, 30, 100)
        blu.AddLine(30, 100, 30, 70)
        blu.AddLine(30, 70, 100, 70)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(30, 100, 30, 30)
        blu.AddLine(30, 30, 0, 30)
        blu.AddLine(0, 30, 50, 0)
        blu.AddLine(50, 0, 100, 30)
        blu.AddLine(100, 30, 70, 30)
        blu.AddLine(70, 30, 70, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Four-pointed star with inner corners at 40 and 60. The next path is an eight-pointed
        ' star whose diagonal points reach (80,20), (80,80), (20,80) and (20,20).
        blu.AddLine(40, 40, 50, 0)
        blu.AddLine(50, 0, 60, 40)
        blu.AddLine(60, 40, 100, 50)
        blu.AddLine(100, 50, 60, 60)
        blu.AddLine(60, 60, 50, 100)
        blu.AddLine(50, 100, 40, 60)
        blu.AddLine(40, 60, 0, 50)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(46, 40, 50, 0)
        blu.AddLine(50, 0, 54, 40)
        blu.AddLine(54, 40, 80, 20)
        blu.AddLine(80, 20, 60, 46)
        blu.AddLine(60, 46, 100, 50)
        blu.AddLine(100, 50, 60, 54)
        blu.AddLine(60, 54, 80, 80)
        blu.AddLine(80, 80, 54, 60)
        blu.AddLine(54, 60, 50, 100)
        blu.AddLine(50, 100, 46, 60)
        blu.AddLine(46, 60, 20, 80)
        blu.AddLine(20, 80, 40, 54)
        blu.AddLine(40, 54, 0, 50)
        blu.AddLine(0, 50, 40, 46)
        blu.AddLine(40, 46, 20, 20)
        blu.AddLine(20, 20, 46, 40)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Two Beziers between (50,0) and (50,100) bound a curved band. At t = 0.5 the outer curve,
        ' with control points at x 0, reaches x 12.5. The inner curve, with control points at x
        ' 30, reaches x 35.
        blu.AddBezier(50, 0, 0, 33, 0, 66, 50, 100)
        blu.AddBezier(50, 100, 30, 66, 30, 33, 50, 0)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Control points outside the square pull the curves close to its edges without crossing
        ' them; the first curve's x peaks at about 99.5 near t = 0.6, and its y dips to about 0.9
        ' near t = 0.25.
        blu.AddBezier(50, 20, 75, -30, 148, 25, 50, 100)
        blu.AddBezier(50, 100, -48, 25, 25, -30, 50, 20)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Right triangles with the right angle at bottom-left, then at bottom-right.
        blu.AddLine(0, 0, 100, 100)
        blu.AddLine(100, 100, 0, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(100, 0, 100, 100)
        blu.AddLine(100, 100, 0, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' The bounding box spans y -100 to 100, and sweeping 180 from angle 0 traces its lower
        ' half. The result is a half-ellipse with its flat edge along y 0, bulging down to y 100.
        ' The next pie does the same sideways, flat at x 0 and bulging to x 100.
        blu.AddPie(0, -100, 100, 200, 0, 180)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddPie(-100, 0, 200, 100, 270, 180)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Diamond, then a slanted parallelogram, a trapezoid narrower at the top, a six-sided
        ' shape with points at mid-left and mid-right, and a five-sided shape peaking at (50,0).
        blu.AddLine(50, 0, 100, 50)
        blu.AddLine(100, 50, 50, 100)
        blu.AddLine(50, 100, 0, 50)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 100, 10, 0)
        blu.AddLine(10, 0, 100, 0)
        blu.AddLine(100, 0, 90, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 100, 10, 0)
        blu.AddLine(10, 0, 90, 0)
        blu.AddLine(90, 0, 100, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(10, 100, 0, 50)
        blu.AddLine(0, 50, 10, 0)
        blu.AddLine(10, 0, 90, 0)
        blu.AddLine(90, 0, 100, 50)
        blu.AddLine(100, 50, 90, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        blu.AddLine(0, 100, 0, 50)
        blu.AddLine(0, 50, 50, 0)
        blu.AddLine(50, 0, 100, 50)
        blu.AddLine(100, 50, 100, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()
        ' Stepped outline mirrored about x 50, with a stem from x 45 to 55 along the bottom 10
        ' units.
        blu.AddLine(45, 100, 45, 90)
        blu.AddLine(45, 90, 0, 90)
        blu.AddLine(0, 90, 45, 70)
        blu.AddLine(45, 70, 10, 70)
        blu.AddLine(10, 70, 45, 50)
        blu.AddLine(45, 50, 20, 50)
        blu.AddLine(20, 50, 45, 30)
        blu.AddLine(45, 30, 30, 30)
        blu.AddLine(30, 30, 50, 0)
        blu.AddLine(50, 0, 70, 30)
        blu.AddLine(70, 30, 55, 30)
        blu.AddLine(55, 30, 80, 50)
        blu.AddLine(80, 50, 55, 50)
        blu.AddLine(55, 50, 90, 70)
        blu.AddLine(90, 70, 55, 70)
        blu.AddLine(55, 70, 100, 90)
        blu.AddLine(100, 90, 55, 90)
        blu.AddLine(55, 90, 55, 100)
        blu.CloseFigure()
        prg.addPath(blu.Clone)
        blu.Reset()

        ' prg.countPath is read after all shapes are added. If prg.path numbers paths from 1 in
        ' insertion order, index 21 is the rectangle, so the twenty open line patterns are skipped
        ' and every closed outline is also passed to addPathClip.
        For Zähler = 21 To prg.countPath
            prg.addPathClip(prg.path(Zähler))
        Next
        ' *********************
        Do
            nummer = nummer + 1
            dateiname_Rahmen = CStr(nummer)
            While Len(dateiname_Rahmen) < 4
                dateiname_Rahmen = "0" + dateiname_Rahmen
            End While
            ' The leading slash is part of the name here, so pfadMuster must not end in one.
            dateiname_Rahmen = "/SF_MusterKlein" + dateiname_Rahmen + ".jpg"
            If Not File.Exists(prg.pfadMuster & dateiname_Rahmen) Then Exit Do
            prg.musterAdd(prg.pfadMuster & dateiname_Rahmen)
        Loop
        ' Reset because nummer still holds the first missing pattern number.
        nummer = 0
        Do
            nummer = nummer + 1
            dateiname_Rahmen = CStr(nummer)
            While Len(dateiname_Rahmen) < 4
                dateiname_Rahmen = "0" + dateiname_Rahmen
            End While
            dateiname_Rahmen = "SFKClipart" + dateiname_Rahmen + ".jpg"
            ' Existence is tested with a backslash and the path is stored with a forward slash;
            ' both refer to the same file on Windows. Unlike the pattern name, this name has no
            ' leading separator, so one is inserted here.
            If Not File.Exists(prg.pfadClipart & "\" & dateiname_Rahmen) Then Exit Do
            prg.addClipart(prg.pfadClipart & "/" & dateiname_Rahmen)
        Loop

        ' Read through VB file-number I/O, so file number 1 must not be open elsewhere at this
        ' point. The first two fields are read and discarded, and after that each field is a
        ' keyword. Four keywords create a ClassRahmen and a second object and call their load
        ' methods. Any other keyword is skipped, and "Ende" ends the loop.
        If File.Exists(sf.PfadProgramm + "\Vorlagen.dat") Then
            Try

                FileOpen(1, sf.PfadProgramm + "\Vorlagen.dat", OpenMode.Input)
                Dim text As String
                Input(1, text) : Input(1, text)
                While True
                    ' Without an "Ende" field, Input eventually reads past the end and throws. The
                    ' Catch then closes the file and logs the message, and the templates added
                    ' before that point remain registered.
                    Input(1, text)
                    If text = "Ende" Then Exit While
                    Select Case text
                        Case "Hintergrund"
                            ' Each recognised keyword constructs and loads the frame first and
                            ' then its form or font object, and hands the pair to the matching prg
                            ' list.
                            Dim rahmen_a As New ClassRahmen
                            rahmen_a.load()
                            Dim form_a As New ClassForm
                            form_a.load()
                            prg.addBackgrounds(rahmen_a, form_a)
                        Case "Frame"
                            Dim rahmen_a As New ClassRahmen
                            rahmen_a.load()
                            Dim form_a As New ClassForm
                            form_a.load()
                            prg.addFrames(rahmen_a, form_a)
                        Case "Font"
                            Dim rahmen_a As New ClassRahmen
                            rahmen_a.load()
                            Dim schrift_a As New ClassSchrift
                            schrift_a.load()
                            prg.addFonts(rahmen_a, schrift_a)
                        Case "Design"
                            Dim rahmen_a As New ClassRahmen
                            rahmen_a.load()
                            Dim form_a As New ClassForm
                            form_a.load()
                            prg.addDesign(rahmen_a, form_a)
                    End Select
                End While
                FileClose(1)
            Catch ex As Exception
                ' Closing here as well means a failure partway through does not leave file number
                ' 1 open; the error only goes to the log and startup continues.
                FileClose(1)
                sf.fehlerLog("Vorlagen " + ex.Message)
            End Try
        End If


        ' ************************************
        ' * Konfiguration des Formbereichs laden
        ' ************************************
        formColor = New FrmEinstColor
        formRahmen = New FrmEinstRahmen
        formSchrift = New FrmEinstSchrift
        formFormen = New FrmEinstForm
        formSchatten = New FrmEinstSchatten
        formKalender = New FrmEinstKalender
        formKalenderRahmen = New FrmEinstKalenderRahmen
        formKalenderSchrift = New FrmEinstKalenderSchrift
        formmain = New FrmMain
        formmain.BackColor = Color.FromArgb(255, 214, 223, 247)
        formmain.PanelSetiensteuerung.BackColor = Color.FromArgb(255, 214, 223, 247)
        formmain.PanelZoom.BackColor = Color.FromArgb(255, 214, 223, 247)
        ' The main window takes the stored width and height; when fensterMaximize is set, the
        ' maximised state overrides them on screen.
        formmain.Width = prg.FensterBreite
        formmain.Height = prg.FensterHöhe
        If prg.fensterMaximize Then formmain.WindowState = FormWindowState.Maximized
        ' **************
        ' * SpracheLaden
        ' **************
        sprache = New ResourceManager("CALVILIN.Resource1", GetType(FrmMain).Assembly)
        ' Six link entries, the last two with the same text; entry 0 of textLinks is then
        ' overwritten with the assistant caption.
        tab.addLinks(sprache.GetString("Seiteneinstellung"))
        tab.addLinks(sprache.GetString("Bild und Text"))
        tab.addLinks(sprache.GetString("Dateneingabe"))
        tab.addLinks(sprache.GetString("Kalender"))
        tab.addLinks(sprache.GetString("Leer"))
        tab.addLinks(sprache.GetString("Leer"))
        tab.textLinks(0) = sprache.GetString("Assistent")
        ' ***********************************
        tab.add(sprache.GetString("Position"))
        tab.add(sprache.GetString("Schrift"))
        tab.add(sprache.GetString("Form"))
        tab.add(sprache.GetString("Rahmen"))
        tab.add(sprache.GetString("Farbe"))
        tab.add(sprache.GetString("Schatten"))
        tab.add(sprache.GetString("Effekte"))
        tab.add(sprache.GetString("Kalender"))
        tab.add(sprache.GetString("Kalenderschriften"))
        tab.add(sprache.GetString("Kalenderrahmen"))
        tab.add(sprache.GetString("RTF"))
        tab(0) = sprache.GetString("Programminfo")
        ' The filter is registered before Application.Run so it sees every message of the main
        ' loop.
        Application.AddMessageFilter(New ClassZahlenfeldFokus)
        Application.Run(formmain)
        ' Application.Run returns only when the main form closes. Keeping m reachable until then
        ' stops the garbage collector from finalising the mutex, which would free its name and let
        ' a second instance start.
        GC.KeepAlive(m)
    End Sub

    ''' <summary>
    ''' Builds the address table on the first call, or clears its rows and renames its columns on
    ''' later calls; this happens only for the five program names listed, and any other name returns
    ''' at once. Column 0 is an auto-increment Id. Columns 1 to 32 hold strings; each one's
    ''' ColumnName is localised text, and its Caption keeps the internal name. prg.SetDatababind
    ''' runs last, once the schema is ready.
    ''' </summary>
    Public Sub datenbankInit()
        Dim spaltenname_Intern As String
        Dim Zähler As Integer
        Dim spaltenname As String
        Select Case sf.ProgrammName
            Case "SF-Karte", "SF-Visitenkarte", "SF-Etikett", "SF-CDHülle", "SF-Kalender"
            Case Else
                Exit Sub
        End Select
        ' A DataSet with no tables means the schema must be created. Otherwise table 0 must
        ' already hold the Id column plus the 32 data columns, in the same order as below.
        If prg.dataset.Tables.Count = 0 Then
            prg.dataset.Tables.Add("Adressen")
            ' With AutoIncrement and ReadOnly, new rows get the next Id without callers setting
            ' it; AllowDBNull False forbids nulls in it.
            Dim column As DataColumn = New DataColumn
            ' Create new DataColumn, set DataType, ColumnName and add to DataTable.    
            column.DataType = Type.GetType("System.Int32")
            column.AutoIncrement = True
            column.AllowDBNull = False
            column.ReadOnly = True
            column.Caption = "Id"
            column.ColumnName = "Id"


            prg.dataset.Tables("Adressen").Columns.Add(column)
            ' The data columns follow the Id, so the loop counter equals the column index used by
            ' the rename branch further down.
            For Zähler = 1 To 32
                If sf.ProgrammName = "SF-" Then
                    Select Case Zähler
                        Case 1 : spaltenname_Intern = "Titel"
                        Case 2 : spaltenname_Intern = "Untertitel"
                        Case 3 : spaltenname_Intern = "Monat1"
                        Case 4 : spaltenname_Intern = "Monat2"
                        Case 5 : spaltenname_Intern = "Monat3"
                        Case 6 : spaltenname_Intern = "Monat4"
                        Case 7 : spaltenname_Intern = "Monat5"
                        Case 8 : spaltenname_Intern = "Monat6"
                        Case 9 : spaltenname_Intern = "Monat7"
                        Case 10 : spaltenname_Intern = "Monat8"
                        Case 11 : spaltenname_Intern = "Monat9"
                        Case 12 : spaltenname_Intern = "Monat10"
                        Case 13 : spaltenname_Intern = "Monat11"
                        Case 14 : spaltenname_Intern = "Monat12"
                        Case 15 : spaltenname_Intern = "Extra 1"
                        Case 16 : spaltenname_Intern = "Extra 2"
                        Case 17 : spaltenname_Intern = "Extra 3"
                        Case 18 : spaltenname_Intern = "Extra 4"
                        Case 19 : spaltenname_Intern = "Extra 5"
                        Case 20 : spaltenname_Intern = "Reserve6"
                        Case 21 : spaltenname_Intern = "Reserve7"
                        Case 22 : spaltenname_Intern = "Reserve8"
                        Case 23 : spaltenname_Intern = "Reserve9"
                        Case 24 : spaltenname_Intern = "Reserve10"
                        Case 25 : spaltenname_Intern = "Reserve11"
                        Case 26 : spaltenname_Intern = "Reserve12"
                        Case 27 : spaltenname_Intern = "Reserve13"
                        Case 28 : spaltenname_Intern = "Reserve14"
                        Case 29 : spaltenname_Intern = "Reserve15"
                        Case 30 : spaltenname_Intern = "Reserve16"
                        Case 31 : spaltenname_Intern = "Reserve17"
                        Case 32 : spaltenname_Intern = "Reserve18"
                    End Select
                Else
                    ' Otherwise the address column names are used, in the order listed.
                    Select Case Zähler
                        Case 1 : spaltenname_Intern = "Kategorie"
                        Case 2 : spaltenname_Intern = "Firma"
                        Case 3 : spaltenname_Intern = "Anrede"
                        Case 4 : spaltenname_Intern = "Vorname"
                        Case 5 : spaltenname_Intern = "Nachname"
                        Case 6 : spaltenname_Intern = "Position"
                        Case 7 : spaltenname_Intern = "Straße"
                        Case 8 : spaltenname_Intern = "Hausnummer"
                        Case 9 : spaltenname_Intern = "Ländercode"
                        Case 10 : spaltenname_Intern = "Postleitzahl"
                        Case 11 : spaltenname_Intern = "Ort"
                        Case 12 : spaltenname_Intern = "Region"
                        Case 13 : spaltenname_Intern = "Telefon privat"
                        Case 14 : spaltenname_Intern = "Telefon geschäftlich"
                        Case 15 : spaltenname_Intern = "Fax"
                        Case 16 : spaltenname_Intern = "Mail"
                        Case 17 : spaltenname_Intern = "Homepage"
                        Case 18 : spaltenname_Intern = "Geburtsdatum"
                        Case 19 : spaltenname_Intern = "Bankverbindung"
                        Case 20 : spaltenname_Intern = "Konto"
                        Case 21 : spaltenname_Intern = "Bankleitzahl"
                        Case 22 : spaltenname_Intern = "Extra 1"
                        Case 23 : spaltenname_Intern = "Extra 2"
                        Case 24 : spaltenname_Intern = "Extra 3"
                        Case 25 : spaltenname_Intern = "Extra 4"
                        Case 26 : spaltenname_Intern = "Extra 5"
                        Case 27 : spaltenname_Intern = "Extra 6"
                        Case 28 : spaltenname_Intern = "Extra 7"
                        Case 29 : spaltenname_Intern = "Extra 8"
                        Case 30 : spaltenname_Intern = "Bilddatei"
                        Case 31 : spaltenname_Intern = "Memo1"
                        Case 32 : spaltenname_Intern = "Memo2"
                    End Select
                End If
                ' Create new DataColumn, set DataType, ColumnName and add to DataTable.    
                Dim column3 As DataColumn = New DataColumn
                column3.DataType = Type.GetType("System.String")
                column3.AllowDBNull = False
                ' For the label program, every column except 1, 30, 31 and 32 is named with the
                ' localised "Datensatz" text plus Zähler - 1. Column 2 therefore gets the suffix
                ' 1, and column 29 the suffix 28. The Caption still keeps the internal name.
                If sf.ProgrammName = "SF-Etikett" Then
                    column3.Caption = spaltenname_Intern
                    If Zähler <> 30 And Zähler <> 31 And Zähler <> 32 And Zähler <> 1 Then
                        column3.ColumnName = sprache.GetString("Datensatz") + CStr(Zähler - 1)
                    Else
                        column3.ColumnName = sprache.GetString(spaltenname_Intern)
                    End If
                Else
                    column3.Caption = spaltenname_Intern
                    column3.ColumnName = sprache.GetString(spaltenname_Intern)
                End If

                ' Memo columns accept 32000 characters and all others 255; assigning a longer
                ' string to a column makes the DataColumn throw.
                If spaltenname_Intern = "Memo1" Or spaltenname_Intern = "Memo2" Then
                    column3.MaxLength = 32000

                Else
                    column3.MaxLength = 255
                End If
                ' The empty default lets a row be added without filling every column, even though
                ' AllowDBNull is False.
                column3.DefaultValue = ""
                ' If two internal names localise to the same text, Columns.Add throws a
                ' DuplicateNameException.
                prg.dataset.Tables("Adressen").Columns.Add(column3)
            Next
        Else
            ' Clear removes the rows but keeps the columns, which are then relabelled in place;
            ' Columns(Zähler) skips the Id at index 0.
            prg.dataset.Tables.Item(0).Clear()

            For Zähler = 1 To 32
                If sf.ProgrammName = "SF-" Then
                    Select Case Zähler
                        Case 1 : spaltenname = "Titel"
                        Case 2 : spaltenname = "Untertitel"
                        Case 3 : spaltenname = "Monat1"
                        Case 4 : spaltenname = "Monat2"
                        Case 5 : spaltenname = "Monat3"
                        Case 6 : spaltenname = "Monat4"
                        Case 7 : spaltenname = "Monat5"
                        Case 8 : spaltenname = "Monat6"
                        Case 9 : spaltenname = "Monat7"
                        Case 10 : spaltenname = "Monat8"
                        Case 11 : spaltenname = "Monat9"
                        Case 12 : spaltenname = "Monat10"
                        Case 13 : spaltenname = "Monat11"
                        Case 14 : spaltenname = "Monat12"
                        Case 15 : spaltenname = "Extra 1"
                        Case 16 : spaltenname = "Extra 2"
                        Case 17 : spaltenname = "Extra 3"
                        Case 18 : spaltenname = "Extra 4"
                        Case 19 : spaltenname = "Extra 5"
                        Case 20 : spaltenname = "Reserve6"
                        Case 21 : spaltenname = "Reserve7"
                        Case 22 : spaltenname = "Reserve8"
                        Case 23 : spaltenname = "Reserve9"
                        Case 24 : spaltenname = "Reserve10"
                        Case 25 : spaltenname = "Reserve11"
                        Case 26 : spaltenname = "Reserve12"
                        Case 27 : spaltenname = "Reserve13"
                        Case 28 : spaltenname = "Reserve14"
                        Case 29 : spaltenname = "Reserve15"
                        Case 30 : spaltenname = "Reserve16"
                        Case 31 : spaltenname = "Reserve17"
                        Case 32 : spaltenname = "Reserve18"
                    End Select
                Else
                    Select Case Zähler
                        Case 1 : spaltenname = "Kategorie"
                        Case 2 : spaltenname = "Firma"
                        Case 3 : spaltenname = "Anrede"
                        Case 4 : spaltenname = "Vorname"
                        Case 5 : spaltenname = "Nachname"
                        Case 6 : spaltenname = "Position"
                        Case 7 : spaltenname = "Straße"
                        Case 8 : spaltenname = "Hausnummer"
                        Case 9 : spaltenname = "Ländercode"
                        Case 10 : spaltenname = "Postleitzahl"
                        Case 11 : spaltenname = "Ort"
                        Case 12 : spaltenname = "Region"
                        Case 13 : spaltenname = "Telefon privat"
                        Case 14 : spaltenname = "Telefon geschäftlich"
                        Case 15 : spaltenname = "Fax"
                        Case 16 : spaltenname = "Mail"
                        Case 17 : spaltenname = "Homepage"
                        Case 18 : spaltenname = "Geburtsdatum"
                        Case 19 : spaltenname = "Bankverbindung"
                        Case 20 : spaltenname = "Konto"
                        Case 21 : spaltenname = "Bankleitzahl"
                        Case 22 : spaltenname = "Extra 1"
                        Case 23 : spaltenname = "Extra 2"
                        Case 24 : spaltenname = "Extra 3"
                        Case 25 : spaltenname = "Extra 4"
                        Case 26 : spaltenname = "Extra 5"
                        Case 27 : spaltenname = "Extra 6"
                        Case 28 : spaltenname = "Extra 7"
                        Case 29 : spaltenname = "Extra 8"
                        Case 30 : spaltenname = "Bilddatei"
                        Case 31 : spaltenname = "Memo1"
                        Case 32 : spaltenname = "Memo2"
                    End Select
                End If
                ' Same naming rule as when the columns are first created, applied to the existing
                ' columns.
                If sf.ProgrammName = "SF-Etikett" Then
                    prg.dataset.Tables.Item(0).Columns(Zähler).Caption = spaltenname
                    If Zähler <> 30 And Zähler <> 31 And Zähler <> 32 And Zähler <> 1 Then
                        prg.dataset.Tables.Item(0).Columns(Zähler).ColumnName = sprache.GetString("Datensatz") + CStr(Zähler - 1)
                    Else
                        prg.dataset.Tables.Item(0).Columns(Zähler).ColumnName = sprache.GetString(spaltenname)
                    End If
                Else
                    prg.dataset.Tables.Item(0).Columns(Zähler).Caption = spaltenname
                    prg.dataset.Tables.Item(0).Columns(Zähler).ColumnName = sprache.GetString(spaltenname)
                End If

            Next
        End If
        ' Binding happens in both branches, after the columns have their final names.
        prg.SetDatababind()

    End Sub


End Module
