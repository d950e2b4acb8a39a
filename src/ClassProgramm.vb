' Holds the program-wide state of the business card and label program in one class. This covers
' window geometry, print calibration, sheet layout, mail settings, recent files, the template
' catalogues and the undo and redo stacks. At start-up the add methods append templates, pictures
' and paths to 1-based arrays whose counters are also their upper bounds. createImages then paints
' thumbnail strips from those arrays, using slot 0 of the global rahmen, formen and schrift arrays
' as the painting object. parameterSpeichern and parameterLaden write and read the same settings
' as XML elements matched by lower-case name. undoAdd, undo and redo share listUndo and listRedo,
' whose six-entry records they push and pop, and switch the matching menu items and toolbar
' buttons on formmain.
Imports System.Xml
Imports System.Text
Imports System.IO
Imports System.Drawing.Imaging

''' <summary>
''' Klasse mit den Variablen des Programms für die Visitenkarten
''' </summary>
''' <remarks></remarks>
Public Class ClassProgramm
    ''' <summary>
    ''' Anzahl der Muster - Hintergrundbilder
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property countMuster() As Integer
    ''' <summary>
    ''' Faktor der Vergrößerung beim Export Breite
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Float</returns>
    ''' <remarks></remarks>
    Public Property DruckProzentX() As Single
    ''' <summary>
    ''' Faktor der Vergrößerung beim Export Höhe
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Float</returns>
    ''' <remarks></remarks>
    Public Property DruckProzentY() As Single
    ''' <summary>
    ''' Wert der horizontalen Kalibrierung beim Druck
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Float</returns>
    ''' <remarks></remarks>
    Public Property DruckKalibrierungX() As Single
    ''' <summary>
    ''' Wert der vertikalen Kalibrierung beim Druck
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Float</returns>
    ''' <remarks></remarks>
    Public Property DruckKalibrierungY() As Single
    ''' <summary>
    ''' x-Koordinate der letzten Programmposition auf dem Desktop
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property FensterX() As Integer
    ''' <summary>
    ''' y-Koordinate der letzten Programmposition auf dem Desktop
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property FensterY() As Integer
    ''' <summary>
    ''' Breite der letzten Programmgröße auf dem Desktop
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property FensterBreite() As Integer
    ''' <summary>
    ''' Höhe der letzten Programmgröße auf dem Desktop
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property FensterHöhe() As Integer
    ''' <summary>
    ''' Wert 1 - Programm reagiert ohne Text, nur Nummernwerte werden ausgedruckt
    ''' Wert 2 - Programm reagiert an der Tastaturwertverknüpfung F2, willst du Text verwenden? (default Eingabe 1)
    ''' Wert 3 - Text muss per Datenbindung geladen werden
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property Texteingabesteuerung() As Integer
        ''' <summary>
        ''' Dpi Wert für den Export von Bildern
        ''' </summary>
        ''' <value></value>
        ''' <returns>Zahlenwert als Integer</returns>
        ''' <remarks></remarks>
    Public Property DpiExport() As Integer
    ''' <summary>
    ''' Dpi Wert für den Export von Bildern per email
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property DpiMail() As Integer
    ''' <summary>
    ''' Umrechnungswert von MM in CM (Wert 2,54) oder mitInch (Wert 1)
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Float</returns>
    ''' <remarks></remarks>
    Public Property InchWert() As Single
    ''' <summary>
    ''' Anzahl der verwendeten Cliparts beim Programmstart laden.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property countCliparts() As Integer
    ''' <summary>
    ''' Anzahl der verwendeten Clippingpfade beim Programmstart laden.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property countClipPath() As Integer
    ''' <summary>
    ''' Anzahl der verwendeten Hintergründe beim Programmstart laden.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property countHintergründe() As Integer
    ''' <summary>
    ''' Anzahl der verwendeten Frames beim Programmstart laden.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property countFrames() As Integer
    ''' <summary>
    ''' Anzahl der verwendeten Fonts beim Programmstart laden.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property countFonts() As Integer
    ''' <summary>
    ''' Anzahl der verwendeten Pfade beim Programmstart laden.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
     Public Property countPath() As Integer
    ''' <summary>
    ''' Anzahl der verwendeten Designs beim Programmstart laden.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property countDesign() As Integer
    Public Property dataIndex() As Integer
    ''' <summary>
    ''' Grid spacing of the guide lines. parameterSpeichern writes these with ToString and
    ''' parameterLaden assigns the text back through implicit conversion, so the number passes
    ''' through the current culture's number format in both directions.
    ''' </summary>
    Public Property rasterLinieX() As Single
    Public Property rasterLinieY() As Single
    ''' <summary>
    ''' Sheet layout: cards across and down, the gaps between cards, the left and top margins and
    ''' the card size. These nine values are saved to config.xml by parameterSpeichern and restored
    ''' by parameterLaden. Nothing in this class derives them from one another, so each one must be
    ''' set on its own.
    ''' </summary>
    Public Property karteAnzahlX() As Integer
    Public Property karteAnzahlY() As Integer
    Public Property KarteAbstandX() As Single
    Public Property KarteAbstandY() As Single
    Public Property KarteRandLinks() As Single
    Public Property KarteRandOben() As Single
    Public Property KarteBreite() As Single
    Public Property KarteHöhe() As Single
    ''' <summary>
    ''' Zwischenablage für Kopieren für Einfügen. Aus eigener Umgebung
    ''' </summary>
    ''' <remarks></remarks>
    Public listClipboard As New ArrayList
    ''' <summary>
    ''' Liste mit den Einträgen für die Rückgängig Funktion
    ''' </summary>
    ''' <remarks></remarks>
    Public listUndo As New ArrayList
    ''' <summary>
    ''' listUndo and listRedo share one record layout of six consecutive entries. The entries are
    ''' the undo type, the frame id p1, the page number p2, the position p3, a copy of the frame and
    ''' a copy of its content object. Readers index a record from the end of the list at Count-6 to
    ''' Count-1, so entries must be added in exactly this order and removed six at a time. The
    ''' four-argument undoAdd empties listRedo whenever a new change is recorded.
    ''' </summary>
    Public listRedo As New ArrayList
    ''' <summary>
    ''' Dataset mit den Daten der Änderungstabelle
    ''' </summary>
    ''' <remarks></remarks>
    Public dataset As New DataSet
    ''' <summary>
    ''' Seriennummer als zufällige Nummer
    ''' </summary>
    ''' <remarks></remarks>
    Public seriennummer As Integer
    ''' <summary>
    ''' Position des selektierten Tabs
    ''' </summary>
    ''' <remarks></remarks>
    Public tabPosition As Integer
    ''' <summary>
    ''' Inhalt des Tabs. Das selektierte SF Dokument
    ''' </summary>
    ''' <remarks></remarks>
    Public tabText As String
    Public kalenderNr As Integer
    Public importFile As String
    ''' <summary>
    ''' drucken is raised for the whole of createImages. druckSeitenweise, tabDrucken and
    ''' alleKalender are saved to and loaded from config.xml. clickNeuerRahmen is not read or
    ''' written anywhere in this class.
    ''' </summary>
    Public drucken, tabDrucken, druckSeitenweise, alleKalender, clickNeuerRahmen As Boolean
    ''' <summary>
    ''' Label formats filled by etikettenLaden. Row nr holds the ten numbers of the format whose
    ''' name is in etikettenName(nr), in file order with width and height first. Row 0 and column 0
    ''' are never filled, so the usable rows are 1 to 1000.
    ''' </summary>
    Public etiketten(1000, 10) As Single
    Public etikettenName(1000) As String
    ''' <summary>
    ''' Saved as the signed integer returned by ToArgb and rebuilt with Color.FromArgb when loading,
    ''' so an opaque white tab colour appears in config.xml as -1.
    ''' </summary>
    Public tabColor As System.Drawing.Color
    Public ladefile As String
    Public datenSelektiert As New ArrayList
    ''' <summary>
    ''' Bitmaps built by createImages and assigned to picture boxes; each field keeps the last
    ''' bitmap built for its strip. imageClipart is reused for the pattern catalogue, and
    ''' imageFarbwahl is created only on the first call.
    ''' </summary>
    Dim imageBackground As Bitmap
    Dim imageClipart As Bitmap
    Dim imageFrame As Bitmap
    Dim imageFont As Bitmap
    Dim imageDesign As Bitmap
    Dim imageMuster As Bitmap
    Dim imageFarbwahl As Bitmap
    Dim imageTextDesign As Bitmap
#Region " Ändern im ProgrammInit "
    ''' <summary>
    ''' Papierart für den Druck
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zahlenwert als Integer</returns>
    ''' <remarks></remarks>
    Public Property papierart() As Integer
    ''' <summary>
    ''' Standard Adressendatenbank
    ''' </summary>
    ''' <value></value>
    ''' <returns>default Pfad als String</returns>
    ''' <remarks></remarks>
    Public Property DateiDefault() As String
    ''' <summary>
    ''' Die erste letzte zuletzt bearbeitete Datenbank
    ''' </summary>
    ''' <value></value>
    ''' <returns>Pfad als String</returns>
    ''' <remarks></remarks>
    Public Property DateiLast1() As String
    ''' <summary>
    ''' Die zweite letzte zuletzt bearbeitete Datenbank
    ''' </summary>
    ''' <value></value>
    ''' <returns>Pfad als String</returns>
    ''' <remarks></remarks>
    Public Property DateiLast2() As String
    ''' <summary>
    ''' Die dritte letzte zuletzt bearbeitete Datenbank
    ''' </summary>
    ''' <value></value>
    ''' <returns>Pfad als String</returns>
    ''' <remarks></remarks>
    Public Property DateiLast3() As String
    ''' <summary>
    ''' Die vierte letzte zuletzt bearbeitete Datenbank
    ''' </summary>
    ''' <value></value>
    ''' <returns>Pfad als String</returns>
    ''' <remarks></remarks>
    Public Property DateiLast4() As String
    ''' <summary>
    ''' Die fünfte letzte zuletzt bearbeitete Datenbank
    ''' </summary>
    ''' <value></value>
    ''' <returns>Pfad als String</returns>
    ''' <remarks></remarks>
    Public Property DateiLast5() As String
    ''' <summary>
    ''' Die ausgewählte Standartdruckername
    ''' </summary>
    ''' <value></value>
    ''' <returns>Druckername als String</returns>
    ''' <remarks></remarks>
    Public Property DruckerName() As String
    ''' <summary>
    ''' Der Exportbenutzer des Mailservers
    ''' </summary>
    ''' <value></value>
    ''' <returns>Benutzername als String</returns>
    ''' <remarks></remarks>
    Public Property MailBenutzer() As String
    ''' <summary>
    ''' Der Exportmailserver
    ''' </summary>
    ''' <value></value>
    ''' <returns>Servername als String</returns>
    ''' <remarks></remarks>
    Public Property MailServer() As String
    ''' <summary>
    ''' Das Exportpasswort des Mailservers
    ''' </summary>
    ''' <value></value>
    ''' <returns>Passwort als String</returns>
    ''' <remarks></remarks>
    Public Property MailPasswort() As String
    ''' <summary>
    ''' Die Exportmailadresse des Mailservers
    ''' </summary>
    ''' <value></value>
    ''' <returns>Adresse als String</returns>
    ''' <remarks></remarks>
    Public Property MailAdresse() As String
    ''' <summary>
    ''' Die Exportmailabsenderadresse des Mailservers
    ''' </summary>
    ''' <value></value>
    ''' <returns>Adresse als String</returns>
    ''' <remarks></remarks>
    Public Property MailVon() As String
    ''' <summary>
    ''' Pfad zum Muster, Hintergrundbitmap laden
    ''' </summary>
    ''' <value></value>
    ''' <returns>Pfad als String</returns>
    ''' <remarks></remarks>
    Public Property pfadMuster() As String
    Public Property rechnungsnummer() As String
    Public Property userRegistrierung() As String
    Public Property pfadClipart() As String
    ''' <summary>
    ''' Saved as the element sprachkultur and restored as text; this class only stores and restores
    ''' the value.
    ''' </summary>
    Public Property sprachKultur() As String
#End Region
    ''' <summary>
    ''' Einfügen = True, Auswechseln = Ersetzen
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean Wert</returns>
    ''' <remarks></remarks>
    Public Property einfügen() As Boolean
    ''' <summary>
    ''' Alle Rahmen anzeigen
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean Wert</returns>
    ''' <remarks></remarks>
    Public Property RahmenAlleAnzeigen() As Boolean
    ''' <summary>
    ''' Rasterlinie anzeigen
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean Wert</returns>
    ''' <remarks></remarks>
    Public Property RasterlinienAnzeigen() As Boolean
    ''' <summary>
    ''' Ausrichten mit Rasterlinie
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean Wert</returns>
    ''' <remarks></remarks>
    Public Property AusrichtenRasterlinien() As Boolean
    ''' <summary>
    ''' Ausrichten im mm Raster
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean Wert</returns>
    ''' <remarks></remarks>
    Public Property AusrichtenMMRaster() As Boolean
    ''' <summary>
    ''' Form menüoption klick ist gültig
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean Wert</returns>
    ''' <remarks></remarks>
    Public Property optionenSetzen() As Boolean
    ''' <summary>
    ''' Backing field of the inch property. Assign through the property, not this field, so that
    ''' InchWert is updated at the same time.
    ''' </summary>
    Private inchAktiv As Boolean
    ''' <summary>
    ''' Maßeinheit Inch aktiv
    ''' </summary>
    ''' <value></value>
    ''' <returns>Boolean Wert</returns>
    ''' <remarks></remarks>
    Public Property inch() As Boolean
        Get
            Return inchAktiv
        End Get
        Set(ByVal Value As Boolean)
            ' Every assignment recomputes the factor: True gives 2.54 and False gives 1.
            ' parameterLaden sets the property, not the field, so loading the inch setting also
            ' restores InchWert.
            inchAktiv = Value
            If inchAktiv = True Then
                InchWert = 2.54
            Else
                InchWert = 1
            End If
        End Set
    End Property
    ''' <summary>
    ''' StandartMailsoftware Outlook
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert als Boolean</returns>
    ''' <remarks></remarks>
    Public Property MailOutlook() As Boolean
    ''' <summary>
    ''' ist Vorschau_aktiv?
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert als Boolean</returns>
    ''' <remarks></remarks>
    Public Property vorschau() As Boolean
    ''' <summary>
    ''' ist Textmodus aktiv?
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert als Boolean</returns>
    ''' <remarks></remarks>
    Public Property textEingabeAktiv() As Boolean
    ''' <summary>
    ''' ist eine Änderung vorhanden?
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert als Boolean</returns>
    ''' <remarks></remarks>
    Public Property änderungVorhanden() As Boolean
    ''' <summary>
    ''' sind die Schnittmarken aktiv?
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert als Boolean</returns>
    ''' <remarks></remarks>
    Public Property schnittmarken() As Boolean
    ''' <summary>
    ''' sind die Knickmarken aktiv?
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert als Boolean</returns>
    ''' <remarks></remarks>
    Public Property knickmarken() As Boolean
    ''' <summary>
    ''' ist das Hauptprogrammfenster maximiert erstellt worden?
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert als Boolean</returns>
    ''' <remarks></remarks>
    Public Property fensterMaximize() As Boolean
    ''' <summary>
    ''' Für die Undo-Funktion
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum MyUndotyp
        ''' <summary>
        ''' The numeric values are part of the undo logic. undo picks its case from the stored type
        ''' converted with CInt: Leer 0, Rahmenänderung 1, Schriftänderung 2, Formenänderung 3,
        ''' Position 4, Löschen 5, Einfügen 6, Kalenderänderung 7, RTFänderung 8. Inserting or
        ''' reordering members would shift these numbers, and undo would then restore the wrong kind
        ''' of state.
        ''' </summary>
        Leer
        Rahmenänderung
        Schriftänderung
        Formenänderung
        Position
        Löschen
        Einfügen
        Kalenderänderung
        RTFänderung
    End Enum
#Region " Bilder für Muster, Clipart, Frame, Schrift, Design, Datenfelder "
    ''' <summary>
    ''' Pattern pictures, used from index 1. Slot 0 stays empty because musterAdd raises countMuster
    ''' before storing. As the Default property, muster can also be reached by indexing an instance
    ''' of the class directly with a number.
    ''' </summary>
    Dim m_muster() As Image
    Default Property muster(ByVal nr) As Image
        Get
            ' nr is untyped and is converted to an array index at run time. Reading before the
            ' first musterAdd fails because the array is still Nothing, and so does an index above
            ' countMuster.
            Return m_muster(nr)
        End Get
        Set(ByVal Value As Image)
            m_muster(nr) = Value
        End Set
    End Property
    ''' <summary>
    ''' Clipart pictures, filled from index 1 by addClipart in step with countCliparts. createImages
    ''' draws slots 1 to countCliparts and leaves empty slots as blank fields.
    ''' </summary>
    Dim m_clipart() As Image
    Property clipart(ByVal nr) As Image
        Get
            Return m_clipart(nr)
        End Get
        Set(ByVal Value As Image)
            m_clipart(nr) = Value
        End Set
    End Property
    ''' <summary>
    ''' Visibility flag per address column, 51 slots for indexes 0 to 50. SetDatababind uses it to
    ''' size the data panel, to show or hide each label and text box pair and to tick the column
    ''' list. It is not saved by parameterSpeichern.
    ''' </summary>
    Dim m_dataColumnVisible(50) As Boolean
    Public Property dataColumnVisible(ByVal nr) As Boolean
        Get
            Return m_dataColumnVisible(nr)
        End Get
        Set(ByVal Value As Boolean)
            m_dataColumnVisible(nr) = Value
        End Set
    End Property
#End Region
#Region " Pfade und Clippingpfade "
    ''' <summary>
    ''' Graphic paths and clipping paths, both used from index 1 and grown by addPath and
    ''' addPathClip. The arrays keep the GraphicsPath objects handed in by the caller.
    ''' </summary>
    Dim pfadClip() As Drawing2D.GraphicsPath
    Dim pfade() As Drawing2D.GraphicsPath
    Public Property path(ByVal nr) As Drawing2D.GraphicsPath
        Get
            Return pfade(nr)
        End Get
        Set(ByVal Value As Drawing2D.GraphicsPath)
            pfade(nr) = Value
        End Set
    End Property
    Public Property pathClip(ByVal nr) As Drawing2D.GraphicsPath
        Get
            Return pfadClip(nr)
        End Get
        Set(ByVal Value As Drawing2D.GraphicsPath)
            pfadClip(nr) = Value
        End Set
    End Property
#End Region
#Region " Rahmen- und *form- Hintergründe "
    ''' <summary>
    ''' Background templates. A frame and a form at the same index describe one template.
    ''' addBackgrounds grows both arrays to countHintergründe, and saveVorlagen and createImages
    ''' read them in pairs from 1 upward.
    ''' </summary>
    Dim RahmenHintergründe() As ClassRahmen
    Public Property RahmenHintergrund(ByVal nr) As ClassRahmen
        Get
            Return RahmenHintergründe(nr)
        End Get
        Set(ByVal Value As ClassRahmen)
            RahmenHintergründe(nr) = Value
        End Set
    End Property
    Dim FormHintergründe() As ClassForm
    Public Property FormHintergrund(ByVal nr) As ClassForm
        Get
            Return FormHintergründe(nr)
        End Get
        Set(ByVal Value As ClassForm)
            FormHintergründe(nr) = Value
        End Set
    End Property
