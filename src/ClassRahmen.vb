''' <summary>
''' Holds one rectangular frame on a page and, through shared members and the global rahmen array,
''' manages the whole set of frames: it creates them with unique ids, deletes them by shifting
''' copies down the array, hit-tests clicks, snaps them to a grid, paints them and writes them to a
''' file. Frames live in slots 1 to count, while slot 0 holds a spare instance whose methods are
''' called as rahmen(0).getIndex, rahmen(0).copy and so on. Each frame is linked by its id to one
''' sub-object in formen, schrift, kalender or rtf, chosen by typ; add creates that sub-object and
''' delete removes it again. The shared index names the current frame, and setting it also updates
''' rahmen_select and the Form or Schrift sub-index; optionen then fills the editing forms from that
''' frame. save and load write and read the same fixed sequence of values on file number 1, so their
''' order must stay in step.
''' </summary>
Public Class ClassRahmen

#Region "Variable"
    'Integer
    Dim i1, i2 As Double
    ''' <summary>
    ''' m_id is unique among the frames in rahmen(1..count) and is the key that page lists, undo
    ''' entries and the formen, schrift, kalender and rtf sub-objects use for this frame.
    ''' m_idGruppenRahmen is 0 for a frame added through the text overload of add; for any value
    ''' above 0, optionen takes the frame's limits from the current page instead of from idSeite.
    ''' </summary>
    Dim i3, m_id, m_idGruppenRahmen, i6 As Integer
    ''' <summary>
    ''' m_proportion holds width divided by height, for example 1 for the 20 by 20 frame that add
    ''' creates.
    ''' </summary>
    Dim m_proportion, m_verformungStärke, m_rahmen_stärke As Single
    ''' <summary>
    ''' m_idSeite is the page number used to index seite; paint falls back to page 0 for any value
    ''' below 0 or above ClassSeite.count. add starts the three data fields at -1 and the clip
    ''' fields at 1, 5 and 0.
    ''' </summary>
    Dim m_idSeite, m_transparenz, m_dataZeile, m_dataSpalte, m_dataTabelle, m_clipPath, m_clipProzente, m_clipPosition As Integer
    'String
    Dim m_key, m_dataDatenbankfile As String
    'Color
    Dim m_color_back, m_color_rahmen As Color
    'Rectangle
    Dim rect1 As RectangleF
    'Boolean
    Dim m_sichtbar, m_vergrößerbar, m_proportional, m_verschiebbar, m_selektiert, m_löschbar, m_sichtbar_rahmen, m_gezeichnet, m_clip, m_multiSelect, m_seleketierbar, m_effekteSichtbar As Boolean
    'Shared
    Shared m_count, m_index, m_suche, m_idIndex As Integer
    ''' <summary>
    ''' Shared flag set by the selektiert setter: True while its scan has seen exactly one selected
    ''' frame and False while it has seen none. It is left unchanged once a second selected frame is
    ''' found, and click(rec) also sets it directly.
    ''' </summary>
    Shared m_selektiertRahmen As Boolean
    'Enum
    Dim m_typ As MyRahmentyp
    Dim m_verformung As MyVerformung
#End Region

    '******************************************************************
    '*  Public Properties
    '******************************************************************
