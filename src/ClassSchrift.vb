' Describes one text element and keeps all such elements in the shared array schrift, whose slot 0
' is a blank created by clear and whose appended entries run from 1 to the shared count. Instance
' methods such as getIndex, neu, delete and clear act on that array rather than on Me, so callers
' can invoke them through any element. paint resolves the text, applies rotation and clipping
' taken from the matching rahmen entry, builds a text path and draws shadow, fill and outline in
' that order. save and load write and read the same field sequence on file number 1, which must
' already be open.
Imports System.Drawing.Imaging

Public Class ClassSchrift

    ''' <summary>
    ''' Key searched by getIndex and delete; paint also uses it to find its frame as
    ''' rahmen(rahmen(0).getIndex(id)).
    ''' </summary>
    Protected m_id As Integer
    Protected i2 As Integer
    ''' <summary>
    ''' Font size in points before zoom; paint multiplies it by anzeige.Zoom, and setStretchHeight
    ''' overwrites it from the frame height.
    ''' </summary>
    Protected m_Size As Integer
    Protected i4 As Integer
    ''' <summary>
    ''' Pen width for the outline stroke, assigned to Pen.Width in paint.
    ''' </summary>
    Protected m_rahmenStärke As Single
    Protected m_rahmenBrush As Integer
    ''' <summary>
    ''' The Farbart values select a brush kind in paint: 1 solid, 2 to 5 linear gradients
    ''' (horizontal, vertical, forward diagonal, backward diagonal), 6 hatch, 7 image texture, 8
    ''' path gradient. For fill and shadow any other value leaves the brush unset and that layer is
    ''' not drawn; for the outline the pen keeps its solid rahmenColor1.
    ''' </summary>
    Protected m_rahmenFarbart As Integer
    ''' <summary>
    ''' rahmenLinienart is cast to DashStyle for the outline pen; the fill and shadow Linienart
    ''' values are stored, copied and saved but paint does not read them.
    ''' </summary>
    Protected m_rahmenLinienart As Integer
    Protected m_rahmenColorWinkel As Integer
    ''' <summary>
    ''' Cast to Drawing2D.HatchStyle when the matching Farbart is 6.
    ''' </summary>
    Protected m_rahmenHatchmuster As Integer
    ''' <summary>
    ''' Pattern number: 0 means the file named in the matching BildmusterFile property, 1 and up a
    ''' numbered file under prg.pfadMuster. paint turns 0 with a missing file, or a number above
    ''' prg.countMuster, into 1.
    ''' </summary>
    Protected m_rahmenBildmuster As Integer
    ''' <summary>
    ''' Passed to ImageAttributes.SetGamma for that layer's image texture; neu sets it to 1.
    ''' </summary>
    Protected m_rahmenBildmusterGamma As Single
    Protected m_füllungFarbart As Integer
    Protected m_füllungLinienart As Integer
    Protected m_füllungColorWinkel As Integer
    Protected m_füllungHatchmuster As Integer
    Protected m_füllungBildmuster As Integer
    Protected m_füllungBildmusterGamma As Single
    Protected m_schattenFarbart As Integer
    Protected m_schattenLinienart As Integer
    Protected m_schattenColorWinkel As Integer
    Protected m_schattenHatchmuster As Integer
    Protected m_schattenBildmuster As Integer
    Protected m_schattenBildmusterGamma As Single
    ''' <summary>
    ''' Shadow offset in the current units of the Graphics; paint moves the shadow path, the frame
    ''' copy r4 and the clip by this amount.
    ''' </summary>
    Protected m_schattenStärke As Single
    ''' <summary>
    ''' Offset direction 1 to 8: right-down, left-down, left-up, right-up, right, down, left, up;
    ''' other values give no offset.
    ''' </summary>
    Protected m_schattenRichtung As Integer
    ''' <summary>
    ''' Free rotation in degrees, applied by paint only when it is positive and drehung90 is not;
    ''' the text then turns about the frame centre.
    ''' </summary>
    Protected m_winkel As Integer
    ''' <summary>
    ''' One-based column number in prg.dataset.Tables(0); 0 leaves the text property as it is.
    ''' </summary>
    Protected m_dataBind As Integer
    Protected m_dataTable As Integer
    ''' <summary>
    ''' Quarter-turn rotation handled for 90, 180 and 270; any positive value also moves the origin
    ''' to the frame corner and takes precedence over winkel.
    ''' </summary>
    Protected m_drehung90 As Integer

    Dim m_rahmenBildmusterFile, m_füllungBildmusterFile, m_schattenBildmusterFile, m_fontName, m_text As String
    Dim m_Sichtbar, m_rahmenSichtbar, m_füllungSichtbar, m_schattenSichtbar, m_Underline, m_Italic, m_Bold, m_Strike, m_schattenVerlauf, m_kreisförmig, m_dreiD, m_gefüllt, m_transparent, m_stretch, m_rahmenTransparent, m_rahmenStretch, m_SchattenTransparent, m_SchattenStretch, m_stretchHeight As Boolean
    Dim m_rahmenColor1, m_rahmenColor2, m_rahmenColor3, m_füllungColor1, m_füllungColor2, m_füllungColor3, m_schattenColor1, m_schattenColor2, m_schattenColor3 As Color
    ''' <summary>
    ''' Highest used index of the shared schrift array: neu raises it before storing, delete lowers
    ''' it, and clear resets it to 0.
    ''' </summary>
    Private Shared m_count As Integer
    ''' <summary>
    ''' Written by save and read back by load; delete declares its own local of the same name
    ''' instead of using it.
    ''' </summary>
    Private Shared m_index As Integer
    Private Shared share3 As Integer
    Dim m_StringformatAlignment, m_StringformatLinealignment As StringAlignment
    ''' <summary>
    ''' Image caches for fill, shadow and outline textures. paint loads one only while it is
    ''' Nothing; the pattern setters and imageDisponse dispose and clear them so the next paint
    ''' reloads.
    ''' </summary>
    Dim m_image, m_imageSchatten, m_imagerahmen As Bitmap
    Public Property id() As Integer
        Get
            Return m_id
        End Get
        Set(ByVal Value As Integer)
            m_id = Value
        End Set
    End Property
    Public Property Size() As Integer
        Get
            Return m_Size
        End Get
        Set(ByVal Value As Integer)
            m_Size = Value
        End Set
    End Property
    Public Property fontName() As String
        Get
            Return m_fontName
        End Get
        Set(ByVal Value As String)
            m_fontName = Value
        End Set
    End Property
    Public Property text() As String
        Get
            Return m_text
        End Get
        Set(ByVal Value As String)
            m_text = Value
        End Set
    End Property
    Public Property rahmenStärke() As Single
        Get
            Return m_rahmenStärke
        End Get
        Set(ByVal Value As Single)
            m_rahmenStärke = Value
        End Set
    End Property
    Public Property rahmenBrush() As Integer
        Get
            Return m_rahmenBrush
        End Get
        Set(ByVal Value As Integer)
            m_rahmenBrush = Value
        End Set
    End Property
    Public Property rahmenFarbart() As Integer
        Get
            Return m_rahmenFarbart
        End Get
        Set(ByVal Value As Integer)
            m_rahmenFarbart = Value
        End Set
    End Property
    Public Property rahmenLinienart() As Integer
        Get
            Return m_rahmenLinienart
        End Get
        Set(ByVal Value As Integer)
            m_rahmenLinienart = Value
        End Set
    End Property

    Public Property rahmenColorWinkel() As Integer
        Get
            Return m_rahmenColorWinkel
        End Get
        Set(ByVal Value As Integer)
            m_rahmenColorWinkel = Value
        End Set
    End Property
    Public Property rahmenHatchmuster() As Integer
        Get
            Return m_rahmenHatchmuster
        End Get
        Set(ByVal Value As Integer)
            m_rahmenHatchmuster = Value
        End Set
    End Property
    Public Property rahmenBildmuster() As Integer
        Get
            Return m_rahmenBildmuster
        End Get
        Set(ByVal Value As Integer)
            m_rahmenBildmuster = Value
            ' Changing the border pattern drops the cached border image, as for fill and shadow.
            If Not IsNothing(imagerahmen) Then
                imagerahmen.Dispose()
            End If
            imagerahmen = Nothing
        End Set
    End Property
    Public Property rahmenBildmusterGamma() As Single
        Get
            Return m_rahmenBildmusterGamma
        End Get
        Set(ByVal Value As Single)
            m_rahmenBildmusterGamma = Value
        End Set
    End Property
    Public Property füllungFarbart() As Integer
        Get
            Return m_füllungFarbart
        End Get
        Set(ByVal Value As Integer)
            m_füllungFarbart = Value
        End Set
    End Property
    Public Property füllungLinienart() As Integer
        Get
            Return m_füllungLinienart
        End Get
        Set(ByVal Value As Integer)
            m_füllungLinienart = Value
        End Set
    End Property
    Public Property füllungColorWinkel() As Integer
        Get
            Return m_füllungColorWinkel
        End Get
        Set(ByVal Value As Integer)
            m_füllungColorWinkel = Value
        End Set
    End Property
    Public Property füllungHatchmuster() As Integer
        Get
            Return m_füllungHatchmuster
        End Get
        Set(ByVal Value As Integer)
            m_füllungHatchmuster = Value
        End Set
    End Property
    Public Property füllungBildmuster() As Integer
        Get
            Return m_füllungBildmuster
        End Get
        Set(ByVal Value As Integer)
            m_füllungBildmuster = Value
            ' Because load and neu also write this property, reading a record or creating an entry
            ' clears any cached fill image.
            If Not IsNothing(image) Then
                image.Dispose()

            End If
            image = Nothing
        End Set
    End Property
    Public Property füllungBildmusterGamma() As Single
        Get
            Return m_füllungBildmusterGamma
        End Get
        Set(ByVal Value As Single)
            m_füllungBildmusterGamma = Value
        End Set
    End Property
    Public Property rahmenBildmusterFile() As String
        Get
            Return m_rahmenBildmusterFile
        End Get
        Set(ByVal Value As String)
            m_rahmenBildmusterFile = Value
            ' A new border pattern file likewise drops the cached border image.
            If Not IsNothing(imagerahmen) Then
                imagerahmen.Dispose()
            End If
            imagerahmen = Nothing
        End Set
    End Property
    Public Property füllungBildmusterFile() As String
        Get
            Return m_füllungBildmusterFile
        End Get
        Set(ByVal Value As String)
            m_füllungBildmusterFile = Value
            If Not IsNothing(image) Then
                image.Dispose()

            End If
            image = Nothing
        End Set
    End Property
    Public Property schattenFarbart() As Integer
        Get
            Return m_schattenFarbart
        End Get
        Set(ByVal Value As Integer)
            m_schattenFarbart = Value
        End Set
    End Property
    Public Property schattenLinienart() As Integer
        Get
            Return m_schattenLinienart
        End Get
        Set(ByVal Value As Integer)
            m_schattenLinienart = Value
        End Set
    End Property
    Public Property schattenColorWinkel() As Integer
        Get
            Return m_schattenColorWinkel
        End Get
        Set(ByVal Value As Integer)
            m_schattenColorWinkel = Value
        End Set
    End Property
    Public Property schattenHatchmuster() As Integer
        Get
            Return m_schattenHatchmuster
        End Get
        Set(ByVal Value As Integer)
            m_schattenHatchmuster = Value
        End Set
    End Property
    Public Property schattenBildmuster() As Integer
        Get
            Return m_schattenBildmuster
        End Get
        Set(ByVal Value As Integer)
            m_schattenBildmuster = Value
            ' paint itself writes this property when it falls back to pattern 1, which runs this
            ' disposal on a cache that is already Nothing at that point.
            If Not IsNothing(imageSchatten) Then
                imageSchatten.Dispose()

            End If
            imageSchatten = Nothing
        End Set
    End Property
    Public Property schattenBildmusterGamma() As Single
        Get
            Return m_schattenBildmusterGamma
        End Get
        Set(ByVal Value As Single)
            m_schattenBildmusterGamma = Value
        End Set
    End Property
    Public Property schattenStärke() As Single
        Get
            Return m_schattenStärke
        End Get
        Set(ByVal Value As Single)
            m_schattenStärke = Value
        End Set
    End Property
    Public Property schattenRichtung() As Integer
        Get
            Return m_schattenRichtung
        End Get
        Set(ByVal Value As Integer)
            m_schattenRichtung = Value
        End Set
    End Property
    Public Property winkel() As Integer
        Get
            Return m_winkel
        End Get
        Set(ByVal Value As Integer)
            m_winkel = Value
        End Set
    End Property
    Public Property dataBind() As Integer
        Get
            Return m_dataBind
        End Get
        Set(ByVal Value As Integer)
            m_dataBind = Value
        End Set
    End Property
    Public Property dataTable() As Integer
        Get
            Return m_dataTable
        End Get
        Set(ByVal Value As Integer)
            m_dataTable = Value
        End Set
    End Property
    Public Property drehung90() As Integer
        Get
            Return m_drehung90
        End Get
        Set(ByVal Value As Integer)
            m_drehung90 = Value
        End Set
    End Property
    Public Property schattenBildmusterFile() As String
        Get
            Return m_schattenBildmusterFile
        End Get
        Set(ByVal Value As String)
            m_schattenBildmusterFile = Value
            If Not IsNothing(imageSchatten) Then
                imageSchatten.Dispose()

            End If
            imageSchatten = Nothing
        End Set
    End Property
    Public Property rahmenColor1() As Color
        Get
            Return m_rahmenColor1
        End Get
        Set(ByVal Value As Color)
            m_rahmenColor1 = Value
        End Set
    End Property
    Public Property rahmenColor2() As Color
        Get
            Return m_rahmenColor2
        End Get
        Set(ByVal Value As Color)
            m_rahmenColor2 = Value
        End Set
    End Property
    Public Property rahmenColor3() As Color
        Get
            Return m_rahmenColor3
        End Get
        Set(ByVal Value As Color)
            m_rahmenColor3 = Value
        End Set
    End Property
    Public Property füllungColor1() As Color
        Get
            Return m_füllungColor1
        End Get
        Set(ByVal Value As Color)
            m_füllungColor1 = Value
        End Set
    End Property
    Public Property füllungColor2() As Color
        Get
            Return m_füllungColor2
        End Get
        Set(ByVal Value As Color)
            m_füllungColor2 = Value
        End Set
    End Property
    Public Property füllungColor3() As Color
        Get
            Return m_füllungColor3
        End Get
        Set(ByVal Value As Color)
            m_füllungColor3 = Value
        End Set
    End Property
    Public Property schattenColor1() As Color
        Get
            Return m_schattenColor1
        End Get
        Set(ByVal Value As Color)
            m_schattenColor1 = Value
        End Set
    End Property
    Public Property schattenColor2() As Color
        Get
            Return m_schattenColor2
        End Get
        Set(ByVal Value As Color)
            m_schattenColor2 = Value
        End Set
    End Property
    Public Property schattenColor3() As Color
        Get
            Return m_schattenColor3
        End Get
        Set(ByVal Value As Color)
            m_schattenColor3 = Value
        End Set
    End Property
    Public Property Sichtbar() As Boolean
        Get
            Return m_Sichtbar
        End Get
        Set(ByVal Value As Boolean)
            m_Sichtbar = Value
        End Set
    End Property
    Public Property rahmenSichtbar() As Boolean
        Get
            Return m_rahmenSichtbar
        End Get
        Set(ByVal Value As Boolean)
            m_rahmenSichtbar = Value
        End Set
    End Property
    Public Property füllungSichtbar() As Boolean
        Get
            Return m_füllungSichtbar
        End Get
        Set(ByVal Value As Boolean)
            m_füllungSichtbar = Value
        End Set
    End Property
    Public Property schattenSichtbar() As Boolean
        Get
            Return m_schattenSichtbar
        End Get
        Set(ByVal Value As Boolean)
            m_schattenSichtbar = Value
        End Set
    End Property
    Public Property Underline() As Boolean
        Get
            Return m_Underline
        End Get
        Set(ByVal Value As Boolean)
            m_Underline = Value
        End Set
    End Property
    Public Property Italic() As Boolean
        Get
            Return m_Italic
        End Get
        Set(ByVal Value As Boolean)
            m_Italic = Value
        End Set
    End Property
    Public Property Bold() As Boolean
        Get
            Return m_Bold
        End Get
        Set(ByVal Value As Boolean)
            m_Bold = Value
        End Set
    End Property
    Public Property Strike() As Boolean
        Get
            Return m_Strike
        End Get
        Set(ByVal Value As Boolean)
            m_Strike = Value
        End Set
    End Property
    Public Property schattenVerlauf() As Boolean
        Get
            Return m_schattenVerlauf
        End Get
        Set(ByVal Value As Boolean)
            m_schattenVerlauf = Value
        End Set
    End Property
    Public Property kreisförmig() As Boolean
        Get
            Return m_kreisförmig
        End Get
        Set(ByVal Value As Boolean)
            m_kreisförmig = Value
        End Set
    End Property
    Public Property dreiD() As Boolean
        Get
            Return m_dreiD
        End Get
        Set(ByVal Value As Boolean)
            m_dreiD = Value
        End Set
    End Property
    Public Property gefüllt() As Boolean
        Get
            Return m_gefüllt
        End Get
        Set(ByVal Value As Boolean)
            m_gefüllt = Value
        End Set
    End Property
    Public Property transparent() As Boolean
        Get
            Return m_transparent
        End Get
        Set(ByVal Value As Boolean)
            m_transparent = Value
        End Set
    End Property
    Public Property [stretch]() As Boolean
        Get
            Return m_stretch
        End Get
        Set(ByVal Value As Boolean)
            m_stretch = Value
        End Set
    End Property
    Public Property rahmenTransparent() As Boolean
        Get
            Return m_rahmenTransparent
        End Get
        Set(ByVal Value As Boolean)
            m_rahmenTransparent = Value
        End Set
    End Property
    Public Property rahmenStretch() As Boolean
        Get
            Return m_rahmenStretch
        End Get
        Set(ByVal Value As Boolean)
            m_rahmenStretch = Value
        End Set
    End Property
    Public Property SchattenTransparent() As Boolean
        Get
            Return m_SchattenTransparent
        End Get
        Set(ByVal Value As Boolean)
            m_SchattenTransparent = Value
        End Set
    End Property
    Public Property SchattenStretch() As Boolean
        Get
            Return m_SchattenStretch
        End Get
        Set(ByVal Value As Boolean)
            m_SchattenStretch = Value
        End Set
    End Property
    Public Property stretchHeight() As Boolean
        Get
            Return m_stretchHeight
        End Get
        Set(ByVal Value As Boolean)
            m_stretchHeight = Value
        End Set
    End Property
    Public Property StringformatAlignment() As StringAlignment
        Get
            Return m_StringformatAlignment
        End Get
        Set(ByVal Value As StringAlignment)
            m_StringformatAlignment = Value
        End Set
    End Property
    Public Property StringformatLinealignment() As StringAlignment
        Get
            Return m_StringformatLinealignment
        End Get
        Set(ByVal Value As StringAlignment)
            m_StringformatLinealignment = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter only stores the reference and does not dispose the previous image; disposal
    ''' before replacement happens in the pattern setters and imageDisponse. paint returns this
    ''' value.
    ''' </summary>
    Public Property image() As Image
        Get
            Return m_image
        End Get
        Set(ByVal Value As Image)
            m_image = Value
        End Set
    End Property
    Public Property imageSchatten() As Image
        Get
            Return m_imageSchatten
        End Get
        Set(ByVal Value As Image)
            m_imageSchatten = Value
        End Set
    End Property
    Public Property imagerahmen() As Image
        Get
            Return m_imagerahmen
        End Get
        Set(ByVal Value As Image)
            m_imagerahmen = Value
        End Set
    End Property
    ''' <summary>
    ''' Shared by all instances, so a load on any record overwrites it for every element.
    ''' </summary>
    Public Shared Property count() As Integer
        Get
            Return m_count
        End Get
        Set(ByVal Value As Integer)
            m_count = Value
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
    ''' <summary>
    ''' Linear search of the shared array from slot 0 to count; with repeated ids the lowest slot
    ''' wins, and -1 means no match. Slot 0 made by clear keeps the default id 0, so getIndex(0)
    ''' finds that blank.
    ''' </summary>
    Function getIndex(ByVal p_id As Integer) As Integer

        For i As Integer = 0 To count
            If schrift(i).id = p_id Then Return i

        Next i
        Return -1
    End Function
    ''' <summary>
    ''' Closes the gap by copying each later entry one slot down, then shrinks the array by one.
    ''' Example with count 3 and the id at slot 1: slot 1 gets a copy of slot 2, slot 2 a copy of
    ''' slot 3, count becomes 2 and slot 3 is cut off. When the id sits at count, nothing is copied
    ''' and only the last slot is cut.
    ''' </summary>
    Sub delete(ByVal p_id As Integer)

        Dim index As Integer = getIndex(p_id)
        If index < count Then
            For i As Integer = index To count - 1
                ' copy builds new objects, so shifted entries lose their cached images and load
                ' them again on their next paint.
                schrift(i) = copy(schrift(i + 1))
            Next i
        End If
        count = count - 1
        ReDim Preserve schrift(count)
    End Sub
    ''' <summary>
    ''' Creates an independent ClassSchrift by assigning each listed property; the three image
    ''' caches and dreiD are not carried over, and assigning the Bildmuster properties runs their
    ''' setters on the fresh object.
    ''' </summary>
    Function copy(ByVal schrift As ClassSchrift) As ClassSchrift
        Dim neueSchrift As New ClassSchrift
        With neueSchrift
            .StringformatAlignment = schrift.StringformatAlignment
            .StringformatLinealignment = schrift.StringformatLinealignment
            .Bold = schrift.Bold

            .fontName = schrift.fontName
            .füllungBildmuster = schrift.füllungBildmuster
            .füllungBildmusterFile = schrift.füllungBildmusterFile
            .füllungBildmusterGamma = schrift.füllungBildmusterGamma
            .füllungColor1 = schrift.füllungColor1
            .füllungColor2 = schrift.füllungColor2
            .füllungColor3 = schrift.füllungColor3
            .füllungColorWinkel = schrift.füllungColorWinkel
            .füllungFarbart = schrift.füllungFarbart
            .füllungHatchmuster = schrift.füllungHatchmuster
            .füllungLinienart = schrift.füllungLinienart
            .füllungSichtbar = schrift.füllungSichtbar
            .Italic = schrift.Italic
            .id = schrift.id
            .rahmenBildmuster = schrift.rahmenBildmuster
            .rahmenBildmusterFile = schrift.rahmenBildmusterFile
            .rahmenBildmusterGamma = schrift.rahmenBildmusterGamma
            .rahmenBrush = schrift.rahmenBrush
            .rahmenColor1 = schrift.rahmenColor1
            .rahmenColor2 = schrift.rahmenColor2
            .rahmenColor3 = schrift.rahmenColor3
            .rahmenColorWinkel = schrift.rahmenColorWinkel
            .rahmenFarbart = schrift.rahmenFarbart
            .rahmenHatchmuster = schrift.rahmenHatchmuster
            .rahmenLinienart = schrift.rahmenLinienart
            .rahmenSichtbar = schrift.rahmenSichtbar
            .rahmenStärke = schrift.rahmenStärke
            .schattenBildmuster = schrift.schattenBildmuster
            .schattenBildmusterFile = schrift.schattenBildmusterFile
            .schattenBildmusterGamma = schrift.schattenBildmusterGamma
            .schattenColor1 = schrift.schattenColor1
            .schattenColor2 = schrift.schattenColor2
            .schattenColor3 = schrift.schattenColor3
            .schattenColorWinkel = schrift.schattenColorWinkel
            .schattenFarbart = schrift.schattenFarbart
            .schattenHatchmuster = schrift.schattenHatchmuster
            .schattenLinienart = schrift.schattenLinienart
            .schattenRichtung = schrift.schattenRichtung
            .schattenSichtbar = schrift.schattenSichtbar
            .schattenStärke = schrift.schattenStärke
            .schattenVerlauf = schrift.schattenVerlauf
            .Sichtbar = schrift.Sichtbar
            .kreisförmig = schrift.kreisförmig
            .Size = schrift.Size
            .Strike = schrift.Strike
            .text = schrift.text
            .Underline = schrift.Underline
            .winkel = schrift.winkel
            .drehung90 = schrift.drehung90
            .gefüllt = schrift.gefüllt
            .transparent = schrift.transparent
            .stretch = schrift.stretch
            .rahmenTransparent = schrift.rahmenTransparent
            .rahmenStretch = schrift.rahmenStretch
            .SchattenTransparent = schrift.SchattenTransparent
            .SchattenStretch = schrift.SchattenStretch
            .dataBind = schrift.dataBind
            .dataTable = schrift.dataTable
            .stretchHeight = schrift.stretchHeight
        End With
        Return neueSchrift
    End Function

    ''' <summary>
    ''' Appends a new entry at the raised count with default styling and the given id. Only the fill
    ''' starts switched on, in solid black; outline and shadow start hidden. Sichtbar is not set
    ''' here and keeps its default False, and the function returns no value.
    ''' </summary>
    Function neu(ByVal p_id As Integer)
        count = count + 1
        ReDim Preserve schrift(count)
        schrift(count) = New ClassSchrift

        With schrift(count)
            .StringformatAlignment = 0
            .StringformatLinealignment = 0
            .id = p_id

            .füllungColor1 = Color.Black
            .füllungColor2 = Color.Gray
            .füllungColor3 = Color.White
            .füllungSichtbar = True
            .füllungBildmusterGamma = 1.0F
            .füllungBildmusterFile = ""
            ' Pattern 1 with gamma 1 is what the fill uses if its kind is later switched to 7
            ' without choosing a pattern.
            .füllungBildmuster = 1
            .füllungColorWinkel = 0
            .füllungFarbart = 1
            .füllungSichtbar = True

            .rahmenColor1 = Color.Black
            .rahmenColor2 = Color.Gray
            .rahmenColor3 = Color.White
            .rahmenBrush = 0
            .rahmenColorWinkel = 0
            .rahmenFarbart = 1
            .rahmenLinienart = 0
            .rahmenSichtbar = False
            .rahmenBildmusterGamma = 1.0F
            .rahmenBildmusterFile = ""
            .rahmenBildmuster = 1
            .rahmenStärke = 0.2


            .schattenFarbart = 1
            .schattenStärke = 1.0F
            .schattenColor1 = Color.LightGray
            .schattenColor2 = Color.Black
            .schattenColor3 = Color.White
            .schattenBildmuster = 1
            .schattenBildmusterGamma = 1.0F
            .schattenBildmusterFile = ""
            .schattenColorWinkel = 0
            ' Direction 1 offsets the shadow right and down by schattenStärke.
            .schattenRichtung = 1
            .schattenSichtbar = False

            .kreisförmig = False
            .stretchHeight = False
            .fontName = "Times New Roman"
            ' The default size depends on the program name: 8 for the one name checked, 12
            ' otherwise.
            If sf.ProgrammName = "SF-Etikett" Then
                .Size = 8
            Else
                .Size = 12
            End If
            .text = "Text"

            .gefüllt = False
            .dataBind = 0
            .dataTable = 0
        End With
    End Function
    ''' <summary>
    ''' Renders this element into p_gr and returns the fill image cache. The steps run in a fixed
    ''' order: resolve the string, set the transform, clip, build the text path, draw shadow, fill
    ''' and outline, then undo the transform. It also writes back into the element: the colours get
    ''' a new alpha, kreisförmig resets both alignments, and fallbacks reset pattern numbers and the
    ''' shadow kind.
    ''' </summary>
    Function paint(ByVal p_gr As Graphics)
        Dim s As String = text
        ' A bound field replaces the text. When printing, or for the two program names listed, the
        ' value comes from row prg.dataIndex of the first table; an empty value on screen shows
        ' the #Data<column># marker, and a table without rows gives an empty string. Otherwise the
        ' screen always shows the marker.
        If dataBind > 0 Then
            If prg.drucken Or sf.ProgrammName = "SF-Visitenkarte" Or sf.ProgrammName = "SF-Etikett" Then
                If prg.dataset.Tables(0).Rows.Count > 0 Then
                    s = prg.dataset.Tables(0).Rows(prg.dataIndex).Item(dataBind - 1)
                    If s = "" And Not prg.drucken Then s = "#Data" & prg.dataset.Tables(0).Columns(dataBind - 1).ColumnName & "#"
                Else
                    s = ""

                End If
            Else
                s = "#Data" & prg.dataset.Tables(0).Columns(dataBind - 1).ColumnName & "#"
            End If
        End If
        Dim search As String
        Dim i As Integer
        ' Platzhalt aufrufen
        search = "#" & sprache.GetString("Datum") & "#"

        ' Each placeholder is the word from sprache.GetString wrapped in # signs; InStr returns 0
        ' when it is absent, so Replace runs only when the token occurs and then replaces every
        ' occurrence.
        i = InStr(s, search)

        If i > 0 Then
            ' DateTime.ToString without a format uses the general pattern of the current culture,
            ' so the date is followed by a midnight time.
            s = Replace(s, search, Today.Date.ToString)
        End If
        search = "#" & sprache.GetString("Tag") & "#"
        i = InStr(s, search)
        If i > 0 Then
            s = Replace(s, search, Today.Day.ToString)
        End If
        search = "#" & sprache.GetString("Monat") & "#"
        i = InStr(s, search)
        If i > 0 Then
            ' MMMM gives the full month name in the current culture.
            s = Replace(s, search, Today.Date.ToString("MMMM"))
        End If

        search = "#" & sprache.GetString("Jahr") & "#"
        i = InStr(s, search)
        If i > 0 Then
            s = Replace(s, search, Today.Year.ToString)
        End If

        search = "#" & sprache.GetString("Zeit") & "#"
        i = InStr(s, search)
        If i > 0 Then
            ' t is the short time pattern of the current culture.
            s = Replace(s, search, Date.Now.ToString("t"))
        End If
        search = "#" & sprache.GetString("Wochentag") & "#"
        i = InStr(s, search)
        If i > 0 Then
            ' DayOfWeek.ToString gives the enum member name, not a culture-specific day name.
            s = Replace(s, search, Today.DayOfWeek.ToString)
        End If
        search = "#" & sprache.GetString("Seriennummer") & "#"
        i = InStr(s, search)
        If i > 0 Then
            ' The serial number goes through CInt, so any fraction is rounded away before it is
            ' inserted.
            s = Replace(s, search, CInt(prg.seriennummer))
        End If
        ' Only when printing is every #Data<column># token replaced by that column's value in row
        ' prg.dataIndex; on screen the tokens stay visible.
        If prg.drucken Then
            For x As Int16 = 0 To prg.dataset.Tables(0).Columns.Count - 1
                search = "#Data" & prg.dataset.Tables(0).Columns(x).ColumnName & "#"
                i = InStr(s, search)
                If i > 0 Then
                    s = Replace(s, search, prg.dataset.Tables(0).Rows(prg.dataIndex).Item(x))
                End If
            Next x
        End If

        Dim r1 As New RectangleF
        Dim style As New FontStyle
        style = 0

        If Italic Then style = style Or FontStyle.Italic
        If Bold Then style = style Or FontStyle.Bold
        If Underline Then style = style Or FontStyle.Underline
        If Strike Then style = style Or FontStyle.Strikeout
        ' setStretchHeight runs before the Font is built so that the new Size is used, and it
        ' leaves p_gr in millimetre page units for the rest of the drawing.
        If stretchHeight Then
            setStretchHeight(p_gr, rahmen(rahmen(0).getIndex(id)).höhe)
        End If
        ' Size is in points and scaled by the zoom; f.Size carries this zoomed value into the path
        ' sizes below.
        Dim f As New Font(fontName, Size * anzeige.Zoom, style)

        Dim m As New Drawing2D.Matrix
        Dim m1 As New Drawing2D.Matrix
        Dim m2 As New Drawing2D.Matrix
        Dim m3 As New Drawing2D.Matrix
        ' Transparenz kalkulieren
        Dim f2 As Integer
        ' Transparenz kalkulieren
        f2 = rahmen(rahmen(0).getIndex(id)).transparenz

        ' f2 becomes the alpha of every layer colour: the frame's transparenz, or 255, fully
        ' opaque, when the frame's effects are switched off.
        If rahmen(rahmen(0).getIndex(id)).effekteSichtbar = False Then f2 = 255

        ' FromArgb(alpha, colour) keeps the RGB values and replaces alpha; the results are stored
        ' back into the properties, so save writes the adjusted alpha.
        füllungColor1 = Color.FromArgb(f2, füllungColor1)
        füllungColor2 = Color.FromArgb(f2, füllungColor2)
        füllungColor3 = Color.FromArgb(f2, füllungColor3)
        rahmenColor1 = Color.FromArgb(f2, rahmenColor1)
        rahmenColor2 = Color.FromArgb(f2, rahmenColor2)
        rahmenColor3 = Color.FromArgb(f2, rahmenColor3)
        schattenColor1 = Color.FromArgb(f2, schattenColor1)
        schattenColor2 = Color.FromArgb(f2, schattenColor2)
        schattenColor3 = Color.FromArgb(f2, schattenColor3)
        Dim m4 As New Drawing2D.Matrix
        ' Ausmaße des Rahmens ermitteln
        r1 = rahmen(rahmen(0).getIndex(id)).rect
        ' r4 keeps the frame rectangle with its page position, because r1 is moved to the origin
        ' below; the shadow offset shifts r4, and stretched textures scale to its size.
        Dim r4 As RectangleF = r1
        Dim ax As Single
        Dim ay As Object
        ' Translate
        If drehung90 > 0 Then
            ' After the move to the frame corner, the extra translation brings the rotated
            ' rectangle back into positive coordinates. For 90 degrees a point (x, y) maps to
            ' (Height − y, x), so r1 at the origin covers Height by Width from the frame corner.
            p_gr.TranslateTransform(r1.X, r1.Y)
            If drehung90 = 90 Then
                p_gr.TranslateTransform(r1.Height, 0)
                p_gr.RotateTransform(90)
            ElseIf drehung90 = 180 Then
                p_gr.TranslateTransform(r1.Width, r1.Height)
                p_gr.RotateTransform(180)
            ElseIf drehung90 = 270 Then
                p_gr.TranslateTransform(0, r1.Width)
                p_gr.RotateTransform(270)
            End If
            ' From here r1 lies in the rotated local system, with its origin at the frame corner.
            r1.X = 0
            r1.Y = 0

        ElseIf winkel > 0 Then
            Dim a1, neueBreite, b1, neueHöhe As Single
            ' Rotating by −winkel about the origin moves the frame centre (a1, b1) to (neueBreite,
            ' neueHöhe); translating by the difference ax, ay puts it back, so the text turns
            ' about its own centre. Example: a 40 by 20 frame at 90 degrees gives neueBreite 10,
            ' neueHöhe −20, ax 10 and ay 30, and 10 + 10, −20 + 30 returns the centre to (20, 10).
            a1 = r1.Width / 2
            b1 = r1.Height / 2
            neueBreite = a1 * (Math.Cos(Math.PI * winkel / 180)) + b1 * (Math.Sin(Math.PI * winkel / 180))
            neueHöhe = a1 * (Math.Sin(Math.PI * -winkel / 180)) + b1 * (Math.Cos(Math.PI * -winkel / 180))
            ax = a1 - neueBreite
            ay = b1 - neueHöhe
            p_gr.TranslateTransform(r1.X, r1.Y)
            p_gr.TranslateTransform(ax, ay)
            ' Each Graphics transform call prepends, so points are rotated first, then shifted by
            ' ax, ay, then by the frame position.
            p_gr.RotateTransform(-winkel)

            r1.X = 0
            r1.Y = 0
        End If
        Dim t2 As New Drawing2D.GraphicsPath
        Dim m51 As New Drawing2D.Matrix
        ' The clip is intersected with the frame rectangle in the current, possibly rotated,
        ' coordinates, so nothing is drawn outside the frame.
        p_gr.SetClip(r1, Drawing2D.CombineMode.Intersect)

        With rahmen(rahmen(0).getIndex(id))
            ' A positive clipProzente cuts the shape from prg.pathClip(clipPath) out of the
            ' drawing area. clipPosition picks a cell of a 3 by 3 grid: 2, 5 and 8 centre
            ' horizontally, 3, 6 and 9 align right, 4, 5 and 6 centre vertically, 7, 8 and 9 align
            ' bottom, and 1 stays top left.
            If .clipProzente > 0 Then
                t2 = prg.pathClip(.clipPath).Clone
                m51.Translate(r1.X, r1.Y)
                ' Example: breite 60 with clipProzente 50 at position 5 shifts x by 30 − 15 = 15,
                ' half of the width left beside the scaled shape.
                If .clipPosition = 2 Or .clipPosition = 5 Or .clipPosition = 8 Then m51.Translate(.breite / 2 - .breite / 100 * .clipProzente / 2, 0)
                If .clipPosition = 4 Or .clipPosition = 5 Or .clipPosition = 6 Then m51.Translate(0, .höhe / 2 - .höhe / 100 * .clipProzente / 2)
                If .clipPosition = 3 Or .clipPosition = 6 Or .clipPosition = 9 Then m51.Translate(.breite - .breite / 100 * .clipProzente + 1, 0)
                If .clipPosition = 7 Or .clipPosition = 8 Or .clipPosition = 9 Then m51.Translate(0, .höhe - .höhe / 100 * .clipProzente + 1)
                ' Matrix.Scale prepends, so the path is scaled before the translations; the factor
                ' is breite × clipProzente / 10000, which makes a path 100 units wide span
                ' clipProzente percent of breite.
                m51.Scale(.breite / 100 / 100 * .clipProzente, .höhe / 100 / 100 * .clipProzente)
                t2.Transform(m51)
                ' Within the frame: libgdiplus cannot complement an endless region cut by a path.
                Dim rg As New Region(r1)
                rg.Exclude(t2)
                rg.Complement(r1)
                ' Exclude removes the scaled shape from the current clip, so text under it is not
                ' drawn.
                p_gr.SetClip(t2, Drawing2D.CombineMode.Exclude)
            End If

        End With

        ' An empty string on screen becomes ? so the element stays visible; when printing it stays
        ' empty and the shadow and fill block below is skipped.
        If s = "" And Not prg.drucken Then s = "?"

        Dim t3 As New Drawing2D.GraphicsPath
        Dim t4 As Drawing2D.GraphicsPath

        ' t3 is the frame rectangle as a path; the path-gradient brushes of fill and outline are
        ' built on it.
        t3.AddRectangle(r1)
        Dim t5 As Drawing2D.GraphicsPath
        Dim s1 As New StringFormat
        ' Stringformat übertragen 
        s1 = New StringFormat(StringFormat.GenericTypographic)
        s1.Alignment = StringformatAlignment
        s1.LineAlignment = StringformatLinealignment
        ' Printing trims at a character boundary, while the screen shows an ellipsis where the
        ' text overflows.
        If prg.drucken Then
            s1.Trimming = StringTrimming.Character
        Else
            s1.Trimming = StringTrimming.EllipsisCharacter

        End If
        ' Assigning FormatFlags replaces the flags taken from GenericTypographic with the single
        ' value 2^14; this applies only when the text is neither stretched to the frame nor sized
        ' from the frame height.
        If Not gefüllt And Not stretchHeight Then s1.FormatFlags = 2 ^ 14
        ' libgdiplus lays a path's line out in whole units of the path: under LineLimit a stretched
        ' line that rounds up to more than its frame's height is dropped.
        If stretchHeight Then s1.FormatFlags = s1.FormatFlags And Not StringFormatFlags.LineLimit
        ' For gefüllt the path is laid out at r1's corner in a rectangle sized by MeasureString,
        ' so the layout follows the string's own extent rather than the frame; it is stretched to
        ' the frame further down.
        If gefüllt Then
            Dim r10 As New RectangleF
            r10.Location = r1.Location
            r10.Size = p_gr.MeasureString(s, f)
            ' f.Size / 72 turns the zoomed point size into inches, 72 points to the inch; the
            ' value given to sf.textPfad is divided by the zoom again.
            t5 = sf.textPfad(s, f.FontFamily, CInt(f.Style), sf.ZollinMM(f.Size / 72) / anzeige.Zoom, r10, s1)
        Else
            t5 = sf.textPfad(s, f.FontFamily, CInt(f.Style), sf.ZollinMM(f.Size / 72) / anzeige.Zoom, r1, s1)

        End If

        ' s > "" holds for any non-empty string, so shadow and fill are skipped only for empty
        ' text, which occurs only when printing.
        If s > "" Then

            If kreisförmig Then
                ' The text for bending is laid out from the origin with an empty rectangle and a
                ' default StringFormat. Setting both alignments to 0, Near, changes the stored
                ' properties, so later paints and save use Near.
                t4 = sf.textPfad(s, f.FontFamily, CInt(f.Style), sf.ZollinMM(f.Size / 72) / anzeige.Zoom, New RectangleF, New StringFormat)

                StringformatAlignment = 0
                StringformatLinealignment = 0
                Dim rd As RectangleF = t4.GetBounds
                Dim ts() As PointF = t4.PathPoints
                Dim l As Single = rd.Width + rd.X
                Dim h As Single = rd.Height + rd.Y
                ' teiler is a radius: l / 2π makes the right edge l of the text one full
                ' circumference, and adding the bottom edge h keeps each point's radius teiler − y
                ' from going below zero. Example: l = 62.8 and h = 10 give teiler ≈ 20, so a point
                ' at y = 0 lies 20 from the centre and one at y = 10 lies 10 from it.
                Dim teiler As Single = l / 2 / Math.PI + h
                Dim mx As Single = teiler
                Dim my As Single = teiler
                Dim alpha As Single
                For i = 0 To ts.GetUpperBound(0)
                    ' The angle grows by 2π across the text width l, plus a constant 180 that sets
                    ' where the text starts; glyph tops, with smaller y, end up on the outer side.
                    alpha = ts(i).X * 2 * Math.PI / l + 180
                    ts(i).X = mx + (teiler - ts(i).Y) * (Math.Cos(alpha))
                    ts(i).Y = my + (teiler - ts(i).Y) * (Math.Sin(alpha))
                Next
                ' The bent points from t4 keep t4's own point types. t5, laid out in the frame, can
                ' hold more points, as a word wider than the frame is broken with a hyphen.
                Dim t6 As New Drawing2D.GraphicsPath(ts, t4.PathTypes)
                Dim m06 As New Drawing2D.Matrix
                m06.Translate(r1.X, r1.Y)
                ' The circle lies in a square of side 2 × teiler centred at (teiler, teiler);
                ' scaling by the frame width and height over that side turns it into an ellipse
                ' filling the frame, for example 80 by 40 over a side of 40 gives factors 2 and 1.
                m06.Scale(rahmen(rahmen(0).getIndex(id)).rect.Width / (2 * teiler), rahmen(rahmen(0).getIndex(id)).rect.Height / (2 * teiler))
                t6.Transform(m06)
                t5 = t6.Clone
            End If
            If gefüllt Then
                Dim p(2) As PointF
                p(0) = New PointF(r1.X, r1.Y)
                p(1) = New PointF(r1.X + r1.Width, r1.Y)
                p(2) = New PointF(r1.X, r1.Y + r1.Height)
                ' A Matrix built from a rectangle and three points maps the path bounds' corners
                ' to the top-left, top-right and bottom-left of r1, stretching the text to fill
                ' the frame. Example: bounds 30 by 8 in a 60 by 20 frame scale by 2 and 2.5.
                t5.Transform(New Drawing2D.Matrix(t5.GetBounds, p))

            End If
            Dim re1 As RectangleF = t5.GetBounds
            ' Verformung Stärke
            Dim a2 As Single = rahmen(rahmen(0).getIndex(id)).verformungStärke
            a2 = 5
            ' The shadow is a copy of the text path. Without Verlauf it is moved once by
            ' schattenStärke in the chosen direction and r4 follows; with Verlauf it stays in
            ' place here and is stepped further down.
            If schattenSichtbar Then
                Dim schatten As New Drawing2D.GraphicsPath
                schatten = t5.Clone
                Dim ms As New Drawing2D.Matrix
                If schattenVerlauf = False Then
                    Select Case schattenRichtung
                        Case 1
                            ms.Translate(schattenStärke, schattenStärke)
                            r4.X = r4.X + schattenStärke
                            r4.Y = r4.Y + schattenStärke
                        Case 2
                            ms.Translate(-schattenStärke, schattenStärke)
                            r4.X = r4.X - schattenStärke
                            r4.Y = r4.Y + schattenStärke
                        Case 3
                            ms.Translate(-schattenStärke, -schattenStärke)
                            r4.X = r4.X - schattenStärke
                            r4.Y = r4.Y - schattenStärke
                        Case 4
                            ms.Translate(schattenStärke, -schattenStärke)
                            r4.X = r4.X + schattenStärke
                            r4.Y = r4.Y - schattenStärke
                        Case 5
                            ms.Translate(schattenStärke, 0)
                            r4.X = r4.X + schattenStärke

                        Case 6
                            ms.Translate(0, schattenStärke)
                            r4.Y = r4.Y + schattenStärke
                        Case 7
                            ms.Translate(-schattenStärke, 0)
                            r4.X = r4.X - schattenStärke
                        Case 8
                            ms.Translate(0, -schattenStärke)
                            r4.Y = r4.Y - schattenStärke


                    End Select
                    schatten.Transform(ms)
                End If
                Dim b1 As Brush
                ' Brush kinds as for the fill, but gradients and the path gradient span the shadow
                ' path itself. An unmatched kind leaves b1 Nothing, and then no shadow is drawn.
                Select Case schattenFarbart

                    Case 1
                        Dim l1 As New SolidBrush(schattenColor1)
                        b1 = l1

                    Case 2
                        Dim l2 As New Drawing2D.LinearGradientBrush _
                        (schatten.GetBounds, schattenColor1, schattenColor2, Drawing2D.LinearGradientMode.Horizontal)
                        b1 = l2
                    Case 3
                        Dim l3 As New Drawing2D.LinearGradientBrush _
                        (schatten.GetBounds, schattenColor1, schattenColor2, Drawing2D.LinearGradientMode.Vertical)
                        b1 = l3
                    Case 4
                        Dim l4 As New Drawing2D.LinearGradientBrush _
                        (schatten.GetBounds, schattenColor1, schattenColor2, Drawing2D.LinearGradientMode.ForwardDiagonal)
                        b1 = l4
                    Case 5
                        Dim l5 As New Drawing2D.LinearGradientBrush _
                        (schatten.GetBounds, schattenColor1, schattenColor2, Drawing2D.LinearGradientMode.BackwardDiagonal)
                        b1 = l5
                    Case 7
                        'Versuch ein Bild einzupacken
                        Try
                            ' Loading runs only while the cache is empty. A 0 with an existing
                            ' file loads that file; printing keeps it at full size, while the
                            ' screen keeps the result of sf.bildVerkleinern and disposes the
                            ' full-size original. A 0 whose file is missing falls to the numbered
                            ' branch, which turns it into 1.
                            If schattenBildmuster = 0 And IO.File.Exists(schattenBildmusterFile) And IsNothing(imageSchatten) Then
                                If prg.drucken Then
                                    imageSchatten = System.Drawing.Image.FromFile(schattenBildmusterFile)
                                Else
                                    ' Imagestream verkleinern

                                    Dim original As Image = Bitmap.FromFile(schattenBildmusterFile)
                                    imageSchatten = sf.bildVerkleinern(original, r1)
                                    original.Dispose()
                                End If
                            ElseIf IsNothing(imageSchatten) Then
                                ' Writing the property here also runs its setter, which disposes
                                ' the cache; on this path the cache is already Nothing.
                                If schattenBildmuster = 0 Or schattenBildmuster > prg.countMuster Then schattenBildmuster = 1
                                Dim s2 As String
                                ' The number is padded to four digits. For example, 7 becomes
                                ' "/SF_Muster0007.jpg" under prg.pfadMuster.
                                s2 = schattenBildmuster
                                Do While Len(s2) < 4
                                    s2 = "0" & s2
                                Loop
                                s2 = "/SF_Muster" & s2 & ".jpg"
                                If IO.File.Exists(prg.pfadMuster & s2) Then
                                    If prg.drucken Then
                                        imageSchatten = System.Drawing.Image.FromFile(prg.pfadMuster & s2)
                                    Else
                                        ' Imagestream verkleinern

                                        Dim original As Image = Bitmap.FromFile(prg.pfadMuster & s2)
                                        imageSchatten = sf.bildVerkleinern(original, r1)
                                        original.Dispose()
                                    End If
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        ' Bildattribut erstellen
                        Dim e1 As New ImageAttributes
                        e1.SetGamma(schattenBildmusterGamma)
                        ' With SchattenTransparent the colour of the image's top-left pixel
                        ' becomes transparent throughout; it is read from a temporary Bitmap copy
                        ' that is then disposed.
                        If SchattenTransparent Then
                            Dim b4 As New Bitmap(imageSchatten)
                            e1.SetColorKey(b4.GetPixel(0, 0), b4.GetPixel(0, 0))
                            b4.Dispose()
                        End If
                        ' When the frame's effects are on and its transparenz is below 255,
                        ' Matrix33 of an otherwise identity ColorMatrix scales the image alpha by
                        ' f2 / 255; for example 128 gives about 0.5.
                        If rahmen(rahmen(0).getIndex(id)).effekteSichtbar = True And rahmen(rahmen(0).getIndex(id)).transparenz < 255 Then
                            Dim cm As New Imaging.ColorMatrix
                            cm.Matrix33 = f2 / 255
                            e1.SetColorMatrix(cm)
                        End If
                        Dim i1 As Imaging.ImageAttributes = e1

                        Dim b2 As Object = sf.bildPinsel(imageSchatten, i1)
                        ' z1 is the larger of the width and height ratios, so the texture covers
                        ' the whole shadow: bounds 120 by 30 over a 60 by 60 image give ratios 2
                        ' and 0.5, and z1 = 2 scales the image to 120 by 120.
                        Dim z1 As Decimal = New Decimal(t5.GetBounds.Width / imageSchatten.Width)
                        If CSng(z1) < schatten.GetBounds.Height / imageSchatten.Height Then
                            z1 = New Decimal(schatten.GetBounds.Height / imageSchatten.Height)
                        End If
                        ' Matrix calls prepend, so the brush is scaled first and then moved to the
                        ' path's top-left corner; with SchattenStretch it is scaled unevenly to
                        ' r4's size instead.
                        m2.Translate(schatten.GetBounds.X, schatten.GetBounds.Y)
                        If SchattenStretch Then
                            m2.Scale(r4.Width / imageSchatten.Width, r4.Height / imageSchatten.Height)

                        Else
                            m2.Scale(CSng(z1), CSng(z1))
                        End If
                        ' b2 is typed Object, so Transform is set by late binding on whatever
                        ' sf.bildPinsel returns.
                        b2.Transform = m2
                        b1 = b2
                    Case 8
                        ' Path gradient from schattenColor1 at the centre of the shadow path to
                        ' schattenColor2 at its edge, tiled beyond it.
                        Dim l6 As Object = New Drawing2D.PathGradientBrush(schatten)
                        l6.CenterColor = schattenColor1
                        l6.WrapMode = Drawing2D.WrapMode.Tile
                        l6.SurroundColors = New Color() {schattenColor2}
                        b1 = l6

                    Case 6
                        Dim l8 As New Drawing2D.HatchBrush _
                        (CType(schattenHatchmuster, Drawing2D.HatchStyle), schattenColor1, schattenColor2)
                        b1 = l8

                End Select
                With rahmen(rahmen(0).getIndex(id))
                    If Not IsNothing(b1) Then
                        ' The clip moves by the same offset as the shadow, so the shadow is cut by
                        ' a frame shifted along with it rather than by the text's own frame.
                        Select Case schattenRichtung
                            Case 1
                                p_gr.TranslateClip(schattenStärke, schattenStärke)
                            Case 2
                                p_gr.TranslateClip(-schattenStärke, schattenStärke)
                            Case 3
                                p_gr.TranslateClip(-schattenStärke, -schattenStärke)
                            Case 4
                                p_gr.TranslateClip(schattenStärke, -schattenStärke)
                            Case 5
                                p_gr.TranslateClip(schattenStärke, 0)
                            Case 6
                                p_gr.TranslateClip(0, schattenStärke)
                            Case 7
                                p_gr.TranslateClip(-schattenStärke, 0)
                            Case 8
                                p_gr.TranslateClip(0, -schattenStärke)

                        End Select
                        If Not schattenVerlauf Then
                            ' The state returned by sf.pinselInPixeln is restored right after
                            ' filling, so whatever that call changes on p_gr holds for this fill
                            ' only.
                            Dim einheit As Drawing2D.GraphicsState = sf.pinselInPixeln(p_gr, b1)
                            sf.textFüllen(p_gr, b1, schatten)
                            p_gr.Restore(einheit)
                        Else
                            ' Verlauf draws either with the solid brush (1) or with stepped
                            ' colours (2); higher kinds are set to 2 in the stored property.
                            If schattenFarbart > 2 Then schattenFarbart = 2
                            ' i4 is the step count: sf.MMinZoll(schattenStärke) times the larger
                            ' DPI, plus the zoom since multiplication binds first, converted to
                            ' Integer. a4 is the distance per step.
                            Dim i4 As Integer = sf.MMinZoll(schattenStärke) * Math.Max(p_gr.DpiX, p_gr.DpiY) + 1 * anzeige.Zoom
                            Dim a4 As Single = schattenStärke / i4
                            Dim s4 As Drawing2D.GraphicsPath
                            s4 = schatten.Clone
                            ' Each pass restarts from the unshifted copy s4 and shifts by
                            ' schattenStärke − a4 × i3, so the copies run from the full offset at
                            ' i3 = 0 to no offset at i3 = i4, the last one lying under the text.
                            ' Drawing far to near leaves the nearer copies on top.
                            For i3 As Integer = 0 To i4
                                schatten = s4.Clone
                                ms.Reset()
                                Select Case schattenRichtung
                                    Case 1
                                        ms.Translate(schattenStärke, schattenStärke)
                                        ms.Translate(-(a4 * i3), -(a4 * i3))
                                    Case 2
                                        ms.Translate(-schattenStärke, schattenStärke)
                                        ms.Translate((a4 * i3), -a4 * i3)
                                    Case 3
                                        ms.Translate(-schattenStärke, -schattenStärke)
                                        ms.Translate((a4 * i3), (a4 * i3))
                                    Case 4
                                        ms.Translate(schattenStärke, -schattenStärke)
                                        ms.Translate((-a4 * i3), (a4 * i3))
                                    Case 5
                                        ms.Translate(schattenStärke, 0)
                                        ms.Translate((-a4 * i3), 0)
                                    Case 6
                                        ms.Translate(0, schattenStärke)
                                        ms.Translate(0, (-a4 * i3))
                                    Case 7
                                        ms.Translate(-schattenStärke, 0)
                                        ms.Translate(a4 * i3, 0)
                                    Case 8
                                        ms.Translate(0, -schattenStärke)
                                        ms.Translate(0, a4 * i3)
                                End Select
                                schatten.Transform(ms)

                                If schattenFarbart = 2 Then
                                    ' Colours run from schattenColor2 at the farthest copy to
                                    ' schattenColor1 at the nearest, with alpha fixed at 255.
                                    ' Example with i4 = 4, red 200 in color1 and 0 in color2: i3 =
                                    ' 0 gives 0, i3 = 2 gives 100 and i3 = 4 gives 200.
                                    Dim r33 As Integer = CInt(schattenColor1.R + (CInt(schattenColor2.R) - CInt(schattenColor1.R)) / i4 * (i4 - i3))
                                    Dim g33 As Integer = CInt(schattenColor1.G + (CInt(schattenColor2.G) - CInt(schattenColor1.G)) / i4 * (i4 - i3))
                                    Dim b33 As Integer = CInt(schattenColor1.B + (CInt(schattenColor2.B) - CInt(schattenColor1.B)) / i4 * (i4 - i3))
                                    Dim vd As Object = New SolidBrush(Color.FromArgb(255, r33, g33, b33))
                                    b1 = vd
                                End If
                                sf.textFüllen(p_gr, b1, schatten)

                            Next i3
                        End If
                        b1.Dispose()
                        ' The clip is now r1 alone, which replaces the shifted clip as well as any
                        ' exclusion made for the clip path, so fill and outline are clipped to the
                        ' frame only.
                        p_gr.SetClip(r1)
                    End If
                End With
            End If
            If füllungSichtbar Then
                Dim b5 As Brush

                ' Same brush kinds as the shadow; gradients span the text path bounds, while kind
                ' 8 is built on the frame path t3. Kind 7 yields a brush only when an image is
                ' cached.
                Select Case füllungFarbart
                    Case 1
                        Dim l8 As New SolidBrush(füllungColor1)
                        b5 = l8

                    Case 2
                        Dim l11 As New Drawing2D.LinearGradientBrush _
                        ((t5.GetBounds), füllungColor1, füllungColor2, Drawing2D.LinearGradientMode.Horizontal)
                        b5 = l11
                    Case 3
                        Dim l12 As New Drawing2D.LinearGradientBrush _
                        ((t5.GetBounds), füllungColor1, füllungColor2, Drawing2D.LinearGradientMode.Vertical)
                        b5 = l12
                    Case 4
                        Dim l13 As New Drawing2D.LinearGradientBrush _
                        ((t5.GetBounds), füllungColor1, füllungColor2, Drawing2D.LinearGradientMode.ForwardDiagonal)
                        b5 = l13
                    Case 5
                        Dim l14 As New Drawing2D.LinearGradientBrush _
                        ((t5.GetBounds), füllungColor1, füllungColor2, Drawing2D.LinearGradientMode.BackwardDiagonal)
                        b5 = l14
                    Case 7
                        'Versuch ein Bild einzupacken
                        Try
                            ' Same loading and fallback rules as for the shadow image, filling the
                            ' cache that paint returns.
                            If füllungBildmuster = 0 And IO.File.Exists(füllungBildmusterFile) And IsNothing(image) Then
                                If prg.drucken Then
                                    image = System.Drawing.Image.FromFile(füllungBildmusterFile)
                                Else
                                    ' Imagestream verkleinern

                                    Dim original As Image = Bitmap.FromFile(füllungBildmusterFile)
                                    image = sf.bildVerkleinern(original, r1)
                                    original.Dispose()
                                End If
                            ElseIf IsNothing(image) Then
                                If füllungBildmuster = 0 Or füllungBildmuster > prg.countMuster Then füllungBildmuster = 1
                                Dim s3 As String
                                s3 = füllungBildmuster
                                Do While Len(s3) < 4
                                    s3 = "0" & s3
                                Loop
                                s3 = "/SF_Muster" & s3 & ".jpg"
                                If IO.File.Exists(prg.pfadMuster & s3) Then
                                    If prg.drucken Then
                                        image = System.Drawing.Image.FromFile(prg.pfadMuster & s3)
                                    Else
                                        ' Imagestream verkleinern

                                        Dim original As Image = Bitmap.FromFile(prg.pfadMuster & s3)
                                        image = sf.bildVerkleinern(original, r1)
                                        original.Dispose()
                                    End If
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        ' Bildattribut erstellen
                        If Not IsNothing(image) Then
                            Dim g2 As New ImageAttributes
                            g2.SetGamma(füllungBildmusterGamma)
                            If transparent Then
                                Dim b4 As New Bitmap(image)
                                g2.SetColorKey(b4.GetPixel(0, 0), b4.GetPixel(0, 0))
                                b4.Dispose()
                            End If
                            If rahmen(rahmen(0).getIndex(id)).effekteSichtbar = True And rahmen(rahmen(0).getIndex(id)).transparenz < 255 Then
                                Dim cm As New Imaging.ColorMatrix
                                cm.Matrix33 = f2 / 255
                                g2.SetColorMatrix(cm)
                            End If

                            Dim b7 As Object = sf.bildPinsel(image, g2)
                            ' Cover scaling as for the shadow, with both ratios taken from the
                            ' text path t5; stretch scales to r4 instead.
                            Dim z2 As Decimal = New Decimal(t5.GetBounds.Width / image.Width)
                            If CSng(z2) < t5.GetBounds.Height / image.Height Then
                                z2 = New Decimal(t5.GetBounds.Height / image.Height)
                            End If
                            m1.Translate(t5.GetBounds.X, t5.GetBounds.Y)
                            If stretch Then
                                m1.Scale(r4.Width / image.Width, r4.Height / image.Height)

                            Else
                                m1.Scale(CSng(z2), CSng(z2))
                            End If
                            b7.Transform = m1
                            b5 = b7
                        End If


                    Case 8
                        Dim l15 As Object = New Drawing2D.PathGradientBrush(t3)
                        l15.CenterColor = füllungColor1
                        l15.WrapMode = Drawing2D.WrapMode.Tile
                        l15.SurroundColors = New Color() {füllungColor2}
                        b5 = l15

                    Case 6
                        Dim l17 As New Drawing2D.HatchBrush _
                        (CType(füllungHatchmuster, Drawing2D.HatchStyle), füllungColor1, füllungColor2)
                        b5 = l17

                End Select
                If füllungSichtbar And Not IsNothing(b5) Then
                    ' On screen, a bound element whose string still starts with the #Data marker
                    ' is filled in light grey instead of its own brush.
                    If dataBind > 0 And Not prg.drucken And Left(s, 5) = "#Data" Then
                        sf.textFüllen(p_gr, System.Drawing.Brushes.LightGray, t5)
                    Else

                        Dim einheit As Drawing2D.GraphicsState = sf.pinselInPixeln(p_gr, b5)
                        sf.textFüllen(p_gr, b5, t5)
                        p_gr.Restore(einheit)
                    End If
                    ' Only the configured brush is disposed; the light grey brush is a shared
                    ' system brush and is left alone.
                    b5.Dispose()

                End If

            End If
        End If

        ' The outline is stroked along the text path t5 after shadow and fill, so it lies on top.
        ' The pen starts solid in rahmenColor1, which stays for kind 1 and any unmatched kind; the
        ' gradients here span the frame r1 rather than the text bounds.
        If rahmenSichtbar Then
            Dim p1 As New Pen(rahmenColor1)
            Select Case rahmenFarbart

                Case 2

                    p1.Brush = New Drawing2D.LinearGradientBrush _
                    (r1, rahmenColor1, rahmenColor2, Drawing2D.LinearGradientMode.Horizontal)
                Case 3
                    p1.Brush = New Drawing2D.LinearGradientBrush _
                    (r1, rahmenColor1, rahmenColor2, Drawing2D.LinearGradientMode.Vertical)
                Case 4
                    p1.Brush = New Drawing2D.LinearGradientBrush _
                    (r1, rahmenColor1, rahmenColor2, Drawing2D.LinearGradientMode.ForwardDiagonal)
                Case 5
                    p1.Brush = New Drawing2D.LinearGradientBrush _
                    (r1, rahmenColor1, rahmenColor2, Drawing2D.LinearGradientMode.BackwardDiagonal)

                Case 7
                    'Versuch ein Bild einzupacken
                    Try
                        ' Same image loading and fallback rules as for fill and shadow, caching
                        ' into imagerahmen.
                        If rahmenBildmuster = 0 And IO.File.Exists(rahmenBildmusterFile) And IsNothing(imagerahmen) Then
                            If prg.drucken Then
                                imagerahmen = System.Drawing.Image.FromFile(rahmenBildmusterFile)
                            Else
                                ' Imagestream verkleinern

                                Dim original As Image = Bitmap.FromFile(rahmenBildmusterFile)
                                imagerahmen = sf.bildVerkleinern(original, r1)
                                original.Dispose()
                            End If
                        ElseIf IsNothing(imagerahmen) Then
                            If rahmenBildmuster = 0 Or rahmenBildmuster > prg.countMuster Then rahmenBildmuster = 1
                            Dim s4 As String
                            s4 = rahmenBildmuster
                            Do While Len(s4) < 4
                                s4 = "0" & s4
                            Loop
                            s4 = "/SF_Muster" & s4 & ".jpg"
                            If IO.File.Exists(prg.pfadMuster & s4) Then
                                If prg.drucken Then
                                    imagerahmen = System.Drawing.Image.FromFile(prg.pfadMuster & s4)
                                Else
                                    ' Imagestream verkleinern

                                    Dim original As Image = Bitmap.FromFile(prg.pfadMuster & s4)
                                    imagerahmen = sf.bildVerkleinern(original, r1)
                                    original.Dispose()
                                End If
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                    ' Bildattribut erstellen
                    Dim g1 As New ImageAttributes
                    g1.SetGamma(rahmenBildmusterGamma)
                    If rahmenTransparent Then
                        Dim b4 As New Bitmap(imagerahmen)
                        g1.SetColorKey(b4.GetPixel(0, 0), b4.GetPixel(0, 0))
                        b4.Dispose()
                    End If

                    If rahmen(rahmen(0).getIndex(id)).effekteSichtbar = True And rahmen(rahmen(0).getIndex(id)).transparenz < 255 Then
                        Dim cm As New Imaging.ColorMatrix
                        cm.Matrix33 = f2 / 255
                        g1.SetColorMatrix(cm)
                    End If

                    ' Cover scale from the text bounds as for the fill; rahmenStretch scales to r4
                    ' instead.
                    Dim z As Decimal = New Decimal(t5.GetBounds.Width / imagerahmen.Width)
                    If CSng(z) < t5.GetBounds.Height / imagerahmen.Height Then
                        z = New Decimal(t5.GetBounds.Height / imagerahmen.Height)
                    End If
                    m.Translate(t5.GetBounds.X, t5.GetBounds.Y)
                    Dim b3 As TextureBrush = sf.bildPinsel(imagerahmen, g1)
                    If rahmenStretch Then

                        m.Scale(r4.Width / imagerahmen.Width, r4.Height / imagerahmen.Height)

                    Else
                        m.Scale(CSng(z), CSng(z))
                    End If
                    b3.Transform = m
                    p1.Brush = b3
                Case 8
                    Dim l2 As New Drawing2D.PathGradientBrush(t3)
                    l2.CenterColor = rahmenColor1
                    l2.WrapMode = Drawing2D.WrapMode.Tile
                    l2.SurroundColors = New Color() {rahmenColor2}
                    p1.Brush = l2

                Case 6
                    Dim b2 As New Drawing2D.HatchBrush _
                    (CType(rahmenHatchmuster, Drawing2D.HatchStyle), rahmenColor1, rahmenColor2)
                    p1.Brush = b2
            End Select
            p1.Alignment = Drawing2D.PenAlignment.Inset
            p1.Width = rahmenStärke
            ' rahmenLinienart is cast to DashStyle, so the 0 set by neu gives a solid line.
            p1.DashStyle = CType(rahmenLinienart, Drawing2D.DashStyle)
            ' Here sf.pinselInPixeln also receives the path; the state it returns is restored
            ' after drawing.
            Dim einheit As Drawing2D.GraphicsState = sf.pinselInPixeln(p_gr, p1, t5)
            If rahmenSichtbar Then p_gr.DrawPath(p1, t5)
            p1.Dispose()
            p_gr.Restore(einheit)


        End If

        ' Undoes the setup in reverse order: rotate back, undo the corner shift, then the frame
        ' translation. The frame position is read again from rahmen because r1 was moved to the
        ' origin.
        If drehung90 > 0 Then
            If drehung90 = 90 Then
                p_gr.RotateTransform(-90)
                p_gr.TranslateTransform(-r1.Height, 0)
            ElseIf drehung90 = 180 Then
                p_gr.RotateTransform(-180)
                p_gr.TranslateTransform(-r1.Width, -r1.Height)
            ElseIf drehung90 = 270 Then
                p_gr.RotateTransform(-270)
                p_gr.TranslateTransform(0, -r1.Width)
            End If
            p_gr.TranslateTransform(-rahmen(rahmen(0).getIndex(id)).rect.X, -rahmen(rahmen(0).getIndex(id)).rect.Y)

        ElseIf winkel > 0 Then
            ' All these calls prepend, so together with the setup they cancel: the two rotations
            ' cancel and the translations commute, leaving the transform as it was on entry.
            p_gr.RotateTransform(winkel)
            p_gr.TranslateTransform(-rahmen(rahmen(0).getIndex(id)).rect.X, -rahmen(rahmen(0).getIndex(id)).rect.Y)
            p_gr.TranslateTransform(-ax, -ay)
        End If
        ' Returns the fill image cache, Nothing when no fill image is loaded.
        Return image
    End Function
    ''' <summary>
    ''' Resets the shared array to one blank entry at slot 0 with count 0; neu then appends from
    ''' slot 1.
    ''' </summary>
    Public Sub clear()
        count = 0
        ReDim schrift(count)
        schrift(count) = New ClassSchrift
    End Sub
    ''' <summary>
    ''' Writes this element as one record to file number 1, which the caller must have opened for
    ''' output. load reads the same sequence, so any field added here needs the same position there.
    ''' Colours go out as ARGB integers and the text through sf.stringSave.
    ''' </summary>
    Sub save()
        Dim dummy As Single
        Dim nd3 As Color
        WriteLine(1, Bold)
        ' count and index are shared, so each record carries their current values and load
        ' overwrites them from each record.
        WriteLine(1, count)
        WriteLine(1, fontName)
        WriteLine(1, füllungBildmuster)
        WriteLine(1, füllungBildmusterFile)
        WriteLine(1, füllungBildmusterGamma)
        WriteLine(1, füllungColor1.ToArgb)
        WriteLine(1, füllungColor2.ToArgb)
        WriteLine(1, füllungColor3.ToArgb)
        WriteLine(1, füllungColorWinkel)
        WriteLine(1, füllungFarbart)
        WriteLine(1, füllungHatchmuster)
        WriteLine(1, füllungLinienart)
        WriteLine(1, füllungSichtbar)
        WriteLine(1, id)
        WriteLine(1, index)
        WriteLine(1, Italic)
        WriteLine(1, rahmenBildmuster)
        WriteLine(1, rahmenBildmusterFile)
        WriteLine(1, rahmenBildmusterGamma)
        WriteLine(1, rahmenBrush)
        WriteLine(1, rahmenColor1.ToArgb)
        WriteLine(1, rahmenColor2.ToArgb)
        WriteLine(1, rahmenColor3.ToArgb)
        WriteLine(1, rahmenColorWinkel)
        WriteLine(1, rahmenFarbart)
        WriteLine(1, rahmenHatchmuster)
        WriteLine(1, rahmenLinienart)
        WriteLine(1, rahmenSichtbar)
        WriteLine(1, rahmenStärke)
        WriteLine(1, schattenBildmuster)
        WriteLine(1, schattenBildmusterFile)
        WriteLine(1, schattenBildmusterGamma)
        WriteLine(1, schattenColor1.ToArgb)
        WriteLine(1, schattenColor2.ToArgb)
        WriteLine(1, schattenColor3.ToArgb)
        WriteLine(1, schattenColorWinkel)

        WriteLine(1, schattenFarbart)
        WriteLine(1, schattenHatchmuster)
        WriteLine(1, schattenLinienart)
        WriteLine(1, schattenRichtung)
        WriteLine(1, schattenSichtbar)
        WriteLine(1, schattenStärke)
        WriteLine(1, schattenVerlauf)
        WriteLine(1, Sichtbar)
        WriteLine(1, Size)
        WriteLine(1, Strike)
        WriteLine(1, StringformatAlignment)
        WriteLine(1, StringformatLinealignment)
        WriteLine(1, sf.stringSave(text))
        WriteLine(1, Underline)
        WriteLine(1, kreisförmig)
        WriteLine(1, winkel)
        WriteLine(1, gefüllt)
        WriteLine(1, transparent)
        WriteLine(1, [stretch])
        WriteLine(1, rahmenTransparent)
        WriteLine(1, rahmenStretch)
        WriteLine(1, SchattenTransparent)
        WriteLine(1, SchattenStretch)
        WriteLine(1, dataBind)
        WriteLine(1, dataTable)
        WriteLine(1, stretchHeight)

        ' Ten empty strings, drehung90, nine Single zeros, ten False values and three black ARGB
        ' values follow; load reads the fillers into throwaway locals so both sides stay the same
        ' length.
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

        WriteLine(1, drehung90)
        WriteLine(1, dummy)
        WriteLine(1, dummy)
        WriteLine(1, dummy)
        WriteLine(1, dummy)
        WriteLine(1, dummy)
        WriteLine(1, dummy)
        WriteLine(1, dummy)
        WriteLine(1, dummy)
        WriteLine(1, dummy)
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
        WriteLine(1, nd3.Black.ToArgb)
        WriteLine(1, nd3.Black.ToArgb)
        WriteLine(1, nd3.Black.ToArgb)

    End Sub
    ''' <summary>
    ''' Reads one record from file number 1 in the order save wrote it. Writing through the
    ''' properties runs their setters, so loading the pattern numbers and files clears any cached
    ''' images. Colours are read as integers and rebuilt with Color.FromArgb, and the alignments
    ''' pass through an Object before being assigned.
    ''' </summary>
    Sub load()
        Dim test1 As Boolean
        Dim nd3 As Color
        Dim test As Integer
        Dim leer As String
        Dim ob As Object
        Input(1, Bold)
        ' Sets the shared count from the record, so after several loads the value of the last
        ' record holds.
        Input(1, count)

        Input(1, fontName)

        Input(1, füllungBildmuster)
        Input(1, füllungBildmusterFile)
        Input(1, füllungBildmusterGamma)
        Input(1, test)
        füllungColor1 = Color.FromArgb(test)
        Input(1, test)
        füllungColor2 = Color.FromArgb(test)
        Input(1, test)
        füllungColor3 = Color.FromArgb(test)
        Input(1, füllungColorWinkel)

        Input(1, füllungFarbart)
        Input(1, füllungHatchmuster)
        Input(1, füllungLinienart)
        Input(1, füllungSichtbar)
        Input(1, id)
        Input(1, index)
        Input(1, Italic)
        Input(1, rahmenBildmuster)
        Input(1, rahmenBildmusterFile)
        Input(1, rahmenBildmusterGamma)
        Input(1, rahmenBrush)
        Input(1, test)
        rahmenColor1 = Color.FromArgb(test)
        Input(1, test)
        rahmenColor2 = Color.FromArgb(test)
        Input(1, test)
        rahmenColor3 = Color.FromArgb(test)
        Input(1, rahmenColorWinkel)
        Input(1, rahmenFarbart)
        Input(1, rahmenHatchmuster)
        Input(1, rahmenLinienart)
        Input(1, rahmenSichtbar)
        Input(1, rahmenStärke)
        Input(1, schattenBildmuster)
        Input(1, schattenBildmusterFile)
        Input(1, schattenBildmusterGamma)
        Input(1, test)
        schattenColor1 = Color.FromArgb(test)
        Input(1, test)
        schattenColor2 = Color.FromArgb(test)
        Input(1, test)
        schattenColor3 = Color.FromArgb(test)
        Input(1, schattenColorWinkel)
        Input(1, schattenFarbart)
        Input(1, schattenHatchmuster)
        Input(1, schattenLinienart)
        Input(1, schattenRichtung)
        Input(1, schattenSichtbar)
        Input(1, schattenStärke)
        Input(1, schattenVerlauf)
        Input(1, Sichtbar)

        Input(1, Size)
        Input(1, Strike)
        Input(1, ob)
        StringformatAlignment = ob
        Input(1, ob)
        StringformatLinealignment = ob
        Input(1, text)
        ' The text passes through sf.stringSave again after reading, matching the call save makes
        ' before writing.
        text = sf.stringSave(text)
        Input(1, Underline)
        Input(1, kreisförmig)
        Input(1, winkel)
        Input(1, gefüllt)

        Input(1, transparent)
        Input(1, [stretch])
        Input(1, rahmenTransparent)
        Input(1, rahmenStretch)
        Input(1, SchattenTransparent)
        Input(1, SchattenStretch)
        Input(1, dataBind)
        Input(1, dataTable)
        Input(1, stretchHeight)

        ' The filler fields written by save are consumed here and discarded, with drehung90 read
        ' at the same place among them as save writes it.
        Input(1, leer)
        Input(1, leer)
        Input(1, leer)
        Input(1, leer)
        Input(1, leer)
        Input(1, leer)
        Input(1, leer)
        Input(1, leer)
        Input(1, leer)
        Input(1, leer)
        Input(1, drehung90)
        Input(1, test)
        Input(1, test)
        Input(1, test)
        Input(1, test)
        Input(1, test)
        Input(1, test)
        Input(1, test)
        Input(1, test)
        Input(1, test)
        Input(1, test1)
        Input(1, test1)
        Input(1, test1)
        Input(1, test1)
        Input(1, test1)
        Input(1, test1)
        Input(1, test1)
        Input(1, test1)
        Input(1, test1)
        Input(1, test1)

        Input(1, nd3.ToArgb)
        Input(1, nd3.ToArgb)
        Input(1, nd3.ToArgb)
    End Sub
    ''' <summary>
    ''' Disposes and clears all three image caches; paint reloads each one on its next use, so
    ''' changed pattern files are picked up.
    ''' </summary>
    Public Sub imageDisponse()
        If Not IsNothing(image) Then
            image.Dispose()
            image = Nothing

        End If
        If Not IsNothing(imagerahmen) Then
            imagerahmen.Dispose()
            imagerahmen = Nothing
        End If
        If Not IsNothing(imageSchatten) Then
            imageSchatten.Dispose()
            imageSchatten = Nothing
        End If
    End Sub
    Public Sub setStretchHeight(ByVal gr As Graphics, ByVal höhe As Single)
        ' One fifth of the height is kept free. A reference font at 10 times zoom is measured by
        ' its line height in millimetres (GetHeight at 25.4 dpi) taken back to 100 %, and Size is
        ' scaled in proportion (MeasureString under Mono ignores the page unit and scale).
        ' Example: a 20 mm frame leaves 16 mm, and if the line measures 4 mm, then Size = 16 / 4 *
        ' 10 = 40.
        höhe = höhe - höhe / 5
        ' The PageUnit change stays on the Graphics passed in, so paint goes on drawing in
        ' millimetres after this call.
        gr.PageUnit = GraphicsUnit.Millimeter
        Dim f As New Font(fontName, 10 * anzeige.Zoom)
        gr.MeasureString("f", f)
        ' CInt rounds to the nearest whole number, ties to even, so Size always ends up a whole
        ' point value.
        Me.Size = (CInt(höhe / (f.GetHeight(25.4F) / anzeige.Zoom) * 10))
    End Sub
End Class