#End Region
#Region " Rahmen- und *form- Frames "
    ''' <summary>
    ''' Frame templates, stored in pairs in the same way as the backgrounds but counted by
    ''' countFrames.
    ''' </summary>
    Dim RahmenFrames() As ClassRahmen
    Public Property RahmenFrame(ByVal nr) As ClassRahmen
        Get
            Return RahmenFrames(nr)
        End Get
        Set(ByVal Value As ClassRahmen)
            RahmenFrames(nr) = Value
        End Set
    End Property
    Dim FormFrames() As ClassForm
    Public Property FormFrame(ByVal nr) As ClassForm
        Get
            Return FormFrames(nr)
        End Get
        Set(ByVal Value As ClassForm)
            FormFrames(nr) = Value
        End Set
    End Property
#End Region
#Region " Rahmen- und Schrift- Fonts "
    ''' <summary>
    ''' Font templates pair a frame with a ClassSchrift text object instead of a ClassForm, at the
    ''' same index and counted by countFonts.
    ''' </summary>
    Dim RahmenFonts() As ClassRahmen
    Public Property RahmenFont(ByVal nr) As ClassRahmen
        Get
            Return RahmenFonts(nr)
        End Get
        Set(ByVal Value As ClassRahmen)
            RahmenFonts(nr) = Value
        End Set
    End Property
    Dim Fonts() As ClassSchrift
    Public Property Font(ByVal nr) As ClassSchrift
        Get
            Return Fonts(nr)
        End Get
        Set(ByVal Value As ClassSchrift)
            Fonts(nr) = Value
        End Set
    End Property
#End Region
#Region " Rahmen- und *form- Designs "
    ''' <summary>
    ''' Design templates, stored in pairs and counted by countDesign. createImages adjusts the
    ''' thumbnail box of each design according to its position in this array.
    ''' </summary>
    Dim RahmenDesigns() As ClassRahmen
    Public Property RahmenDesign(ByVal nr) As ClassRahmen
        Get
            Return RahmenDesigns(nr)
        End Get
        Set(ByVal Value As ClassRahmen)
            RahmenDesigns(nr) = Value
        End Set
    End Property
    Dim FormDesigns() As ClassForm
    Public Property FormDesign(ByVal nr) As ClassForm
        Get
            Return FormDesigns(nr)
        End Get
        Set(ByVal Value As ClassForm)
            FormDesigns(nr) = Value
        End Set
    End Property
#End Region
#Region " Onload - Prozeduren zum Vorlagen XML Speichern "
    ''' <summary>
    ''' Addierern des Musters
    ''' </summary>
    ''' <param name="file">Dateiname als String</param>
    ''' <remarks></remarks>
    Public Sub musterAdd(ByVal file As String)
        ' The counter is raised first and the array is resized to the new count, so the first
        ' picture lands at index 1 and the array always has countMuster + 1 slots. Example: with
        ' countMuster at 2, a call sets it to 3, grows the array to indexes 0 to 3 and loads the
        ' file into slot 3. If the load fails, the counter has already been raised and that slot
        ' stays Nothing.
        countMuster = countMuster + 1
        ReDim Preserve m_muster(countMuster)
        ' Image.FromFile keeps the picture file open for as long as the Image exists, so the file
        ' stays locked while the catalogue holds it.
        muster(countMuster) = Image.FromFile(file)
    End Sub
    ''' <summary>
    ''' Addierern des Cliparts
    ''' </summary>
    ''' <param name="file">Dateiname als String</param>
    ''' <remarks></remarks>
    Public Sub addClipart(ByVal file As String)
        ' Same pattern as musterAdd: raise countCliparts, grow the array to that count, then load
        ' the file into the new last slot, so clipart numbers start at 1.
        countCliparts = countCliparts + 1
        ReDim Preserve m_clipart(countCliparts)
        clipart(countCliparts) = Image.FromFile(file)
    End Sub
  
    ''' <summary>
    ''' Addierern des Path
    ''' </summary>
    ''' <param name="pfad">Pfad als Objekt</param>
    ''' <remarks></remarks>
    Public Function addPath(ByVal pfad As System.Drawing.Drawing2D.GraphicsPath)
        ' Count first, then ReDim Preserve to the new count, then store at that index. Paths
        ' therefore start at 1 and countPath is always the highest valid index.
        countPath = countPath + 1
        ReDim Preserve pfade(countPath)
        path(countPath) = New Drawing2D.GraphicsPath
        ' The stored object is pfad itself, so later changes the caller makes to that path are
        ' also seen through path(countPath).
        path(countPath) = pfad
    End Function
    ''' <summary>
    ''' Addierern des ClipPath
    ''' </summary>
    ''' <param name="pfad">Pfad als Objekt</param>
    ''' <remarks></remarks>
    Public Function addPathClip(ByVal pfad As System.Drawing.Drawing2D.GraphicsPath)
        ' Grows the clipping-path array exactly as addPath grows the path array, with
        ' countClipPath as the highest valid index.
        countClipPath = countClipPath + 1
        ReDim Preserve pfadClip(countClipPath)
        pathClip(countClipPath) = New Drawing2D.GraphicsPath
        pathClip(countClipPath) = pfad
    End Function
    ''' <summary>
    ''' Addieren des Hintergrundes
    ''' </summary>
    ''' <param name="rahmen">Rahmenobjekt</param>
    ''' <param name="form">Formobjekt</param>
    ''' <remarks></remarks>
    Public Function addBackgrounds(ByVal rahmen As ClassRahmen, ByVal form As ClassForm)
        ' Marks the template before storing it: key identifies it as a background template, id is
        ' its 1-based catalogue position and sichtbar_rahmen is switched off. These changes are
        ' made on the caller's ClassRahmen object, which is then stored as it is.
        countHintergründe = countHintergründe + 1
        rahmen.key = "VorlageHintergrund"
        rahmen.id = countHintergründe
        rahmen.sichtbar_rahmen = False
        ' Both arrays are resized to the same count, so RahmenHintergründe(n) and
        ' FormHintergründe(n) always belong to the same template and can be read in pairs.
        ReDim Preserve RahmenHintergründe(countHintergründe)
        RahmenHintergründe(countHintergründe) = New ClassRahmen
        RahmenHintergründe(countHintergründe) = rahmen
        ReDim Preserve FormHintergründe(countHintergründe)
        FormHintergründe(countHintergründe) = New ClassForm
        FormHintergründe(countHintergründe) = form
    End Function
    ''' <summary>
    ''' Addieren des Frames
    ''' </summary>
    ''' <param name="rahmen">Rahmenobjekt</param>
    ''' <param name="form">Formobjekt</param>
    ''' <remarks></remarks>
    Public Function addFrames(ByVal rahmen As ClassRahmen, ByVal form As ClassForm)
        ' Same as addBackgrounds except for the key VorlageRahmen and the frame counter. Frame ids
        ' count frames only, so a background and a frame can both carry id 1.
        countFrames = countFrames + 1
        rahmen.key = "VorlageRahmen"
        rahmen.id = countFrames
        rahmen.sichtbar_rahmen = False
        ReDim Preserve RahmenFrames(countFrames)
        RahmenFrames(countFrames) = New ClassRahmen
        RahmenFrames(countFrames) = rahmen
        ReDim Preserve FormFrames(countFrames)
        FormFrames(countFrames) = New ClassForm
        FormFrames(countFrames) = form
    End Function
    ''' <summary>
    ''' Addieren der Hintergründe
    ''' </summary>
    ''' <param name="rahmen">Rahmenobjekt</param>
    ''' <param name="form">Formobjekt</param>
    ''' <remarks></remarks>
    Public Function addDesign(ByVal rahmen As ClassRahmen, ByVal form As ClassForm)
        ' Same steps with the key VorlageDesign. The position given here by countDesign is what
        ' the Select Case in createImages uses to shape each design's thumbnail, so the order in
        ' which designs are added matters.
        countDesign = countDesign + 1
        rahmen.key = "VorlageDesign"
        rahmen.id = countDesign
        rahmen.sichtbar_rahmen = False
        ReDim Preserve RahmenDesigns(countDesign)
        RahmenDesigns(countDesign) = New ClassRahmen
        RahmenDesigns(countDesign) = rahmen
        ReDim Preserve FormDesigns(countDesign)
        ' The form is stored through the FormDesign property rather than into the array directly;
        ' the property writes to the same FormDesigns slot.
        FormDesign(countDesign) = New ClassForm
        FormDesign(countDesign) = form
    End Function
    ''' <summary>
    ''' Addieren des Fonts
    ''' </summary>
    ''' <param name="rahmen">Rahmenobjekt</param>
    ''' <param name="schrift">Schriftobjekt</param>
    ''' <remarks></remarks>
    Public Function addFonts(ByVal rahmen As ClassRahmen, ByVal schrift As ClassSchrift)
        ' Font templates get the key VorlageFonts. The ClassSchrift object is stored at the same
        ' index as its frame in the Fonts array.
        countFonts = countFonts + 1
        rahmen.key = "VorlageFonts"
        rahmen.id = countFonts
        rahmen.sichtbar_rahmen = False
        ReDim Preserve RahmenFonts(countFonts)
        RahmenFonts(countFonts) = New ClassRahmen
        RahmenFonts(countFonts) = rahmen
        ReDim Preserve Fonts(countFonts)
        Fonts(countFonts) = New ClassSchrift
        Fonts(countFonts) = schrift
    End Function
    ''' <summary>
    ''' Speichern der Vorlagen
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub saveVorlagen()
        ' Rewrites Vorlagen.dat in the program folder using the Visual Basic file functions on
        ' file number 1; OpenMode.Output discards earlier content. WriteLine writes each value on
        ' its own line, with strings in quotes, which is the form Input reads back. File number 1
        ' must not already be open when this runs, because etikettenLaden uses the same number.
        FileOpen(1, sf.PfadProgramm & "/Vorlagen.dat", OpenMode.Output)
        ' Program name and version come first, ahead of any template record.
        WriteLine(1, sf.ProgrammName)
        WriteLine(1, sf.ProgrammVersion)
        Dim e, l, n As Integer
        ' All four sections, including frames, fonts and designs, sit inside this test. With no
        ' background templates only the two header lines are written and no Ende marker follows.
        If countHintergründe > 0 Then
            Dim i As Integer
            For i = 1 To countHintergründe
                ' Each template is written as a marker line followed by whatever the save methods
                ' of its frame and its form or text object write. The marker tells a reader which
                ' catalogue the following pair belongs to. The order is backgrounds, frames,
                ' fonts, designs.
                WriteLine(1, "Hintergrund")
                RahmenHintergrund(i).save()
                FormHintergrund(i).save()
            Next
            For l = 1 To countFrames
                WriteLine(1, "Frame")
                RahmenFrames(l).save()
                FormFrames(l).save()
            Next
            For n = 1 To countFonts
                WriteLine(1, "Font")
                RahmenFont(n).save()
                Font(n).save()
            Next
            For e = 1 To countDesign
                WriteLine(1, "Design")
                RahmenDesign(e).save()
                FormDesign(e).save()
            Next
            ' Ende closes the list of template records.
            WriteLine(1, "Ende")
        End If
        FileClose(1)
    End Sub
