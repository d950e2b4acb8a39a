''' <summary>
''' Holds one document's page size, margins, card grid settings and flags, plus Shared counters for
''' the module-level dokument array, where index selects the current entry. add grows that array and
''' sets up a new entry, addSeite creates a page through seite(0).add and records its id in
''' m_seiteId, and clear resets pages, calendar entries, the dokument array and the insert menus and
''' toolbar. save and load move the whole project through file number 1: document fields, padding
''' slots, page ids, then sections for seite, rahmen, formen, schrift, kalender, calendar base data
''' and rtf, each handled by that object's own save or load. Both methods must keep the same
''' sequence, because load reads every value by position.
''' </summary>
Public Class ClassDokument

    Private m_breite As Single
    Private m_höhe As Single

    Private m_seiteAnzahl As Integer

    Private m_id As Integer
    Private m_randlinks As Single
    Private m_randoben As Single
    Private m_randrechts As Single
    Private m_randunten As Single
    Private m_Überlappung As Single

    Private m_KarteAnzahlX As Integer
    Private m_KarteAnzahlY As Integer
    Private m_KarteRandlins As Single

    Private m_KarteRandoben As Single

    Private m_KarteAbstandX As Single
    Private m_KarteAbstandY As Single

    Private m_Key As String

    Private m_Inch As Boolean
    Private m_querformat As Boolean
    Private m_karteRund As Boolean
    Private m_benutzeRückseite As Boolean

    ''' <summary>
    ''' These three fields are Shared, so every ClassDokument instance reads and writes the same
    ''' values, including seiteIndex, which looks like a per-document property but is common to all
    ''' documents.
    ''' </summary>
    Private Shared m_seiteIndex As Integer
    Private Shared m_index As Integer
    Private Shared m_count As Integer

    ''' <summary>
    ''' Slot 0 is never used for a page; ids sit in slots 1 to seiteAnzahl, filled by addSeite or by
    ''' load.
    ''' </summary>
    Private m_seiteId(0) As Integer

    Public Property breite() As Single
        Get
            Return m_breite
        End Get
        Set(ByVal Value As Single)
            m_breite = Value
        End Set
    End Property

    Public Property höhe() As Single
        Get
            Return m_höhe
        End Get
        Set(ByVal Value As Single)
            m_höhe = Value
        End Set
    End Property

    Public Property seiteAnzahl() As Integer
        Get
            Return m_seiteAnzahl
        End Get
        Set(ByVal Value As Integer)
            m_seiteAnzahl = Value
        End Set
    End Property

    Public Property id() As Integer
        Get
            Return m_id
        End Get
        Set(ByVal Value As Integer)
            m_id = Value
        End Set
    End Property

    Public Property randlinks() As Single
        Get
            Return m_randlinks
        End Get
        Set(ByVal Value As Single)
            m_randlinks = Value
        End Set
    End Property

    Public Property randoben() As Single
        Get
            Return m_randoben
        End Get
        Set(ByVal Value As Single)
            m_randoben = Value
        End Set
    End Property

    Public Property randrechts() As Single
        Get
            Return m_randrechts
        End Get
        Set(ByVal Value As Single)
            m_randrechts = Value
        End Set
    End Property

    Public Property randunten() As Single
        Get
            Return m_randunten
        End Get
        Set(ByVal Value As Single)
            m_randunten = Value
        End Set
    End Property

    Public Property Überlappung() As Single
        Get
            Return m_Überlappung
        End Get
        Set(ByVal Value As Single)
            m_Überlappung = Value
        End Set
    End Property

    Public Property KarteAnzahlX() As Integer
        Get
            Return m_KarteAnzahlX
        End Get
        Set(ByVal Value As Integer)
            m_KarteAnzahlX = Value
        End Set
    End Property

    Public Property KarteAnzahlY() As Integer
        Get
            Return m_KarteAnzahlY
        End Get
        Set(ByVal Value As Integer)
            m_KarteAnzahlY = Value
        End Set
    End Property

    Public Property KarteRandlins() As Single
        Get
            Return m_KarteRandlins
        End Get
        Set(ByVal Value As Single)
            m_KarteRandlins = Value
        End Set
    End Property

    Public Property KarteRandoben() As Single
        Get
            Return m_KarteRandoben
        End Get
        Set(ByVal Value As Single)
            m_KarteRandoben = Value
        End Set
    End Property

    Public Property KarteAbstandX() As Single
        Get
            Return m_KarteAbstandX
        End Get
        Set(ByVal Value As Single)
            m_KarteAbstandX = Value
        End Set
    End Property

    Public Property KarteAbstandY() As Single
        Get
            Return m_KarteAbstandY
        End Get
        Set(ByVal Value As Single)
            m_KarteAbstandY = Value
        End Set
    End Property

    Public Property Key() As String
        Get
            Return m_Key
        End Get
        Set(ByVal Value As String)
            m_Key = Value
        End Set
    End Property

    Public Property Inch() As Boolean
        Get
            Return m_Inch
        End Get
        Set(ByVal Value As Boolean)
            m_Inch = Value
        End Set
    End Property

    Public Property querformat() As Boolean
        Get
            Return m_querformat
        End Get
        Set(ByVal Value As Boolean)
            m_querformat = Value
        End Set
    End Property

    Public Property karteRund() As Boolean
        Get
            Return m_karteRund
        End Get
        Set(ByVal Value As Boolean)
            m_karteRund = Value
        End Set
    End Property

    Public Property benutzeRückseite() As Boolean
        Get
            Return m_benutzeRückseite
        End Get
        Set(ByVal Value As Boolean)
            m_benutzeRückseite = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this property does more than store the value: it copies it into ClassSeite.index,
    ''' clears selektiert on rahmen 1 to ClassRahmen.count, refreshes the tab page and options, and
    ''' resizes anzeige to the selected page when needed.
    ''' </summary>
    Public Property seiteIndex() As Integer
        Get
            Return m_seiteIndex
        End Get
        Set(ByVal Value As Integer)
            Dim objektNr As Integer

            m_seiteIndex = Value
            ClassSeite.index = m_seiteIndex

            ' Every rahmen on every page is deselected, so no selection carries over to the newly
            ' chosen page.
            For objektNr = 1 To ClassRahmen.count
                rahmen(objektNr).selektiert = False
            Next

            tab.TabPageStatusÄndern(ClassTabPage.MyTabpage.Startinfo)

            tab.optionenLinks()

            ' anzeige is reinitialised only when its size differs from the page's. Moving from a
            ' 210 x 297 page to another 210 x 297 page skips init; moving to a 297 x 210 page sets
            ' both values and calls init.
            If (anzeige.Breite <> seite(ClassSeite.index).breite) Or (anzeige.Höhe <> seite(ClassSeite.index).höhe) Then
                anzeige.Breite = seite(ClassSeite.index).breite
                anzeige.Höhe = seite(ClassSeite.index).höhe
                anzeige.init()
            End If

        End Set
    End Property

    Public Shared Property index() As Integer
        Get
            Return m_index
        End Get
        Set(ByVal Value As Integer)
            m_index = Value
        End Set
    End Property

    Public Shared Property count() As Integer
        Get
            Return m_count
        End Get
        Set(ByVal Value As Integer)
            m_count = Value
        End Set
    End Property

    ''' <summary>
    ''' As the Default property, an instance can be indexed directly, so dokument(k)(3) reads
    ''' m_seiteId(3). nr has no declared type, and an nr beyond the last ReDim bound throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Default Public Property seiteId(ByVal nr) As Integer
        Get
            Return m_seiteId(nr)
        End Get
        Set(ByVal Value As Integer)
            m_seiteId(nr) = Value
        End Set
    End Property
    ''' <summary>
    ''' Grows the dokument array by one and returns the new count, which is also the new entry's id
    ''' and the new current index. With count 2, count becomes 3, dokument is resized to 0..3 with
    ''' earlier entries kept, and dokument(3) gets id 3, size 210 x 297, no pages and Inch copied
    ''' from prg.inch.
    ''' </summary>
    Public Function add() As Integer

        count = count + 1

        ReDim Preserve dokument(count)

        ' The new element is addressed through count, and its own id is set to match.
        dokument(count) = New ClassDokument
        With dokument(count)
            .id = count
            .seiteAnzahl = 0
            ' Going through the property runs the full setter, so seite(0) must already exist.
            ' Because the value is Shared, this sets the page index to 0 for all documents.
            .seiteIndex = 0
            .breite = 210
            .höhe = 297
            ' index has no leading dot and is Shared, so this makes the new entry the current
            ' document that addSeite then works on through dokument(index).
            index = count
            .Inch = prg.inch
            .benutzeRückseite = False
        End With

        add = count

    End Function

    ''' <summary>
    ''' Passes an empty Bezeichnung, so the new page's key is empty.
    ''' </summary>
    Public Function addSeite()

        Return addSeite("")

    End Function

    ''' <summary>
    ''' Raises the page count of the current document, asks seite(0).add for a new page owned by
    ''' document index, and stores the returned id in the slot numbered by the new count. For
    ''' example, a second page raises seiteAnzahl from 1 to 2, and a returned id of 5 lands in
    ''' m_seiteId(2). The id is returned.
    ''' </summary>
    Public Function addSeite(ByVal Bezeichnung As String)

        Dim seitenID As Integer

        ' The page counter belongs to the current document dokument(index), but the id list grown
        ' below is this instance's m_seiteId.
        dokument(index).seiteAnzahl = dokument(index).seiteAnzahl + 1

        ' Preserve keeps the ids of earlier pages. Adding a third page grows m_seiteId to 0..3 and
        ' fills only slot 3.
        ReDim Preserve m_seiteId(dokument(index).seiteAnzahl)

        seitenID = seite(0).add(index, Bezeichnung)

        seiteId(dokument(index).seiteAnzahl) = seitenID

        ' seitenID indexes the shared seite array directly, so the key is set on the page just
        ' created.
        seite(seitenID).key = Bezeichnung

        addSeite = seitenID

    End Function

    ''' <summary>
    ''' Resets the program to a single blank dokument(0) and no insert mode. After this, the next
    ''' add creates dokument(1).
    ''' </summary>
    Sub clear()

        Dim monatIndex, terminId, i As Integer

        seite(0).clear()
        ' All 31 days are cleared for every month, including slots such as (2, 30) that no real
        ' date uses.
        For monatIndex = 1 To 12
            For terminId = 1 To 31
                ClassKalender.termin(monatIndex, terminId) = ""
                ClassKalender.terminFarbeHintergrund(monatIndex, terminId) = Color.Transparent
            Next
        Next

        count = 0

        ' ReDim without Preserve drops every earlier document. The fresh dokument(0) keeps default
        ' field values, with no size or id set.
        ReDim dokument(count)

        dokument(count) = New ClassDokument

        prg.einfügen = False

        With formmain
            If .MenuItemFormEinfügen.Checked = True Then .MenuItemFormEinfügen.Checked = False
            If .MenuItemBildEinfügen.Checked = True Then .MenuItemBildEinfügen.Checked = False
            If .MenuItemRTFEinfügen.Checked = True Then .MenuItemRTFEinfügen.Checked = False
            If .MenuItemKalender.Checked = True Then .MenuItemKalender.Checked = False
            If .MenuItemSchriftEinfügen.Checked = True Then .MenuItemSchriftEinfügen.Checked = False
            ' If button 0 is not pushed, it is pushed and all other buttons are released. If it is
            ' already pushed, the other buttons keep their state.
            If .ToolBarInsert.Buttons(0).Pushed = False Then
                .ToolBarInsert.Buttons(0).Pushed = True
                For i = 1 To .ToolBarInsert.Buttons.Count - 1
                    If .ToolBarInsert.Buttons(i).Pushed = True Then .ToolBarInsert.Buttons(i).Pushed = False
                Next
            End If

            .ToolBarButtonLöschen.Enabled = False
            .ToolBarButtonDrucken.Enabled = False
            .ToolBarButtonCopy.Enabled = False
            .ToolBarButtonVorschau.Enabled = False
            .ToolBarButtonGrid.Enabled = False

        End With

        ' Only the SF-Kalender program holds month pictures and a title. The text box shows slot
        ' SelectedIndex + 1, so list position 0 maps to month 1.
        If sf.ProgrammName = "SF-Kalender" Then

            For i = 1 To 12
                ClassKalender.pictureMonat(i) = ""
            Next

            ClassKalender.titel = ""
            formmain.TextBoxMonat.Text = ClassKalender.pictureMonat(formmain.ListBoxPictures.SelectedIndex + 1)
            formmain.TextBoxTitle.Text = ClassKalender.titel
        End If

        ' These are written directly rather than through seiteIndex, so no deselection, tab
        ' refresh or anzeige.init happens here.
        anzeige.Seiten_id = 0
        ClassSeite.index = 0
    End Sub

    ''' <summary>
    ''' Writes to file number 1, which the caller must already have open for output. Each value is
    ''' one WriteLine, and load must read the same count and order.
    ''' </summary>
    Sub save()
        Dim i, seiteNr, seitenAnzahl, rahmenAnzahl, formenAnzahl, schriftenAnzahl, monatAnzahl, rtfAnzahl As Integer
        Dim b As Single

        b = 0
        WriteLine(1, "Dokument")
        WriteLine(1, breite)
        WriteLine(1, höhe)
        WriteLine(1, id)
        ' index is Shared, so the value written is the current document number, not necessarily
        ' this instance's id.
        WriteLine(1, index)
        WriteLine(1, Key)
        WriteLine(1, randlinks)
        WriteLine(1, randoben)
        WriteLine(1, randrechts)
        WriteLine(1, randunten)
        WriteLine(1, seiteAnzahl)
        WriteLine(1, seiteIndex)
        WriteLine(1, Überlappung)
        WriteLine(1, Inch)
        WriteLine(1, querformat)
        WriteLine(1, KarteAbstandX)
        WriteLine(1, KarteAbstandY)
        WriteLine(1, KarteAnzahlX)
        WriteLine(1, KarteAnzahlY)
        WriteLine(1, KarteRandlins)
        WriteLine(1, KarteRandoben)
        WriteLine(1, karteRund)
        WriteLine(1, benutzeRückseite)
        ' Ten empty strings, ten Single zeros and ten False values fill fixed slots in the record.
        ' load reads them into k, tmpInteger and o and discards them.
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, "")
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, b)
        WriteLine(1, False)
        WriteLine(1, False)
        WriteLine(1, False)
        WriteLine(1, False)
        WriteLine(1, False)
        WriteLine(1, False)
        WriteLine(1, False)
        WriteLine(1, False)
        WriteLine(1, False)
        WriteLine(1, False)
        ' ClassRahmen.idIndex comes before the page ids, and load reads it at the same position.
        WriteLine(1, ClassRahmen.idIndex)
        ' Only slots 1 to seiteAnzahl are written, so unused slot 0 is not stored.
        For seiteNr = 1 To seiteAnzahl
            WriteLine(1, seiteId(seiteNr))
        Next
        ' Each section has the same shape: a marker line, the count, and then for each item a
        ' label such as "Seite 2" followed by that item's own save. load reads markers and labels
        ' into k without checking them.
        WriteLine(1, "-- Seiten --")
        WriteLine(1, ClassSeite.count)
        If ClassSeite.count > 0 Then
            For seitenAnzahl = 1 To ClassSeite.count
                WriteLine(1, "Seite " & seitenAnzahl)
                seite(seitenAnzahl).save()
            Next
        End If
        WriteLine(1, "-- Rahmen --")
        WriteLine(1, ClassRahmen.count)
        If ClassRahmen.count > 0 Then
            For rahmenAnzahl = 1 To ClassRahmen.count
                WriteLine(1, "Rahmen " & rahmenAnzahl)
                rahmen(rahmenAnzahl).save()
            Next
        End If
        WriteLine(1, "-- Formen --")
        WriteLine(1, ClassForm.count)
        If ClassForm.count > 0 Then
            For formenAnzahl = 1 To ClassForm.count
                WriteLine(1, "Form " & formenAnzahl)
                formen(formenAnzahl).save()
            Next
        End If

        WriteLine(1, "-- Schriften --")
        WriteLine(1, ClassSchrift.count)
        If ClassSchrift.count > 0 Then
            For schriftenAnzahl = 1 To ClassSchrift.count
                WriteLine(1, "Schrift " & schriftenAnzahl)
                schrift(schriftenAnzahl).save()
            Next
        End If

        WriteLine(1, "-- Kalender --")
        WriteLine(1, ClassKalender.count)
        If ClassKalender.count > 0 Then
            For monatAnzahl = 1 To ClassKalender.count
                WriteLine(1, "Kalender " & monatAnzahl)
                kalender(monatAnzahl).save()
            Next
        End If

        ' This section has no count: it holds the title passed through sf.stringSave and then
        ' exactly 12 picture names.
        WriteLine(1, "-- KalenderBasisdaten --")

        WriteLine(1, sf.stringSave(ClassKalender.titel))

        For i = 1 To 12
            WriteLine(1, ClassKalender.pictureMonat(i))
        Next

        WriteLine(1, "-- RTF --")
        WriteLine(1, ClassRTF.count)
        If ClassRTF.count > 0 Then
            For rtfAnzahl = 1 To ClassRTF.count
                WriteLine(1, "RTF " & rtfAnzahl)
                rtf(rtfAnzahl).save()
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reads the file in the same order save writes it. Each section is rebuilt with ReDim without
    ''' Preserve, so earlier objects in seite, rahmen, formen, schrift, kalender and rtf are
    ''' discarded. Slot 0 gets a fresh object, and slots 1 to count are created and loaded in turn.
    ''' </summary>
    Sub load()

        Dim i, tmpInteger, gelesenerSeiteIndex As Integer
        Dim k As String
        Dim o As Boolean
        Dim seitenAnzahl, rahmenAnzahl, formenAnzahl, schriftenAnzahl, monatAnzahl, rtfAnzahl As Integer

        ' The "Dokument" marker is read into k and not compared.
        Input(1, k)
        Input(1, breite)
        Input(1, höhe)
        Input(1, id)
        ' Input writes the Shared index, so the saved current document number applies to all
        ' instances.
        Input(1, index)
        Input(1, Key)
        Input(1, randlinks)
        Input(1, randoben)
        Input(1, randrechts)
        Input(1, randunten)
        Input(1, seiteAnzahl)
        ' Kept in a local rather than seiteIndex, because the setter reads seite, rahmen and
        ' anzeige data that have not been loaded yet.
        Input(1, gelesenerSeiteIndex)
        Input(1, Überlappung)
        Input(1, Inch)
        Input(1, querformat)

        ' prg.inch is only ever switched on here. A file with Inch False leaves the earlier
        ' program setting as it was.
        If Inch = True Then prg.inch = True

        Input(1, KarteAbstandX)
        Input(1, KarteAbstandY)
        Input(1, KarteAnzahlX)
        Input(1, KarteAnzahlY)
        Input(1, KarteRandlins)
        Input(1, KarteRandoben)
        Input(1, karteRund)
        Input(1, benutzeRückseite)
        Input(1, k)
        Input(1, k)
        Input(1, k)
        Input(1, k)
        Input(1, k)
        Input(1, k)
        Input(1, k)
        Input(1, k)
        Input(1, k)
        Input(1, k)
        ' These ten slots were written as Single zeros and are read back into an Integer that is
        ' discarded.
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, tmpInteger)
        Input(1, o)
        Input(1, o)
        Input(1, o)
        Input(1, o)
        Input(1, o)
        Input(1, o)
        Input(1, o)
        Input(1, o)
        Input(1, o)
        Input(1, o)
        Input(1, ClassRahmen.idIndex)

        ' m_seiteId must be sized before the loop, since Input writes through seiteId into m_seiteId(i).
        ReDim m_seiteId(seiteAnzahl)

        For i = 1 To seiteAnzahl
            Input(1, seiteId(i))
        Next
        Input(1, k)
        Input(1, ClassSeite.count)

        ' The object assigned here is lost when ReDim without Preserve replaces the array, so the
        ' one assigned after the ReDim is the one kept in slot 0.
        seite(0) = New ClassSeite
        ReDim seite(ClassSeite.count)
        seite(0) = New ClassSeite

        If ClassSeite.count > 0 Then
            For seitenAnzahl = 1 To ClassSeite.count
                seite(seitenAnzahl) = New ClassSeite
                Input(1, k)
                seite(seitenAnzahl).load()
            Next
        End If

        Input(1, k)
        Input(1, ClassRahmen.count)
        ' With a count of 0, the array is 0..0, holding only the placeholder, and the loop below
        ' does not run.
        ReDim rahmen(ClassRahmen.count)

        rahmen(0) = New ClassRahmen

        If ClassRahmen.count > 0 Then
            For rahmenAnzahl = 1 To ClassRahmen.count
                rahmen(rahmenAnzahl) = New ClassRahmen
                Input(1, k)
                rahmen(rahmenAnzahl).load()
            Next
        End If

        Input(1, k)
        Input(1, ClassForm.count)
        ReDim formen(ClassForm.count)
        formen(0) = New ClassForm

        If ClassForm.count > 0 Then
            For formenAnzahl = 1 To ClassForm.count
                formen(formenAnzahl) = New ClassForm
                Input(1, k)
                formen(formenAnzahl).load()
            Next
        End If

        Input(1, k)
        Input(1, ClassSchrift.count)
        ReDim schrift(ClassSchrift.count)
        schrift(0) = New ClassSchrift

        If ClassSchrift.count > 0 Then
            For schriftenAnzahl = 1 To ClassSchrift.count
                schrift(schriftenAnzahl) = New ClassSchrift
                Input(1, k)
                schrift(schriftenAnzahl).load()
            Next
        End If

        Input(1, k)
        Input(1, ClassKalender.count)
        ReDim kalender(ClassKalender.count)
        kalender(0) = New ClassKalender

        If ClassKalender.count > 0 Then
            For monatAnzahl = 1 To ClassKalender.count
                kalender(monatAnzahl) = New ClassKalender
                Input(1, k)
                kalender(monatAnzahl).load()
            Next
        End If

        Input(1, k)
        Input(1, k)
        ' The title passes through sf.stringSave on both save and load.
        ClassKalender.titel = sf.stringSave(k)
        For i = 1 To 12
            ' Exactly 12 names are read, matching the fixed count in save.
            Input(1, ClassKalender.pictureMonat(i))
        Next
        ' As in clear, only SF-Kalender shows these values, using the picture of the month
        ' selected in the list.
        If sf.ProgrammName = "SF-Kalender" Then
            formmain.TextBoxMonat.Text = ClassKalender.pictureMonat(formmain.ListBoxPictures.SelectedIndex + 1)
            formmain.TextBoxTitle.Text = ClassKalender.titel
        End If

        Input(1, k)
        Input(1, ClassRTF.count)
        ReDim rtf(ClassRTF.count)
        rtf(0) = New ClassRTF

        If ClassRTF.count > 0 Then
            For rtfAnzahl = 1 To ClassRTF.count
                rtf(rtfAnzahl) = New ClassRTF
                Input(1, k)
                rtf(rtfAnzahl).load()
            Next
        End If

        ' Applied last, because the setter deselects the loaded rahmen, refreshes the tab page and
        ' resizes anzeige to seite(ClassSeite.index), all of which need the loaded data.
        seiteIndex = gelesenerSeiteIndex

    End Sub

End Class