#Region "Properties"

    ''' <summary>
    ''' add(String) turns text into this type with CInt, so each value's number is part of the
    ''' interface and must not change. save and load also store it with every frame.
    ''' </summary>
    Enum MyRahmentyp
        Schrift = 0
        Form = 1
        Gruppe = 2
        Kalender = 3
        RTF = 4
    End Enum

    ''' <summary>
    ''' add starts every frame at Keine. save and load store the value with the frame, so existing
    ''' values must keep their numbers.
    ''' </summary>
    Enum MyVerformung
        Keine = 0
        ShareX = 1
        ShareY = 2
        DehnenX = 3
        DehnenY = 4
        WrapX = 5
        WrapY = 6
    End Enum

    ''' <summary>
    ''' Reads or replaces the whole rectangle in one step. Unlike the breite and höhe setters, it
    ''' never recomputes proportion.
    ''' </summary>
    Property rect() As RectangleF
        Get
            Return rect1
        End Get
        Set(ByVal Value As RectangleF)
            rect1 = Value
        End Set
    End Property

    ''' <summary>
    ''' While proportional is False, changing the width recomputes proportion from the new sides, so
    ''' 30 wide and 20 high gives 1.5. While proportional is True, the stored ratio is kept, and
    ''' raster and proportionalisiere can bring the sides back to it. With a height of 0 the Single
    ''' division yields infinity; this happens briefly in add and copy, and setting höhe straight
    ''' after replaces it.
    ''' </summary>
    Property breite() As Single
        Get
            Return rect1.Width
        End Get
        Set(ByVal Value As Single)
            rect1.Width = Value
            If proportional = False Then
                proportion = breite / höhe
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same rule as breite, applied to the height: a frame 30 wide whose height changes from 20 to
    ''' 15 gets proportion 2 while proportional is False.
    ''' </summary>
    Property höhe() As Single
        Get
            Return rect1.Height
        End Get
        Set(ByVal Value As Single)
            rect1.Height = Value
            If proportional = False Then
                proportion = breite / höhe
            End If
        End Set
    End Property

    Property typ() As MyRahmentyp
        Get
            Return m_typ
        End Get
        Set(ByVal Value As MyRahmentyp)
            m_typ = Value
        End Set
    End Property

    Property verformung() As MyVerformung
        Get
            Return m_verformung
        End Get
        Set(ByVal Value As MyVerformung)
            m_verformung = Value
        End Set
    End Property

    ''' <summary>
    ''' paint draws the page guides only for the frame keyed "Hintergrund", and optionen disables
    ''' the front and back controls for the keys "Hintergrund" and "Frame".
    ''' </summary>
    Property key() As String
        Get
            Return m_key
        End Get
        Set(ByVal Value As String)
            m_key = Value
        End Set
    End Property

    Property dataDatenbankfile() As String
        Get
            Return m_dataDatenbankfile
        End Get
        Set(ByVal Value As String)
            m_dataDatenbankfile = Value
        End Set
    End Property

    Property id() As Integer
        Get
            Return m_id
        End Get
        Set(ByVal Value As Integer)
            m_id = Value
        End Set
    End Property

    Property idGruppenRahmen() As Integer
        Get
            Return m_idGruppenRahmen
        End Get
        Set(ByVal Value As Integer)
            m_idGruppenRahmen = Value
        End Set
    End Property

    ''' <summary>
    ''' The breite and höhe setters keep this in step only while proportional is False. While it is
    ''' True, raster and proportionalisiere shrink one side until the sides match it again.
    ''' </summary>
    Property proportion() As Single
        Get
            Return m_proportion
        End Get
        Set(ByVal Value As Single)
            m_proportion = Value
        End Set
    End Property

    Property x() As Single
        Get
            Return rect1.X
        End Get
        Set(ByVal Value As Single)
            rect1.X = Value
        End Set
    End Property

    Property y() As Single
        Get
            Return rect1.Y
        End Get
        Set(ByVal Value As Single)
            rect1.Y = Value
        End Set
    End Property

    Property verformungStärke() As Single
        Get
            Return m_verformungStärke
        End Get
        Set(ByVal Value As Single)
            m_verformungStärke = Value
        End Set
    End Property

    Property rahmen_stärke() As Single
        Get
            Return m_rahmen_stärke
        End Get
        Set(ByVal Value As Single)
            m_rahmen_stärke = Value
        End Set
    End Property

    Property idSeite() As Integer
        Get
            Return m_idSeite
        End Get
        Set(ByVal Value As Integer)
            m_idSeite = Value
        End Set
    End Property

    ''' <summary>
    ''' optionen assigns this directly to TrackBarTransparenz, so it must lie within that trackbar's
    ''' range. add starts it at 255.
    ''' </summary>
    Property transparenz() As Integer
        Get
            Return m_transparenz
        End Get
        Set(ByVal Value As Integer)
            m_transparenz = Value
        End Set
    End Property

    Property dataZeile() As Integer
        Get
            Return m_dataZeile
        End Get
        Set(ByVal Value As Integer)
            m_dataZeile = Value
        End Set
    End Property

    Property dataSpalte() As Integer
        Get
            Return m_dataSpalte
        End Get
        Set(ByVal Value As Integer)
            m_dataSpalte = Value
        End Set
    End Property

    Property dataTabelle() As Integer
        Get
            Return m_dataTabelle
        End Get
        Set(ByVal Value As Integer)
            m_dataTabelle = Value
        End Set
    End Property

    Property clipPath() As Integer
        Get
            Return m_clipPath
        End Get
        Set(ByVal Value As Integer)
            m_clipPath = Value
        End Set
    End Property

    ''' <summary>
    ''' optionen assigns this directly to TrackBarClipping, so it must lie within that trackbar's
    ''' range.
    ''' </summary>
    Property clipProzente() As Integer
        Get
            Return m_clipProzente
        End Get
        Set(ByVal Value As Integer)
            m_clipProzente = Value
        End Set
    End Property

    Property clipPosition() As Integer
        Get
            Return m_clipPosition
        End Get
        Set(ByVal Value As Integer)
            m_clipPosition = Value
        End Set
    End Property

    ''' <summary>
    ''' Right edge of the frame. Setting it moves the frame sideways and keeps the width: with X at
    ''' 10 and a width of 20 the right edge is 30, and setting x2 to 50 puts X at 10 + 50 - 30 = 30.
    ''' </summary>
    Property x2() As Single
        Get
            Return rect.X + rect.Width
        End Get
        Set(ByVal Value As Single)
            rect1.X = rect1.X + Value - rect1.Right
        End Set
    End Property

    ''' <summary>
    ''' Bottom edge, with the same rule as x2: setting it moves the frame up or down and keeps the
    ''' height.
    ''' </summary>
    Property y2() As Single
        Get
            Return rect.Y + rect.Height
        End Get
        Set(ByVal Value As Single)
            rect1.Y = rect1.Y + Value - rect1.Bottom
        End Set
    End Property

    Property color_rahmen() As Color
        Get
            Return m_color_rahmen
        End Get
        Set(ByVal Value As Color)
            m_color_rahmen = Value
        End Set
    End Property

    Property sichtbar() As Boolean
        Get
            Return m_sichtbar
        End Get
        Set(ByVal Value As Boolean)
            m_sichtbar = Value
            ' A calendar draws its parts into its cached picture, so showing or hiding one rebuilds it.
            If Not IsNothing(kalender(0)) Then kalender(0).imageNeuzeichnen()
        End Set
    End Property

    ''' <summary>
    ''' When False, paint draws no resize handles for the frame and click shows no resize cursors
    ''' over it.
    ''' </summary>
    Property vergrößerbar() As Boolean
        Get
            Return m_vergrößerbar
        End Get
        Set(ByVal Value As Boolean)
            m_vergrößerbar = Value
        End Set
    End Property

    Property proportional() As Boolean
        Get
            Return m_proportional
        End Get
        Set(ByVal Value As Boolean)
            m_proportional = Value
        End Set
    End Property

    ''' <summary>
    ''' When False, click does not show the Hand cursor over the frame, and paint draws its handles
    ''' in light gray.
    ''' </summary>
    Property verschiebbar() As Boolean
        Get
            Return m_verschiebbar
        End Get
        Set(ByVal Value As Boolean)
            m_verschiebbar = Value
        End Set
    End Property

    ''' <summary>
    ''' Besides storing the flag, this counts the selected frames in rahmen(1..count); the count
    ''' includes this instance only if it is already in the array, which is not the case while copy
    ''' builds a new frame. At the second selected frame the scan stops, sets multiSelect on this
    ''' instance and enables the two group menu items. Otherwise selektiertRahmen follows the count
    ''' and the menu items are disabled. Because every call scans the array, deselecting n frames
    ''' costs n scans.
    ''' </summary>
    Property selektiert() As Boolean
        Get
            Return m_selektiert
        End Get
        Set(ByVal Value As Boolean)
            m_selektiert = Value
            multiSelect = False 'war mal multiSelect = Value Wozu ? deshalb wieder abgeändert
            Dim idx, count2 As Integer
            ' Example with frames 1 and 3 selected: count2 is 1 at frame 1 and stays 1 at frame 2,
            ' then reaches 2 at frame 3, so the loop exits there with multiSelect True.
            For idx = 1 To count
                If rahmen(idx).selektiert = True Then
                    count2 = count2 + 1
                End If
                If count2 > 1 Then
                    multiSelect = True
                    formmain.MenuItemGuppe.Enabled = True
                    formmain.MenuItemConGroup.Enabled = True
                    Exit For
                ElseIf count2 = 1 Then
                    selektiertRahmen = True
                ElseIf count2 = 0 Then
                    selektiertRahmen = False
                End If
            Next

            ' Reached whenever fewer than two selected frames were found, including when count is
            ' 0 and the loop did not run.
            If multiSelect = False Then
                formmain.MenuItemGuppe.Enabled = False
                formmain.MenuItemConGroup.Enabled = False
            End If

        End Set
    End Property

    ''' <summary>
    ''' deleteSelect skips frames that are not löschbar; delete(p_id) does not test this flag.
    ''' </summary>
    Property löschbar() As Boolean
        Get
            Return m_löschbar
        End Get
        Set(ByVal Value As Boolean)
            m_löschbar = Value
        End Set
    End Property

    ''' <summary>
    ''' When False, paint draws no background, outline or handles for the frame.
    ''' </summary>
    Property sichtbar_rahmen() As Boolean
        Get
            Return m_sichtbar_rahmen
        End Get
        Set(ByVal Value As Boolean)
            m_sichtbar_rahmen = Value
        End Set
    End Property

    ''' <summary>
    ''' paint sets this to True for every frame it is called on, whether visible or not, and
    ''' click(x, y) only hit-tests frames that have it set.
    ''' </summary>
    Property gezeichnet() As Boolean
        Get
            Return m_gezeichnet
        End Get
        Set(ByVal Value As Boolean)
            m_gezeichnet = Value
        End Set
    End Property

    Property clip() As Boolean
        Get
            Return m_clip
        End Get
        Set(ByVal Value As Boolean)
            m_clip = Value
        End Set
    End Property

    ''' <summary>
    ''' This value is per instance, and only the frame whose selektiert setter ran last has it
    ''' brought up to date.
    ''' </summary>
    Property multiSelect() As Boolean
        Get
            Return m_multiSelect
        End Get
        Set(ByVal Value As Boolean)
            m_multiSelect = Value
        End Set
    End Property

    ''' <summary>
    ''' Both click overloads skip frames that are not selectable.
    ''' </summary>
    Property seleketierbar() As Boolean
        Get
            Return m_seleketierbar
        End Get
        Set(ByVal Value As Boolean)
            m_seleketierbar = Value
        End Set
    End Property

    Property effekteSichtbar() As Boolean
        Get
            Return m_effekteSichtbar
        End Get
        Set(ByVal Value As Boolean)
            m_effekteSichtbar = Value
        End Set
    End Property

    ''' <summary>
    ''' paint fills the frame with this colour unless it is Empty.
    ''' </summary>
    Property color_back() As Color
        Get
            Return m_color_back
        End Get
        Set(ByVal Value As Color)
            m_color_back = Value
        End Set
    End Property

#End Region

    '******************************************************************
    '*  Shared Properties
    '******************************************************************
#Region "Shared Properties"

    ''' <summary>
    ''' Number of frames. add, delete, deleteUnterrahmen and clear each keep the upper bound of
    ''' rahmen equal to count, with slot 0 holding the spare instance.
    ''' </summary>
    Shared Property count() As Integer 'm_count
        Get
            Return m_count
        End Get
        Set(ByVal Value As Integer)
            m_count = Value
        End Set
    End Property

    ''' <summary>
    ''' Slot of the current frame, shared by all instances. Setting 0 clears the Form and Schrift
    ''' sub-indexes but leaves rahmen_select unchanged, which is why selektierenAlleAus and clear
    ''' handle rahmen_select themselves. Any other value must lie in 1..count. It makes
    ''' rahmen_select that frame and, for a Form or Schrift frame, sets the matching sub-index from
    ''' the frame's id; the other sub-index keeps its old value.
    ''' </summary>
    Shared Property index() As Integer 'm_index
        Get
            Return m_index
        End Get
        Set(ByVal Value As Integer)
            m_index = Value
            If m_index = 0 Then
                ClassForm.index = 0
                ClassSchrift.index = 0
            Else
                If rahmen(m_index).typ = MyRahmentyp.Form Then
                    ClassForm.index = formen(0).getIndex(rahmen(m_index).id)
                ElseIf rahmen(m_index).typ = MyRahmentyp.Schrift Then
                    ClassSchrift.index = schrift(0).getIndex(rahmen(m_index).id)
                End If

                rahmen_select = rahmen(index)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Slot where the next click(x, y) search starts; after a hit it stays on the frame that was
    ''' hit. save writes it with every frame and load reads it back, so after loading it holds the
    ''' value stored with the last frame read.
    ''' </summary>
    Shared Property suche() As Integer 'm_suche
        Get
            Return m_suche
        End Get
        Set(ByVal Value As Integer)
            m_suche = Value
        End Set
    End Property

    ''' <summary>
    ''' Last id handed out by add. Each new id is one higher, and the count wraps to 1 after
    ''' 2000000000.
    ''' </summary>
    Shared Property idIndex() As Integer
        Get
            Return m_idIndex
        End Get
        Set(ByVal Value As Integer)
            m_idIndex = Value
        End Set
    End Property

    Shared Property selektiertRahmen() As Boolean
        Get
            Return m_selektiertRahmen
        End Get
        Set(ByVal Value As Boolean)
            m_selektiertRahmen = Value
        End Set
    End Property

#End Region

    '******************************************************************
    '*  Public Functions
    '******************************************************************
#Region "Public Functions"

    ''' <summary>
    ''' Overload for callers that hold the type as a number in a string, for example "1" for Form;
    ''' CInt throws InvalidCastException for text that is not numeric. A frame added this way has
    ''' idGruppenRahmen 0.
    ''' </summary>
    Function add(ByVal p_rahmentyp As String, ByVal idSeite As Integer) As Integer

        Return add(CInt(p_rahmentyp), idSeite, 0)

    End Function

    ''' <summary>
    ''' Appends a frame in the new last slot and fills in its defaults: 20 by 20 at 0,0, movable,
    ''' resizable, deletable, visible, not proportional and transparenz 255. It then gives the frame
    ''' a unique id, creates the sub-object for its type, snaps it when the page number is 0 or
    ''' above, makes it the current frame through index and returns the id.
    ''' </summary>
    Function add(ByVal p_rahmentyp As MyRahmentyp, ByVal idSeite As Integer, ByVal idGruppenRahmen As Integer) As Integer

        Dim idx, idx2 As Integer
        Dim enu1 As MyRahmentyp

        ' count is raised before the ReDim so that the new slot is count; ReDim Preserve keeps the
        ' existing instances in their slots.
        count += 1
        ReDim Preserve rahmen(count)
        ' Each slot gets its own new instance, and the defaults below go through its property
        ' setters.
        rahmen(count) = New ClassRahmen()

        With rahmen(count)

            .y = 0
            .x = 0
            .breite = 20
            .höhe = 20
            .proportion = 1
            .idSeite = idSeite
            .idGruppenRahmen = idGruppenRahmen
            .verschiebbar = True
            .proportional = False 'True Von False geändert
            .löschbar = True '14.04.2009 (True) geändert
            .sichtbar = True
            .sichtbar_rahmen = True
            .proportion = breite / höhe
            .verformung = MyVerformung.Keine
            .verformungStärke = 0
            .vergrößerbar = True
            .seleketierbar = True
            .transparenz = 255
            .effekteSichtbar = True
            .key = ""
            .dataTabelle = -1
            .dataZeile = -1
            .dataSpalte = -1
            .dataDatenbankfile = ""
            .clipPath = 1
            .clipPosition = 5
            .clipProzente = 0

            ' Search for a free id. idIndex is raised, wrapping to 1 after 2000000000, and the
            ' candidate is set to 0, meaning rejected, if any earlier frame already holds it.
            ' Example: with idIndex at 5 and a frame holding id 6, the loop tries 6, finds it
            ' taken and goes on to 7. Slot 0 is not part of this check.
            Do
                idIndex += 1
                If idIndex > 2000000000 Then
                    idIndex = 1
                End If
                .id = idIndex

                If count > 1 Then
                    For idx = 1 To count - 1
                        If rahmen(idx).id = .id Then
                            .id = 0
                        End If
                    Next
                End If
                ' A candidate still above 0 was found on none of the other frames, so it is kept.
                If .id > 0 Then
                    Exit Do
                End If
            Loop

        End With

        ' A group frame gets no sub-object, only its typ.
        Select Case p_rahmentyp
            Case MyRahmentyp.Gruppe
                rahmen(count).typ = MyRahmentyp.Gruppe
            Case MyRahmentyp.Form
                ' Each sub-object is created with the frame's id, which links the two from then
                ' on; typ is assigned right after.
                formen(0).neu(rahmen(count).id)
                rahmen(count).typ = MyRahmentyp.Form
            Case MyRahmentyp.Schrift
                schrift(0).neu(rahmen(count).id)
                rahmen(count).typ = MyRahmentyp.Schrift
            Case MyRahmentyp.Kalender
                kalender(0).neu(rahmen(count).id)
                rahmen(count).typ = MyRahmentyp.Kalender
            Case MyRahmentyp.RTF
                rtf(0).neu(rahmen(count).id)
                rahmen(count).typ = MyRahmentyp.RTF
        End Select

        ' Snapping runs on the new frame before it becomes current. The default 20 by 20 size may
        ' change here to fit the grid. Calendar sub-frames come with page -1 and are not snapped.
        If idSeite >= 0 Then rahmen(count).raster()
        ' Setting index also sets rahmen_select and looks up the Form or Schrift sub-index by id,
        ' so it must come after the sub-object has been created.
        index = count

        Return rahmen(count).id

    End Function

    ''' <summary>
    ''' Deletes every selected frame that is löschbar and records an undo entry for each before it
    ''' goes. When a frame is deleted, the next one shifts into the same slot, so idx advances only
    ''' when nothing was deleted. The loop body runs once before its test, so at least one frame
    ''' must exist. The method ends by deselecting everything.
    ''' </summary>
    Sub deleteSelect()
        Dim idx, idx2 As Integer

        idx = 1
        Do
            If rahmen(idx).selektiert = True And rahmen(idx).löschbar = True Then

                ' Searches the current page's entries for the frame's id. The undo entry carries
                ' that position and is written only if the id is found on that page.
                For idx2 = 1 To seite(ClassSeite.index).rahmenAnzahl
                    If seite(ClassSeite.index)(idx2) = rahmen(idx).id Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Löschen, rahmen(idx).id, ClassSeite.index, idx2)
                        Exit For
                    End If
                Next

                ' delete moves the later frames down one slot, so rahmen(idx) now holds the next
                ' frame and idx stays where it is.
                delete(rahmen(idx).id)
            Else
                idx = idx + 1
            End If
        Loop Until idx > count

        ' Clearing the selection also sets index to 0, so no deleted frame remains current through
        ' it.
        selektierenAlleAus()
    End Sub

    ''' <summary>
    ''' Deletes this frame by its own id. Because delete(p_id) refills the slots after it with
    ''' copies, this instance is no longer in the array afterwards.
    ''' </summary>
    Sub delete()
        delete(Me.id)
    End Sub

    ''' <summary>
    ''' Linear search from slot 0 to count for the first frame with the given id; it returns that
    ''' slot, or -1 if there is none. Slot 0 is included, so an id equal to the spare instance's id
    ''' returns 0. Example: ids 0, 7 and 12 in slots 0 to 2 give getIndex(12) = 2.
    ''' </summary>
    Function getIndex(ByVal p_id As Integer) As Integer

        Dim idx As Integer
        For idx = 0 To count
            If rahmen(idx).id = p_id Then
                Return idx
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Removes a frame. It calls rahmenDeleteListe on its page, deletes its Form, Schrift or
    ''' Kalender sub-object, then closes the gap by copying each later frame one slot down and
    ''' shrinking the array. Example: with count 4, deleting slot 2 puts copies of slots 3 and 4
    ''' into slots 2 and 3 and leaves count at 3. The copies are new instances, so a reference held
    ''' elsewhere, such as rahmen_select, still points at the old object.
    ''' </summary>
    Sub delete(ByVal p_id As Integer)

        Dim idx, idx2 As Integer
        Dim enu1 As MyRahmentyp

        idx = getIndex(p_id)

        ' Frames whose page number is 0 or below skip the page-list step.
        If rahmen(idx).idSeite > 0 Then
            seite(rahmen(idx).idSeite).rahmenDeleteListe(p_id)
        End If


        Select Case rahmen(idx).typ
            Case MyRahmentyp.Form
                formen(0).delete(rahmen(idx).id)
            Case MyRahmentyp.Schrift
                schrift(0).delete(rahmen(idx).id)
            Case MyRahmentyp.Kalender
                kalender(0).delete(rahmen(idx).id)
        End Select

        ' Runs count - idx times, and not at all when the frame was in the last slot. Each move
        ' goes through copy, so setters such as selektiert and sichtbar run for every shifted
        ' frame.
        For idx2 = idx To count - 1
            If idx < count Then
                rahmen(idx2) = copy(rahmen(idx2 + 1))
            End If
        Next

        count -= 1
        ' ReDim Preserve drops the last slot, whose frame now has a copy one slot lower.
        ReDim Preserve rahmen(count)

    End Sub

    ''' <summary>
    ''' Works like delete but leaves the page lists untouched and handles only Form and Schrift
    ''' sub-objects. It calls getIndex and copy through rahmen(0), so slot 0 must hold an instance.
    ''' </summary>
    Sub deleteUnterrahmen(ByVal p_id As Integer)

        Dim idx, idx2 As Integer
        Dim enu1 As MyRahmentyp

        idx = rahmen(0).getIndex(p_id)

        Select Case rahmen(idx).typ
            Case MyRahmentyp.Form
                formen(0).delete(rahmen(idx).id)
            Case MyRahmentyp.Schrift
                schrift(0).delete(rahmen(idx).id)
        End Select

        For idx2 = idx To count - 1
            If idx < count Then
                rahmen(idx2) = rahmen(0).copy(rahmen(idx2 + 1))
            End If
        Next

        count -= 1
        ReDim Preserve rahmen(count)

    End Sub

    ''' <summary>
    ''' Builds a new frame with the same settings through the property setters, so their side
    ''' effects run as well: selektiert rescans the selection and updates the group menu items, and
    ''' sichtbar asks the first calendar, if one exists, to redraw.
    ''' </summary>
    Function copy(ByVal r As ClassRahmen) As ClassRahmen
        Dim r2 As New ClassRahmen()

        r2.breite = r.breite
        r2.clip = r.clip
        r2.color_back = r.color_back
        r2.color_rahmen = r.color_rahmen
        r2.höhe = r.höhe
        r2.löschbar = r.löschbar
        ' Copied after breite and höhe, whose setters overwrite proportion on the new, not yet
        ' proportional frame; assigning it here makes the source ratio the value that remains.
        r2.proportion = r.proportion
        r2.proportional = r.proportional
        r2.rahmen_stärke = r.rahmen_stärke
        ' rect carries position and size together; the later assignments to x, x2, y and y2 write
        ' the same values again.
        r2.rect = r.rect
        r2.idSeite = r.idSeite
        r2.idGruppenRahmen = r.idGruppenRahmen
        r2.selektiert = r.selektiert
        r2.sichtbar = r.sichtbar
        r2.sichtbar_rahmen = r.sichtbar_rahmen
        r2.typ = r.typ
        r2.vergrößerbar = r.vergrößerbar
        r2.verschiebbar = r.verschiebbar
        r2.verformung = r.verformung
        r2.verformungStärke = r.verformungStärke
        r2.effekteSichtbar = r.effekteSichtbar
        r2.transparenz = r.transparenz
        r2.x = r.x
        r2.x2 = r.x2
        r2.y = r.y
        r2.y2 = r.y2
        r2.id = r.id
        r2.key = r.key
        r2.seleketierbar = r.seleketierbar
        r2.dataTabelle = r.dataTabelle
        r2.dataDatenbankfile = r.dataDatenbankfile
        r2.dataZeile = r.dataZeile
        r2.dataSpalte = r.dataSpalte
        r2.gezeichnet = r.gezeichnet
        r2.clipPath = r.clipPath
        r2.clipPosition = r.clipPosition
        r2.clipProzente = r.clipProzente

        Return r2

    End Function

    ''' <summary>
    ''' Draws the frame onto p_gr in three steps: first its sub-object by type, then, for the frame
    ''' keyed "Hintergrund", the grid and margin lines of the displayed page, and finally the
    ''' background, outline and handles onto anzeige.Graphics. It returns nothing. gezeichnet is set
    ''' before the sichtbar test, so even a hidden frame passed in counts as drawn.
    ''' </summary>
    Function paint(ByVal p_gr As Graphics)

        gezeichnet = True
        ' This local rectangle hides the field of the same name. It starts at 0,0 and takes the
        ' page's size, so the clip covers the whole page rather than the frame.
        Dim rect1 As RectangleF
        Dim gr As Drawing2D.GraphicsPath
        Dim reg As Region
        If sichtbar = True Then
            p_gr.ResetClip()
            Dim bid As Integer
            bid = idSeite
            ' Page numbers below 0 or above ClassSeite.count fall back to page 0 for the clip
            ' size.
            If bid < 0 Or bid > ClassSeite.count Then bid = 0
            rect1.Width = seite(bid).breite
            rect1.Height = seite(bid).höhe
            ' A clip is set only when a document exists. If karteRund is set on dokument(1), the
            ' clip is the ellipse inside the page rectangle; otherwise it is the rectangle itself.
            If ClassDokument.count > 0 Then
                If dokument(1).karteRund = True Then
                    gr = New Drawing2D.GraphicsPath
                    gr.AddEllipse(rect1)
                    reg = New Region
                    p_gr.SetClip(gr)
                    reg.Dispose()
                    gr.Dispose()
                Else
                    p_gr.SetClip(rect1)
                End If
            End If

            ' Each sub-object is found by this frame's id; Gruppe frames draw nothing of their own
            ' here.
            Select Case typ
                Case MyRahmentyp.Form
                    formen(formen(0).getIndex(id)).paint(p_gr)
                Case MyRahmentyp.Schrift
                    ' When drehung90 is 90 or 270, width and height are swapped while the text
                    ' object paints and swapped back afterwards. Both swaps go through the
                    ' setters, so while proportional is False the ratio is recomputed each time: a
                    ' 40 by 10 frame has proportion 4, has 0.25 during the paint and 4 again after
                    ' it.
                    If schrift(schrift(0).getIndex(id)).drehung90 = 90 Or _
                        schrift(schrift(0).getIndex(id)).drehung90 = 270 Then
                        Dim merk_breit As Single
                        merk_breit = breite
                        breite = höhe
                        höhe = merk_breit
                    End If
                    schrift(schrift(0).getIndex(id)).paint(p_gr)
                    If schrift(schrift(0).getIndex(id)).drehung90 = 90 Or _
                        schrift(schrift(0).getIndex(id)).drehung90 = 270 Then
                        Dim merk_breit As Single
                        merk_breit = breite
                        breite = höhe
                        höhe = merk_breit
                    End If

                Case MyRahmentyp.Kalender
                    kalender(kalender(0).getIndex(id)).paint(p_gr)
                Case MyRahmentyp.RTF
                    rtf(rtf(0).getIndex(id)).paint(p_gr)

            End Select

            ' The page clip is cleared before the guides and decorations are drawn.
            p_gr.ResetClip()

            ' Only the frame keyed "Hintergrund" draws guides, and never while printing. The
            ' guides follow the page shown in anzeige, not this frame's idSeite.
            If key = "Hintergrund" And prg.drucken = False Then
                Dim rasterStift As New Pen(Color.DarkGray)
                rasterStift.Width = 0.1
                rasterStift.DashStyle = Drawing2D.DashStyle.Dash
                Dim idx As Integer
                Dim idxS As Single
                If prg.RasterlinienAnzeigen = True Then
                    ' With prg.inch set, the grid step is multiplied by 2.54 and the loop runs in
                    ' Single steps: a step of 0.5 gives lines at 1.27, 2.54, 3.81 and so on up to
                    ' the page size. Otherwise the loop counter is an Integer, so lines fall on
                    ' whole units.
                    If prg.inch = True Then
                        For idxS = prg.rasterLinieX * 2.54 To seite(anzeige.Seiten_id).breite Step prg.rasterLinieX * 2.54
                            p_gr.DrawLine(rasterStift, idxS, 0, idxS, seite(anzeige.Seiten_id).höhe)
                        Next
                        For idxS = prg.rasterLinieY * 2.54 To seite(anzeige.Seiten_id).höhe Step prg.rasterLinieY * 2.54
                            p_gr.DrawLine(rasterStift, 0, idxS, seite(anzeige.Seiten_id).breite, idxS)
                        Next
                    Else
                        For idx = prg.rasterLinieX To seite(anzeige.Seiten_id).breite Step prg.rasterLinieX
                            p_gr.DrawLine(rasterStift, idx, 0, idx, seite(anzeige.Seiten_id).höhe)
                        Next
                        For idx = prg.rasterLinieY To seite(anzeige.Seiten_id).höhe Step prg.rasterLinieY
                            p_gr.DrawLine(rasterStift, 0, idx, seite(anzeige.Seiten_id).breite, idx)
                        Next
                    End If
                End If
                ' The same dashed pen, now black, draws each margin whose size is above 0. A page
                ' 210 wide with randrechts 20 gets its right margin line at 190.
                rasterStift.Color = Color.Black
                If seite(anzeige.Seiten_id).randlinks > 0 Then
                    p_gr.DrawLine(rasterStift, seite(anzeige.Seiten_id).randlinks, 0, seite(anzeige.Seiten_id).randlinks, seite(anzeige.Seiten_id).höhe)
                End If
                If seite(anzeige.Seiten_id).randoben > 0 Then
                    p_gr.DrawLine(rasterStift, 0, seite(anzeige.Seiten_id).randoben, seite(anzeige.Seiten_id).breite, seite(anzeige.Seiten_id).randoben)
                End If
                If seite(anzeige.Seiten_id).randrechts > 0 Then
                    p_gr.DrawLine(rasterStift, seite(anzeige.Seiten_id).breite - seite(anzeige.Seiten_id).randrechts, 0, seite(anzeige.Seiten_id).breite - seite(anzeige.Seiten_id).randrechts, seite(anzeige.Seiten_id).höhe)
                End If
                If seite(anzeige.Seiten_id).randunten > 0 Then
                    p_gr.DrawLine(rasterStift, 0, seite(anzeige.Seiten_id).höhe - seite(anzeige.Seiten_id).randunten, seite(anzeige.Seiten_id).breite, seite(anzeige.Seiten_id).höhe - seite(anzeige.Seiten_id).randunten)
                End If
                rasterStift.Dispose()
            End If

            ' These decorations go to anzeige.Graphics rather than to p_gr, and are skipped while
            ' printing or when sichtbar_rahmen is off.
            If sichtbar_rahmen = True And prg.drucken = False Then
                ' A colour built by Color.FromArgb, as load does, is never Empty, so loaded frames
                ' always reach the fill; an ARGB value of 0 gives a fully transparent brush.
                If color_back.IsEmpty = False Then
                    Dim bb As New SolidBrush(color_back)
                    anzeige.Graphics.FillRectangle(bb, x, y, breite, höhe)
                    bb.Dispose()
                End If
                ' The outline appears for selected frames, or for all frames when
                ' prg.RahmenAlleAnzeigen is set.
                If selektiert = True Or prg.RahmenAlleAnzeigen = True Then
                    Dim collar As New Pen(design.Ziehrahmen_farbe)
                    collar.Width = design.Ziehrahmen_breite
                    anzeige.Graphics.DrawRectangle(collar, x, y, breite, höhe)
                    collar.Dispose()
                End If
                ' Handle size is Ziehpunkt_größe divided by anzeige.Zoom, so a size of 8 at zoom 2
                ' gives 4 units. Four corner handles are always drawn; the four edge-centre
                ' handles only when the frame is not proportional, which matches the zones click
                ' tests.
                If selektiert = True And vergrößerbar = True Then
                    Dim balken As New SolidBrush(design.Ziehpunkt_farbe)
                    If verschiebbar = False Then balken.Color = Color.LightGray
                    Dim s As Single
                    s = design.Ziehpunkt_größe / anzeige.Zoom
                    anzeige.Graphics.FillRectangle(balken, x, y, s, s)
                    anzeige.Graphics.FillRectangle(balken, x + breite - s, y, s, s)
                    anzeige.Graphics.FillRectangle(balken, x, y + höhe - s, s, s)
                    anzeige.Graphics.FillRectangle(balken, x + breite - s, y + höhe - s, s, s)
                    If proportional = False Then
                        anzeige.Graphics.FillRectangle(balken, x, y + höhe / 2 - s / 2, s, s)
                        anzeige.Graphics.FillRectangle(balken, x + breite - s, y + höhe / 2 - s / 2, s, s)
                        anzeige.Graphics.FillRectangle(balken, x + breite / 2 - s / 2, y, s, s)
                        anzeige.Graphics.FillRectangle(balken, x + breite / 2 - s / 2, y + höhe - s, s, s)
                    End If
                    balken.Dispose()
                End If
            End If
        End If
    End Function


    ''' <summary>
    ''' Snaps the position to the active grid, and the size too when the frame is not proportional.
    ''' It then keeps the frame partly on its page, enforces a minimum size of 3 units, fits
    ''' proportional frames to their ratio and finally stores the new ratio. In this class it runs
    ''' from add and from verschiebeRahmen, and it returns nothing.
    ''' </summary>
    Function raster()

        If prg.AusrichtenRasterlinien = True Then
            ' Values are multiplied by 100 and cut to Long before the integer division, so two
            ' decimals take part, and \ truncates toward zero. Example with rasterLinieX 5 and
            ' InchWert 1: x 27.3 gives 2730 \ 500 = 5 and so 25, while x -7.3 gives -1 and so -5.
            ' The divisor must not round to 0, or the Long division throws.
            x = (CLng(x * 100) \ CLng(prg.rasterLinieX * 100 * prg.InchWert)) * prg.rasterLinieX * prg.InchWert
            y = (CLng(y * 100) \ CLng(prg.rasterLinieY * 100 * prg.InchWert)) * prg.rasterLinieY * prg.InchWert
            If proportional = False Then
                breite = (CLng(breite * 100) \ CLng(prg.rasterLinieX * 100 * prg.InchWert)) * prg.rasterLinieX * prg.InchWert
                höhe = (CLng(höhe * 100) \ CLng(prg.rasterLinieY * 100 * prg.InchWert)) * prg.rasterLinieY * prg.InchWert
                ' A side shorter than one grid step would snap to 0, so it is set to one step
                ' instead: width 3 with step 5 gives 300 \ 500 = 0 and becomes 5.
                If breite = 0 Then breite = prg.rasterLinieX * prg.InchWert
                If höhe = 0 Then höhe = prg.rasterLinieY * prg.InchWert
            End If

        ElseIf prg.AusrichtenMMRaster = True Then
            ' Same snapping against the display grid anzeige.rasterX and anzeige.rasterY. Here a
            ' side that snaps to 0 is caught by the 3-unit minimum below.
            x = (CLng(x * 100) \ CLng(anzeige.rasterX * 100 * prg.InchWert)) * anzeige.rasterX * prg.InchWert
            y = (CLng(y * 100) \ CLng(anzeige.rasterY * 100 * prg.InchWert)) * anzeige.rasterY * prg.InchWert
            If proportional = False Then
                breite = (CLng(breite * 100) \ CLng(anzeige.rasterX * 100 * prg.InchWert)) * anzeige.rasterX * prg.InchWert
                höhe = (CLng(höhe * 100) \ CLng(anzeige.rasterY * 100 * prg.InchWert)) * anzeige.rasterY * prg.InchWert
            End If
        End If

        ' At least 3 units of the frame stay right of and below the page's top-left corner. A
        ' frame 20 wide at x -30 has its right edge at -10, so x becomes -17 and the right edge 3.
        ' These tests use the size from before the minimum below is applied.
        If x + breite < 3 Then x = -breite + 3
        If y + höhe < 3 Then y = -höhe + 3
        If breite < 3 Then breite = 3
        If höhe < 3 Then höhe = 3

        ' The left and top edges may lie no further than 5 units before the page's right and
        ' bottom edges, measured on seite(idSeite), so idSeite must name a valid page here.
        If x > seite(idSeite).breite - 5 Then x = seite(idSeite).breite - 5
        If y > seite(idSeite).höhe - 5 Then y = seite(idSeite).höhe - 5

        ' A proportional frame keeps its ratio by shrinking whichever side is too large. With
        ' proportion 2, a 30 by 20 frame has a ratio of 1.5, which is below 2, so its height
        ' becomes 15.
        If proportional = True Then
            If breite / höhe < proportion Then
                höhe = breite / proportion
            End If
            If breite / höhe > proportion Then
                breite = höhe * proportion
            End If
        End If

        ' Stored last, so proportion matches the final sides; because of the 3-unit minimum above,
        ' the height is never 0 at this point.
        proportion = breite / höhe

    End Function

    ''' <summary>
    ''' The ratio step of raster on its own, without snapping, page limits or a minimum size.
    ''' </summary>
    Sub proportionalisiere()
        If proportional = True Then
            If breite / höhe < proportion Then
                höhe = breite / proportion
            End If
            If breite / höhe > proportion Then
                breite = höhe * proportion
            End If
        End If

        proportion = breite / höhe

    End Sub

    ''' <summary>
    ''' Deselects every frame, clears rahmen_select, schriftSelect and formSelect, and sets index to
    ''' 0, which resets the Form and Schrift sub-indexes. It then shows the start tab. rahmen_select
    ''' is cleared here because the index setter leaves it unchanged for 0.
    ''' </summary>
    Sub selektierenAlleAus()

        Dim idx As Integer
        If count > 0 Then
            For idx = 1 To count
                rahmen(idx).selektiert = False
            Next
        End If

        rahmen_select = Nothing
        schriftSelect = Nothing
        formSelect = Nothing

        index = 0

        tab.TabPageStatusÄndern(ClassTabPage.MyTabpage.Startinfo)


    End Sub

    ''' <summary>
    ''' Slot of this frame's sub-object in formen or schrift, found by id, and 0 for every other
    ''' type. optionen reads the sub-object's settings through it.
    ''' </summary>
    Function idObj() As Integer

        Select Case typ
            Case MyRahmentyp.Form
                Return formen(0).getIndex(id)
            Case MyRahmentyp.Schrift
                Return schrift(0).getIndex(id)
            Case Else
                Return 0
        End Select

    End Function

    ''' <summary>
    ''' This method and the three after it pass the id of every selected frame to the matching
    ''' method of that frame's page, one frame at a time in array order.
    ''' </summary>
    Sub bringToFront()
        Dim idx As Integer
        For idx = 1 To count
            If rahmen(idx).selektiert = True Then
                seite(rahmen(idx).idSeite).rahmenBringToFront(rahmen(idx).id)
            End If
        Next
    End Sub

    Sub bringToBack()
        Dim idx As Integer
        For idx = 1 To count
            If rahmen(idx).selektiert = True Then
                seite(rahmen(idx).idSeite).rahmenBringToBack(rahmen(idx).id)
            End If
        Next
    End Sub

    Sub bringBackward()
        Dim idx As Integer
        For idx = 1 To count
            If rahmen(idx).selektiert = True Then
                seite(rahmen(idx).idSeite).rahmenBringBackward(rahmen(idx).id)
            End If
        Next
    End Sub

    Sub bringForward()
        Dim idx As Integer
        For idx = 1 To count
            If rahmen(idx).selektiert = True Then
                seite(rahmen(idx).idSeite).rahmenBringForward(rahmen(idx).id)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies a drag of xdiff, ydiff to every selected frame. Eckpunkt names the handle: 1
    ''' top-left, 2 top edge, 3 top-right, 4 right edge, 5 bottom-right, 6 bottom edge, 7
    ''' bottom-left, 8 left edge and 9 the whole frame. Other values change nothing, though the undo
    ''' entry and the snapping still happen. Moving a left or top edge shifts the origin and shrinks
    ''' the size by the same amount, so the opposite edge stays where it is.
    ''' </summary>
    Sub verschiebeRahmen(ByVal xdiff As Single, ByVal ydiff As Single, ByVal Eckpunkt As Integer)
        Dim idx, idx2 As Integer
        For idx = 1 To count
            With rahmen(idx)
                If .selektiert = True Then
                    ' The undo entry is recorded before the change, one entry per selected frame.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(idx).id, 0, 0)
                    Select Case Eckpunkt
                        ' Example: a 40 by 30 frame at 10,10 dragged by 5,3 on handle 1 becomes 35
                        ' by 27 at 15,13, keeping its bottom-right corner at 50,40 before
                        ' snapping.
                        Case 1
                            .x += xdiff
                            .y += ydiff
                            .breite -= xdiff
                            .höhe -= ydiff
                        Case 2
                            .y += ydiff
                            .höhe -= ydiff
                        Case 3
                            .y += ydiff
                            .breite += xdiff
                            .höhe -= ydiff
                        Case 4
                            .breite += xdiff
                        Case 5
                            .breite += xdiff
                            .höhe += ydiff
                        Case 6
                            .höhe += ydiff
                        Case 7
                            .x += xdiff
                            .höhe += ydiff
                            .breite -= xdiff
                        Case 8
                            .x += xdiff
                            .breite -= xdiff
                        Case 9
                            .x += xdiff
                            .y += ydiff
                    End Select

                    ' Every drag ends in raster, so the frame ends up on the grid, within the page
                    ' limits and at its ratio.
                    .raster()
                    ' For any handle other than 9 the size may have changed, so the Form or
                    ' Schrift sub-object's imageDisponse is called; a pure move skips this call.
                    If Eckpunkt <> 9 Then
                        If .typ = ClassRahmen.MyRahmentyp.Form Then
                            formen(formen(0).getIndex(.id)).imageDisponse()
                        ElseIf .typ = ClassRahmen.MyRahmentyp.Schrift Then
                            schrift(schrift(0).getIndex(.id)).imageDisponse()
                        End If
                    End If

                End If
            End With
        Next

    End Sub

    ''' <summary>
    ''' Handles a click at x, y. Starting at suche and wrapping round the array, it selects the
    ''' first frame that is drawn, selectable and visible and whose box holds the point, and makes
    ''' it current. Unless strg is held, hitting a frame that was not yet selected deselects all the
    ''' others. It then sets the cursor from the selected frames under the point. steuerung_rahmen
    ''' ends at 9, the code verschiebeRahmen uses for a whole-frame move, when a new frame was
    ''' picked without strg, and at -1 when nothing was hit.
    ''' </summary>
    Sub click(ByVal x As Double, ByVal y As Double, ByVal strg As Boolean)

        Dim idx, start As Integer
        Dim s As Single
        Dim rahmen2 As ClassRahmen
        Dim abbruch As Boolean

        If count > 0 Then

            ' Handle size in the same units as in paint.
            s = design.Ziehpunkt_größe / anzeige.Zoom
            formmain.PictureBoxAnzeige.Cursor = Cursors.Default

            ' Nothing is tested when the displayed page has no frames. The search itself still
            ' runs over all frames in the array and relies on gezeichnet to skip frames that were
            ' not painted.
            If seite(anzeige.Seiten_id).rahmenAnzahl > 0 Then

                Dim steu_rahm As Boolean = True
                Dim steu_obj As Boolean = True

                ' suche is reset to 1 when it is 0 or points past the last frame, as it can after
                ' deletions.
                If suche > count Or suche = 0 Then suche = 1
                start = suche
                ' Setting index to 0 first clears the current frame, so index stays 0 if nothing
                ' is hit.
                index = 0
                ' The loop stops at the first hit, and suche is not advanced then, so the next
                ' click starts at the same frame. Without a hit it wraps: with count 3 and a start
                ' of 2 it tests 2, 3 and 1, sets abbruch on returning to 2, tests 2 once more and
                ' then exits.
                Do
                    rahmen2 = rahmen(suche)
                    If rahmen2.gezeichnet = True Then
                        ' The bounds are inclusive, so a point on the edge counts as inside.
                        If x >= rahmen2.x And y >= rahmen2.y And x <= rahmen2.x2 And y <= rahmen2.y2 And rahmen2.seleketierbar = True And rahmen2.sichtbar = True Then
                            steu_obj = False
                            ' steu_rahm turns False when the hit frame was already selected, so
                            ' the rest of the selection is kept below.
                            If rahmen2.selektiert = True Then
                                steu_rahm = False
                            End If
                            rahmen2.selektiert = True
                            index = suche
                            Exit Do
                        End If
                    End If
                    suche += 1
                    If suche > count Then suche = 1
                    If abbruch = True Then Exit Do
                    If suche = start Then abbruch = True
                Loop


                ' clickNeuerRahmen is cleared unless the hit frame was already selected; it is
                ' also cleared when nothing was hit.
                If steu_rahm = True Then
                    prg.clickNeuerRahmen = False
                End If
                ' With nothing hit, index is 0, so every frame is deselected here, and the 9 is
                ' replaced by -1 further down.
                If strg = False And steu_rahm = True Then
                    For idx = 1 To count
                        If index <> idx Then
                            rahmen(idx).selektiert = False
                        End If
                    Next
                    steuerung_rahmen = 9
                End If
                ' Cursor update: for each selected, visible frame under the point, the cursor
                ' becomes Hand if the frame is movable, then a resize arrow over a handle. Corner
                ' zones are s by s. Edge-centre zones reach s to each side of the middle and are
                ' tested only for frames that are not proportional, just as paint draws those
                ' handles only then. A later frame in the array overrides the cursor set for an
                ' earlier one.
                For idx = 1 To count
                    rahmen2 = rahmen(idx)
                    If rahmen2.selektiert = True And rahmen2.sichtbar = True Then

                        If x >= rahmen(idx).x And y >= rahmen(idx).y And x <= rahmen(idx).x2 And y <= rahmen(idx).y2 Then
                            If rahmen2.verschiebbar Then
                                formmain.PictureBoxAnzeige.Cursor = Cursors.Hand
                            End If
                            If rahmen2.vergrößerbar = True Then
                                ' The top-left and bottom-right corners get the NWSE arrow and the
                                ' other two corners the NESW arrow; the left and right centres get
                                ' SizeWE, the top and bottom centres SizeNS.
                                If x >= rahmen2.x And y >= rahmen2.y And x <= rahmen2.x + s And y <= rahmen2.y + s Then
                                    formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNWSE
                                ElseIf x >= rahmen2.x2 - s And y >= rahmen2.y And x <= rahmen2.x2 And y <= rahmen2.y + s Then
                                    formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNESW
                                ElseIf x >= rahmen2.x2 - s And y >= rahmen2.y2 - s And x <= rahmen2.x2 And y <= rahmen2.y2 Then
                                    formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNWSE
                                ElseIf x >= rahmen2.x And y >= rahmen2.y2 - s And x <= rahmen2.x + s And y <= rahmen2.y2 Then
                                    formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNESW
                                ElseIf rahmen2.proportional = False Then
                                    If x >= rahmen2.x And y >= rahmen2.y + rahmen2.höhe / 2 - s And x <= rahmen2.x + s And y <= rahmen2.y + rahmen2.höhe / 2 + s Then
                                        formmain.PictureBoxAnzeige.Cursor = Cursors.SizeWE
                                    ElseIf x >= rahmen2.x + rahmen2.breite / 2 - s And y >= rahmen2.y And x <= rahmen2.x + rahmen2.breite / 2 + s And y <= rahmen2.y + s Then
                                        formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNS
                                    ElseIf x >= rahmen2.x2 - s And y >= rahmen2.y + rahmen2.höhe / 2 - s And x <= rahmen2.x2 And y <= rahmen2.y + rahmen2.höhe / 2 + s Then
                                        formmain.PictureBoxAnzeige.Cursor = Cursors.SizeWE
                                    ElseIf x >= rahmen2.x + rahmen2.breite / 2 - s And y >= rahmen2.y2 - s And x <= rahmen2.x + rahmen2.breite / 2 + s And y <= rahmen2.y2 Then
                                        formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNS
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
                If steu_obj = True Then
                    ' -1 marks a click on empty space.
                    steuerung_rahmen = -1
                End If
            End If
        End If

        ' With no frame current, the start tab is shown.
        If index = 0 Then
            tab.TabPageStatusÄndern(ClassTabPage.MyTabpage.Startinfo)
        Else
        End If

    End Sub

    ''' <summary>
    ''' Rubber-band selection. Without strg, everything is deselected first; then each selectable,
    ''' visible frame on the page whose box overlaps rec is selected. Frames are visited from the
    ''' last entry of the page list to the first, so index ends on the overlapping frame nearest the
    ''' start of the list.
    ''' </summary>
    Sub click(ByVal rec As RectangleF, ByVal strg As Boolean)

        Dim idx As Integer

        If strg = False Then
            ' Called through rahmen(0); it resets index and rahmen_select, so index stays 0 unless
            ' a frame is selected below.
            rahmen(0).selektierenAlleAus()
        End If

        If count > 0 Then
            formmain.PictureBoxAnzeige.Cursor = Cursors.Default

            If seite(anzeige.Seiten_id).rahmenAnzahl > 0 Then

                Dim steu_rahm As Boolean = True
                Dim steu_obj As Boolean = True

                For idx = seite(anzeige.Seiten_id).rahmenAnzahl To 1 Step -1
                    ' Each entry of the page list is an id, which getIndex turns into a slot.
                    With rahmen(rahmen(0).getIndex(seite(ClassSeite.index)(idx)))
                        ' Interval overlap on each axis: either rec starts inside the frame or the
                        ' frame starts inside rec. Example: a frame spanning x 10 to 30 overlaps
                        ' rec 25 to 40, because 25 lies in 10..30; it does not overlap rec 35 to
                        ' 40, because neither start lies in the other range.
                        If (.x <= rec.X And .x2 >= rec.X) Or (.x >= rec.X And .x <= rec.Right) Then
                            If (.y <= rec.Y And .y2 >= rec.Y) Or (.y >= rec.Y And .y <= rec.Bottom) Then
                                If (.seleketierbar = True And .sichtbar = True) Then
                                    ' Every overlapping frame is selected, so several can be
                                    ' picked at once; at the second one, the selektiert setter
                                    ' turns on multiSelect and the group menu items.
                                    .selektiert = True
                                    selektiertRahmen = True
                                    index = rahmen(0).getIndex(.id)
                                End If
                            End If
                        End If
                    End With
                Next
            End If
        End If

        If index = 0 Then
            tab.TabPageStatusÄndern(ClassTabPage.MyTabpage.Startinfo)
        Else
        End If

    End Sub

    ''' <summary>
    ''' Deletes all frames and their sub-objects. Slot 0 gets a new spare instance, so calls through
    ''' rahmen(0) keep working; it is also the current frame, so nothing points at a deleted one.
    ''' </summary>
    Sub clear()
        ' The sub-object lists are cleared first through their slot-0 instances, before the frames
        ' that refer to them are dropped.
        schrift(0).clear()
        formen(0).clear()
        kalender(0).clear()
        rtf(0).clear()
        count = 0
        ReDim rahmen(count)
        rahmen(count) = New ClassRahmen
        ' index 0 resets the Form and Schrift sub-indexes; rahmen_select is then set explicitly
        ' because the setter leaves it unchanged for 0.
        index = 0
        rahmen_select = rahmen(0)
    End Sub