#End Region
    ''' <summary>
    ''' Turns a point inside the colour picker into one of 48 fixed colours. The picker is laid out
    ''' as 8 columns of 14 pixels and 6 rows of 15 pixels. The column becomes 1 to 8 and the row 0
    ''' to 5, and the case number is row * 8 + column. createImages calls this same function to
    ''' colour the picker's cells, so the picture and the click always agree.
    ''' </summary>
    Public Function farbauswahlbox_click(ByVal x As Integer, ByVal y As Integer)
        Dim a As Integer
        Dim farbe As Color
        ' Example: a click at (30, 20) gives column 30 \ 14 + 1 = 3 and row 20 \ 15 = 1, so case 1
        ' * 8 + 3 = 11, which is the colour (255, 192, 128). Points right of the eighth column are
        ' clamped to column 8.
        x = (x \ 14) + 1
        If x > 8 Then x = 8
        ' Rows start at 0 while columns start at 1, so case numbers run from 1 at the top left to
        ' 48 at the bottom right. Points below the sixth row are clamped to row 5.
        y = y \ 15
        If y > 5 Then y = 5
        a = (y * 8) + x
        ' The 48 cases are listed row by row, eight colours per row, in the same order as the
        ' cells that createImages draws left to right and top to bottom.
        Select Case a
            Case 1
                farbe = Color.FromArgb(255, 255, 255)
            Case 2
                farbe = Color.FromArgb(255, 192, 192)
            Case 3
                farbe = Color.FromArgb(255, 224, 192)
            Case 4
                farbe = Color.FromArgb(255, 255, 192)
            Case 5
                farbe = Color.FromArgb(192, 255, 192)
            Case 6
                farbe = Color.FromArgb(192, 255, 255)
            Case 7
                farbe = Color.FromArgb(192, 192, 255)
            Case 8
                farbe = Color.FromArgb(255, 192, 255)
            Case 9
                farbe = Color.FromArgb(224, 224, 224)
            Case 10
                farbe = Color.FromArgb(255, 128, 128)
            Case 11
                farbe = Color.FromArgb(255, 192, 128)
            Case 12
                farbe = Color.FromArgb(255, 255, 128)
            Case 13
                farbe = Color.FromArgb(128, 255, 128)
            Case 14
                farbe = Color.FromArgb(128, 255, 255)
            Case 15
                farbe = Color.FromArgb(128, 128, 255)
            Case 16
                farbe = Color.FromArgb(255, 128, 255)
            Case 17
                farbe = Color.Silver
            Case 18
                farbe = Color.Red
            Case 19
                farbe = Color.FromArgb(255, 128, 0)
            Case 20
                farbe = Color.Yellow
            Case 21
                farbe = Color.Lime
            Case 22
                farbe = Color.Aqua
            Case 23
                farbe = Color.Blue
            Case 24
                farbe = Color.Magenta
            Case 25
                farbe = Color.Gray
            Case 26
                farbe = Color.FromArgb(192, 0, 0)
            Case 27
                farbe = Color.FromArgb(192, 64, 0)
            Case 28
                farbe = Color.FromArgb(192, 192, 0)
            Case 29
                farbe = Color.FromArgb(0, 192, 0)
            Case 30
                farbe = Color.FromArgb(0, 192, 192)
            Case 31
                farbe = Color.FromArgb(0, 0, 192)
            Case 32
                farbe = Color.FromArgb(192, 0, 192)
            Case 33
                farbe = Color.FromArgb(64, 64, 64)
            Case 34
                farbe = Color.Maroon
            Case 35
                farbe = Color.FromArgb(128, 64, 0)
            Case 36
                farbe = Color.Olive
            Case 37
                farbe = Color.Green
            Case 38
                farbe = Color.Teal
            Case 39
                farbe = Color.Navy
            Case 40
                farbe = Color.Purple
            Case 41
                farbe = Color.Black
            Case 42
                farbe = Color.FromArgb(64, 0, 0)
            Case 43
                farbe = Color.FromArgb(128, 64, 64)
            Case 44
                farbe = Color.FromArgb(64, 64, 0)
            Case 45
                farbe = Color.FromArgb(0, 64, 0)
            Case 46
                farbe = Color.FromArgb(0, 64, 64)
            Case 47
                farbe = Color.FromArgb(0, 0, 64)
            Case 48
                farbe = Color.FromArgb(64, 0, 64)
        End Select
        ' Only negative coordinates can give a case outside 1 to 48. For example x = -20 and y = 0
        ' give column 0 and case 0, which leaves farbe at its default value, the empty Color.
        Return farbe
    End Function
    ''' <summary>
    ''' Parameter speichern in die Konfigurationsdatei
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub parameterSpeichern()
        ' Writes all settings to config.xml in a per-program folder under the user's roaming
        ' application data folder, and rewrites the whole file each time. A failure at any step is
        ' only logged through sf.fehlerLog; no exception reaches the caller.
        Dim textWriter As XmlTextWriter = Nothing
        Try
            Dim pfad As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\SF Software\" & sf.ProgrammName & "\config.xml"
            Dim ini As DirectoryInfo = Directory.GetParent(pfad)
            ' Creates the program's settings folder on first use, because XmlTextWriter does not
            ' create missing directories.
            If Not ini.Exists Then ini.Create()
            ' Encoding.Default is the system's ANSI code page on the .NET Framework.
            ' WriteStartDocument records that encoding in the XML declaration, and parameterLaden
            ' relies on it to read element names that contain ö and ß.
            textWriter = New XmlTextWriter(pfad, Encoding.Default)
            textWriter.WriteStartDocument()
            ' Layout: a root element holding Programminfo with name and version, then Parameter
            ' with one child element per setting. Only the children of Parameter are read back by
            ' parameterLaden.
            textWriter.WriteStartElement("SFKonfigurationsdatei")
            textWriter.WriteStartElement("Programminfo")
            textWriter.WriteComment("Informationen vom erstellten Programm")
            textWriter.WriteElementString("Programmname", sf.ProgrammName)
            textWriter.WriteElementString("Programversion", sf.ProgrammVersion)
            textWriter.WriteEndElement()
            textWriter.WriteStartElement("Parameter")
            textWriter.WriteComment("Grundkonfiguration des SF Programms")
            ' Window position and size are taken from the live main form, not from the FensterX
            ' family of properties, so the file records where the window is at the moment of
            ' saving.
            textWriter.WriteElementString("FensterpositionX", formmain.DesktopBounds.X.ToString)
            textWriter.WriteElementString("FensterpositionY", formmain.DesktopBounds.Y.ToString)
            textWriter.WriteElementString("Fensterbreite", formmain.DesktopBounds.Width.ToString)
            textWriter.WriteElementString("Fensterhöhe", formmain.DesktopBounds.Height.ToString)
            Dim maximized As Boolean = False
            ' Only a maximized window counts as maximized here; a minimized window is saved as
            ' False.
            If formmain.WindowState = FormWindowState.Maximized Then
                maximized = True
            End If
            ' Values passed without ToString are converted by Visual Basic's implicit string
            ' conversion: True or False for Booleans and current-culture text for numbers.
            ' parameterLaden converts them back the same way when it reads them.
            textWriter.WriteElementString("Fenstermaximize", maximized)
            textWriter.WriteElementString("AusrichtenMMRaster", Me.AusrichtenMMRaster.ToString)
            textWriter.WriteElementString("AusrichtenRasterlinien", Me.AusrichtenRasterlinien.ToString)
            textWriter.WriteElementString("RasterlinienX", Me.rasterLinieX.ToString)
            textWriter.WriteElementString("RasterlinienY", Me.rasterLinieY.ToString)
            textWriter.WriteElementString("Inch", Me.inch.ToString)
            textWriter.WriteElementString("RahmenAlleAnzeigen", Me.RahmenAlleAnzeigen.ToString)
            textWriter.WriteElementString("RasterlinienAnzeigen", Me.RasterlinienAnzeigen.ToString)
            textWriter.WriteElementString("DateiDefault", Me.DateiDefault)
            textWriter.WriteElementString("Mailadresse", Me.MailAdresse)
            textWriter.WriteElementString("MailBenutzer", Me.MailBenutzer)
            textWriter.WriteElementString("MailPasswort", Me.MailPasswort)
            textWriter.WriteElementString("MailServer", Me.MailServer)
            textWriter.WriteElementString("MailVon", Me.MailVon)
            textWriter.WriteElementString("MailOutlook", Me.MailOutlook.ToString)
            textWriter.WriteElementString("DpiExport", DpiExport.ToString)
            textWriter.WriteElementString("DpiMail", DpiMail.ToString)
            textWriter.WriteElementString("DateiLast1", Me.DateiLast1) ' Filefolgedatei
            textWriter.WriteElementString("DateiLast2", Me.DateiLast2) ' Filefolgedatei
            textWriter.WriteElementString("DateiLast3", Me.DateiLast3) ' Filefolgedatei
            textWriter.WriteElementString("DateiLast4", Me.DateiLast4) ' Filefolgedatei
            textWriter.WriteElementString("DateiLast5", Me.DateiLast5) ' Filefolgedatei

            ' The Parameter element also carries settings held outside this class: a flag on the
            ' shared sf object, print marks and calibration on prg, and below them the holiday
            ' settings from the shared fields of ClassKalender.
            textWriter.WriteElementString("MeinungSenden", sf.MeinungSendenNichtAnzeigen)
            textWriter.WriteElementString("Schnittmarken", prg.schnittmarken)
            textWriter.WriteElementString("Knickmarken", prg.knickmarken)

            textWriter.WriteElementString("DruckKalibrierungX", prg.DruckKalibrierungX)
            textWriter.WriteElementString("DruckKalibrierungY", prg.DruckKalibrierungY)
            textWriter.WriteElementString("Druckername", prg.DruckerName)
            ' Sheet layout, in the same order as the properties. Each element name must have a
            ' lower-case case in parameterLaden, or on loading it is only logged.
            textWriter.WriteElementString("KarteAnzahlX", karteAnzahlX)
            textWriter.WriteElementString("KarteAnzahlY", karteAnzahlY)
            textWriter.WriteElementString("KarteAbstandX", KarteAbstandX)
            textWriter.WriteElementString("KarteAbstandY", KarteAbstandY)
            textWriter.WriteElementString("KarteRandLinks", KarteRandLinks)
            textWriter.WriteElementString("KarteRandOben", KarteRandOben)
            textWriter.WriteElementString("KarteBreite", KarteBreite)
            textWriter.WriteElementString("KarteHöhe", KarteHöhe)

            ' Holiday switches are written from the shared fields of ClassKalender. parameterLaden
            ' matches these names in lower case, so a renamed element here needs the matching case
            ' there.
            textWriter.WriteElementString("feiertagAdvent1", ClassKalender.feiertagAdvent1)
            textWriter.WriteElementString("feiertagAdvent2", ClassKalender.feiertagAdvent2)
            textWriter.WriteElementString("feiertagAdvent3", ClassKalender.feiertagAdvent3)
            textWriter.WriteElementString("feiertagAdvent4", ClassKalender.feiertagAdvent4)
            textWriter.WriteElementString("feiertagAllerheiligen", ClassKalender.feiertagAllerheiligen)
            textWriter.WriteElementString("feiertagAschermittwoch", ClassKalender.feiertagAschermittwoch)
            textWriter.WriteElementString("feiertagBußUndBettag", ClassKalender.feiertagBußUndBettag)
            textWriter.WriteElementString("feiertagChristiHimmelfahrt", ClassKalender.feiertagChristiHimmelfahrt)
            textWriter.WriteElementString("feiertageAn", ClassKalender.feiertageAn)
            textWriter.WriteElementString("feiertagFronleichnam", ClassKalender.feiertagFronleichnam)
            textWriter.WriteElementString("feiertagHeiligabend", ClassKalender.feiertagHeiligabend)
            textWriter.WriteElementString("feiertagHeiligeDreiKönige", ClassKalender.feiertagHeiligeDreiKönige)
            textWriter.WriteElementString("feiertagKarfreitag", ClassKalender.feiertagKarfreitag)
            textWriter.WriteElementString("feiertagMariaHimmelfahrt", ClassKalender.feiertagMariaHimmelfahrt)
            textWriter.WriteElementString("feiertagMuttertag", ClassKalender.feiertagMuttertag)
            textWriter.WriteElementString("feiertagNeujahr", ClassKalender.feiertagNeujahr)
            textWriter.WriteElementString("feiertagOstermontag", ClassKalender.feiertagOstermontag)
            textWriter.WriteElementString("feiertagOstersonntag", ClassKalender.feiertagOstersonntag)
            textWriter.WriteElementString("feiertagPfingstmontag", ClassKalender.feiertagPfingstmontag)
            textWriter.WriteElementString("feiertagPfingstsonntag", ClassKalender.feiertagPfingstsonntag)
            textWriter.WriteElementString("feiertagReformationstag", ClassKalender.feiertagReformationstag)
            textWriter.WriteElementString("feiertagRosenmontag", ClassKalender.feiertagRosenmontag)
            textWriter.WriteElementString("feiertagSilvester", ClassKalender.feiertagSilvester)
            textWriter.WriteElementString("feiertagMaifeiertag", ClassKalender.feiertagMaifeiertag)
            textWriter.WriteElementString("feiertagTagDerDeutschenEinheit", ClassKalender.feiertagTagDerDeutschenEinheit)
            textWriter.WriteElementString("feiertagValentinstag", ClassKalender.feiertagValentinstag)
            textWriter.WriteElementString("feiertagWeihnachtsfeiertag1", ClassKalender.feiertagWeihnachtsfeiertag1)
            textWriter.WriteElementString("feiertagWeihnachtsfeiertag2", ClassKalender.feiertagWeihnachtsfeiertag2)
            textWriter.WriteElementString("feiertagWeißerSonntag", ClassKalender.feiertagWeißerSonntag)

            ' Ten user-defined holidays, each stored as three elements: the plain value, a Text
            ' element and a Date element.
            textWriter.WriteElementString("feiertagOwn1", ClassKalender.feiertagOwn1)
            textWriter.WriteElementString("feiertagOwn2", ClassKalender.feiertagOwn2)
            textWriter.WriteElementString("feiertagOwn3", ClassKalender.feiertagOwn3)
            textWriter.WriteElementString("feiertagOwn4", ClassKalender.feiertagOwn4)
            textWriter.WriteElementString("feiertagOwn5", ClassKalender.feiertagOwn5)
            textWriter.WriteElementString("feiertagOwn6", ClassKalender.feiertagOwn6)
            textWriter.WriteElementString("feiertagOwn7", ClassKalender.feiertagOwn7)
            textWriter.WriteElementString("feiertagOwn8", ClassKalender.feiertagOwn8)
            textWriter.WriteElementString("feiertagOwn9", ClassKalender.feiertagOwn9)
            textWriter.WriteElementString("feiertagOwn10", ClassKalender.feiertagOwn10)
            textWriter.WriteElementString("feiertagOwn1Text", ClassKalender.feiertagOwn1Text)
            textWriter.WriteElementString("feiertagOwn2Text", ClassKalender.feiertagOwn2Text)
            textWriter.WriteElementString("feiertagOwn3Text", ClassKalender.feiertagOwn3Text)
            textWriter.WriteElementString("feiertagOwn4Text", ClassKalender.feiertagOwn4Text)
            textWriter.WriteElementString("feiertagOwn5Text", ClassKalender.feiertagOwn5Text)
            textWriter.WriteElementString("feiertagOwn6Text", ClassKalender.feiertagOwn6Text)
            textWriter.WriteElementString("feiertagOwn7Text", ClassKalender.feiertagOwn7Text)
            textWriter.WriteElementString("feiertagOwn8Text", ClassKalender.feiertagOwn8Text)
            textWriter.WriteElementString("feiertagOwn9Text", ClassKalender.feiertagOwn9Text)
            textWriter.WriteElementString("feiertagOwn10Text", ClassKalender.feiertagOwn10Text)
            textWriter.WriteElementString("feiertagOwn1Date", ClassKalender.feiertagOwn1Date)
            textWriter.WriteElementString("feiertagOwn2Date", ClassKalender.feiertagOwn2Date)
            textWriter.WriteElementString("feiertagOwn3Date", ClassKalender.feiertagOwn3Date)
            textWriter.WriteElementString("feiertagOwn4Date", ClassKalender.feiertagOwn4Date)
            textWriter.WriteElementString("feiertagOwn5Date", ClassKalender.feiertagOwn5Date)
            textWriter.WriteElementString("feiertagOwn6Date", ClassKalender.feiertagOwn6Date)
            textWriter.WriteElementString("feiertagOwn7Date", ClassKalender.feiertagOwn7Date)
            textWriter.WriteElementString("feiertagOwn8Date", ClassKalender.feiertagOwn8Date)
            textWriter.WriteElementString("feiertagOwn9Date", ClassKalender.feiertagOwn9Date)
            textWriter.WriteElementString("feiertagOwn10Date", ClassKalender.feiertagOwn10Date)
            ' The calendar year is saved with the other ClassKalender fields and restored by the
            ' jahr case in parameterLaden.
            textWriter.WriteElementString("jahr", ClassKalender.jahr)


            textWriter.WriteElementString("druckseitenweise", druckSeitenweise)
            textWriter.WriteElementString("tabDrucken", tabDrucken)
            textWriter.WriteElementString("tabPosition", tabPosition)
            textWriter.WriteElementString("tabText", tabText)
            ' ToArgb packs alpha, red, green and blue into one signed integer. For example, opaque
            ' red (255, 0, 0) is stored as -65536.
            textWriter.WriteElementString("tabColor", tabColor.ToArgb)

            textWriter.WriteElementString("sprachkultur", sprachKultur)
            textWriter.WriteElementString("alleKalender", alleKalender)
            textWriter.WriteElementString("papierart", papierart)

            ' The two end calls close Parameter and then the root element, in that order, before
            ' the document is ended.
            textWriter.WriteEndElement()
            textWriter.WriteEndElement()
            textWriter.WriteEndDocument()
            ' Close is called here on the normal path and again in Finally, so the file handle is
            ' released even when a write above fails part way through.
            textWriter.Close()
        Catch ex As Exception
            sf.fehlerLog("SpeichernXML - " + ex.Message)
        Finally
            If textWriter IsNot Nothing Then textWriter.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Parameter laden aus der Konfigurationsdatei
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub parameterLaden()
        Dim pfad As String
        Dim textReader As XmlTextReader = Nothing
        Try
            pfad = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\SF Software\" & sf.ProgrammName & "\config.xml"
            ' If config.xml does not exist yet, nothing is read and every setting keeps the value
            ' it already has.
            If File.Exists(pfad) Then
                textReader = New XmlTextReader(pfad)
                ' With no resolver set, the reader fetches no external DTD or entity named in the
                ' file.
                textReader.XmlResolver = Nothing
                ' The outer loop visits every node of the document but only reacts to the start of
                ' Parameter. Programminfo and its children pass through without effect.
                While textReader.Read()
                    Select Case textReader.NodeType
                        Case XmlNodeType.Element
                            Select Case textReader.Name
                                Case "Parameter"
                                    ' Loops over the children of Parameter. ReadString returns an
                                    ' element's text and leaves the reader on that element's end
                                    ' tag, and the Read at the top of the next pass steps over it.
                                    ' The first EndElement seen here is therefore the one that
                                    ' closes Parameter. Whitespace and comment nodes match neither
                                    ' Select Case and are skipped.
                                    Do
                                        textReader.Read()
                                        Select Case textReader.NodeType
                                            Case XmlNodeType.EndElement
                                                Exit Do
                                            Case XmlNodeType.Element
                                                ' Names are compared in lower case, so capitals
                                                ' written by parameterSpeichern do not matter, but
                                                ' spelling does. The ö in fensterhöhe and kartehöhe
                                                ' and the ß in feiertagbußundbettag must match
                                                ' exactly.
                                                Select Case LCase(textReader.Name)
                                                    ' Each string is converted to the property's type
                                                    ' implicitly. A value that cannot be converted, such
                                                    ' as empty text for an Integer, raises an exception
                                                    ' that ends the whole read in Catch. Settings stored
                                                    ' after that element then keep their earlier values.
                                                    Case "fensterpositionx" : FensterX = textReader.ReadString
                                                    Case "fensterpositiony" : FensterY = textReader.ReadString
                                                    Case "fensterbreite" : FensterBreite = textReader.ReadString
                                                    Case "fensterhöhe" : FensterHöhe = textReader.ReadString
                                                    Case "ausrichtenmmraster" : AusrichtenMMRaster = textReader.ReadString
                                                    Case "ausrichtenrasterlinien" : AusrichtenRasterlinien = CType(textReader.ReadString, Boolean)
                                                    Case "rahmenalleanzeigen" : RahmenAlleAnzeigen = textReader.ReadString
                                                    Case "rasterlinienanzeigen" : RasterlinienAnzeigen = textReader.ReadString
                                                    ' Setting the property rather than inchAktiv also
                                                    ' sets InchWert to 2.54 or 1.
                                                    Case "inch" : inch = textReader.ReadString
                                                    Case "mailoutlook" : MailOutlook = textReader.ReadString
                                                    Case "mailadresse" : MailAdresse = textReader.ReadString
                                                    Case "mailbenutzer" : MailBenutzer = textReader.ReadString
                                                    Case "mailpasswort" : MailPasswort = textReader.ReadString
                                                    Case "mailserver" : MailServer = textReader.ReadString
                                                    Case "mailvon" : MailVon = textReader.ReadString
                                                    Case "dpiexport" : DpiExport = textReader.ReadString
                                                    Case "dpimail" : DpiMail = textReader.ReadString
                                                    Case "dateidefault" : DateiDefault = textReader.ReadString
                                                    Case "dateilast1" : DateiLast1 = textReader.ReadString
                                                    Case "dateilast2" : DateiLast2 = textReader.ReadString
                                                    Case "dateilast3" : DateiLast3 = textReader.ReadString
                                                    Case "dateilast4" : DateiLast4 = textReader.ReadString
                                                    Case "dateilast5" : DateiLast5 = textReader.ReadString

                                                    ' Settings owned by the shared sf object, the prg
                                                    ' instance and the shared ClassKalender fields are
                                                    ' restored in the same pass as this class's own
                                                    ' properties.
                                                    Case "meinungsenden" : sf.MeinungSendenNichtAnzeigen = textReader.ReadString
                                                    Case "schnittmarken" : prg.schnittmarken = textReader.ReadString
                                                    Case "knickmarken" : prg.knickmarken = textReader.ReadString
                                                    Case "druckkalibrierungx" : prg.DruckKalibrierungX = textReader.ReadString
                                                    Case "druckkalibrierungy" : prg.DruckKalibrierungY = textReader.ReadString
                                                    Case "druckername" : prg.DruckerName = textReader.ReadString
                                                    Case "rasterlinienx" : prg.rasterLinieX = textReader.ReadString
                                                    Case "rasterlinieny" : prg.rasterLinieY = textReader.ReadString
                                                    Case "karteanzahlx" : karteAnzahlX = textReader.ReadString
                                                    Case "karteanzahly" : karteAnzahlY = textReader.ReadString
                                                    Case "karteabstandx" : KarteAbstandX = textReader.ReadString
                                                    Case "karteabstandy" : KarteAbstandY = textReader.ReadString
                                                    Case "karterandlinks" : KarteRandLinks = textReader.ReadString
                                                    Case "karterandoben" : KarteRandOben = textReader.ReadString
                                                    Case "kartebreite" : KarteBreite = textReader.ReadString
                                                    Case "kartehöhe" : KarteHöhe = textReader.ReadString

                                                    ' Restores the maximize flag saved from the main
                                                    ' form's WindowState, under the name
                                                    ' fenstermaximize.
                                                    Case "fenstermaximize" : prg.fensterMaximize = textReader.ReadString

                                                    ' The holiday names match the elements
                                                    ' parameterSpeichern writes from ClassKalender,
                                                    ' lower-cased.
                                                    Case "feiertagadvent1" : ClassKalender.feiertagAdvent1 = textReader.ReadString
                                                    Case "feiertagadvent2" : ClassKalender.feiertagAdvent2 = textReader.ReadString
                                                    Case "feiertagadvent3" : ClassKalender.feiertagAdvent3 = textReader.ReadString
                                                    Case "feiertagadvent4" : ClassKalender.feiertagAdvent4 = textReader.ReadString
                                                    Case "feiertagallerheiligen" : ClassKalender.feiertagAllerheiligen = textReader.ReadString
                                                    Case "feiertagaschermittwoch" : ClassKalender.feiertagAschermittwoch = textReader.ReadString
                                                    Case "feiertagbußundbettag" : ClassKalender.feiertagBußUndBettag = textReader.ReadString
                                                    Case "feiertagchristihimmelfahrt" : ClassKalender.feiertagChristiHimmelfahrt = textReader.ReadString
                                                    Case "feiertagean" : ClassKalender.feiertageAn = textReader.ReadString
                                                    Case "feiertagfronleichnam" : ClassKalender.feiertagFronleichnam = textReader.ReadString
                                                    Case "feiertagheiligabend" : ClassKalender.feiertagHeiligabend = textReader.ReadString
                                                    Case "feiertagheiligedreikönige" : ClassKalender.feiertagHeiligeDreiKönige = textReader.ReadString
                                                    Case "feiertagkarfreitag" : ClassKalender.feiertagKarfreitag = textReader.ReadString
                                                    Case "feiertagmariahimmelfahrt" : ClassKalender.feiertagMariaHimmelfahrt = textReader.ReadString
                                                    Case "feiertagmuttertag" : ClassKalender.feiertagMuttertag = textReader.ReadString
                                                    Case "feiertagneujahr" : ClassKalender.feiertagNeujahr = textReader.ReadString
                                                    Case "feiertagostermontag" : ClassKalender.feiertagOstermontag = textReader.ReadString
                                                    Case "feiertagostersonntag" : ClassKalender.feiertagOstersonntag = textReader.ReadString
                                                    Case "feiertagpfingstmontag" : ClassKalender.feiertagPfingstmontag = textReader.ReadString
                                                    Case "feiertagpfingstsonntag" : ClassKalender.feiertagPfingstsonntag = textReader.ReadString
                                                    Case "feiertagreformationstag" : ClassKalender.feiertagReformationstag = textReader.ReadString
                                                    Case "feiertagrosenmontag" : ClassKalender.feiertagRosenmontag = textReader.ReadString
                                                    Case "feiertagsilvester" : ClassKalender.feiertagSilvester = textReader.ReadString
                                                    Case "feiertagmaifeiertag" : ClassKalender.feiertagMaifeiertag = textReader.ReadString
                                                    Case "feiertagtagderdeutscheneinheit" : ClassKalender.feiertagTagDerDeutschenEinheit = textReader.ReadString
                                                    Case "feiertagvalentinstag" : ClassKalender.feiertagValentinstag = textReader.ReadString
                                                    Case "feiertagweihnachtsfeiertag1" : ClassKalender.feiertagWeihnachtsfeiertag1 = textReader.ReadString
                                                    Case "feiertagweihnachtsfeiertag2" : ClassKalender.feiertagWeihnachtsfeiertag2 = textReader.ReadString
                                                    Case "feiertagweißersonntag" : ClassKalender.feiertagWeißerSonntag = textReader.ReadString

                                                    ' The ten user holidays: the plain value, then text
                                                    ' and date for each, as parameterSpeichern writes
                                                    ' them.
                                                    Case "feiertagown1" : ClassKalender.feiertagOwn1 = textReader.ReadString
                                                    Case "feiertagown2" : ClassKalender.feiertagOwn2 = textReader.ReadString
                                                    Case "feiertagown3" : ClassKalender.feiertagOwn3 = textReader.ReadString
                                                    Case "feiertagown4" : ClassKalender.feiertagOwn4 = textReader.ReadString
                                                    Case "feiertagown5" : ClassKalender.feiertagOwn5 = textReader.ReadString
                                                    Case "feiertagown6" : ClassKalender.feiertagOwn6 = textReader.ReadString
                                                    Case "feiertagown7" : ClassKalender.feiertagOwn7 = textReader.ReadString
                                                    Case "feiertagown8" : ClassKalender.feiertagOwn8 = textReader.ReadString
                                                    Case "feiertagown9" : ClassKalender.feiertagOwn9 = textReader.ReadString
                                                    Case "feiertagown10" : ClassKalender.feiertagOwn10 = textReader.ReadString
                                                    Case "feiertagown1text" : ClassKalender.feiertagOwn1Text = textReader.ReadString
                                                    Case "feiertagown2text" : ClassKalender.feiertagOwn2Text = textReader.ReadString
                                                    Case "feiertagown3text" : ClassKalender.feiertagOwn3Text = textReader.ReadString
                                                    Case "feiertagown4text" : ClassKalender.feiertagOwn4Text = textReader.ReadString
                                                    Case "feiertagown5text" : ClassKalender.feiertagOwn5Text = textReader.ReadString
                                                    Case "feiertagown6text" : ClassKalender.feiertagOwn6Text = textReader.ReadString
                                                    Case "feiertagown7text" : ClassKalender.feiertagOwn7Text = textReader.ReadString
                                                    Case "feiertagown8text" : ClassKalender.feiertagOwn8Text = textReader.ReadString
                                                    Case "feiertagown9text" : ClassKalender.feiertagOwn9Text = textReader.ReadString
                                                    Case "feiertagown10text" : ClassKalender.feiertagOwn10Text = textReader.ReadString
                                                    Case "feiertagown1date" : ClassKalender.feiertagOwn1Date = textReader.ReadString
                                                    Case "feiertagown2date" : ClassKalender.feiertagOwn2Date = textReader.ReadString
                                                    Case "feiertagown3date" : ClassKalender.feiertagOwn3Date = textReader.ReadString
                                                    Case "feiertagown4date" : ClassKalender.feiertagOwn4Date = textReader.ReadString
                                                    Case "feiertagown5date" : ClassKalender.feiertagOwn5Date = textReader.ReadString
                                                    Case "feiertagown6date" : ClassKalender.feiertagOwn6Date = textReader.ReadString
                                                    Case "feiertagown7date" : ClassKalender.feiertagOwn7Date = textReader.ReadString
                                                    Case "feiertagown8date" : ClassKalender.feiertagOwn8Date = textReader.ReadString
                                                    Case "feiertagown9date" : ClassKalender.feiertagOwn9Date = textReader.ReadString
                                                    Case "feiertagown10date" : ClassKalender.feiertagOwn10Date = textReader.ReadString
                                                    Case "jahr" : ClassKalender.jahr = textReader.ReadString
                                                    Case "druckseitenweise" : druckSeitenweise = textReader.ReadString
                                                    Case "tabdrucken" : tabDrucken = textReader.ReadString
                                                    Case "tabposition" : tabPosition = textReader.ReadString
                                                    Case "tabtext" : tabText = textReader.ReadString
                                                    ' Turns the integer written by ToArgb back into a
                                                    ' colour; -65536 gives opaque red again. Text that
                                                    ' is not a number raises an exception in CInt and
                                                    ' ends the read.
                                                    Case "tabcolor" : tabColor = Color.FromArgb(CInt(textReader.ReadString))
                                                    Case "sprachkultur" : sprachKultur = textReader.ReadString
                                                    Case "allekalender" : alleKalender = textReader.ReadString
                                                    Case "papierart" : papierart = textReader.ReadString
                                                    ' Unknown elements are still read with ReadString,
                                                    ' so the reader stays in step with the following
                                                    ' elements. Their lower-case name and value are
                                                    ' written to the error log, and reading continues.
                                                    Case Else
                                                        Dim valueTxt As String = textReader.ReadString
                                                        sf.fehlerLog("ParameterLesen - " + LCase(textReader.Name) + valueTxt)

                                                End Select
                                        End Select
                                    Loop
                            End Select
                    End Select
                End While
                textReader.Close()
            End If
        Catch ex As Exception
            ' Any failure, whether a malformed file or a value that cannot be converted, is only
            ' logged. The settings read before the failure stay applied.
            sf.fehlerLog("ParameterLesen - " + ex.Message)
        Finally
            If textReader IsNot Nothing Then textReader.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Etiketten laden
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub etikettenLaden()
        ' nr is declared without a type, so it starts as Nothing, and Nothing + 1 gives 1; the
        ' first format therefore lands in row 1.
        Dim nr
        Dim name As String
        ' The label edition, recognised by its program name, reads Etikett.ini and every other
        ' edition reads Visiten.ini, both from the data folder. A missing file leaves etiketten
        ' and etikettenName untouched.
        If sf.ProgrammName = "SF-Etikett" Then
            If File.Exists(sf.PfadDaten & "\Etikett.ini") Then
                ' File number 1 is opened for reading; the Finally below closes it even when a
                ' read fails.
                FileOpen(1, sf.PfadDaten & "\Etikett.ini", OpenMode.Input)
                Try
                Do
                    ' Each record is a name followed by ten numbers. Input reads one comma- or
                    ' line-separated field per call. The name ende stops the loop before any
                    ' numbers are read, so it must be the last entry in the file.
                    Input(1, name)
                    If name = "ende" Then Exit Do
                    ' nr is raised before storing, so records fill rows 1, 2, 3 and so on. A
                    ' 1001st record would index past the 1000 rows of the arrays and raise an
                    ' exception.
                    nr = nr + 1 : etikettenName(nr) = name
                    Input(1, etiketten(nr, 1)) : Input(1, etiketten(nr, 2)) 'Breite + Höhe
                    Input(1, etiketten(nr, 3)) : Input(1, etiketten(nr, 4))
                    Input(1, etiketten(nr, 5)) : Input(1, etiketten(nr, 6))
                    Input(1, etiketten(nr, 7)) : Input(1, etiketten(nr, 8))
                    Input(1, etiketten(nr, 9)) : Input(1, etiketten(nr, 10))
                Loop
                Finally
                    ' If the ende line is absent, Input raises an error at the end of the file.
                    ' Finally still closes file 1, and since there is no Catch the error passes to
                    ' the caller.
                    FileClose(1)
                End Try
            End If
        Else
            ' Same record layout as the label file: a name, ten numbers per format, and ende as
            ' the final entry.
            If File.Exists(sf.PfadDaten & "\Visiten.ini") Then
                FileOpen(1, sf.PfadDaten & "\Visiten.ini", OpenMode.Input)
                Try
                Do
                    Input(1, name)
                    If name = "ende" Then Exit Do
                    nr = nr + 1 : etikettenName(nr) = name
                    Input(1, etiketten(nr, 1)) : Input(1, etiketten(nr, 2)) 'Breite + Höhe
                    Input(1, etiketten(nr, 3)) : Input(1, etiketten(nr, 4))
                    Input(1, etiketten(nr, 5)) : Input(1, etiketten(nr, 6))
                    Input(1, etiketten(nr, 7)) : Input(1, etiketten(nr, 8))
                    Input(1, etiketten(nr, 9)) : Input(1, etiketten(nr, 10))
                Loop
                Finally
                    FileClose(1)
                End Try
            End If

        End If
    End Sub
    ''' <summary>
    ''' Kopie des Rahmens als Undo anbauen
    ''' </summary>
    ''' <param name="ptyp"></param>
    ''' <param name="p1"></param>
    ''' <param name="p2"></param>
    ''' <param name="p3"></param>
    ''' <remarks></remarks>
    Public Sub undoAdd(ByVal ptyp As MyUndotyp, ByVal p1 As Integer, ByVal p2 As Integer, ByVal p3 As Integer)
        ' Records the state of frame p1 before a change. It copies the frame as it is now, so it
        ' has to run before the change is made, while frame p1 still exists. Deleting or inserting
        ' a calendar frame is not recorded at all, so such a step cannot be undone and the redo
        ' list is left as it is.
        Try
            If (ptyp = MyUndotyp.Löschen Or ptyp = MyUndotyp.Einfügen) And rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Kalender Then
                ' nichts tun
            Else
                änderungVorhanden = True
                ' The six entries are pushed in this fixed order: type, frame id, page, position,
                ' frame copy and content copy. undo and redo read them from the end of the list at
                ' offsets -6 to -1, so the order must not change.
                prg.listUndo.Add(ptyp)
                prg.listUndo.Add(p1)
                prg.listUndo.Add(p2)
                prg.listUndo.Add(p3)
                ' The frame is found by id through getIndex on slot 0. The content object is then
                ' chosen by the frame's type from the matching global array: formen, schrift,
                ' kalender or rtf.
                prg.listUndo.Add(rahmen(0).copy(rahmen(rahmen(0).getIndex(p1))))
                If rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.listUndo.Add(formen(0).copy(formen(formen(0).getIndex(p1))))
                ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.listUndo.Add(schrift(0).copy(schrift(schrift(0).getIndex(p1))))
                ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    prg.listUndo.Add(kalender(0).copy(kalender(kalender(0).getIndex(p1))))
                ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.RTF Then
                    prg.listUndo.Add(rtf(0).copy(rtf(rtf(0).getIndex(p1))))
                End If

                ' A new change makes the redo history invalid. Redo is switched off and listRedo
                ' is emptied, while undo becomes available.
                formmain.MenuItemRückgängig.Enabled = True
                formmain.ToolBarButtonUndo.Enabled = True
                formmain.MenuItemWiederholen.Enabled = False
                formmain.ToolBarButtonRedo.Enabled = False
                listRedo.Clear()
            End If
        Catch ex As Exception
            sf.fehlerLog("RückRückgängig " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Variant called by redo. It pushes the same six-entry record without the calendar exception,
    ''' and leaves listRedo and the redo controls as they are, so the remaining steps can still be
    ''' redone after this one is moved back to the undo stack.
    ''' </summary>
    Public Sub undoAdd(ByVal ptyp As MyUndotyp, ByVal p1 As Integer, ByVal p2 As Integer, ByVal p3 As Integer, ByVal vomRedo As Boolean)
        Try
            änderungVorhanden = True
            prg.listUndo.Add(ptyp)
            prg.listUndo.Add(p1)
            prg.listUndo.Add(p2)
            prg.listUndo.Add(p3)
            prg.listUndo.Add(rahmen(0).copy(rahmen(rahmen(0).getIndex(p1))))
            If rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Form Then
                prg.listUndo.Add(formen(0).copy(formen(formen(0).getIndex(p1))))
            ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Schrift Then
                prg.listUndo.Add(schrift(0).copy(schrift(schrift(0).getIndex(p1))))
            ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Kalender Then
                prg.listUndo.Add(kalender(0).copy(kalender(kalender(0).getIndex(p1))))
            ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.RTF Then
                prg.listUndo.Add(rtf(0).copy(rtf(rtf(0).getIndex(p1))))
            End If
            ' Only the undo controls are switched on; redo availability is left to redo itself.
            formmain.MenuItemRückgängig.Enabled = True
            formmain.ToolBarButtonUndo.Enabled = True
        Catch ex As Exception
            sf.fehlerLog("RückRückgängig " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Das Undo rückgängig machen
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub undo()
        ' Takes the newest record from listUndo, stores the frame's present state as a redo
        ' record, restores the recorded state and then drops the six entries. The change flag is
        ' set even when the list is empty.
        Dim p1, p2, p3, newindex, j As Integer
        Try
            änderungVorhanden = True
            If prg.listUndo.Count > 0 Then
                formmain.MenuItemWiederholen.Enabled = True
                formmain.PictureBoxAnzeige.Focus()
                rahmen(0).selektierenAlleAus()
                ' p1 is the frame id, p2 the page number given to seite and p3 the position given
                ' to rahmenBringToPos. The type is at Count-6, the frame copy at Count-2 and the
                ' content copy at Count-1.
                p1 = prg.listUndo.Item(prg.listUndo.Count - 5)
                p2 = prg.listUndo.Item(prg.listUndo.Count - 4)
                p3 = prg.listUndo.Item(prg.listUndo.Count - 3)
                ' The redo record begins with the same four header entries. Its frame and content
                ' copies are appended below: before the restore for most types, but after it when
                ' a deletion is undone.
                listRedo.Add(prg.listUndo.Item(prg.listUndo.Count - 6))
                listRedo.Add(prg.listUndo.Item(prg.listUndo.Count - 5))
                listRedo.Add(prg.listUndo.Item(prg.listUndo.Count - 4))
                listRedo.Add(prg.listUndo.Item(prg.listUndo.Count - 3))
                ' 5 is Löschen. The deleted frame is not in the arrays at this point, so its state
                ' can only be copied after Case 5 has recreated it.
                If CInt(prg.listUndo.Item(prg.listUndo.Count - 6)) <> 5 Then
                    prg.listRedo.Add(rahmen(0).copy(rahmen(rahmen(0).getIndex(p1))))
                    If rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Form Then
                        listRedo.Add(formen(0).copy(formen(formen(0).getIndex(p1))))
                    ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        listRedo.Add(schrift(0).copy(schrift(schrift(0).getIndex(p1))))
                    ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Kalender Then
                        listRedo.Add(kalender(0).copy(kalender(kalender(0).getIndex(p1))))
                    ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.RTF Then
                        listRedo.Add(rtf(0).copy(rtf(rtf(0).getIndex(p1))))
                    End If
                End If
                ' The case numbers are MyUndotyp values. A frame change (1) restores the frame
                ' copy at Count-2. Text (2), form (3), calendar (7) and rich text (8) changes
                ' restore only the content copy at Count-1.
                Select Case CInt(prg.listUndo.Item(prg.listUndo.Count - 6))
                    Case 1
                        rahmen(rahmen(0).getIndex(p1)) = rahmen(0).copy(prg.listUndo.Item(prg.listUndo.Count - 2))
                    Case 3
                        formen(formen(0).getIndex(p1)) = formen(0).copy(prg.listUndo.Item(prg.listUndo.Count - 1))
                    Case 2
                        schrift(schrift(0).getIndex(p1)) = schrift(0).copy(prg.listUndo.Item(prg.listUndo.Count - 1))
                    Case 7
                        kalender(kalender(0).getIndex(p1)) = kalender(0).copy(prg.listUndo.Item(prg.listUndo.Count - 1))
                    Case 8
                        rtf(rtf(0).getIndex(p1)) = rtf(0).copy(prg.listUndo.Item(prg.listUndo.Count - 1))
                    Case 4
                        seite(p2).rahmenBringToPos(p1, p3)
                    Case 5
                        ' Undoing a deletion: addRahmen creates a new frame of the saved type on
                        ' page p2 and returns its id. Every entry of the page that holds that id
                        ' is rewritten to p1, and the saved frame copy replaces the new frame. The
                        ' page therefore refers to the restored frame under its old id p1, which
                        ' later records also use.
                        newindex = seite(p2).addRahmen(CType(prg.listUndo.Item(prg.listUndo.Count - 2), ClassRahmen).typ)
                        ' The page's frame list is indexed from 1 to rahmenAnzahl.
                        For j = 1 To seite(p2).rahmenAnzahl
                            If seite(p2)(j) = newindex Then
                                seite(p2)(j) = p1
                            End If
                        Next
                        rahmen(rahmen(0).getIndex(newindex)) = rahmen(0).copy(prg.listUndo.Item(prg.listUndo.Count - 2))
                        If CType(prg.listUndo.Item(prg.listUndo.Count - 2), ClassRahmen).typ = ClassRahmen.MyRahmentyp.Form Then
                            formen(formen(0).getIndex(newindex)) = formen(0).copy(prg.listUndo.Item(prg.listUndo.Count - 1))
                        ElseIf CType(prg.listUndo.Item(prg.listUndo.Count - 2), ClassRahmen).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            schrift(schrift(0).getIndex(newindex)) = schrift(0).copy(prg.listUndo.Item(prg.listUndo.Count - 1))
                        ElseIf CType(prg.listUndo.Item(prg.listUndo.Count - 2), ClassRahmen).typ = ClassRahmen.MyRahmentyp.Kalender Then
                        ElseIf CType(prg.listUndo.Item(prg.listUndo.Count - 2), ClassRahmen).typ = ClassRahmen.MyRahmentyp.RTF Then
                            rtf(rtf(0).getIndex(newindex)) = rtf(0).copy(prg.listUndo.Item(prg.listUndo.Count - 1))
                        End If
                        ' addRahmen made the discarded new frame the current one.
                        rahmen_select = rahmen(rahmen(0).getIndex(p1))
                        ' The restored frame is then put back at its recorded position p3 on page
                        ' p2.
                        seite(p2).rahmenBringToPos(p1, p3)
                    Case 6
                        ' Undoing an insertion removes frame p1 again.
                        rahmen(0).delete(p1)
                End Select
                ' After Case 5 the recreated frame exists, so copying it now completes the redo
                ' record begun above.
                If CInt(prg.listUndo.Item(prg.listUndo.Count - 6)) = 5 Then
                    prg.listRedo.Add(rahmen(0).copy(rahmen(rahmen(0).getIndex(p1))))
                    If rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Form Then
                        listRedo.Add(formen(0).copy(formen(formen(0).getIndex(p1))))
                    ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        listRedo.Add(schrift(0).copy(schrift(schrift(0).getIndex(p1))))
                    ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    ElseIf rahmen(rahmen(0).getIndex(p1)).typ = ClassRahmen.MyRahmentyp.RTF Then
                        listRedo.Add(rtf(0).copy(rtf(rtf(0).getIndex(p1))))
                    End If
                End If
                ' The six entries are removed only after every read, because each read above
                ' counts from the end of the list.
                prg.listUndo.RemoveRange(prg.listUndo.Count - 6, 6)
                If prg.listUndo.Count = 0 Then
                    formmain.MenuItemRückgängig.Enabled = False
                    formmain.ToolBarButtonUndo.Enabled = False
                End If
                formmain.MenuItemWiederholen.Enabled = True
                formmain.ToolBarButtonRedo.Enabled = True
                ' Repaints the display after the restore; no frame is left selected because
                ' everything was deselected at the start.
                anzeige.paint()
                rahmen(0).optionen()
            End If
        Catch ex As Exception
            sf.fehlerLog("RückRückgängig " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Das Redo rückgängig manchen
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub redo()
        ' Takes the newest record from listRedo and duplicates its frame and content copies into
        ' locals. It then removes the record and applies it, pushing a matching record onto
        ' listUndo through the five-argument undoAdd.
        Dim p1, p2, p3, newindex, j As Integer
        Dim myrahmen As ClassRahmen
        Dim myform As ClassForm
        Dim myschrift As ClassSchrift
        Dim mykalender As ClassKalender
        Dim myrtf As ClassRTF
        Try
            änderungVorhanden = True
            If prg.listRedo.Count > 0 Then
                formmain.PictureBoxAnzeige.Focus()
                rahmen(0).selektierenAlleAus()
                p1 = prg.listRedo.Item(prg.listRedo.Count - 5)
                p2 = prg.listRedo.Item(prg.listRedo.Count - 4)
                p3 = prg.listRedo.Item(prg.listRedo.Count - 3)
                myrahmen = New ClassRahmen
                ' The stored copies are duplicated into locals before RemoveRange, so nothing
                ' below has to read the list entries after they are gone.
                myrahmen = rahmen(0).copy(prg.listRedo.Item(prg.listRedo.Count - 2))
                myform = New ClassForm
                myschrift = New ClassSchrift
                mykalender = New ClassKalender
                myrtf = New ClassRTF
                If myrahmen.typ = ClassRahmen.MyRahmentyp.Form Then
                    myform = formen(0).copy(prg.listRedo.Item(prg.listRedo.Count - 1))
                ElseIf myrahmen.typ = ClassRahmen.MyRahmentyp.Schrift Then
                    myschrift = schrift(0).copy(prg.listRedo.Item(prg.listRedo.Count - 1))
                ElseIf myrahmen.typ = ClassRahmen.MyRahmentyp.Kalender Then
                    mykalender = kalender(0).copy(prg.listRedo.Item(prg.listRedo.Count - 1))
                ElseIf myrahmen.typ = ClassRahmen.MyRahmentyp.RTF Then
                    myrtf = rtf(0).copy(prg.listRedo.Item(prg.listRedo.Count - 1))
                End If
                Dim mytyp As MyUndotyp = MyUndotyp.Leer
                mytyp = prg.listRedo.Item(prg.listRedo.Count - 6)
                ' The record is removed before it is applied. Calls to the five-argument undoAdd
                ' in between leave listRedo untouched, so the list stays consistent.
                prg.listRedo.RemoveRange(prg.listRedo.Count - 6, 6)
                Select Case mytyp
                    Case MyUndotyp.Rahmenänderung
                        ' For the change types, the undo record is pushed before the assignment,
                        ' because undoAdd copies the frame's current state. Swapping the two steps
                        ' would store the new state instead of the old one.
                        prg.undoAdd(MyUndotyp.Rahmenänderung, p1, p2, p3, True)
                        rahmen(rahmen(0).getIndex(p1)) = myrahmen
                    Case MyUndotyp.Formenänderung
                        prg.undoAdd(MyUndotyp.Formenänderung, p1, p2, p3, True)
                        formen(formen(0).getIndex(p1)) = myform
                    Case MyUndotyp.Schriftänderung
                        prg.undoAdd(MyUndotyp.Schriftänderung, p1, p2, p3, True)
                        schrift(schrift(0).getIndex(p1)) = myschrift
                    Case MyUndotyp.Kalenderänderung
                        prg.undoAdd(MyUndotyp.Kalenderänderung, p1, p2, p3, True)
                        kalender(kalender(0).getIndex(p1)) = mykalender
                    Case MyUndotyp.RTFänderung
                        prg.undoAdd(MyUndotyp.RTFänderung, p1, p2, p3, True)
                        rtf(rtf(0).getIndex(p1)) = myrtf
                    Case MyUndotyp.Position
                        prg.undoAdd(MyUndotyp.Position, p1, p2, p3, True)
                        seite(p2).rahmenBringToPos(p1, p3)
                    Case MyUndotyp.Einfügen
                        ' Redoing an insertion rebuilds the frame the same way undo does for a
                        ' deletion. A new frame of the stored type is added on page p2, its id is
                        ' replaced by p1 in the page's list, and the stored frame and content
                        ' overwrite the new slots.
                        newindex = seite(p2).addRahmen(myrahmen.typ)
                        For j = 1 To seite(p2).rahmenAnzahl
                            If seite(p2)(j) = newindex Then
                                seite(p2)(j) = p1
                            End If
                        Next
                        rahmen(rahmen(0).getIndex(newindex)) = rahmen(0).copy(myrahmen)
                        If myrahmen.typ = ClassRahmen.MyRahmentyp.Form Then
                            formen(formen(0).getIndex(newindex)) = myform
                        ElseIf myrahmen.typ = ClassRahmen.MyRahmentyp.Schrift Then
                            schrift(schrift(0).getIndex(newindex)) = myschrift
                        ElseIf myrahmen.typ = ClassRahmen.MyRahmentyp.Kalender Then
                            kalender(kalender(0).getIndex(newindex)) = mykalender
                        ElseIf myrahmen.typ = ClassRahmen.MyRahmentyp.RTF Then
                            rtf(rtf(0).getIndex(newindex)) = myrtf
                        End If
                        rahmen_select = rahmen(rahmen(0).getIndex(p1))
                        ' Unlike in undo, the frame here is brought to the front rather than back
                        ' to position p3.
                        seite(p2).rahmenBringToFront(p1)
                        ' undoAdd comes last in this case because it needs frame p1 to exist. The
                        ' record it pushes has the type Einfügen, which undo answers by deleting
                        ' the frame.
                        prg.undoAdd(MyUndotyp.Einfügen, p1, p2, p3, True)
                    Case MyUndotyp.Löschen
                        ' For a deletion the undo record is pushed first, while the frame still
                        ' exists, so that undo can recreate it from that copy.
                        prg.undoAdd(MyUndotyp.Löschen, p1, p2, p3, True)
                        rahmen(0).delete(p1)
                End Select
                If prg.listRedo.Count = 0 Then
                    formmain.MenuItemWiederholen.Enabled = False
                    formmain.ToolBarButtonRedo.Enabled = False
                End If
                anzeige.paint()
                rahmen(0).optionen()
            End If
        Catch ex As Exception
            sf.fehlerLog("RückRückgängig " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Erstellen der Falschbilder aller Vorlagen
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub createImages()
        ' Draws the thumbnail strips for all template catalogues. Each strip is one column of
        ' 48-pixel cells. Each cell gets a light grey shadow 8 pixels in and a white 40 by 40
        ' field 4 pixels in, so 4 pixels of shadow show at the right and bottom. The strips are
        ' 32-bit ARGB bitmaps: a PictureBox under Mono draws no 24-bit image.
        Dim pen4 As SolidBrush
        Dim rect As Rectangle
        Dim zw, y As Integer
        Dim g As Graphics
        Dim b As Image
        Dim j As Graphics
        pen4 = New SolidBrush(Color.LightGray)
        drucken = True 'damit BildsteZurück nicht das Hauptbild verändert
        With formmain
            ' A strip is built only when its catalogue has entries. With a count of 0 the picture
            ' box keeps its earlier size and image.
            If countHintergründe > 0 Then
                zw = 48
                'Hintergrund erstellen
                .PictureBoxBackground.Height = countHintergründe * 48 + 3
                ' Strip size: 51 pixels wide and count * 48 + 3 high. Example: 10 backgrounds give
                ' 483 pixels.
                .PictureBoxBackground.Width = 51
                imageBackground = New Bitmap(.PictureBoxBackground.Width, .PictureBoxBackground.Height, PixelFormat.Format32bppArgb)
                g = Graphics.FromImage(imageBackground)
                g.Clear(Color.WhiteSmoke)
                rect.X = 0
                rect.Y = 0
                rect.Width = zw
                rect.Height = zw
                For y = 1 To countHintergründe
                    ' Shadow and white field are drawn first, so the template painted afterwards
                    ' lies on top of them.
                    g.FillRectangle(pen4, rect.X + 8, rect.Y + 8, rect.Width - 8, rect.Height - 8)
                    g.FillRectangle(System.Drawing.Brushes.White, rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                    ' The thumbnail geometry is written into the catalogue object itself, so its
                    ' position and size stay changed after the strip is drawn. Example: the third
                    ' template has rect.Y 96 and is drawn from y 100.
                    RahmenHintergrund(y).x = 4
                    RahmenHintergrund(y).y = rect.Y + 4
                    RahmenHintergrund(y).breite = zw - 8
                    RahmenHintergrund(y).höhe = zw - 8
                    ' Slot 0 of the global rahmen and formen arrays is used as the painting
                    ' object. The template is copied there with id 0 and drawn into g. Whatever
                    ' slot 0 held before is overwritten on each pass.
                    rahmen(0) = rahmen(0).copy(RahmenHintergrund(y))
                    formen(0) = formen(0).copy(FormHintergrund(y))
                    rahmen(0).id = 0 : formen(0).id = 0
                    rahmen(0).paint(g)
                    rect.Y = rect.Y + zw
                Next y
                g.Dispose()
                .PictureBoxBackground.Image = imageBackground
            End If

            If countFrames > 0 Then
                zw = 48
                'Script erstellen
                .PictureBoxFrame.Height = countFrames * 48 + 3
                ' Frame templates use the same cell layout and the same painting slot as the
                ' backgrounds.
                .PictureBoxFrame.Width = 51
                imageFrame = New Bitmap(.PictureBoxFrame.Width, .PictureBoxFrame.Height, PixelFormat.Format32bppArgb)
                g = Graphics.FromImage(imageFrame)
                g.Clear(Color.WhiteSmoke)
                rect.X = 0
                rect.Y = 0
                rect.Width = zw
                rect.Height = zw
                For y = 1 To countFrames
                    g.FillRectangle(pen4, rect.X + 8, rect.Y + 8, rect.Width - 8, rect.Height - 8)
                    g.FillRectangle(System.Drawing.Brushes.White, rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                    RahmenFrames(y).x = 4
                    RahmenFrames(y).y = rect.Y + 4
                    RahmenFrames(y).breite = zw - 8
                    RahmenFrames(y).höhe = zw - 8
                    rahmen(0) = rahmen(0).copy(RahmenFrames(y))
                    formen(0) = formen(0).copy(FormFrames(y))
                    rahmen(0).id = 0
                    formen(0).id = 0
                    rahmen(0).paint(g)
                    rect.Y = rect.Y + zw
                Next y
                g.Dispose()
                .PictureBoxFrame.Image = imageFrame
            End If
            If countFonts > 0 Then
                zw = 48
                'Font erstellen
                .PictureBoxFont.Height = countFonts * 48 + 3
                .PictureBoxFont.Width = 51
                imageFont = New Bitmap(.PictureBoxFont.Width, .PictureBoxFont.Height, PixelFormat.Format32bppArgb)
                g = Graphics.FromImage(imageFont)
                g.Clear(Color.WhiteSmoke)
                rect.X = 0
                rect.Y = 0
                rect.Width = zw
                rect.Height = zw
                For y = 1 To countFonts
                    g.FillRectangle(pen4, rect.X + 8, rect.Y + 8, rect.Width - 8, rect.Height - 8)
                    g.FillRectangle(System.Drawing.Brushes.White, rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                    ' Font cells use a smaller box, 32 by 32 pixels starting 8 pixels in. The text
                    ' is set to a filled letter T, so every font shows the same sample.
                    RahmenFonts(y).x = 8
                    RahmenFonts(y).y = rect.Y + 8
                    RahmenFonts(y).breite = zw - 16
                    RahmenFonts(y).höhe = zw - 16
                    rahmen(0) = rahmen(0).copy(RahmenFonts(y))
                    schrift(0) = schrift(0).copy(Fonts(y))
                    rahmen(0).id = 0
                    schrift(0).id = 0
                    schrift(0).text = "T"
                    schrift(0).gefüllt = True
                    rahmen(0).paint(g)
                    rect.Y = rect.Y + zw
                Next y
                g.Dispose()
                .PictureBoxFont.Image = imageFont
            End If

            If countDesign > 0 Then
                zw = 48
                'Design erstellen
                .PictureBoxDesign.Height = countDesign * 48 + 3
                .PictureBoxDesign.Width = 51
                imageDesign = New Bitmap(.PictureBoxDesign.Width, .PictureBoxDesign.Height, PixelFormat.Format32bppArgb)
                g = Graphics.FromImage(imageDesign)
                g.Clear(Color.WhiteSmoke)
                rect.X = 0
                rect.Y = 0
                rect.Width = zw
                rect.Height = zw
                For y = 1 To countDesign
                    g.FillRectangle(pen4, rect.X + 8, rect.Y + 8, rect.Width - 8, rect.Height - 8)
                    g.FillRectangle(System.Drawing.Brushes.White, rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                    ' The base box for designs is x 5, y 10 below the cell top, 38 by 28 pixels.
                    ' The Select Case then moves or shrinks it for particular catalogue positions,
                    ' so the order in which designs are added must match these numbers.
                    RahmenDesigns(y).x = 5 : RahmenDesigns(y).y = rect.Y + 10 : RahmenDesigns(y).breite = zw - 10
                    RahmenDesigns(y).höhe = zw - 20
                    Select Case y
                        Case 1 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).breite = 10
                        Case 2 : RahmenDesigns(y).y = RahmenDesigns(y).y + 3 : RahmenDesigns(y).höhe = 10
                        ' Example, design 3: y moves down by 28 - 15 = 13 and the height becomes
                        ' 15, which leaves a 15-pixel strip along the bottom of the base box.
                        Case 3 : RahmenDesigns(y).y = RahmenDesigns(y).y + (RahmenDesigns(y).höhe - 15) : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - (RahmenDesigns(y).höhe - 15)
                        ' Design 4: x moves right by 38 - 20 = 18 and the width becomes 20, which
                        ' leaves a 20-pixel strip along the right edge.
                        Case 4 : RahmenDesigns(y).x = RahmenDesigns(y).x + (RahmenDesigns(y).breite - 20) : RahmenDesigns(y).breite = RahmenDesigns(y).breite - (RahmenDesigns(y).breite - 20)
                        Case 5, 6 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).y = RahmenDesigns(y).y + 3 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - 6 : RahmenDesigns(y).breite = RahmenDesigns(y).breite - 6
                        ' Design 7: a 15 by 15 square in the bottom right corner of the base box.
                        Case 7 : RahmenDesigns(y).x = RahmenDesigns(y).x + (RahmenDesigns(y).breite - 15) : RahmenDesigns(y).y = RahmenDesigns(y).y + (RahmenDesigns(y).höhe - 15) : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - (RahmenDesigns(y).höhe - 15) : RahmenDesigns(y).breite = RahmenDesigns(y).breite - (RahmenDesigns(y).breite - 15)
                        ' Positions 8 to 18, 25, 26, 35, 44 and any above 52 keep the base box
                        ' unchanged.
                        Case 8 To 18
                        Case 19 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).y = RahmenDesigns(y).y + 3 : RahmenDesigns(y).höhe = 7 : RahmenDesigns(y).breite = RahmenDesigns(y).breite - 7
                        Case 20 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).y = RahmenDesigns(y).y + 3 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - 7 : RahmenDesigns(y).breite = 10
                        Case 21 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).y = RahmenDesigns(y).y + 3 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - 4 : RahmenDesigns(y).breite = 3
                        Case 22 : RahmenDesigns(y).x = RahmenDesigns(y).x + 10 : RahmenDesigns(y).y = RahmenDesigns(y).y + 20 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - 20 : RahmenDesigns(y).breite = RahmenDesigns(y).breite - 20
                        Case 23 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).y = RahmenDesigns(y).y + 3 : RahmenDesigns(y).höhe = 7 : RahmenDesigns(y).breite = RahmenDesigns(y).breite - 7
                        Case 24, 27 To 33 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).y = RahmenDesigns(y).y + 3 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - 7 : RahmenDesigns(y).breite = RahmenDesigns(y).breite - 7
                        Case 25, 26
                        Case 34 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).y = RahmenDesigns(y).y + 3 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - 7 : RahmenDesigns(y).breite = 20
                        ' Designs 36 and 41: y moves down by 28 - 10 = 18 and the height becomes
                        ' 10, which leaves a strip along the bottom.
                        Case 36, 41 : RahmenDesigns(y).y = RahmenDesigns(y).y + (RahmenDesigns(y).höhe - 10) : RahmenDesigns(y).höhe = 10
                        Case 37 : RahmenDesigns(y).y = RahmenDesigns(y).y + 10 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe - 15 : RahmenDesigns(y).breite = 10
                        Case 38, 39, 40, 42, 43, 45 : RahmenDesigns(y).breite = 20
                        Case 46 : RahmenDesigns(y).x = RahmenDesigns(y).x + (RahmenDesigns(y).breite - 10) : RahmenDesigns(y).y = RahmenDesigns(y).y + (RahmenDesigns(y).höhe - 10) : RahmenDesigns(y).höhe = 10 : RahmenDesigns(y).breite = 10
                        Case 47 : RahmenDesigns(y).höhe = 7 : RahmenDesigns(y).breite = RahmenDesigns(y).breite
                        Case 48 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe : RahmenDesigns(y).breite = 7
                        Case 49 : RahmenDesigns(y).x = RahmenDesigns(y).x + 3 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe : RahmenDesigns(y).breite = 7
                        Case 50, 52 : RahmenDesigns(y).y = RahmenDesigns(y).y + (RahmenDesigns(y).höhe - 7) : RahmenDesigns(y).höhe = 7 : RahmenDesigns(y).breite = RahmenDesigns(y).breite
                        Case 51 : RahmenDesigns(y).höhe = RahmenDesigns(y).höhe : RahmenDesigns(y).breite = RahmenDesigns(y).breite
                    End Select
                    ' Designs are painted through slot 0 in the same way as the backgrounds, with
                    ' id 0.
                    rahmen(0) = rahmen(0).copy(RahmenDesigns(y))
                    formen(0) = formen(0).copy(FormDesigns(y))
                    rahmen(0).id = 0 : formen(0).id = 0
                    rahmen(0).paint(g)
                    rect.Y = rect.Y + zw
                Next y
                g.Dispose()
                .PictureBoxDesign.Image = imageDesign
            End If
            If countCliparts > 0 Then
                zw = 48
                'Clipart erstellen
                .PictureBoxCliparts.Height = countCliparts * zw + 3
                ' zw + 3 is 51, the same width as the other strips.
                .PictureBoxCliparts.Width = zw + 3
                imageClipart = New Bitmap(.PictureBoxCliparts.Width, .PictureBoxCliparts.Height, PixelFormat.Format32bppArgb)
                j = Graphics.FromImage(imageClipart)
                j.Clear(Color.WhiteSmoke)
                rect.X = 0
                rect.Y = 0
                rect.Width = zw
                rect.Height = zw
                For y = 1 To countCliparts
                    j.FillRectangle(pen4, rect.X + 8, rect.Y + 8, rect.Width - 8, rect.Height - 8)
                    j.FillRectangle(System.Drawing.Brushes.White, rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                    ' Clipart slots left empty, for example after a failed load, appear as a blank
                    ' white field.
                    If IsNothing(clipart(y)) = False Then
                        j.DrawImage(clipart(y), rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                    End If
                    rect.Y = rect.Y + zw
                Next y
                j.Dispose()
                .PictureBoxCliparts.Image = imageClipart
            End If

            ' The text design strip is built only in the business card edition. It shows six fixed
            ' pictures, VisitenDesign1.jpg to VisitenDesign6.jpg, from the program's Daten folder.
            Select Case sf.ProgrammName
                Case "SF-Visitenkarte"
                    'VisitenDesign erstellen
                    zw = 48
                    .PictureBoxTextDesign.Height = 6 * zw + 3
                    .PictureBoxTextDesign.Width = zw + 3
                    imageTextDesign = New Bitmap(.PictureBoxTextDesign.Width, .PictureBoxTextDesign.Height, PixelFormat.Format32bppArgb)
                    j = Graphics.FromImage(imageTextDesign)
                    j.Clear(Color.WhiteSmoke)
                    rect.X = 0
                    rect.Y = 0
                    rect.Width = zw
                    rect.Height = zw
                    For y = 1 To 6
                        j.FillRectangle(pen4, rect.X + 8, rect.Y + 8, rect.Width - 8, rect.Height - 8)
                        j.FillRectangle(System.Drawing.Brushes.White, rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                        b = Image.FromFile(sf.PfadProgramm & "/Daten/VisitenDesign" & y & ".jpg")
                        If IsNothing(b) = False Then
                            j.DrawImage(CType(b, Image), rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                            ' Each picture is disposed right after drawing, which releases its
                            ' file; the strip keeps only the drawn pixels.
                            b.Dispose()
                        End If
                        rect.Y = rect.Y + zw
                    Next y
                    j.Dispose()
                    .PictureBoxTextDesign.Image = imageTextDesign
                Case Else
            End Select
            ' The pattern catalogue is two columns wide: 99 pixels, with (countMuster + 1) \ 2
            ' rows of 48 pixels plus 3. Example: 5 patterns give 3 rows and a height of 147.
            If countMuster > 0 Then
                'Musterkatalog erstellen
                zw = 48
                formColor.PictureBoxFüllungBildmuster.Height = ((countMuster + 1) \ 2) * 48 + 3
                formColor.PictureBoxFüllungBildmuster.Width = 99
                formRahmen.PictureBoxBildmuster.Height = ((countMuster + 1) \ 2) * 48 + 3
                formRahmen.PictureBoxBildmuster.Width = 99
                formSchatten.PictureBoxSchattenBildmuster.Height = ((countMuster + 1) \ 2) * 48 + 3
                formSchatten.PictureBoxSchattenBildmuster.Width = 99
                ' One bitmap serves the fill, frame and shadow dialogs. The imageClipart field is
                ' reused to hold it, so after this block the field no longer refers to the clipart
                ' strip, although the clipart picture box still shows that strip.
                imageClipart = New Bitmap(formColor.PictureBoxFüllungBildmuster.Width, formColor.PictureBoxFüllungBildmuster.Height, PixelFormat.Format24bppRgb)
                g = Graphics.FromImage(imageClipart)
                g.Clear(Color.WhiteSmoke)
                rect.X = 0
                rect.Y = 0
                rect.Width = zw
                rect.Height = zw
                For y = 1 To countMuster
                    ' Pattern cells get only the grey shadow; the pattern picture itself covers
                    ' the 40 by 40 field at offset 4, 4.
                    g.FillRectangle(pen4, rect.X + 8, rect.Y + 8, rect.Width - 8, rect.Height - 8)
                    If IsNothing(muster(y)) = False Then
                        g.DrawImage(muster(y), rect.X + 4, rect.Y + 4, rect.Width - 8, rect.Height - 8)
                    End If
                    ' The cell moves 47 pixels right and wraps when a 48-pixel cell would pass the
                    ' 99-pixel width. From x 0 it moves to 47, which fits (47 + 48 = 95); the next
                    ' step to 94 would end at 142, so it wraps. Each row therefore holds two
                    ' patterns.
                    rect.X = rect.X + (zw - 1)
                    If rect.X + rect.Width > formColor.PictureBoxFüllungBildmuster.Width Then
                        rect.X = 0
                        rect.Y = rect.Y + zw
                    End If
                Next y
                g.Dispose()
                formColor.PictureBoxFüllungBildmuster.Image = imageClipart
                formRahmen.PictureBoxBildmuster.Image = imageClipart
                formSchatten.PictureBoxSchattenBildmuster.Image = imageClipart
            End If
            ' The colour grid does not depend on any catalogue and is drawn only on the first
            ' call; later calls keep the existing bitmap.
            If IsNothing(imageFarbwahl) = True Then
                'Farbwahl generieren
                zw = 15
                imageFarbwahl = New Bitmap(formColor.PictureBoxFüllungFarbwahl.Width, formColor.PictureBoxFüllungFarbwahl.Height, PixelFormat.Format24bppRgb)
                g = Graphics.FromImage(imageFarbwahl)
                g.Clear(Color.WhiteSmoke)
                rect.X = 0
                rect.Y = 0
                ' Cells are 14 pixels wide and 15 high, the same grid that farbauswahlbox_click
                ' decodes.
                rect.Width = zw - 1
                rect.Height = zw
                Dim b1 As Integer
                ' 49 cells are drawn for 48 colours. Each cell gets its colour by passing a point
                ' 2 pixels inside it through farbauswahlbox_click. Example: the first cell at (0,
                ' 0) asks for (2, 2), which is column 1, row 0, case 1.
                For b1 = 0 To 48
                    g.FillRectangle(pen4, rect.X + 5, rect.Y + 5, rect.Width - 4, rect.Height - 4)
                    g.FillRectangle(New SolidBrush(farbauswahlbox_click(rect.X + 2, rect.Y + 2)), rect.X + 3, rect.Y + 3, rect.Width - 4, rect.Height - 4)
                    rect.X = rect.X + (zw - 1)
                    ' Rows wrap when the next 14-pixel cell would pass the picture box width; a
                    ' box 112 to 125 pixels wide holds exactly eight cells. The 49th cell then
                    ' falls in a seventh row whose row number is clamped to 5, so it repeats case
                    ' 41.
                    If rect.X + rect.Width > formColor.PictureBoxFüllungFarbwahl.Width Then
                        rect.X = 0
                        rect.Y = rect.Y + zw
                    End If
                Next b1
                g.Dispose()
                formColor.PictureBoxFüllungFarbwahl.Image = imageFarbwahl
                formSchatten.PictureBoxSchattenFarbwahl.Image = imageFarbwahl
                ' The same colour bitmap is shown in the fill, shadow and frame dialogs.
                formRahmen.PictureBox1.Image = imageFarbwahl
            End If
            ' Clipping paths get no strip image here; only their picture box is sized, to
            ' countClipPath * 48 + 3 by 51 pixels.
            zw = 48
            'ClipPath erstellen
            .PictureBoxClipping.Height = countClipPath * zw + 3
            .PictureBoxClipping.Width = zw + 3
        End With
        drucken = False
    End Sub
    ''' <summary>
    ''' Toolleiste aktivieren
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub menüleisenteEnable()
        ' Switches on the commands that need an open document. The delete button is the one
        ' control set to disabled here.
        With formmain
            .ToolBarButtonVorschau.Enabled = True
            .ToolBarButtonLöschen.Enabled = False
            .ToolBarButtonDrucken.Enabled = True
            .ToolBarButtonOptionen.Enabled = True
            .ToolBarButtonGrid.Enabled = True
            .MenuItemSpeichern.Enabled = True
            .MenuItemSpeichernunter.Enabled = True
            .MenuItemDrucken.Enabled = True
            .MenuItemSpeichern.Enabled = True
            .MenuItemVorschau.Enabled = True
            .ToolBarButtonSpeichern.Enabled = True
            .MenuItemMenAnsicht.Enabled = True
            .MenuItemMenBearbeiten.Enabled = True
            .MenuItemMenExtras.Enabled = True
            .MenuItemInsert.Enabled = True
            .MenuItemExport.Enabled = True
            .MenuItemEmail.Enabled = True
        End With
    End Sub
#Region " Daten-Binding "
    ''' <summary>
    ''' Daten-Binding mit Datenbank 
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetDatababind()
        ' optionenSetzen is held True while the controls below are changed and is set back to
        ' False on the last line.
        optionenSetzen = True
        formmain.TextBoxData1.Visible = True
        Dim i, k As Integer
        With formmain
            ' Panel height is 36 pixels per visible column plus 190, plus 33 more for each of
            ' columns 31 and 32 when visible. Example: 10 visible columns including column 31 give
            ' 10 * 36 + 190 + 33 = 583. dataColumnVisible has 51 slots, so a table with more than
            ' 51 columns fails here.
            For k = 0 To prg.dataset.Tables(0).Columns.Count - 1
                If dataColumnVisible(k) = True Then i = i + 36
            Next
            formmain.PanelDatenfelder.Height = i + 190
            If dataColumnVisible(31) = True Then formmain.PanelDatenfelder.Height = formmain.PanelDatenfelder.Height + 33
            If dataColumnVisible(32) = True Then formmain.PanelDatenfelder.Height = formmain.PanelDatenfelder.Height + 33
            ' All 33 text boxes are bound together, so bindings on the first box are taken to mean
            ' all of them carry bindings. They are cleared first because a control cannot hold two
            ' bindings for the same Text property.
            If .TextBoxData0.DataBindings.Count > 0 Then
                .TextBoxData0.DataBindings.Clear()
                .TextBoxData1.DataBindings.Clear()
                .TextBoxData2.DataBindings.Clear()
                .TextBoxData3.DataBindings.Clear()
                .TextBoxData4.DataBindings.Clear()
                .TextBoxData5.DataBindings.Clear()
                .TextBoxData6.DataBindings.Clear()
                .TextBoxData7.DataBindings.Clear()
                .TextBoxData8.DataBindings.Clear()
                .TextBoxData9.DataBindings.Clear()
                .TextBoxData10.DataBindings.Clear()
                .TextBoxData11.DataBindings.Clear()
                .TextBoxData12.DataBindings.Clear()
                .TextBoxData13.DataBindings.Clear()
                .TextBoxData14.DataBindings.Clear()
                .TextBoxData15.DataBindings.Clear()
                .TextBoxData16.DataBindings.Clear()
                .TextBoxData17.DataBindings.Clear()
                .TextBoxData18.DataBindings.Clear()
                .TextBoxData19.DataBindings.Clear()
                .TextBoxData20.DataBindings.Clear()
                .TextBoxData21.DataBindings.Clear()
                .TextBoxData22.DataBindings.Clear()
                .TextBoxData23.DataBindings.Clear()
                .TextBoxData24.DataBindings.Clear()
                .TextBoxData25.DataBindings.Clear()
                .TextBoxData26.DataBindings.Clear()
                .TextBoxData27.DataBindings.Clear()
                .TextBoxData28.DataBindings.Clear()
                .TextBoxData29.DataBindings.Clear()
                .TextBoxData30.DataBindings.Clear()
                .TextBoxData31.DataBindings.Clear()
                .TextBoxData32.DataBindings.Clear()
            End If
            ' Each box binds Text to a column of the first table through the path Adressen.<column
            ' name>. That table must be named Adressen and have at least 33 columns, indexes 0 to
            ' 32; a shorter table makes Columns(n) throw.
            .TextBoxData0.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(0).ColumnName))
            .TextBoxData1.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(1).ColumnName))
            .TextBoxData2.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(2).ColumnName))
            .TextBoxData3.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(3).ColumnName))
            .TextBoxData4.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(4).ColumnName))
            .TextBoxData5.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(5).ColumnName))
            .TextBoxData6.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(6).ColumnName))
            .TextBoxData7.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(7).ColumnName))
            .TextBoxData8.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(8).ColumnName))
            .TextBoxData9.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(9).ColumnName))
            .TextBoxData10.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(10).ColumnName))
            .TextBoxData11.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(11).ColumnName))
            .TextBoxData12.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(12).ColumnName))
            .TextBoxData13.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(13).ColumnName))
            .TextBoxData14.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(14).ColumnName))
            .TextBoxData15.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(15).ColumnName))
            .TextBoxData16.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(16).ColumnName))
            .TextBoxData17.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(17).ColumnName))
            .TextBoxData18.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(18).ColumnName))
            .TextBoxData19.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(19).ColumnName))
            .TextBoxData20.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(20).ColumnName))
            .TextBoxData21.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(21).ColumnName))
            .TextBoxData22.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(22).ColumnName))
            .TextBoxData23.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(23).ColumnName))
            .TextBoxData24.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(24).ColumnName))
            .TextBoxData25.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(25).ColumnName))
            .TextBoxData26.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(26).ColumnName))
            .TextBoxData27.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(27).ColumnName))
            .TextBoxData28.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(28).ColumnName))
            .TextBoxData29.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(29).ColumnName))
            .TextBoxData30.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(30).ColumnName))
            .TextBoxData31.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(31).ColumnName))
            .TextBoxData32.DataBindings.Add(New System.Windows.Forms.Binding("Text", prg.dataset, "Adressen." & prg.dataset.Tables(0).Columns(32).ColumnName))
            ' Labels show the column names exactly as they appear in the table.
            .LabelData0.Text = prg.dataset.Tables(0).Columns(0).ColumnName
            .LabelData1.Text = prg.dataset.Tables(0).Columns(1).ColumnName
            .LabelData2.Text = prg.dataset.Tables(0).Columns(2).ColumnName
            .LabelData3.Text = prg.dataset.Tables(0).Columns(3).ColumnName
            .LabelData4.Text = prg.dataset.Tables(0).Columns(4).ColumnName
            .LabelData5.Text = prg.dataset.Tables(0).Columns(5).ColumnName
            .LabelData6.Text = prg.dataset.Tables(0).Columns(6).ColumnName
            .LabelData7.Text = prg.dataset.Tables(0).Columns(7).ColumnName
            .LabelData8.Text = prg.dataset.Tables(0).Columns(8).ColumnName
            .LabelData9.Text = prg.dataset.Tables(0).Columns(9).ColumnName
            .LabelData10.Text = prg.dataset.Tables(0).Columns(10).ColumnName
            .LabelData11.Text = prg.dataset.Tables(0).Columns(11).ColumnName
            .LabelData12.Text = prg.dataset.Tables(0).Columns(12).ColumnName
            .LabelData13.Text = prg.dataset.Tables(0).Columns(13).ColumnName
            .LabelData14.Text = prg.dataset.Tables(0).Columns(14).ColumnName
            .LabelData15.Text = prg.dataset.Tables(0).Columns(15).ColumnName
            .LabelData16.Text = prg.dataset.Tables(0).Columns(16).ColumnName
            .LabelData17.Text = prg.dataset.Tables(0).Columns(17).ColumnName
            .LabelData18.Text = prg.dataset.Tables(0).Columns(18).ColumnName
            .LabelData19.Text = prg.dataset.Tables(0).Columns(19).ColumnName
            .LabelData20.Text = prg.dataset.Tables(0).Columns(20).ColumnName
            .LabelData21.Text = prg.dataset.Tables(0).Columns(21).ColumnName
            .LabelData22.Text = prg.dataset.Tables(0).Columns(22).ColumnName
            .LabelData23.Text = prg.dataset.Tables(0).Columns(23).ColumnName
            .LabelData24.Text = prg.dataset.Tables(0).Columns(24).ColumnName
            .LabelData25.Text = prg.dataset.Tables(0).Columns(25).ColumnName
            .LabelData26.Text = prg.dataset.Tables(0).Columns(26).ColumnName
            .LabelData27.Text = prg.dataset.Tables(0).Columns(27).ColumnName
            .LabelData28.Text = prg.dataset.Tables(0).Columns(28).ColumnName
            .LabelData29.Text = prg.dataset.Tables(0).Columns(29).ColumnName
            .LabelData30.Text = prg.dataset.Tables(0).Columns(30).ColumnName
            .LabelData31.Text = prg.dataset.Tables(0).Columns(31).ColumnName
            .LabelData32.Text = prg.dataset.Tables(0).Columns(32).ColumnName
            ' Each label and its text box share one visibility flag, so they are always shown or
            ' hidden together.
            .LabelData0.Visible = prg.dataColumnVisible(0)
            .TextBoxData0.Visible = prg.dataColumnVisible(0)
            .LabelData1.Visible = prg.dataColumnVisible(1)
            .TextBoxData1.Visible = prg.dataColumnVisible(1)
            .LabelData2.Visible = prg.dataColumnVisible(2)
            .TextBoxData2.Visible = prg.dataColumnVisible(2)
            .LabelData3.Visible = prg.dataColumnVisible(3)
            .TextBoxData3.Visible = prg.dataColumnVisible(3)
            .LabelData4.Visible = prg.dataColumnVisible(4)
            .TextBoxData4.Visible = prg.dataColumnVisible(4)
            .LabelData5.Visible = prg.dataColumnVisible(5)
            .TextBoxData5.Visible = prg.dataColumnVisible(5)
            .LabelData6.Visible = prg.dataColumnVisible(6)
            .TextBoxData6.Visible = prg.dataColumnVisible(6)
            .LabelData7.Visible = prg.dataColumnVisible(7)
            .TextBoxData7.Visible = prg.dataColumnVisible(7)
            .LabelData8.Visible = prg.dataColumnVisible(8)
            .TextBoxData8.Visible = prg.dataColumnVisible(8)
            .LabelData9.Visible = prg.dataColumnVisible(9)
            .TextBoxData9.Visible = prg.dataColumnVisible(9)
            .LabelData10.Visible = prg.dataColumnVisible(10)
            .TextBoxData10.Visible = prg.dataColumnVisible(10)
            .LabelData11.Visible = prg.dataColumnVisible(11)
            .TextBoxData11.Visible = prg.dataColumnVisible(11)
            .LabelData12.Visible = prg.dataColumnVisible(12)
            .TextBoxData12.Visible = prg.dataColumnVisible(12)
            .LabelData13.Visible = prg.dataColumnVisible(13)
            .TextBoxData13.Visible = prg.dataColumnVisible(13)
            .LabelData14.Visible = prg.dataColumnVisible(14)
            .TextBoxData14.Visible = prg.dataColumnVisible(14)
            .LabelData15.Visible = prg.dataColumnVisible(15)
            .TextBoxData15.Visible = prg.dataColumnVisible(15)
            .LabelData16.Visible = prg.dataColumnVisible(16)
            .TextBoxData16.Visible = prg.dataColumnVisible(16)
            .LabelData17.Visible = prg.dataColumnVisible(17)
            .TextBoxData17.Visible = prg.dataColumnVisible(17)
            .LabelData18.Visible = prg.dataColumnVisible(18)
            .TextBoxData18.Visible = prg.dataColumnVisible(18)
            .LabelData19.Visible = prg.dataColumnVisible(19)
            .TextBoxData19.Visible = prg.dataColumnVisible(19)
            .LabelData20.Visible = prg.dataColumnVisible(20)
            .TextBoxData20.Visible = prg.dataColumnVisible(20)
            .LabelData21.Visible = prg.dataColumnVisible(21)
            .TextBoxData21.Visible = prg.dataColumnVisible(21)
            .LabelData22.Visible = prg.dataColumnVisible(22)
            .TextBoxData22.Visible = prg.dataColumnVisible(22)
            .LabelData23.Visible = prg.dataColumnVisible(23)
            .TextBoxData23.Visible = prg.dataColumnVisible(23)
            .LabelData24.Visible = prg.dataColumnVisible(24)
            .TextBoxData24.Visible = prg.dataColumnVisible(24)
            .LabelData25.Visible = prg.dataColumnVisible(25)
            .TextBoxData25.Visible = prg.dataColumnVisible(25)
            .LabelData26.Visible = prg.dataColumnVisible(26)
            .TextBoxData26.Visible = prg.dataColumnVisible(26)
            .LabelData27.Visible = prg.dataColumnVisible(27)
            .TextBoxData27.Visible = prg.dataColumnVisible(27)
            .LabelData28.Visible = prg.dataColumnVisible(28)
            .TextBoxData28.Visible = prg.dataColumnVisible(28)
            .LabelData29.Visible = prg.dataColumnVisible(29)
            .TextBoxData29.Visible = prg.dataColumnVisible(29)
            .LabelData30.Visible = prg.dataColumnVisible(30)
            .TextBoxData30.Visible = prg.dataColumnVisible(30)
            .LabelData31.Visible = prg.dataColumnVisible(31)
            .TextBoxData31.Visible = prg.dataColumnVisible(31)
            .LabelData32.Visible = prg.dataColumnVisible(32)
            .TextBoxData32.Visible = prg.dataColumnVisible(32)
        End With
        Dim b As System.Windows.Forms.CheckedListBox.ObjectCollection
        Dim j, f As Integer
        ' Clear empties the list, so the Count test below is true and the list is rebuilt from the
        ' table's columns on every call, each entry ticked according to its visibility flag.
        b = formmain.CheckedListBoxData.Items
        b.Clear()
        If b.Count = 0 Then
            For j = 0 To prg.dataset.Tables(0).Columns.Count - 1
                b.Add(prg.dataset.Tables(0).Columns(j).ColumnName)
                formmain.CheckedListBoxData.SetItemChecked(j, prg.dataColumnVisible(j))
            Next
        End If
        ' Both combo boxes start with the translated no-data entry. Only the text combo also gets
        ' an Id entry, so from the second entry on the two lists are offset by one.
        formSchrift.ComboBoxDatabaseText.Items.Clear()
        formColor.ComboBoxDatabindingImage.Items.Clear()
        formSchrift.ComboBoxDatabaseText.Items.Add(sprache.GetString("keine Daten"))
        formColor.ComboBoxDatabindingImage.Items.Add(sprache.GetString("keine Daten"))
        formSchrift.ComboBoxDatabaseText.Items.Add("Id")
        ' Columns 1 to 32 are offered in both combos, skipping those whose name begins with
        ' Reserve. Column 0 is offered only as the literal Id entry in the text combo.
        For f = 1 To 32
            If Not Left(prg.dataset.Tables(0).Columns(f).ColumnName, 7) = "Reserve" Then
                formSchrift.ComboBoxDatabaseText.Items.Add(prg.dataset.Tables(0).Columns(f).ColumnName)
                formColor.ComboBoxDatabindingImage.Items.Add(prg.dataset.Tables(0).Columns(f).ColumnName)
            End If
        Next f
        optionenSetzen = False
    End Sub
#End Region

End Class