#End Region

    '******************************************************************
    '*  Public Sub (save & load)
    '******************************************************************
#Region "Public Sub (load, save)"

    ''' <summary>
    ''' Writes this frame as a fixed sequence of values to file number 1, which the caller must have
    ''' opened for output. load reads the same sequence, so both methods must list the fields in the
    ''' same order. Colours are written as ARGB integers.
    ''' </summary>
    Sub save()

        Dim s As Single = 0

        WriteLine(1, breite)
        WriteLine(1, clip)
        WriteLine(1, color_back.ToArgb)
        WriteLine(1, color_rahmen.ToArgb)
        WriteLine(1, gezeichnet)
        WriteLine(1, höhe)
        WriteLine(1, id)
        WriteLine(1, idGruppenRahmen)
        WriteLine(1, idSeite)
        WriteLine(1, löschbar)
        WriteLine(1, proportion)
        WriteLine(1, proportional)
        WriteLine(1, rahmen_stärke)
        WriteLine(1, sichtbar)
        WriteLine(1, sichtbar_rahmen)
        ' suche is shared, so every frame writes the same current value.
        WriteLine(1, suche)
        WriteLine(1, typ)
        WriteLine(1, vergrößerbar)
        WriteLine(1, verschiebbar)
        WriteLine(1, x)
        ' x2 and y2 follow x and y; on loading, their setters move the frame to the saved edges
        ' without changing its size.
        WriteLine(1, x2)
        WriteLine(1, y)
        WriteLine(1, y2)
        WriteLine(1, verformung)
        WriteLine(1, verformungStärke)
        WriteLine(1, effekteSichtbar)
        WriteLine(1, transparenz)
        WriteLine(1, key)
        WriteLine(1, seleketierbar)
        WriteLine(1, dataDatenbankfile)
        WriteLine(1, dataTabelle)
        WriteLine(1, dataSpalte)
        WriteLine(1, dataZeile)
        WriteLine(1, clipPath)
        WriteLine(1, clipPosition)
        WriteLine(1, clipProzente)
        ' Thirty filler values follow, ten empty strings, ten zero Singles and ten False values,
        ' which load reads into throwaway variables. The number of values per frame must stay
        ' equal in both methods, or every later frame in the file is read out of step.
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
        WriteLine(1, s)
        WriteLine(1, s)
        WriteLine(1, s)
        WriteLine(1, s)
        WriteLine(1, s)
        WriteLine(1, s)
        WriteLine(1, s)
        WriteLine(1, s)
        WriteLine(1, s)
        WriteLine(1, s)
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

    End Sub

    ''' <summary>
    ''' Reads this frame from file number 1 in exactly the order save wrote it. The caller must have
    ''' opened the file for input, with the read position at this frame's first value.
    ''' </summary>
    Sub load()

        Dim farb As Integer
        Dim strWert As String
        Dim bool As Boolean

        ' breite and höhe go through their setters, which overwrite proportion; the saved ratio
        ' read a few values later replaces that result.
        Input(1, breite)
        Input(1, clip)
        ' Colours come back from their ARGB values through Color.FromArgb, so a colour saved while
        ' Empty returns as transparent black and no longer counts as Empty in paint.
        Input(1, farb) : color_back = Color.FromArgb(farb)
        Input(1, farb) : color_rahmen = Color.FromArgb(farb)
        Input(1, gezeichnet)
        Input(1, höhe)
        Input(1, id)
        Input(1, idGruppenRahmen)
        Input(1, idSeite)
        Input(1, löschbar)
        Input(1, proportion)
        Input(1, proportional)
        Input(1, rahmen_stärke)
        ' Reading sichtbar runs its setter, so for each loaded frame the first calendar, if one
        ' exists, is asked to redraw.
        Input(1, sichtbar)
        Input(1, sichtbar_rahmen)
        ' The shared suche ends up holding the value stored with the last frame loaded.
        Input(1, suche)
        Input(1, typ)
        Input(1, vergrößerbar)
        Input(1, verschiebbar)
        Input(1, x)
        Input(1, x2)
        Input(1, y)
        Input(1, y2)
        Input(1, verformung)
        Input(1, verformungStärke)
        Input(1, effekteSichtbar)
        Input(1, transparenz)
        Input(1, key)
        Input(1, seleketierbar)
        Input(1, dataDatenbankfile)
        Input(1, dataTabelle)
        Input(1, dataSpalte)
        Input(1, dataZeile)
        Input(1, clipPath)
        Input(1, clipPosition)
        Input(1, clipProzente)
        ' Filler values matching those save writes; the Singles are read into the Integer farb,
        ' and all of them are discarded.
        Input(1, strWert)
        Input(1, strWert)
        Input(1, strWert)
        Input(1, strWert)
        Input(1, strWert)
        Input(1, strWert)
        Input(1, strWert)
        Input(1, strWert)
        Input(1, strWert)
        Input(1, strWert)
        Input(1, farb)
        Input(1, farb)
        Input(1, farb)
        Input(1, farb)
        Input(1, farb)
        Input(1, farb)
        Input(1, farb)
        Input(1, farb)
        Input(1, farb)
        Input(1, farb)
        Input(1, bool)
        Input(1, bool)
        Input(1, bool)
        Input(1, bool)
        Input(1, bool)
        Input(1, bool)
        Input(1, bool)
        Input(1, bool)
        Input(1, bool)
        Input(1, bool)

    End Sub

#End Region

    '******************************************************************
    '*  Public Sub (Options)
    '******************************************************************
#Region "Public Sub (Options)"

    ''' <summary>
    ''' Fills the forms from the selected frame; -1 means that no id is given.
    ''' </summary>
    Sub optionen()
        optionen(-1)
    End Sub

    ''' <summary>
    ''' Fills the main form and the forms formColor, formSchatten, formRahmen, formSchrift and the
    ''' calendar forms from one frame. That frame is the one with the given id when id is above 0,
    ''' and otherwise the last selected frame in array order. prg.optionenSetzen is True for the
    ''' whole run and is set back to False even after an error, because exceptions are caught and
    ''' logged inside. Nothing is filled when no frame is current.
    ''' </summary>
    Sub optionen(ByVal id As Integer)

        Dim idx, idx2, formenindex As Integer
        Dim mergeskalieren As Integer
        Dim kal As ClassKalender

        Try

            prg.optionenSetzen = True

            Dim einsRahmen1 As Boolean = False

            'Selekition
            Dim rahm As ClassRahmen

            ' An id sets index, and through it rahmen_select, directly. Without an id, every
            ' selected frame is visited and the last one becomes current; if none is selected,
            ' index keeps its previous value.
            If id > 0 Then
                index = rahmen(0).getIndex(id)
                rahmen_select = rahmen(rahmen(0).getIndex(id))
            Else
                For idx = 1 To count
                    rahm = rahmen(idx)
                    If rahm.selektiert = True Then
                        If formenindex > 0 Then
                            einsRahmen1 = True
                            ClassForm.index = 0
                        Else
                            ClassForm.index = rahmen(idx).idObj()
                        End If
                        index = idx
                        rahmen_select = rahmen(idx)
                    End If
                Next
            End If

            If index > 0 Then
                rahm = rahmen_select

                formColor.PictureBoxFüllungFarbe1.BorderStyle = BorderStyle.FixedSingle
                ' The clip percentage goes straight to a trackbar and must lie within its range; a
                ' value out of range throws, and the Catch below ends the filling.
                formmain.TrackBarClipping.Value = rahm.clipProzente

                'Breite/Höhe
                If rahm.idGruppenRahmen > 0 Then
                    ' Frames with idGruppenRahmen above 0 take their limits from the current page,
                    ' all others from their own page idSeite.
                    mergeskalieren = seite(ClassSeite.index).breite
                Else
                    mergeskalieren = seite(rahm.idSeite).breite
                End If
                ' Maximum is raised to the frame's own value when that is larger, so assigning
                ' Value cannot exceed it: a frame 250 wide on a page 210 wide gets a maximum of
                ' 250. Maximum must be set before Value, because NumericUpDown rejects a Value
                ' above Maximum.
                formmain.NumericUpDownRahmenBreite.Maximum = Math.Max(rahm.breite, mergeskalieren)
                formmain.NumericUpDownRahmenBreite.Value = rahm.breite
                If rahm.idGruppenRahmen > 0 Then
                    mergeskalieren = seite(ClassSeite.index).höhe
                Else
                    mergeskalieren = seite(rahm.idSeite).höhe
                End If
                formmain.NumericUpDownRahmenHöhe.Maximum = Math.Max(rahm.höhe, mergeskalieren)
                formmain.NumericUpDownRahmenHöhe.Value = rahm.höhe
                ' The position limits are the page size minus 4.
                If rahm.idGruppenRahmen > 0 Then
                    mergeskalieren = seite(ClassSeite.index).breite - 4
                Else
                    mergeskalieren = seite(rahm.idSeite).breite - 4
                End If
                formmain.NumericUpDownRahmenLinks.Maximum = Math.Max(rahm.x, mergeskalieren)
                formmain.NumericUpDownRahmenLinks.Value = rahm.x
                If rahm.idGruppenRahmen > 0 Then
                    mergeskalieren = seite(ClassSeite.index).höhe - 4
                Else
                    mergeskalieren = seite(rahm.idSeite).höhe - 4
                End If
                formmain.NumericUpDownRahmenOben.Maximum = Math.Max(rahm.y, mergeskalieren)
                formmain.NumericUpDownRahmenOben.Value = rahm.y

                If rahm.proportional = True Then
                    formmain.CheckBoxProportional.Checked = True
                Else
                    formmain.CheckBoxProportional.Checked = False
                End If

                If rahm.löschbar = True Then
                    formmain.CheckBoxLöschbar.Checked = True
                Else
                    formmain.CheckBoxLöschbar.Checked = False
                End If

                ' This check box is inverted: it is checked when the frame is not verschiebbar.
                If rahm.verschiebbar = True Then
                    formmain.CheckBoxVerschiebbar.Checked = False
                Else
                    formmain.CheckBoxVerschiebbar.Checked = True
                End If

                If rahm.effekteSichtbar = True Then
                    formmain.CheckBoxEffekte.Checked = True
                Else
                    formmain.CheckBoxEffekte.Checked = False
                End If

                formmain.TrackBarTransparenz.Value = rahm.transparenz

                ' Text frame: the text tab is shown only while the main form is enabled, every
                ' font and effect button is enabled, and the controls then mirror the settings of
                ' the schrift sub-object found through idObj.
                If rahm.typ = ClassRahmen.MyRahmentyp.Schrift Then

                    If formmain.Enabled = True Then
                        tab.TabPageStatusÄndern(ClassTabPage.MyTabpage.Schrift)
                    End If

                    formColor.CheckBoxImageCenter.Visible = False
                    formmain.PanelToobar2.Enabled = True
                    formmain.ComboBoxToolbarFontname.Enabled = True
                    formmain.ComboBoxToolbarFontgröße.Enabled = True
                    formmain.ToolBarButtonFontBig.Enabled = True
                    formmain.ToolBarButtonFontSmall.Enabled = True
                    formmain.ToolBarButtonFontBold.Enabled = True
                    formmain.ToolBarButtonFontItalic.Enabled = True
                    formmain.ToolBarButtonFontUnterline.Enabled = True
                    formmain.ToolBarButtonFontStretch.Enabled = True
                    formmain.ToolBarButtonFontLeft.Enabled = True
                    formmain.ToolBarButtonFontCenter.Enabled = True
                    formmain.ToolBarButtonFontRight.Enabled = True
                    formmain.ToolBarButtonFontTop.Enabled = True
                    formmain.ToolBarButtonFontCenterV.Enabled = True
                    formmain.ToolBarButtonFontBotton.Enabled = True
                    formmain.ToolBarButtonColor.Enabled = True
                    formmain.ToolBarButtonShadow.Enabled = True
                    formmain.ToolBarButtonFrame.Enabled = True
                    formmain.ToolBarButtonRotateLeft.Enabled = True
                    formmain.ToolBarButtonRotateRight.Enabled = True

                    formmain.ComboBoxToolbarFontname.Text = schrift(rahm.idObj()).fontName
                    formmain.ComboBoxToolbarFontgröße.Text = schrift(rahm.idObj()).Size
                    formmain.ToolBarButtonFontBold.Pushed = schrift(rahm.idObj()).Bold
                    formmain.ToolBarButtonFontItalic.Pushed = schrift(rahm.idObj()).Italic
                    formmain.ToolBarButtonFontUnterline.Pushed = schrift(rahm.idObj()).Underline
                    formmain.ToolBarButtonFontStretch.Pushed = schrift(rahm.idObj()).gefüllt
                    formmain.ToolBarButtonShadow.Pushed = schrift(rahm.idObj()).schattenSichtbar
                    formmain.ToolBarButtonFrame.Pushed = schrift(rahm.idObj()).rahmenSichtbar
                    ' For each of the three StringAlignment values exactly one alignment button is
                    ' pushed; the same holds for the line alignment below.
                    Select Case schrift(rahm.idObj()).StringformatAlignment
                        Case StringAlignment.Near
                            formmain.ToolBarButtonFontLeft.Pushed = True
                            formmain.ToolBarButtonFontCenter.Pushed = False
                            formmain.ToolBarButtonFontRight.Pushed = False
                        Case StringAlignment.Center
                            formmain.ToolBarButtonFontLeft.Pushed = False
                            formmain.ToolBarButtonFontCenter.Pushed = True
                            formmain.ToolBarButtonFontRight.Pushed = False
                        Case StringAlignment.Far
                            formmain.ToolBarButtonFontLeft.Pushed = False
                            formmain.ToolBarButtonFontCenter.Pushed = False
                            formmain.ToolBarButtonFontRight.Pushed = True
                    End Select
                    Select Case schrift(rahm.idObj()).StringformatLinealignment
                        Case StringAlignment.Near
                            formmain.ToolBarButtonFontTop.Pushed = True
                            formmain.ToolBarButtonFontCenterV.Pushed = False
                            formmain.ToolBarButtonFontBotton.Pushed = False
                        Case StringAlignment.Center
                            formmain.ToolBarButtonFontTop.Pushed = False
                            formmain.ToolBarButtonFontCenterV.Pushed = True
                            formmain.ToolBarButtonFontBotton.Pushed = False
                        Case StringAlignment.Far
                            formmain.ToolBarButtonFontTop.Pushed = False
                            formmain.ToolBarButtonFontCenterV.Pushed = False
                            formmain.ToolBarButtonFontBotton.Pushed = True
                    End Select

                    formColor.GroupBoxDatabindingImage.Visible = False
                    ' dataBind is used directly as the selected position in ComboBoxDatabaseText.
                    formSchrift.ComboBoxDatabaseText.SelectedIndex = schrift(rahm.idObj()).dataBind
                    formColor.CheckBoxTransparent.Checked = schrift(rahm.idObj()).transparent
                    formColor.CheckBoxStretch.Checked = schrift(rahm.idObj()).stretch
                    formRahmen.CheckBoxRahmenTansparenz.Checked = schrift(rahm.idObj()).rahmenTransparent
                    formRahmen.CheckBoxRahmenStretch.Checked = schrift(rahm.idObj()).rahmenStretch
                    formSchatten.CheckBoxSchattenTransparent.Checked = schrift(rahm.idObj()).SchattenTransparent
                    formSchatten.CheckBoxSchattenStretch.Checked = schrift(rahm.idObj()).SchattenStretch

                    formmain.NumericUpDownWinkelSchrift.Value = schrift(rahm.idObj()).winkel

                    'Schrift
                    formSchrift.ComboBoxSchriftgröße.Text = schrift(rahm.idObj()).Size
                    formSchrift.ComboBoxSchriftart.Text = schrift(rahm.idObj()).fontName
                    formSchrift.CheckBoxKreisförmig.Checked = schrift(rahm.idObj()).kreisförmig
                    formSchrift.CheckBoxgefüllt.Checked = schrift(rahm.idObj()).gefüllt
                    formSchrift.CheckBoxDurchgestrichen.Checked = schrift(rahm.idObj()).Strike
                    formSchrift.CheckBoxUnterstrichen.Checked = schrift(rahm.idObj()).Underline
                    formSchrift.CheckBoxBold.Checked = schrift(rahm.idObj()).Bold
                    formSchrift.CheckBoxKursif.Checked = schrift(rahm.idObj()).Italic
                    If schrift(rahm.idObj()).StringformatAlignment = StringAlignment.Near Then
                        formSchrift.RadioButtonLinksbündig.Checked = True
                        formSchrift.RadioButtonRechtsbündig.Checked = False
                        formSchrift.RadioButtonZentriert.Checked = False
                    ElseIf schrift(rahm.idObj()).StringformatAlignment = StringAlignment.Center Then
                        formSchrift.RadioButtonLinksbündig.Checked = False
                        formSchrift.RadioButtonRechtsbündig.Checked = False
                        formSchrift.RadioButtonZentriert.Checked = True
                    ElseIf schrift(rahm.idObj()).StringformatAlignment = StringAlignment.Far Then
                        formSchrift.RadioButtonLinksbündig.Checked = False
                        formSchrift.RadioButtonRechtsbündig.Checked = True
                        formSchrift.RadioButtonZentriert.Checked = False
                    End If
                    If schrift(rahm.idObj()).StringformatLinealignment = StringAlignment.Near Then
                        formSchrift.RadioButtonOben.Checked = True
                        formSchrift.RadioButtonUnten.Checked = False
                        formSchrift.RadioButtonZentriertVertikal.Checked = False
                    ElseIf schrift(rahm.idObj()).StringformatLinealignment = StringAlignment.Center Then
                        formSchrift.RadioButtonOben.Checked = False
                        formSchrift.RadioButtonZentriertVertikal.Checked = True
                        formSchrift.RadioButtonUnten.Checked = False
                    ElseIf schrift(rahm.idObj()).StringformatLinealignment = StringAlignment.Far Then
                        formSchrift.RadioButtonOben.Checked = False
                        formSchrift.RadioButtonZentriertVertikal.Checked = False
                        formSchrift.RadioButtonUnten.Checked = True
                    End If

                    formSchrift.TextBoxText.Text = schrift(rahm.idObj()).text

                    'Schatten
                    formSchatten.PictureBoxSchattenFarbe1.BackColor = schrift(rahm.idObj()).schattenColor1
                    formSchatten.PictureBoxSchattenFarbe2.BorderStyle = BorderStyle.FixedSingle
                    formSchatten.PictureBoxSchattenFarbe2.BackColor = schrift(rahm.idObj()).schattenColor2
                    formSchatten.PictureBoxSchattenFarbe2.BorderStyle = BorderStyle.None
                    ' Gamma values are shown multiplied by ten on the integer trackbar, so 1.5
                    ' shows as 15.
                    formSchatten.TrackBarSchattenGamme.Value = schrift(rahm.idObj()).schattenBildmusterGamma * 10
                    ' With schattenVerlauf on, gradient pictures 3 to 8 are hidden and
                    ' schattenFarbart is capped at 2. The cap writes to the sub-object itself, so
                    ' filling the forms can change the stored setting.
                    If schrift(rahm.idObj()).schattenVerlauf = True Then
                        formSchatten.PictureBoxSchattenFarbverlauf3.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf4.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf5.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf6.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf7.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf8.Visible = False
                        If schrift(rahm.idObj()).schattenFarbart > 2 Then schrift(rahm.idObj()).schattenFarbart = 2
                        formSchatten.CheckBoxSchattenverlauf.Checked = True
                    Else
                        formSchatten.PictureBoxSchattenFarbverlauf3.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf4.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf5.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf6.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf7.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf8.Visible = True
                        formSchatten.CheckBoxSchattenverlauf.Checked = False
                    End If
                    ' schattenFarbart 6 shows the Füllmuster and Farbwahl groups; 7 shows the
                    ' Bildmuster group alone, with the file name filled in only when
                    ' schattenBildmuster is 0; any other value shows only the Farbwahl group.
                    ' Value 1 also hides the second colour box.
                    If schrift(rahm.idObj()).schattenFarbart = 6 Then
                        formSchatten.GroupBoxSchattenBildmuster.Visible = False
                        formSchatten.GroupBoxSchattenFüllmuster.Visible = True
                        formSchatten.GroupBoxSchattenFarbwahl.Visible = True
                    ElseIf schrift(rahm.idObj()).schattenFarbart = 7 Then
                        formSchatten.GroupBoxSchattenBildmuster.Visible = True
                        formSchatten.GroupBoxSchattenFüllmuster.Visible = False
                        formSchatten.GroupBoxSchattenFarbwahl.Visible = False
                        If schrift(rahm.idObj()).schattenBildmuster = 0 Then
                            formSchatten.TextBoxSchattenBilddatei.Text = schrift(rahm.idObj()).schattenBildmusterFile
                        Else
                            formSchatten.TextBoxSchattenBilddatei.Text = ""
                        End If
                    Else
                        formSchatten.GroupBoxSchattenBildmuster.Visible = False
                        formSchatten.GroupBoxSchattenFüllmuster.Visible = False
                        formSchatten.GroupBoxSchattenFarbwahl.Visible = True
                    End If
                    If schrift(rahm.idObj()).schattenFarbart = 1 Then
                        formSchatten.PictureBoxSchattenFarbe2.Visible = False
                    Else
                        formSchatten.PictureBoxSchattenFarbe2.Visible = True
                    End If
                    formSchatten.NumericUpDownSchatten.Value = schrift(rahm.idObj()).schattenStärke
                    formSchatten.CheckBoxSchatten.Checked = schrift(rahm.idObj()).schattenSichtbar

                    'Füllung
                    formColor.PictureBoxFüllungFarbe1.BackColor = schrift(rahm.idObj()).füllungColor1
                    formColor.PictureBoxFüllungFarbe1.BorderStyle = BorderStyle.FixedSingle
                    formColor.PictureBoxFüllungFarbe2.BackColor = schrift(rahm.idObj()).füllungColor2
                    formColor.PictureBoxFüllungFarbe2.BorderStyle = BorderStyle.None
                    formColor.TrackBarFüllungBildmusterhelligkeit.Value = schrift(rahm.idObj()).füllungBildmusterGamma * 10
                    ' Fill settings follow the same pattern as the shadow: füllungFarbart 1 hides
                    ' the second colour, and 6 and 7 choose between the pattern group and the
                    ' picture group.
                    If schrift(rahm.idObj()).füllungFarbart = 1 Then
                        formColor.PictureBoxFüllungFarbe2.Visible = False
                    Else
                        formColor.PictureBoxFüllungFarbe2.Visible = True
                    End If
                    formColor.CheckBoxFüllung.Checked = schrift(rahm.idObj()).füllungSichtbar
                    If schrift(rahm.idObj()).füllungFarbart = 6 Then
                        formColor.GroupBoxFüllungBildmuster.Visible = False
                        formColor.GroupBoxFüllungFüllmuster.Visible = True
                        formColor.GroupBoxFüllungFarbwahl.Visible = True
                    ElseIf schrift(rahm.idObj()).füllungFarbart = 7 Then
                        formColor.GroupBoxFüllungBildmuster.Visible = True
                        formColor.GroupBoxFüllungFüllmuster.Visible = False
                        formColor.GroupBoxFüllungFarbwahl.Visible = False
                        If schrift(rahm.idObj()).füllungBildmuster = 0 Then
                            formColor.TextBoxBilddatei.Text = schrift(rahm.idObj()).füllungBildmusterFile
                        Else
                            formColor.TextBoxBilddatei.Text = ""
                        End If
                    Else
                        formColor.GroupBoxFüllungBildmuster.Visible = False
                        formColor.GroupBoxFüllungFüllmuster.Visible = False
                        formColor.GroupBoxFüllungFarbwahl.Visible = True
                    End If

                    'Rahmen
                    formRahmen.PictureBoxLinienart.Refresh()
                    formRahmen.NumericUpDownFormRahmenStärke.Value = schrift(rahm.idObj()).rahmenStärke
                    formRahmen.PictureBoxRahmenFarbe1.BackColor = schrift(rahm.idObj()).rahmenColor1
                    formRahmen.PictureBoxRahmenFarbe1.BorderStyle = BorderStyle.FixedSingle
                    formRahmen.PictureBoxRahmenFarbe2.BackColor = schrift(rahm.idObj()).rahmenColor2
                    formRahmen.PictureBoxRahmenFarbe2.BorderStyle = BorderStyle.None
                    formRahmen.TrackBarBildmusterHelligkeit.Value = schrift(rahm.idObj()).rahmenBildmusterGamma * 10
                    ' The frame line settings use the same cases 1, 6 and 7, here on
                    ' rahmenFarbart.
                    If schrift(rahm.idObj()).rahmenFarbart = 6 Then
                        formRahmen.GroupBoxBildmuster.Visible = False
                        formRahmen.GroupBoxFüllmuster.Visible = True
                        formRahmen.GroupBoxFarbwahl.Visible = True
                    ElseIf schrift(rahm.idObj()).rahmenFarbart = 7 Then
                        formRahmen.GroupBoxBildmuster.Visible = True
                        formRahmen.GroupBoxFüllmuster.Visible = False
                        formRahmen.GroupBoxFarbwahl.Visible = False
                        If schrift(rahm.idObj()).rahmenBildmuster = 0 Then
                            formRahmen.TextBoxRahmenBilddatei.Text = schrift(rahm.idObj()).rahmenBildmusterFile
                        Else
                            formRahmen.TextBoxRahmenBilddatei.Text = ""
                        End If
                    Else
                        formRahmen.GroupBoxBildmuster.Visible = False
                        formRahmen.GroupBoxFüllmuster.Visible = False
                        formRahmen.GroupBoxFarbwahl.Visible = True
                    End If
                    If schrift(rahm.idObj()).rahmenFarbart = 1 Then
                        formRahmen.PictureBoxRahmenFarbe2.Visible = False
                    Else
                        formRahmen.PictureBoxRahmenFarbe2.Visible = True
                    End If
                    formRahmen.CheckBoxLinie.Checked = schrift(rahm.idObj()).rahmenSichtbar

                ElseIf rahm.typ = ClassRahmen.MyRahmentyp.Form Then

                    ' Shape frame: the text controls are disabled and released, while colour,
                    ' shadow, frame and rotation stay enabled; the shape's own settings come from
                    ' formen through idObj.
                    If formmain.Enabled = True Then
                        tab.TabPageStatusÄndern(ClassTabPage.MyTabpage.Form)
                    End If

                    formColor.CheckBoxImageCenter.Visible = True
                    formmain.PanelToobar2.Enabled = True
                    formmain.ComboBoxToolbarFontname.Enabled = False
                    formmain.ComboBoxToolbarFontgröße.Enabled = False
                    formmain.ToolBarButtonFontBig.Enabled = False
                    formmain.ToolBarButtonFontSmall.Enabled = False
                    formmain.ToolBarButtonFontBold.Enabled = False
                    formmain.ToolBarButtonFontItalic.Enabled = False
                    formmain.ToolBarButtonFontUnterline.Enabled = False
                    formmain.ToolBarButtonFontStretch.Enabled = False
                    formmain.ToolBarButtonFontLeft.Enabled = False
                    formmain.ToolBarButtonFontCenter.Enabled = False
                    formmain.ToolBarButtonFontRight.Enabled = False
                    formmain.ToolBarButtonFontTop.Enabled = False
                    formmain.ToolBarButtonFontCenterV.Enabled = False
                    formmain.ToolBarButtonFontBotton.Enabled = False
                    formmain.ToolBarButtonFontBold.Pushed = False
                    formmain.ToolBarButtonFontItalic.Pushed = False
                    formmain.ToolBarButtonFontUnterline.Pushed = False
                    formmain.ToolBarButtonFontStretch.Pushed = False
                    formmain.ToolBarButtonFontLeft.Pushed = False
                    formmain.ToolBarButtonFontCenter.Pushed = False
                    formmain.ToolBarButtonFontRight.Pushed = False
                    formmain.ToolBarButtonFontTop.Pushed = False
                    formmain.ToolBarButtonFontCenterV.Pushed = False
                    formmain.ToolBarButtonFontBotton.Pushed = False
                    formmain.ToolBarButtonColor.Enabled = True
                    formmain.ToolBarButtonShadow.Enabled = True
                    formmain.ToolBarButtonFrame.Enabled = True
                    formmain.ToolBarButtonRotateLeft.Enabled = True
                    formmain.ToolBarButtonRotateRight.Enabled = True

                    formmain.ComboBoxToolbarFontname.Enabled = False
                    formmain.ComboBoxToolbarFontgröße.Enabled = False
                    formColor.GroupBoxDatabindingImage.Visible = True
                    formColor.ComboBoxDatabindingImage.SelectedIndex = formen(rahm.idObj()).dataBind
                    formmain.NumericUpDownWinkelSchrift.Value = formen(rahm.idObj()).winkel

                    'Schatten
                    formSchatten.PictureBoxSchattenFarbe1.BackColor = formen(rahm.idObj()).schattenColor1
                    formSchatten.PictureBoxSchattenFarbe2.BorderStyle = BorderStyle.FixedSingle
                    formSchatten.PictureBoxSchattenFarbe2.BackColor = formen(rahm.idObj()).schattenColor2
                    formSchatten.PictureBoxSchattenFarbe2.BorderStyle = BorderStyle.None
                    formSchatten.TrackBarSchattenGamme.Value = formen(rahm.idObj()).schattenBildmusterGamma * 10
                    If formen(rahm.idObj()).schattenVerlauf = True Then
                        formSchatten.PictureBoxSchattenFarbverlauf3.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf4.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf5.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf6.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf7.Visible = False
                        formSchatten.PictureBoxSchattenFarbverlauf8.Visible = False
                        ' Same cap as for text: with schattenVerlauf on, a schattenFarbart above 2
                        ' is written back to the sub-object as 2.
                        If formen(rahm.idObj()).schattenFarbart > 2 Then formen(rahm.idObj()).schattenFarbart = 2
                    Else
                        formSchatten.PictureBoxSchattenFarbverlauf3.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf4.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf5.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf6.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf7.Visible = True
                        formSchatten.PictureBoxSchattenFarbverlauf8.Visible = True

                    End If
                    If formen(rahm.idObj()).schattenFarbart = 1 Then
                        formSchatten.PictureBoxSchattenFarbe2.Visible = False
                    Else
                        formSchatten.PictureBoxSchattenFarbe2.Visible = True
                    End If
                    If formen(rahm.idObj()).schattenFarbart = 6 Then
                        formSchatten.GroupBoxSchattenBildmuster.Visible = False
                        formSchatten.GroupBoxSchattenFüllmuster.Visible = True
                        formSchatten.GroupBoxSchattenFarbwahl.Visible = True
                    ElseIf formen(rahm.idObj()).schattenFarbart = 7 Then
                        formSchatten.GroupBoxSchattenBildmuster.Visible = True
                        formSchatten.GroupBoxSchattenFüllmuster.Visible = False
                        formSchatten.GroupBoxSchattenFarbwahl.Visible = False
                        If formen(rahm.idObj()).schattenBildmuster = 0 Then
                            formSchatten.TextBoxSchattenBilddatei.Text = formen(rahm.idObj()).schattenBildmusterFile
                        Else
                            formSchatten.TextBoxSchattenBilddatei.Text = ""
                        End If
                    Else
                        formSchatten.GroupBoxSchattenBildmuster.Visible = False
                        formSchatten.GroupBoxSchattenFüllmuster.Visible = False
                        formSchatten.GroupBoxSchattenFarbwahl.Visible = True
                    End If
                    formSchatten.NumericUpDownSchatten.Value = formen(rahm.idObj()).schattenStärke
                    formSchatten.CheckBoxSchatten.Checked = formen(rahm.idObj()).schattenSichtbar
                    formSchatten.CheckBoxSchattenverlauf.Checked = formen(rahm.idObj()).schattenVerlauf
                    ' The fill check box is enabled only for formtyp 21 and above.
                    If formen(rahm.idObj()).formtyp < 21 Then
                        formColor.CheckBoxFüllung.Enabled = False
                    Else
                        formColor.CheckBoxFüllung.Enabled = True
                    End If


                    'Füllung
                    formColor.CheckBoxFüllung.Visible = True
                    formColor.GroupBoxFüllungFarbwahl.Visible = True
                    formColor.GroupBoxFüllungFärbung.Visible = True
                    formColor.PictureBoxFüllungFarbe1.BackColor = formen(rahm.idObj()).füllungColor1
                    formColor.PictureBoxFüllungFarbe2.BorderStyle = BorderStyle.FixedSingle
                    formColor.PictureBoxFüllungFarbe2.BackColor = formen(rahm.idObj()).füllungColor2
                    formColor.PictureBoxFüllungFarbe2.BorderStyle = BorderStyle.None
                    formColor.TrackBarFüllungBildmusterhelligkeit.Value = formen(rahm.idObj()).füllungBildmusterGamma * 10
                    If formen(rahm.idObj()).füllungFarbart = 1 Then
                        formColor.PictureBoxFüllungFarbe2.Visible = False
                    Else
                        formColor.PictureBoxFüllungFarbe2.Visible = True
                    End If
                    formColor.CheckBoxFüllung.Checked = formen(rahm.idObj()).füllungSichtbar
                    formColor.CheckBoxImageCenter.Checked = formen(rahm.idObj()).imageCenter
                    If formen(rahm.idObj()).füllungFarbart = 6 Then
                        formColor.GroupBoxFüllungBildmuster.Visible = False
                        formColor.GroupBoxFüllungFüllmuster.Visible = True
                        formColor.GroupBoxFüllungFarbwahl.Visible = True
                    ElseIf formen(rahm.idObj()).füllungFarbart = 7 Then
                        formColor.GroupBoxFüllungBildmuster.Visible = True
                        formColor.GroupBoxFüllungFüllmuster.Visible = False
                        formColor.GroupBoxFüllungFarbwahl.Visible = False
                        If formen(rahm.idObj()).füllungBildmuster = 0 Then
                            formColor.TextBoxBilddatei.Text = formen(rahm.idObj()).füllungBildmusterFile
                        Else
                            formColor.TextBoxBilddatei.Text = ""
                        End If
                    Else
                        formColor.GroupBoxFüllungBildmuster.Visible = False
                        formColor.GroupBoxFüllungFüllmuster.Visible = False
                        formColor.GroupBoxFüllungFarbwahl.Visible = True
                    End If

                    'Rahmen
                    formRahmen.PictureBoxLinienart.Refresh()
                    formRahmen.NumericUpDownFormRahmenStärke.Value = formen(rahm.idObj()).rahmenStärke
                    formRahmen.PictureBoxRahmenFarbe1.BackColor = formen(rahm.idObj()).rahmenColor1
                    formRahmen.PictureBoxRahmenFarbe1.BorderStyle = BorderStyle.FixedSingle
                    formRahmen.PictureBoxRahmenFarbe2.BackColor = formen(rahm.idObj()).rahmenColor2
                    formRahmen.PictureBoxRahmenFarbe2.BorderStyle = BorderStyle.None
                    formColor.CheckBoxTransparent.Visible = True
                    formColor.CheckBoxTransparent.Checked = formen(rahm.idObj()).transparent
                    formColor.CheckBoxStretch.Checked = formen(rahm.idObj()).stretch
                    formRahmen.TrackBarBildmusterHelligkeit.Value = formen(rahm.idObj()).rahmenBildmusterGamma * 10
                    If formen(rahm.idObj()).rahmenFarbart = 6 Then
                        formRahmen.GroupBoxBildmuster.Visible = False
                        formRahmen.GroupBoxFüllmuster.Visible = True
                        formRahmen.GroupBoxFarbwahl.Visible = True
                    ElseIf formen(rahm.idObj()).rahmenFarbart = 7 Then
                        formRahmen.GroupBoxBildmuster.Visible = True
                        formRahmen.GroupBoxFüllmuster.Visible = False
                        formRahmen.GroupBoxFarbwahl.Visible = False
                        If formen(rahm.idObj()).rahmenBildmuster = 0 Then
                            formRahmen.TextBoxRahmenBilddatei.Text = formen(rahm.idObj()).rahmenBildmusterFile
                        Else
                            formRahmen.TextBoxRahmenBilddatei.Text = ""
                        End If
                    Else
                        formRahmen.GroupBoxBildmuster.Visible = False
                        formRahmen.GroupBoxFüllmuster.Visible = False
                        formRahmen.GroupBoxFarbwahl.Visible = True
                    End If
                    If formen(rahm.idObj()).rahmenFarbart = 1 Then
                        formRahmen.PictureBoxRahmenFarbe2.Visible = False
                    Else
                        formRahmen.PictureBoxRahmenFarbe2.Visible = True
                    End If
                    formRahmen.CheckBoxLinie.Checked = formen(rahm.idObj()).rahmenSichtbar
                ElseIf rahm.typ = ClassRahmen.MyRahmentyp.Kalender Then
                    ' Calendar frame: every font and effect button is disabled, and the calendar
                    ' tab is shown whether or not the main form is enabled.
                    formmain.ComboBoxToolbarFontname.Enabled = False
                    formmain.ComboBoxToolbarFontgröße.Enabled = False
                    formmain.ToolBarButtonFontBig.Enabled = False
                    formmain.ToolBarButtonFontSmall.Enabled = False
                    formmain.ToolBarButtonFontBold.Enabled = False
                    formmain.ToolBarButtonFontItalic.Enabled = False
                    formmain.ToolBarButtonFontUnterline.Enabled = False
                    formmain.ToolBarButtonFontStretch.Enabled = False
                    formmain.ToolBarButtonFontLeft.Enabled = False
                    formmain.ToolBarButtonFontCenter.Enabled = False
                    formmain.ToolBarButtonFontRight.Enabled = False
                    formmain.ToolBarButtonFontTop.Enabled = False
                    formmain.ToolBarButtonFontCenterV.Enabled = False
                    formmain.ToolBarButtonFontBotton.Enabled = False
                    formmain.ToolBarButtonFontBold.Pushed = False
                    formmain.ToolBarButtonFontItalic.Pushed = False
                    formmain.ToolBarButtonFontUnterline.Pushed = False
                    formmain.ToolBarButtonFontStretch.Pushed = False
                    formmain.ToolBarButtonFontLeft.Pushed = False
                    formmain.ToolBarButtonFontCenter.Pushed = False
                    formmain.ToolBarButtonFontRight.Pushed = False
                    formmain.ToolBarButtonFontTop.Pushed = False
                    formmain.ToolBarButtonFontCenterV.Pushed = False
                    formmain.ToolBarButtonFontBotton.Pushed = False
                    formmain.ToolBarButtonColor.Enabled = False
                    formmain.ToolBarButtonShadow.Enabled = False
                    formmain.ToolBarButtonFrame.Enabled = False
                    formmain.ToolBarButtonRotateLeft.Enabled = False
                    formmain.ToolBarButtonRotateRight.Enabled = False

                    formmain.ComboBoxToolbarFontname.Enabled = False
                    formmain.ComboBoxToolbarFontgröße.Enabled = False
                    tab.TabPageStatusÄndern(ClassTabPage.MyTabpage.Kalender)

                    'Kalender
                    kal = kalender(kalender(0).getIndex(rahm.id))

                    ' Each calendar form is filled only if it exists.
                    If IsNothing(formKalender) = False Then
                        With formKalender
                            ' Maximum is set before Value, so the start value can reach 54 for the
                            ' Woche type and 12 otherwise.
                            If kal.typ = ClassKalender.MyKalendertyp.Woche Then
                                .RadioButton2.Checked = True
                                .NumericUpDownKalMonatStart.Maximum = 54
                            Else
                                .RadioButton1.Checked = True
                                .NumericUpDownKalMonatStart.Maximum = 12
                            End If
                            .CheckBoxBlankFrames.Checked = kal.alleKalenderRahmen
                            .CheckBoxDatumObenNachUnten.Checked = kal.obenNachUnten
                            .CheckBoxTerminUnterDatum.Checked = kal.terminUnterWochentag
                            .CheckBoxWochentagUnterDatum.Checked = kal.wochentagUnterZahl
                            .CheckBoxPoint.Checked = kal.punktNachZahl
                            .CheckBoxMontagStart.Checked = kal.montagStart
                            .CheckBoxMonthafterDate.Checked = kal.monatNachDatum
                            .CheckBoxYearAfterMonth.Checked = kal.jahrNachMonat
                            .CheckBoxTermOrHoliday.Checked = kal.terminOderFeiertag
                            .NumericUpDownKalDateSpalten.Value = kal.spalten
                            .NumericUpDownKalMonatStart.Value = kal.monat
                            .NumericUpDownKalMonatX.Value = kal.AnzahlMonatX
                            .NumericUpDownKalMonatY.Value = kal.AnzahlMonatY
                            .NumericUpDownTermRows.Value = kal.terminZeilen
                            .NumericUpDownTextSpace.Value = kal.Textabstand
                            .NumericUpDownLenWeekday.Value = kal.wochentagTextlänge
                        End With
                    End If

                    If IsNothing(formKalenderRahmen) = False Then
                        With formKalenderRahmen
                            ' These boxes read the sichtbar flag of the calendar's own frames,
                            ' found in rahmen by the ids kal stores. An id that is not in the
                            ' array gives slot -1, the access throws, and the Catch below ends the
                            ' filling.
                            .CheckBoxDatum.Checked = rahmen(rahmen(0).getIndex(kal.IdRahmenDatumMontag)).sichtbar
                            .CheckBoxHintergrund.Checked = rahmen(rahmen(0).getIndex(kal.IdRahmenHintergrund)).sichtbar
                            .CheckBoxKalender.Checked = rahmen(rahmen(0).getIndex(kal.IdRahmenKalender)).sichtbar
                            .CheckBoxMonat.Checked = rahmen(rahmen(0).getIndex(kal.IDRahmenMonat)).sichtbar
                            .CheckBoxTag.Checked = rahmen(rahmen(0).getIndex(kal.IdRahmenTagMontag)).sichtbar
                            .CheckBoxTermin.Checked = rahmen(rahmen(0).getIndex(kal.IdRahmenTerminMontag)).sichtbar
                            .CheckBoxTitle.Checked = rahmen(rahmen(0).getIndex(kal.IdRahmenTitel)).sichtbar
                            .CheckBoxPicture.Checked = rahmen(rahmen(0).getIndex(kal.IdRahmenBild)).sichtbar
                            .TrackBarDateWeekday.Value = kal.prozentRahmenWochentag
                            .TrackBarKalender.Value = kal.prozentRandKalender
                            .TrackBarMonat.Value = kal.prozentRahmenMonat
                            .TrackBarZahlWochentag.Value = kal.prozentRahmenDatum
                            .TrackBarPicture.Value = kal.prozentRahmenBild
                            .TrackBarTitle.Value = kal.prozentRahmenTitel
                        End With
                    End If

                    If IsNothing(formKalenderSchrift) = False Then
                        With formKalenderSchrift
                            .CheckBoxTermin.Checked = rahmen(rahmen(0).getIndex(kal.IdSchriftTermin)).sichtbar
                            .CheckBoxWochentag.Checked = rahmen(rahmen(0).getIndex(kal.IdSchriftWochentagMontag)).sichtbar
                            .CheckBoxZahl.Checked = rahmen(rahmen(0).getIndex(kal.IdSchriftDatumMontag)).sichtbar
                            .CheckBoxSchriftMonat.Checked = rahmen(rahmen(0).getIndex(kal.IdSchriftMonat)).sichtbar
                            .CheckBoxWeek.Checked = rahmen(rahmen(0).getIndex(kal.IdSchriftWoche)).sichtbar
                            .CheckBoxHoliday.Checked = rahmen(rahmen(0).getIndex(kal.IdSchriftFeiertag)).sichtbar
                            .CheckBoxTitle.Checked = rahmen(rahmen(0).getIndex(kal.IdSchriftTitel)).sichtbar
                            .TrackBarTermin.Value = kal.ProzentSchriftTermin
                            .TrackBarWochentag.Value = kal.prozentSchriftWochentag
                            .TrackBarSchriftMonat.Value = kal.prozentSchriftMonat
                            .TrackBarZahl.Value = kal.prozentSchriftDatum
                            .TrackBarWeek.Value = kal.prozentSchriftWoche
                            .TrackBarHoliday.Value = kal.prozentSchriftFeiertag
                            .TrackBarTitle.Value = kal.prozentSchriftTitel
                            .TrackBarCDate.Value = kal.ProzentSchriftAusgleichZahl
                            .TrackBarCMonth.Value = kal.ProzentSchriftAusgleichMonat
                            .TrackBarCTerm.Value = kal.ProzentSchriftAusgleichTermin
                            .TrackBarCWeekday.Value = kal.ProzentSchriftAusgleichWochentag
                            .TrackBarCWeek.Value = kal.prozentSchriftAusgleichWoche
                            .TrackBarCHoliday.Value = kal.ProzentSchriftAusgleichFeiertag
                        End With
                    End If
                End If

                ' Text and shape frames repaint the gradient previews of all three forms after
                ' their colours have been set.
                If rahm.typ = ClassRahmen.MyRahmentyp.Schrift Or rahm.typ = ClassRahmen.MyRahmentyp.Form Then

                    formSchatten.PictureBoxSchattenFarbverlauf1.Refresh()
                    formSchatten.PictureBoxSchattenFarbverlauf2.Refresh()
                    formSchatten.PictureBoxSchattenFarbverlauf3.Refresh()
                    formSchatten.PictureBoxSchattenFarbverlauf4.Refresh()
                    formSchatten.PictureBoxSchattenFarbverlauf5.Refresh()
                    formSchatten.PictureBoxSchattenFarbverlauf6.Refresh()
                    formSchatten.PictureBoxSchattenFarbverlauf7.Refresh()
                    formSchatten.PictureBoxSchattenFarbverlauf8.Refresh()

                    formColor.PictureBoxFüllungFarbverlauf1.Refresh()
                    formColor.PictureBoxFüllungFarbverlauf2.Refresh()
                    formColor.PictureBoxFüllungFarbverlauf3.Refresh()
                    formColor.PictureBoxFüllungFarbverlauf4.Refresh()
                    formColor.PictureBoxFüllungFarbverlauf5.Refresh()
                    formColor.PictureBoxFüllungFarbverlauf6.Refresh()
                    formColor.PictureBoxFüllungFarbverlauf7.Refresh()
                    formColor.PictureBoxFüllungFarbverlauf8.Refresh()

                    formRahmen.PictureBoxFarbverlauf1.Refresh()
                    formRahmen.PictureBoxFarbverlauf2.Refresh()
                    formRahmen.PictureBoxFarbverlauf3.Refresh()
                    formRahmen.PictureBoxFarbverlauf4.Refresh()
                    formRahmen.PictureBoxFarbverlauf5.Refresh()
                    formRahmen.PictureBoxFarbverlauf6.Refresh()
                    formRahmen.PictureBoxFarbverlauf7.Refresh()
                    formRahmen.PictureBoxFarbverlauf8.Refresh()

                End If

                ' For frames keyed "Hintergrund" or "Frame", the front and back buttons and menu
                ' items are disabled; any other frame turns them back on if they were off.
                If rahm.key = "Hintergrund" Or rahm.key = "Frame" Then
                    formmain.PictureBoxTabPage1.Enabled = False
                    formmain.ToolBarButtonFront.Enabled = False
                    formmain.ToolBarButtonBack.Enabled = False
                    formmain.MenuItemPosHintergrund.Enabled = False
                    formmain.MenuItemPosVordergrund.Enabled = False
                Else
                    If formmain.PictureBoxTabPage1.Enabled = False Then
                        formmain.PictureBoxTabPage1.Enabled = True
                        formmain.ToolBarButtonFront.Enabled = True
                        formmain.ToolBarButtonBack.Enabled = True
                        formmain.MenuItemPosHintergrund.Enabled = True
                        formmain.MenuItemPosVordergrund.Enabled = True
                    End If
                End If
            Else

            End If

        Catch ex As Exception
            ' Any error ends the filling at that point; its message is passed to sf.fehlerLog, and
            ' the method still resets prg.optionenSetzen.
            sf.fehlerLog("Steuerung Optionen - " & ex.Message)
        End Try

        prg.optionenSetzen = False

    End Sub

#End Region

#Region "Effekte einschalten"
    ''' <summary>
    ''' Makes this frame the only selection and fills the forms from it. The order matters:
    ''' selektierenAlleAus sets index to 0, and optionen then finds this frame as the only selected
    ''' one and makes it current.
    ''' </summary>
    Sub selektiere()
        selektierenAlleAus()
        selektiert = True
        optionen()
    End Sub

    ''' <summary>
    ''' Same for the frame with id p_id, which must exist in the array.
    ''' </summary>
    Sub selektiere(ByVal p_id As Integer)
        selektierenAlleAus()
        rahmen(getIndex(p_id)).selektiert = True
        optionen()
    End Sub

    ''' <summary>
    ''' Turns on the frame line of this frame's shape or text sub-object and ticks the matching box,
    ''' which is written only while it is still clear.
    ''' </summary>
    Sub rahmenEinschalten()
        If typ = MyRahmentyp.Form Then 'rahmen
            formen(formen(0).getIndex(id)).rahmenSichtbar = True
        ElseIf typ = MyRahmentyp.Schrift Then
            schrift(schrift(0).getIndex(id)).rahmenSichtbar = True
        End If
        If formRahmen.CheckBoxLinie.Checked = False Then formRahmen.CheckBoxLinie.Checked = True
    End Sub

    ''' <summary>
    ''' Same for the fill of the shape or text sub-object and its box.
    ''' </summary>
    Sub füllungEinschalten()
        If typ = MyRahmentyp.Form Then 'füllung
            formen(formen(0).getIndex(id)).füllungSichtbar = True
        ElseIf typ = MyRahmentyp.Schrift Then
            schrift(schrift(0).getIndex(id)).füllungSichtbar = True
        End If
        If formColor.CheckBoxFüllung.Checked = False Then formColor.CheckBoxFüllung.Checked = True
    End Sub

    ''' <summary>
    ''' Same for the shadow of the shape or text sub-object and its box.
    ''' </summary>
    Sub schattenEinschalten()
        If typ = MyRahmentyp.Form Then 'schatten
            formen(formen(0).getIndex(id)).schattenSichtbar = True
        ElseIf typ = MyRahmentyp.Schrift Then
            schrift(schrift(0).getIndex(id)).schattenSichtbar = True
        End If
        If formSchatten.CheckBoxSchatten.Checked = False Then formSchatten.CheckBoxSchatten.Checked = True
    End Sub

    ''' <summary>
    ''' Sets effekteSichtbar and ticks the effects box in the main form if it is not already ticked.
    ''' </summary>
    Sub effekteEinschalten()
        effekteSichtbar = True
        If formmain.CheckBoxEffekte.Checked = False Then formmain.CheckBoxEffekte.Checked = True
    End Sub
#End Region

    ''' <summary>
    ''' Calls imageDisponse on the sub-object of every Form and Schrift frame; frames of other types
    ''' are left alone.
    ''' </summary>
    Sub imageDisponse()
        Dim idx As Integer
        For idx = 1 To count
            If rahmen(idx).typ = MyRahmentyp.Form Then
                formen(formen(0).getIndex(rahmen(idx).id)).imageDisponse()
            ElseIf rahmen(idx).typ = MyRahmentyp.Schrift Then
                schrift(schrift(0).getIndex(rahmen(idx).id)).imageDisponse()
            End If
        Next
    End Sub

End Class
