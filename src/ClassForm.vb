' Holds the fill, outline and shadow settings of one shape and draws it with GDI+ into the
' rectangle of the rahmen entry that has the same id. neu and clear keep instances in the module
' array formen, whose highest used slot is the shared count; delete closes gaps through copy, and
' getIndex finds a slot by id. paint reads the frame's rectangle, transparency and clip settings,
' loads pattern or data-bound images into cached bitmaps, and draws shadow, then fill, then
' outline, under an optional rotation about the shape's centre. save and load move one form as a
' fixed sequence of values on file number 1, so both must keep the same order.
Imports System.Drawing.Drawing2D
Public Class ClassForm
    ''' <summary>
    ''' Links this form to its frame: paint looks up the rahmen entry whose getIndex matches this id
    ''' and takes its rectangle, transparency and clip settings from it.
    ''' </summary>
    Protected m_id As Integer
    Protected i2 As Integer
    Protected i3 As Integer
    ''' <summary>
    ''' paint clones prg.path(formtyp) and scales it by the rectangle's width and height divided by
    ''' 100, so 100 path units span the full frame width or height.
    ''' </summary>
    Protected m_formtyp As Integer
    ''' <summary>
    ''' Pen width for the outline, and for the shadow outline drawn when the fill is hidden.
    ''' </summary>
    Protected m_rahmenStärke As Single
    Protected m_rahmenBrush As Integer
    ''' <summary>
    ''' Brush codes used by paint for the outline: 2 to 5 are linear gradients (horizontal,
    ''' vertical, forward and backward diagonal), 6 hatch, 7 image, 8 path gradient; 1 and any other
    ''' value keep the plain rahmenColor1 pen.
    ''' </summary>
    Protected m_rahmenFarbart As Integer
    ''' <summary>
    ''' Cast directly to Drawing2D.DashStyle for the outline pen, so 0 gives a solid line.
    ''' </summary>
    Protected m_rahmenLinienart As Integer
    Protected m_rahmenColorWinkel As Integer
    ''' <summary>
    ''' Passed to HatchBrush as the hatch style when the Farbart is 6.
    ''' </summary>
    Protected m_rahmenHatchmuster As Integer
    ''' <summary>
    ''' 0 selects the file in rahmenBildmusterFile; other values pick a numbered pattern file, and
    ''' paint resets 0 or anything above prg.countMuster to 1 when no own file is used.
    ''' </summary>
    Protected m_rahmenBildmuster As Integer
    ''' <summary>
    ''' Handed to ImageAttributes.SetGamma for the frame image; 1 leaves the colours unchanged.
    ''' </summary>
    Protected m_rahmenBildmusterGamma As Single
    ''' <summary>
    ''' Same codes as the outline, with 1 a solid brush; a visible fill with an unknown code, or
    ''' with code 7 and no loadable image, shows the red "nicht gefunden" placeholder on screen.
    ''' </summary>
    Protected m_füllungFarbart As Integer
    Protected m_füllungLinienart As Integer
    Protected m_füllungColorWinkel As Integer
    Protected m_füllungHatchmuster As Integer
    Protected m_füllungBildmuster As Integer
    Protected m_füllungBildmusterGamma As Single
    ''' <summary>
    ''' Same codes as the fill; an unknown code leaves no brush and no shadow is drawn. With
    ''' schattenVerlauf set, paint lowers any value above 2 to 2 and stores it.
    ''' </summary>
    Protected m_schattenFarbart As Integer
    Protected m_schattenLinienart As Integer
    Protected m_schattenColorWinkel As Integer
    Protected m_schattenHatchmuster As Integer
    Protected m_schattenBildmuster As Integer
    Protected m_schattenBildmusterGamma As Single
    ''' <summary>
    ''' Distance the shadow rectangle is moved along each axis its direction affects.
    ''' </summary>
    Protected m_schattenStärke As Single
    ''' <summary>
    ''' 1 to 8 choose one of eight offset directions in paint; any other value leaves the shadow
    ''' exactly under the shape.
    ''' </summary>
    Protected m_schattenRichtung As Integer
    ''' <summary>
    ''' Rotation in degrees; only values above 0 rotate. paint applies RotateTransform(-winkel), so
    ''' on a screen with y pointing down a positive value turns the shape counter-clockwise about
    ''' its centre.
    ''' </summary>
    Protected m_winkel As Integer
    Protected m_dataBind As Integer
    Protected m_drehung90 As Integer
    ' m_dataBind ist der Index für DataBind
    ' m_drehung90 ist der Angabe ob das Rahmen Bild um 90 Grad gedreht werden soll um in den weißen Freiraum der AnzeigeTexte zu passen

    Private m_rahmenBildmusterFile As String
    ''' <summary>
    ''' Path of the own fill image when füllungBildmuster is 0; paint also writes the data-bound
    ''' cell text here when that file does not exist.
    ''' </summary>
    Private m_füllungBildmusterFile As String
    Private m_schattenBildmusterFile As String

    Private m_Sichtbar As Boolean
    Private m_rahmenSichtbar As Boolean
    Private m_füllungSichtbar As Boolean
    Private m_schattenSichtbar As Boolean
    ''' <summary>
    ''' When set, the shadow is drawn as a series of copies stepping from the full offset toward the
    ''' shape instead of one offset copy.
    ''' </summary>
    Private m_schattenVerlauf As Boolean
    Private m_Bild As Boolean
    ''' <summary>
    ''' When set, the colour of the fill image's top-left pixel is made transparent.
    ''' </summary>
    Private m_transparent As Boolean
    ''' <summary>
    ''' True scales the fill image separately per axis to the rectangle; False scales it uniformly
    ''' so it covers the rectangle. paint sets it to True whenever imageCenter is on.
    ''' </summary>
    Private m_stretch As Boolean
    Private m_rahmenTransparent As Boolean
    Private m_rahmenStretch As Boolean
    Private m_schattenTransparent As Boolean
    Private m_schattenStretch As Boolean
    ''' <summary>
    ''' With an image fill, paint shrinks the target rectangle to the image's aspect ratio and
    ''' centres it inside the frame rectangle.
    ''' </summary>
    Private m_imageCenter As Boolean

    Private m_rahmenColor1 As Color
    Private m_rahmenColor2 As Color
    Private m_rahmenColor3 As Color
    Private m_füllungColor1 As Color
    Private m_füllungColor2 As Color
    Private m_füllungColor3 As Color
    Private m_schattenColor1 As Color
    Private m_schattenColor2 As Color
    Private m_schattenColor3 As Color

    ''' <summary>
    ''' Cached images for fill, shadow and frame. The pattern setters and imageDisponse dispose them
    ''' and set them to Nothing; paint loads them again when needed.
    ''' </summary>
    Private m_image As Bitmap
    Private m_imageSchatten As Bitmap
    Private m_imagerahmen As Bitmap

    ''' <summary>
    ''' Highest used slot of formen, shared by every instance; the array holds count + 1 entries
    ''' because slot 0 is included.
    ''' </summary>
    Private Shared m_count As Integer
    ''' <summary>
    ''' Shared like count; in this class only save and load touch it.
    ''' </summary>
    Private Shared m_index As Integer

    ''' <summary>
    ''' formtyp is the index of the shape in prg.path (ModInit.main builds the list). These are the
    ''' shapes of the toolbar buttons 4 to 10: circle, triangle, horizontal and vertical line,
    ''' arrow to the right, star and heart.
    ''' </summary>
    Enum MyFormentyp
        Punkt = 27
        Gerade = 37
        ViereckBorder = 1
        EllipseBorder = 2
        Raute = 41
        Text = 45
        Barcode39 = 48
    End Enum
    ''' <summary>
    ''' Bild = 7 is the Farbart code paint treats as an image brush for fill, frame and shadow.
    ''' </summary>
    Enum MyFüllungFarbart
        Bild = 7
    End Enum
    Enum mybildmuster
        ''' <summary>
        ''' 0 is the Bildmuster value that makes paint use the file named in the matching
        ''' BildmusterFile property instead of a numbered pattern.
        ''' </summary>
        eigenesBild = 0
    End Enum

    Public Property id() As Integer
        Get
            Return m_id
        End Get
        Set(ByVal Value As Integer)
            m_id = Value
        End Set
    End Property

    Public Property formtyp() As Integer
        Get
            Return m_formtyp
        End Get
        Set(ByVal Value As Integer)
            m_formtyp = Value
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
            ' Changing the pattern number throws away the cached frame image so the next paint
            ' loads the new one; otherwise frame images stay cached between paints.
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
            ' The fill image cache is cleared so no stale bitmap of the old pattern is kept.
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
            ' A new file name likewise invalidates the cached frame image.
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
            ' A new fill file name disposes the cached fill image; paint reloads it from the new
            ' path.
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
            ' Clears the cached shadow image so the next paint loads the newly chosen pattern.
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
    ' m_dataBind
    Public Property dataBind() As Integer
        Get
            Return m_dataBind
        End Get
        Set(ByVal Value As Integer)
            m_dataBind = Value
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
            ' A new shadow file name invalidates the cached shadow image in the same way.
            If Not IsNothing(imageSchatten) Then
                imageSchatten.Dispose()
            End If
            imageSchatten = Nothing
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
    Public Property schattenVerlauf() As Boolean
        Get
            Return m_schattenVerlauf
        End Get
        Set(ByVal Value As Boolean)
            m_schattenVerlauf = Value
        End Set
    End Property
    Public Property Bild() As Boolean
        Get
            Return m_Bild
        End Get
        Set(ByVal Value As Boolean)
            m_Bild = Value
        End Set
    End Property

    Public Property stretch() As Boolean
        Get
            Return m_stretch
        End Get
        Set(ByVal Value As Boolean)
            m_stretch = Value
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
    Public Property schattenTransparent() As Boolean
        Get
            Return m_schattenTransparent
        End Get
        Set(ByVal Value As Boolean)
            m_schattenTransparent = Value
        End Set
    End Property

    Public Property schattenStretch() As Boolean
        Get
            Return m_schattenStretch
        End Get
        Set(ByVal Value As Boolean)
            m_schattenStretch = Value
        End Set
    End Property

    Public Property imageCenter() As Boolean
        Get
            Return m_imageCenter
        End Get
        Set(ByVal Value As Boolean)
            m_imageCenter = Value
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
    ''' Exposed as Image but stored in a Bitmap field, so the assigned value must be a Bitmap at run
    ''' time or the implicit conversion throws; Nothing is always accepted.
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
    ''' Scans formen from slot 0 through count inclusive and returns the first slot whose id equals
    ''' p_id, or -1 when none does. A fresh ClassForm has id 0, so an id of 0 can match the slot 0
    ''' entry made by clear.
    ''' </summary>
    Function getIndex(ByVal p_id As Integer) As Integer
        Dim i As Integer
        For i = 0 To count

            If formen(i).id = p_id Then
                Return i
            End If
        Next
        Return -1
    End Function
    ''' <summary>
    ''' Removes the form with p_id by moving each later entry one slot down as a fresh object from
    ''' copy and then shrinking the array. Example: count 3 and the id in slot 1 copy slots 2 and 3
    ''' into 1 and 2, count becomes 2 and slot 3 is dropped.
    ''' </summary>
    Sub delete(ByVal p_id As Integer)
        Dim index As Integer = getIndex(p_id)

        ' When the id is in the last slot the move is skipped and only the shrink below removes
        ' it.
        If index < count Then
            For i As Integer = index To count - 1
                formen(i) = copy(formen(i + 1))
            Next
        End If
        count -= 1
        ' ReDim Preserve keeps slots 0 through the new count and drops the last one, which after
        ' the moves holds a duplicate.
        ReDim Preserve formen(count)
    End Sub

    ''' <summary>
    ''' Builds a new ClassForm carrying form's settings property by property. Because the Bildmuster
    ''' and BildmusterFile setters clear image caches, the copy starts with no cached bitmaps and
    ''' its next paint loads them; count and index are shared and stay as they are.
    ''' </summary>
    Function copy(ByVal form As ClassForm) As ClassForm
        Dim neueForm As New ClassForm
        neueForm.Bild = form.Bild
        neueForm.formtyp = form.formtyp

        neueForm.füllungBildmuster = form.füllungBildmuster
        neueForm.füllungBildmusterFile = form.füllungBildmusterFile
        neueForm.füllungBildmusterGamma = form.füllungBildmusterGamma
        neueForm.füllungColor1 = form.füllungColor1
        neueForm.füllungColor2 = form.füllungColor2
        neueForm.füllungColor3 = form.füllungColor3
        neueForm.füllungColorWinkel = form.füllungColorWinkel
        neueForm.füllungFarbart = form.füllungFarbart
        neueForm.füllungHatchmuster = form.füllungHatchmuster
        neueForm.füllungLinienart = form.füllungLinienart
        neueForm.füllungSichtbar = form.füllungSichtbar

        neueForm.id = form.id

        neueForm.rahmenBildmuster = form.rahmenBildmuster
        neueForm.rahmenBildmusterFile = form.rahmenBildmusterFile
        neueForm.rahmenBildmusterGamma = form.rahmenBildmusterGamma
        neueForm.rahmenBrush = form.rahmenBrush
        neueForm.rahmenColor1 = form.rahmenColor1
        neueForm.rahmenColor2 = form.rahmenColor2
        neueForm.rahmenColor3 = form.rahmenColor3
        neueForm.rahmenColorWinkel = form.rahmenColorWinkel
        neueForm.rahmenFarbart = form.rahmenFarbart
        neueForm.rahmenHatchmuster = form.rahmenHatchmuster
        neueForm.rahmenLinienart = form.rahmenLinienart
        neueForm.rahmenSichtbar = form.rahmenSichtbar
        neueForm.rahmenStärke = form.rahmenStärke

        neueForm.schattenBildmuster = form.schattenBildmuster
        neueForm.schattenBildmusterFile = form.schattenBildmusterFile
        neueForm.schattenBildmusterGamma = form.schattenBildmusterGamma
        neueForm.schattenColor1 = form.schattenColor1
        neueForm.schattenColor2 = form.schattenColor2
        neueForm.schattenColor3 = form.schattenColor3
        neueForm.schattenColorWinkel = form.schattenColorWinkel
        neueForm.schattenFarbart = form.schattenFarbart
        neueForm.schattenHatchmuster = form.schattenHatchmuster
        neueForm.schattenLinienart = form.schattenLinienart
        neueForm.schattenRichtung = form.schattenRichtung
        neueForm.schattenSichtbar = form.schattenSichtbar
        neueForm.schattenStärke = form.schattenStärke
        neueForm.schattenVerlauf = form.schattenVerlauf
        neueForm.Sichtbar = form.Sichtbar

        neueForm.winkel = form.winkel
        neueForm.transparent = form.transparent
        neueForm.stretch = form.stretch

        neueForm.rahmenTransparent = form.rahmenTransparent
        neueForm.rahmenStretch = form.rahmenStretch
        neueForm.schattenTransparent = form.schattenTransparent
        neueForm.schattenStretch = form.schattenStretch
        neueForm.dataBind = form.dataBind
        neueForm.imageCenter = form.imageCenter
        Return neueForm
    End Function

    ''' <summary>
    ''' Appends a new form with default settings: count rises by one, the array grows to that slot
    ''' and the new entry becomes formen(count). It has no return type and returns Nothing.
    ''' </summary>
    Function neu(ByVal p_id As Integer)
        count += 1
        ReDim Preserve formen(count)
        formen(count) = New ClassForm

        With formen(count)
            .id = p_id
            ' Default shape index into prg.path for new forms.
            .formtyp = 21

            ' Defaults: visible orange solid fill, hidden black 0.2 outline, hidden light grey
            ' shadow to the lower right, pattern 1 at gamma 1 for each image slot.
            .füllungColor1 = Color.DarkOrange
            .füllungColor2 = Color.White
            .füllungColor3 = Color.White
            .füllungSichtbar = True

            .füllungBildmusterGamma = 1
            .füllungBildmusterFile = ""
            .füllungBildmuster = 1
            .füllungColorWinkel = 0
            .füllungFarbart = 1

            .füllungSichtbar = True

            .rahmenColor1 = Color.Black
            .rahmenColor2 = Color.White
            .rahmenColor3 = Color.White
            .rahmenBrush = 0

            .rahmenColorWinkel = 0
            .rahmenFarbart = 1
            .rahmenLinienart = 0
            .rahmenSichtbar = False

            .rahmenBildmusterGamma = 1
            .rahmenBildmusterFile = ""
            .rahmenBildmuster = 1
            .rahmenStärke = 0.2

            .schattenFarbart = 1
            .schattenStärke = 1
            .schattenColor1 = Color.LightGray
            .schattenColor2 = Color.Black
            .schattenColor3 = Color.White
            .schattenBildmuster = 1
            .schattenBildmusterGamma = 1
            .schattenBildmusterFile = ""
            .schattenColorWinkel = 0
            .schattenRichtung = 1
            .schattenSichtbar = False

            .transparent = False
            .stretch = False
            .imageCenter = False
            .dataBind = 0
        End With
    End Function

    ''' <summary>
    ''' Draws this form onto p_gr: set colour alphas, optionally fit the rectangle to the image
    ''' aspect, rotate, exclude the clip shape, then draw shadow, fill and outline, and undo the
    ''' rotation. It returns Nothing. It also changes this instance: colour alphas, stretch,
    ''' schattenFarbart under schattenVerlauf, out-of-range pattern numbers and
    ''' füllungBildmusterFile for missing data-bound files.
    ''' </summary>
    Function paint(ByVal p_gr As Graphics)
        Dim x As Single
        Dim y As Single
        Dim m1 As New Matrix
        Dim m3 As New Matrix
        Dim m4 As New Matrix
        Dim m5 As New Matrix
        Dim m2 As New Matrix

        Dim rectNormal As New RectangleF
        Dim rectSchatten As New RectangleF

        ' Verlaufs Farben nach Index[0] Formular Index einstellen.

        Dim auto As Integer = rahmen(rahmen(0).getIndex(id)).transparenz
        ' With effects hidden the frame's transparency is ignored and every colour becomes fully
        ' opaque.
        If rahmen(rahmen(0).getIndex(id)).effekteSichtbar = False Then auto = 255

        ' Every colour's alpha is overwritten on each paint, so the stored colours carry the
        ' current frame transparency and save writes it with ToArgb. Example: transparenz 128 with
        ' effects visible turns DarkOrange into DarkOrange at alpha 128.
        Me.füllungColor1 = Color.FromArgb(auto, Me.füllungColor1)
        Me.füllungColor2 = Color.FromArgb(auto, Me.füllungColor2)
        Me.füllungColor3 = Color.FromArgb(auto, Me.füllungColor3)
        Me.rahmenColor1 = Color.FromArgb(auto, Me.rahmenColor1)
        Me.rahmenColor2 = Color.FromArgb(auto, Me.rahmenColor2)
        Me.rahmenColor3 = Color.FromArgb(auto, Me.rahmenColor3)
        Me.schattenColor1 = Color.FromArgb(auto, Me.schattenColor1)
        Me.schattenColor2 = Color.FromArgb(auto, Me.schattenColor2)
        Me.schattenColor3 = Color.FromArgb(auto, Me.schattenColor3)


        ' The frame's rectangle is copied, so the fitting, rotation and shadow changes below never
        ' touch the frame itself.
        With rahmen(rahmen(0).getIndex(id))
            rectNormal = .rect
        End With


        ' This branch loads the fill image only to learn its aspect ratio, narrows rectNormal and
        ' disposes the image again; the fill section below loads it once more for drawing.
        If imageCenter = True Then
            Try
                If Not IsNothing(image) Then
                    image.Dispose()
                    image = Nothing
                End If
                ' ermitteln ob Image aus Datenbindung oder Datei geladen wird
                If dataBind > 0 Then
                    ' dataBind is a column index in the first table of prg.dataset, and only
                    ' values above 0 select binding. The cell in row prg.dataIndex is taken as a
                    ' file path; if no table rows exist no image is loaded.
                    If Not IsNothing(image) Then
                        image.Dispose()
                    End If
                    image = Nothing
                    If prg.dataset.Tables(0).Rows.Count > 0 Then

                        ' When the file is missing its text goes into füllungBildmusterFile, whose
                        ' setter also clears the image cache, so the name can be edited and no
                        ' image is drawn.
                        Dim filename As String = prg.dataset.Tables(0).Rows(prg.dataIndex).Item(dataBind)
                        ' wenn file existiert laden
                        If IO.File.Exists(filename) Then
                            image = Image.FromFile(filename)
                        Else
                            ' bilddatei merken im filedatei name, für Editieren in TextBox
                            füllungBildmusterFile = filename
                        End If
                    End If

                    ' wenn image muster an bilddatei und datei existiert
                ElseIf (füllungBildmuster = 0 And IO.File.Exists(füllungBildmusterFile)) And IsNothing(image) Then

                    ' wenn drucken dann normale image laden sonst mit verkleinerungs prozedure
                    If prg.drucken Then
                        image = Image.FromFile(füllungBildmusterFile)
                    Else
                        image = Image.FromFile(füllungBildmusterFile)
                    End If
                ElseIf IsNothing(image) Then

                    ' image von muster laden
                    If füllungBildmuster = 0 Or füllungBildmuster > prg.countMuster Then füllungBildmuster = 1
                    ' A value of 12 becomes "0012", and then /SF_Muster0012.jpg.
                    Dim filenamePart As String = füllungBildmuster

                    While Len(filenamePart) < 4
                        filenamePart = "0" & filenamePart
                    End While
                    filenamePart = "/SF_Muster" & filenamePart & ".jpg"
                    ' wenn mustered existiert
                    If IO.File.Exists(prg.pfadMuster & filenamePart) Then
                        ' wenn drucken dann normale image laden sonst mit verkleinerungs prozedure

                        If prg.drucken Then
                            image = Image.FromFile(prg.pfadMuster & filenamePart)
                        Else
                            Dim original As Image = Image.FromFile(prg.pfadMuster & filenamePart)
                            ' On screen the loaded original is passed with the target rectangle to
                            ' sf.bildVerkleinern and then disposed; for printing the original is
                            ' kept as loaded.
                            image = sf.bildVerkleinern(original, rectNormal)
                            original.Dispose()
                        End If
                    End If

                End If

            Catch ex As Exception
            End Try

            ' vergleich is width over height; bxx is the height the image would need at full
            ' rectangle width, hxx the width at full rectangle height. Example: 200x100 rectangle,
            ' 400x400 image: bxx = 200 > 100, so width becomes hxx = 100 and X moves right by 50.
            If Not IsNothing(image) Then
                Dim vergleich As Single = image.Width / image.Height
                Dim bxx As Single = rectNormal.Width / vergleich
                Dim hxx As Single = rectNormal.Height * vergleich
                ' Stretch is forced on and stored, so the later per-axis scaling exactly fills the
                ' fitted rectangle and the whole image shows without distortion.
                stretch = True
                If bxx > rectNormal.Height Then

                    Dim Vergrößern As Single = rectNormal.Height / image.Height
                    rectNormal.X = rectNormal.X + (rectNormal.Width - hxx) / 2
                    rectNormal.Width = hxx
                ElseIf bxx < rectNormal.Height Then
                    Dim Vergrößern As Single = rectNormal.Width / image.Width
                    rectNormal.Y = rectNormal.Y + (rectNormal.Height - bxx) / 2
                    rectNormal.Height = bxx

                End If

            End If

            If Not IsNothing(image) Then
                image.Dispose()
                image = Nothing
            End If

        End If
        ' rotieren Winkel ermitten
        Dim Winkelx As Single
        Dim Winkely As Single
        Dim neueB As Single
        Dim neueH As Single
        Dim strahl As Single
        Dim hypothenuse As Single
        Dim winkelUrsprung As PointF

        ' Rotates about the rectangle's centre: the centre (strahl, hypothenuse) maps under the
        ' rotation to (neueB, neueH), and Winkelx, Winkely shift it back. Example: 100x50 at 90
        ' degrees gives neueB 25, neueH -50, shift (25, 75), so the centre stays at (50, 25).
        If winkel > 0 Then

            strahl = rectNormal.Width / 2
            hypothenuse = rectNormal.Height / 2

            neueB = (strahl * Math.Cos(Math.PI * winkel / 180)) + (hypothenuse * Math.Sin(Math.PI * winkel / 180))
            neueH = (strahl * Math.Sin(Math.PI * -winkel / 180)) + (hypothenuse * Math.Cos(Math.PI * -winkel / 180))

            Winkelx = strahl - neueB
            Winkely = hypothenuse - neueH

            p_gr.TranslateTransform(rectNormal.X, rectNormal.Y)
            p_gr.TranslateTransform(Winkelx, Winkely)
            p_gr.RotateTransform(-winkel)

            ' The origin is kept for the undo at the end; from here on the shape is drawn at local
            ' 0,0 inside the moved and rotated coordinate system.
            winkelUrsprung = rectNormal.Location
            rectNormal.X = 0
            rectNormal.Y = 0


        End If

        'Verschiebung aufgrund der Clipping Angaben
        Dim path As New Drawing2D.GraphicsPath
        Dim clipMatrix As New Matrix

        ' With clipProzente above 0 the frame's clip shape, scaled to that percentage of the frame
        ' size, is cut out of everything drawn afterwards.
        With rahmen(rahmen(0).getIndex(id))
            ' Prüfen ob rahmen ausshcniten Prozent>0 um rahmen auf verkleinerte clipping ausmaße (0 bis 100%) zu bringen

            If .clipProzente > 0 Then

                ' clip pfad laden
                path = CType(prg.pathClip(.clipPath).Clone, Drawing2D.GraphicsPath)
                ' Alle transformationen
                clipMatrix.Translate(rectNormal.X, rectNormal.Y)

                ' horizontal zentriert vergrößern/verkleinern
                If .clipPosition = 2 Or .clipPosition = 5 Or .clipPosition = 8 Then
                    ' clipPosition works like a 3x3 grid numbered 1 to 9 row by row: 2, 5, 8
                    ' centre horizontally, 4, 5, 6 vertically, 3, 6, 9 push right, 7, 8, 9 push
                    ' down. Example: breite 200 at 50 percent shifts by 100 - 50 = 50.
                    clipMatrix.Translate(.breite / 2 - (.breite / 100) * .clipProzente / 2, 0)
                End If
                ' vertikal zentriert vergrößern/verkleinern
                If .clipPosition = 4 Or .clipPosition = 5 Or .clipPosition = 6 Then
                    clipMatrix.Translate(0, .höhe / 2 - (.höhe / 100) * .clipProzente / 2)
                End If
                ' Ziehen der rechten Ecken bei verkleinerung o. vergrößerung
                If .clipPosition = 3 Or .clipPosition = 6 Or .clipPosition = 9 Then
                    ' Right alignment shifts by the unused width plus 1. Example: breite 200 at 50
                    ' percent shifts by 200 - 100 + 1 = 101.
                    clipMatrix.Translate(.breite - (.breite / 100) * .clipProzente + 1, 0)
                End If
                ' Ziehen der unteren Ecken bei verkleinerung o. vergrößerung.
                If .clipPosition = 7 Or .clipPosition = 8 Or .clipPosition = 9 Then
                    clipMatrix.Translate(0, .höhe - (.höhe / 100) * .clipProzente + 1)
                End If
                ' vergrößern verkleinern
                clipMatrix.Scale((.breite / 100 / 100) * .clipProzente, (.höhe / 100 / 100) * .clipProzente)
                ' Matrix calls prepend, so points are scaled before the translations: a clip path
                ' in 0 to 100 units times breite / 10000 * clipProzente becomes clipProzente
                ' percent of breite. Example: breite 200, 50 percent gives factor 1.
                path.Transform(clipMatrix)

                ' Path auf den Graphic anwenden
                Dim clipRegion As Region = New Region
                clipRegion.Exclude(path)
                ' CombineMode.Exclude removes the clip shape from the current clip, so fill,
                ' outline and shadow show a hole in that shape.
                p_gr.SetClip(path, CombineMode.Exclude)
            End If
        End With

        ' Rahmen in der gefunden Größe zeichnen
        Dim pathRahmen As Drawing2D.GraphicsPath = CType(prg.path(Me.formtyp).Clone(), Drawing2D.GraphicsPath)
        ' The shape path is fitted to rectNormal; with rotation active X and Y are 0, so it sits
        ' at the rotated origin.
        m1.Translate(rectNormal.X, rectNormal.Y)
        m1.Scale(rectNormal.Width / 100, rectNormal.Height / 100)
        pathRahmen.Transform(m1)

        '---------------------------------Schatten zeichnen
        If Me.schattenSichtbar = True Then
            ' The shadow has the shape's size and is moved by schattenStärke in the chosen
            ' direction.
            rectSchatten = rectNormal
            ' SchattenStärke ist in Pixel angegeben
            Select Case Me.schattenRichtung
                Case 1
                    ' rechts unten
                    rectSchatten.X += Me.schattenStärke
                    rectSchatten.Y += Me.schattenStärke

                Case 2
                    ' links unten
                    rectSchatten.X -= Me.schattenStärke
                    rectSchatten.Y += Me.schattenStärke

                Case 3
                    ' links oben 
                    rectSchatten.X -= Me.schattenStärke
                    rectSchatten.Y -= Me.schattenStärke

                Case 4
                    ' rechts oben 
                    rectSchatten.X += Me.schattenStärke
                    rectSchatten.Y -= Me.schattenStärke

                Case 5
                    ' rechts
                    rectSchatten.X += Me.schattenStärke

                Case 6
                    ' unten
                    rectSchatten.Y += Me.schattenStärke

                Case 7
                    ' links
                    rectSchatten.X -= Me.schattenStärke

                Case 8
                    'oberten
                    rectSchatten.Y -= Me.schattenStärke

            End Select

            ' A separate clone of the shape path is placed at the shadow rectangle so the shape
            ' path stays untouched.
            Dim pathSchatten As Drawing2D.GraphicsPath = CType(prg.path(Me.formtyp).Clone(), Drawing2D.GraphicsPath)
            m2.Translate(rectSchatten.X, rectSchatten.Y)
            m2.Scale(rectSchatten.Width / 100, rectSchatten.Height / 100)
            pathSchatten.Transform(m2)
            Dim schattenBrush As Brush
            ' Brush choice uses the same codes as the fill; an unlisted code leaves schattenBrush
            ' as Nothing and the shadow is skipped.
            Select Case Me.schattenFarbart
                ' Einfarbig
                Case 1
                    schattenBrush = New SolidBrush(Me.schattenColor1)
                ' Gradient Horizontal
                Case 2
                    schattenBrush = New Drawing2D.LinearGradientBrush(rectSchatten, Me.schattenColor1, Me.schattenColor2, Drawing2D.LinearGradientMode.Horizontal)
                Case 3
                    schattenBrush = New Drawing2D.LinearGradientBrush(rectSchatten, Me.schattenColor1, Me.schattenColor2, Drawing2D.LinearGradientMode.Vertical)

                Case 4
                    schattenBrush = New Drawing2D.LinearGradientBrush(rectSchatten, Me.schattenColor1, Me.schattenColor2, Drawing2D.LinearGradientMode.ForwardDiagonal)

                Case 5
                    schattenBrush = New Drawing2D.LinearGradientBrush(rectSchatten, Me.schattenColor1, Me.schattenColor2, Drawing2D.LinearGradientMode.BackwardDiagonal)

                Case 7
                    ' Unlike the fill image, the shadow image is loaded only when the cache is
                    ' empty, so it persists between paints. Load errors are ignored and leave the
                    ' cache empty, which leaves no brush and no shadow.
                    Try
                        ' wenn image muster an bilddatei und datei existiert
                        If Me.schattenBildmuster = 0 And IO.File.Exists(Me.schattenBildmusterFile) And IsNothing(imageSchatten) Then

                            ' wenn drucken dann normale image laden sonst mit verkleinerungs prozedure
                            If prg.drucken Then
                                imageSchatten = Image.FromFile(Me.schattenBildmusterFile)
                            Else
                                Dim original As Image = Image.FromFile(Me.schattenBildmusterFile)
                                imageSchatten = sf.bildVerkleinern(original, rectNormal)
                                original.Dispose()
                            End If
                        ElseIf IsNothing(imageSchatten) Then

                            ' image von muster laden
                            If Me.schattenBildmuster = 0 Or Me.schattenBildmuster > prg.countMuster Then Me.schattenBildmuster = 1
                            Dim filenamepart As String
                            filenamepart = Me.schattenBildmuster
                            While Len(filenamepart) < 4
                                filenamepart = "0" & filenamepart
                            End While
                            filenamepart = "/SF_Muster" & filenamepart & ".jpg"
                            ' wenn mustered existiert
                            If IO.File.Exists(prg.pfadMuster & filenamepart) Then
                                ' wenn drucken dann normale image laden sonst mit verkleinerungs prozedure
                                If prg.drucken Then
                                    imageSchatten = Image.FromFile(prg.pfadMuster & filenamepart)
                                Else
                                    Dim original As Image = Image.FromFile(prg.pfadMuster & filenamepart)
                                    imageSchatten = sf.bildVerkleinern(original, rectNormal)
                                    original.Dispose()
                                End If
                            End If

                        End If

                    Catch ex As Exception
                    End Try

                    ' The ImageAttributes carry gamma, an optional colour key and an optional
                    ' alpha factor into the texture brush.
                    If Not IsNothing(imageSchatten) Then
                        Dim attributes As New Imaging.ImageAttributes
                        attributes.SetGamma(schattenBildmusterGamma)

                        If Me.schattenTransparent = True Then
                            ' The image is copied into a Bitmap to read its top-left pixel; that
                            ' single colour is then keyed out as transparent.
                            Dim bmp As New Bitmap(imageSchatten)
                            attributes.SetColorKey(bmp.GetPixel(0, 0), bmp.GetPixel(0, 0))
                            bmp.Dispose()
                        End If

                        ' Transparent automat aber nur wenn Effekte sichtbar und transparent kleiner 255 automatisieren

                        If rahmen(rahmen(0).getIndex(id)).effekteSichtbar = True And rahmen(rahmen(0).getIndex(id)).transparenz < 255 Then
                            ' Matrix33 is the alpha scale of the colour matrix. It is set to the
                            ' alpha read from transparenz divided by 255, so 128 draws the image
                            ' half see-through. This is done only when effects are visible and
                            ' transparenz is below 255, so a transparenz of 255 leaves the image
                            ' alpha as loaded.
                            Dim colorMatrix As New Imaging.ColorMatrix
                            ' Transparenz als Alphafaktor von 0 bis 1
                            colorMatrix.Matrix33 = auto / 255
                            attributes.SetColorMatrix(colorMatrix)
                        End If

                        ' The cast below requires sf.bildPinsel to return a TextureBrush, or CType
                        ' throws.
                        schattenBrush = sf.bildPinsel(imageSchatten, attributes)
                        ' grad is the larger of the two axis ratios, so the texture covers the
                        ' shadow rectangle. Example: 200x100 rectangle, 50x50 image gives ratios 4
                        ' and 2, so grad 4 and the image spans 200x200.
                        Dim grad As Decimal = New Decimal(rectSchatten.Width / imageSchatten.Width)
                        If grad < rectSchatten.Height / imageSchatten.Height Then
                            grad = New Decimal(rectSchatten.Height / imageSchatten.Height)
                        End If
                        ' The texture origin moves with the shadow rectangle so the pattern shifts
                        ' together with the shadow.
                        m4.Translate(rectSchatten.X, rectSchatten.Y)

                        If Me.schattenStretch = True Then
                            ' rectNormal has the same size as rectSchatten, so these are the
                            ' per-axis ratios of the shadow rectangle too.
                            m4.Scale(rectNormal.Width / imageSchatten.Width, rectNormal.Height / imageSchatten.Height)
                        Else
                            m4.Scale(grad, grad)

                        End If

                        CType(schattenBrush, TextureBrush).Transform = m4
                    End If

                ' GradientsPath
                Case 8
                    ' The path gradient runs from schattenColor1 at the shadow shape's centre to
                    ' schattenColor2 at its edge.
                    schattenBrush = New Drawing2D.PathGradientBrush(pathSchatten)
                    CType(schattenBrush, Drawing2D.PathGradientBrush).CenterColor = Me.schattenColor1
                    CType(schattenBrush, Drawing2D.PathGradientBrush).WrapMode = Drawing2D.WrapMode.Tile
                    CType(schattenBrush, Drawing2D.PathGradientBrush).SurroundColors = New Color() {Me.schattenColor2}

                ' Schraffiert     
                Case 6
                    ' The Integer schattenHatchmuster is converted to a HatchStyle on the way in.
                    schattenBrush = New Drawing2D.HatchBrush(Me.schattenHatchmuster, Me.schattenColor1, Me.schattenColor2)

            End Select


            With rahmen(rahmen(0).getIndex(id))
                ' schatten pinsel iof + SchattenVerlauf ?
                If Not IsNothing(schattenBrush) Then
                    ' Without Verlauf one shadow copy is drawn: filled when the fill is visible,
                    ' else outlined when the outline is visible, and not at all when both are
                    ' hidden.
                    If schattenVerlauf = False Then
                        ' wenn Füllung wird Schatten mit Füllung ausgezeichnet 
                        If Me.füllungSichtbar = True Then
                            ' Wenn Clipping bei Rahmen anzahl ProzenteszeigtrahmenSichtbar
                            If .clipProzente > 0 Then p_gr.TranslateClip(rectSchatten.X - rectNormal.X, rectSchatten.Y - rectNormal.Y)
                            ' The clip hole was moved by the shadow offset just above so it cuts
                            ' the shadow at the matching spot; the state sf.pinselInPixeln returns
                            ' is restored right after the fill.
                            Dim einheit As Drawing2D.GraphicsState = sf.pinselInPixeln(p_gr, schattenBrush)
                            p_gr.FillPath(schattenBrush, pathSchatten)
                            p_gr.Restore(einheit)
                            ' Moves the clip hole back by the reverse offset so the shape itself
                            ' is cut in the right place.
                            If .clipProzente > 0 Then p_gr.TranslateClip(rectNormal.X - rectSchatten.X, rectNormal.Y - rectSchatten.Y)
                        ElseIf Me.rahmenSichtbar = True Then

                            ' wenn KEINE Füllung eben nur Rahmen
                            Dim stift_schatten As New Pen(Color.Black)
                            ' The shadow outline copies the frame pen's width, dash style and
                            ' Inset alignment but uses the shadow brush.
                            stift_schatten.Brush = schattenBrush
                            stift_schatten.Alignment = PenAlignment.Inset
                            stift_schatten.Width = Me.rahmenStärke
                            stift_schatten.DashStyle = CType(Me.rahmenLinienart, Drawing2D.DashStyle)
                            ' Wenn Clipping bei Rahmen anzahl ProzenteszeigtrahmenSichtbar
                            If .clipProzente > 0 Then p_gr.TranslateClip(rectSchatten.X - rectNormal.X, rectSchatten.Y - rectNormal.Y)
                            Dim einheit As Drawing2D.GraphicsState = sf.pinselInPixeln(p_gr, stift_schatten, pathSchatten)
                            p_gr.DrawPath(stift_schatten, pathSchatten)
                            stift_schatten.Dispose()
                            p_gr.Restore(einheit)
                            If .clipProzente > 0 Then p_gr.TranslateClip(rectNormal.X - rectSchatten.X, rectNormal.Y - rectSchatten.Y)

                        End If
                    Else
                        ' Stepped shadows support only solid or colour-blended steps; this change
                        ' is stored on the form, and a brush built above for a higher code is
                        ' replaced by a solid one in the first step.
                        If Me.schattenFarbart > 2 Then Me.schattenFarbart = 2
                        ' ang is the number of steps; it grows with the larger of the two offsets,
                        ' with the larger device DPI and with anzeige.Zoom, and the + 1 keeps it
                        ' at least Zoom before rounding to Integer.
                        Dim ang As Integer = (Math.Abs(sf.MMinZoll(Math.Max(Math.Abs(rectNormal.X - rectSchatten.X), Math.Abs(rectNormal.Y - rectSchatten.Y))) * Math.Max(p_gr.DpiX, p_gr.DpiY)) + 1) * anzeige.Zoom

                        Dim x2 As Single = rectNormal.X
                        Dim y2 As Single = rectNormal.Y

                        ' differenzx and differenzy are the per-step offset, so step i lies i
                        ' steps away from the shape toward the full shadow offset.
                        Dim differenzx As Single = (x2 - rectSchatten.X) / ang
                        Dim differenzy As Single = (y2 - rectSchatten.Y) / ang
                        ' Steps run from farthest to nearest so nearer copies paint over farther
                        ' ones. Example: a 6 unit offset to the right with ang 3 draws copies at
                        ' +6, +4 and +2; the shape's own position is not a step.
                        For i As Integer = ang To 1 Step -1

                            rectSchatten.X = x2 - (differenzx * i)
                            rectSchatten.Y = y2 - (differenzy * i)
                            If Me.schattenFarbart = 2 Then
                                ' Each channel blends linearly, giving schattenColor2 at the
                                ' farthest step. Example: R 0 to 90 with ang 3 gives 90, 60, 30
                                ' for i = 3, 2, 1. Alpha is fixed at 255, so transparency is not
                                ' applied to these steps.
                                Dim red As Integer = CInt(CInt(Me.schattenColor1.R) + ((CInt(Me.schattenColor2.R) - CInt(Me.schattenColor1.R)) / ang) * i)
                                Dim green As Integer = CInt(CInt(Me.schattenColor1.G) + ((CInt(Me.schattenColor2.G) - CInt(Me.schattenColor1.G)) / ang) * i)
                                Dim blue As Integer = CInt(CInt(Me.schattenColor1.B) + ((CInt(Me.schattenColor2.B) - CInt(Me.schattenColor1.B)) / ang) * i)
                                Dim br As New SolidBrush(Color.FromArgb(255, red, green, blue))
                                schattenBrush.Dispose()
                                schattenBrush = br
                            End If

                            ' GraphicsPath.Transform changes the points in place, so a fresh clone
                            ' per step keeps offsets and scaling from adding up.
                            pathSchatten = CType(prg.path(Me.formtyp).Clone(), Drawing2D.GraphicsPath)
                            Dim m6 As New Matrix
                            m6.Translate(rectSchatten.X, rectSchatten.Y)
                            m6.Scale(rectSchatten.Width / 100, rectSchatten.Height / 100)
                            pathSchatten.Transform(m6)
                            If Me.füllungSichtbar = True Then
                                ' Wenn Clipping bei Rahmen anzahl ProzenteszeigtrahmenSichtbar
                                If .clipProzente > 0 Then p_gr.TranslateClip(rectSchatten.X - rectNormal.X, rectSchatten.Y - rectNormal.Y)
                                ' Each step is filled while the clip hole is shifted to that
                                ' step's offset and then moved back.
                                p_gr.FillPath(schattenBrush, pathSchatten)

                                ' Wenn Clipping bei Rahmen anzahl ProzenteszeigtrahmenSichtbar
                                If .clipProzente > 0 Then p_gr.TranslateClip(rectNormal.X - rectSchatten.X, rectNormal.Y - rectSchatten.Y)
                            ElseIf Me.rahmenSichtbar = True Then

                                ' wenn KEINE Füllung eben nur Rahmen
                                Dim stift_schatten As New Pen(Color.Black)
                                stift_schatten.Brush = schattenBrush
                                stift_schatten.Alignment = PenAlignment.Inset
                                stift_schatten.Width = Me.rahmenStärke
                                stift_schatten.DashStyle = CType(Me.rahmenLinienart, Drawing2D.DashStyle)
                                ' Wenn Clipping bei Rahmen anzahl ProzenteszeigtrahmenSichtbar
                                If .clipProzente > 0 Then p_gr.TranslateClip(rectSchatten.X - rectNormal.X, rectSchatten.Y - rectNormal.Y)
                                Dim einheit As Drawing2D.GraphicsState = sf.pinselInPixeln(p_gr, stift_schatten, pathSchatten)
                                p_gr.DrawPath(stift_schatten, pathSchatten)
                                stift_schatten.Dispose()
                                p_gr.Restore(einheit)
                                If .clipProzente > 0 Then p_gr.TranslateClip(rectNormal.X - rectSchatten.X, rectNormal.Y - rectSchatten.Y)

                            End If

                        Next


                    End If
                    ' Disposes the brush in use at the end, which under Verlauf with code 2 is the
                    ' last step's brush.
                    schattenBrush.Dispose()
                End If
            End With

        End If

        '---------------------------------Rahmen Zeichnen
        Dim füllungBrush As Brush
        ' The fill brush uses rectNormal, so gradients and images follow the fitted and rotated
        ' rectangle.
        If Me.füllungSichtbar = True Then
            Select Case Me.füllungFarbart
                ' Einfarbig
                Case 1
                    füllungBrush = New SolidBrush(Me.füllungColor1)
                ' Gradient Horizontal
                Case 2
                    füllungBrush = New Drawing2D.LinearGradientBrush(rectNormal, Me.füllungColor1, Me.füllungColor2, Drawing2D.LinearGradientMode.Horizontal)
                ' Gradient Vertikal
                Case 3
                    füllungBrush = New Drawing2D.LinearGradientBrush(rectNormal, Me.füllungColor1, Me.füllungColor2, Drawing2D.LinearGradientMode.Vertical)
                ' Gradient ForwardDiagonal' von oben links nach rechts unten
                Case 4
                    füllungBrush = New Drawing2D.LinearGradientBrush(rectNormal, Me.füllungColor1, Me.füllungColor2, Drawing2D.LinearGradientMode.ForwardDiagonal)
                ' Gradient BackwardDiagonal' von oben rechts nach links unten
                Case 5
                    füllungBrush = New Drawing2D.LinearGradientBrush(rectNormal, Me.füllungColor1, Me.füllungColor2, Drawing2D.LinearGradientMode.BackwardDiagonal)
                ' Image
                Case 7

                    ' Muster von Oberfläche oder Galerie laden
                    Try
                        ' The fill image is disposed and reloaded on every paint, so a data-bound
                        ' image follows prg.dataIndex as the current row changes.
                        If Not IsNothing(image) Then
                            image.Dispose()
                            image = Nothing
                        End If

                        ' Same data-binding rules as the imageCenter branch: column dataBind of
                        ' row prg.dataIndex names the file, and a missing file's name is kept in
                        ' füllungBildmusterFile.
                        If dataBind > 0 Then
                            If Not IsNothing(image) Then
                                image.Dispose()
                            End If
                            image = Nothing
                            If prg.dataset.Tables(0).Rows.Count > 0 Then
                                Dim filename As String = prg.dataset.Tables(0).Rows(prg.dataIndex).Item(dataBind)
                                If IO.File.Exists(filename) Then
                                    image = Image.FromFile(filename)
                                Else
                                    füllungBildmusterFile = filename
                                End If
                            End If
                            ' wenn image muster an bilddatei und datei existiert
                        ElseIf (füllungBildmuster = 0 And IO.File.Exists(füllungBildmusterFile)) And IsNothing(image) Then

                            ' wenn drucken dann normale image laden sonst mit verkleinerungs prozedure
                            If prg.drucken Then
                                image = Image.FromFile(füllungBildmusterFile)
                            Else
                                image = Image.FromFile(füllungBildmusterFile)
                            End If
                        ElseIf IsNothing(image) Then

                            ' image von muster laden
                            If Me.füllungBildmuster = 0 Or Me.füllungBildmuster > prg.countMuster Then Me.füllungBildmuster = 1
                            ' Pattern numbers of 0 or above prg.countMuster fall back to 1. The
                            ' number is zero-padded to four digits, so 7 becomes
                            ' /SF_Muster0007.jpg under prg.pfadMuster.
                            Dim filenamepart As String
                            filenamepart = Me.füllungBildmuster
                            While Len(filenamepart) < 4
                                filenamepart = "0" & filenamepart
                            End While
                            filenamepart = "/SF_Muster" & filenamepart & ".jpg"
                            ' wenn mustered existiert
                            If IO.File.Exists(prg.pfadMuster & filenamepart) Then
                                ' wenn drucken dann normale image laden sonst mit verkleinerungs prozedure
                                If prg.drucken Then
                                    image = Image.FromFile(prg.pfadMuster & filenamepart)
                                Else
                                    Dim original As Image = Image.FromFile(prg.pfadMuster & filenamepart)
                                    image = sf.bildVerkleinern(original, rectNormal)
                                    original.Dispose()
                                End If
                            End If
                        End If


                    Catch ex As Exception
                    End Try
                    If Not IsNothing(image) Then

                        Dim attributes As New Imaging.ImageAttributes

                        ' prüfen ob Gamma eingerichtet ist
                        If Me.füllungBildmusterGamma <> 0 Then attributes.SetGamma(Me.füllungBildmusterGamma)
                        ' A gamma of 0 counts as unset and is skipped just above; the transparency
                        ' key here again uses the top-left pixel.
                        If Me.transparent Then
                            Dim bmp As New Bitmap(image)
                            attributes.SetColorKey(bmp.GetPixel(0, 0), bmp.GetPixel(0, 0))
                            bmp.Dispose()
                        End If

                        ' Transparent automat aber nur wenn Effekte sichtbar und transparent kleiner 255 automatisieren

                        If rahmen(rahmen(0).getIndex(id)).effekteSichtbar = True And rahmen(rahmen(0).getIndex(id)).transparenz < 255 Then
                            ' Same alpha scaling as for the shadow image: Matrix33 becomes
                            ' transparenz / 255.
                            Dim colorMatrix As New Imaging.ColorMatrix
                            ' Transparenz als Alphafaktor von 0 bis 1
                            colorMatrix.Matrix33 = auto / 255
                            attributes.SetColorMatrix(colorMatrix)
                        End If

                        ' The cast below requires sf.bildPinsel to return a TextureBrush, or CType
                        ' throws.
                        füllungBrush = sf.bildPinsel(image, attributes)

                        m3.Translate(rectNormal.X, rectNormal.Y)
                        ' After imageCenter the rectangle already has the image's aspect ratio, so
                        ' this per-axis scale equals a uniform one. Example: a 400x400 image in a
                        ' rectangle fitted to 100x100 scales by 0.25 on both axes.
                        If Me.stretch Then
                            m3.Scale(rectNormal.Width / image.Width, rectNormal.Height / image.Height)
                        Else
                            ' Without stretch the larger axis ratio is applied to both axes so the
                            ' image covers the rectangle and the path cuts off the overflow.
                            Dim vergleich As Single = image.Width / image.Height
                            Dim bxx As Single = rectNormal.Width / vergleich
                            Dim hxx As Single = rectNormal.Width / image.Width
                            If hxx < rectNormal.Height / image.Height Then
                                hxx = rectNormal.Height / image.Height
                            End If
                            m3.Scale(hxx, hxx)
                        End If
                        CType(füllungBrush, TextureBrush).Transform = m3
                    End If

                ' GradientsPath
                Case 8
                    ' The gradient follows the shape path: fill colour 1 at the centre to fill
                    ' colour 2 at the edge.
                    füllungBrush = New Drawing2D.PathGradientBrush(pathRahmen)
                    CType(füllungBrush, Drawing2D.PathGradientBrush).CenterColor = Me.füllungColor1
                    CType(füllungBrush, Drawing2D.PathGradientBrush).WrapMode = Drawing2D.WrapMode.Tile
                    CType(füllungBrush, Drawing2D.PathGradientBrush).SurroundColors = New Color() {Me.füllungColor2}

                ' Schraffiert     
                Case 6
                    füllungBrush = New Drawing2D.HatchBrush(Me.füllungHatchmuster, Me.füllungColor1, Me.füllungColor2)
            End Select

            ' Fal image FüllungBrush definiert
            If Me.füllungSichtbar = True And Not IsNothing(füllungBrush) Then
                ' The state returned by sf.pinselInPixeln is restored after the fill and the brush
                ' is disposed first.
                Dim einheit As Drawing2D.GraphicsState = sf.pinselInPixeln(p_gr, füllungBrush)
                ' Fallunterscheidung ob bild gesetzt ist und mittig passese verschiebung
                If Not Me.füllungFarbart <> 7 And Me.imageCenter = True Then
                    If Me.imageCenter Then
                        p_gr.TranslateTransform(x, y)
                        p_gr.FillPath(füllungBrush, pathRahmen)
                        p_gr.TranslateTransform(-x, -y)
                    Else
                        p_gr.FillPath(füllungBrush, pathRahmen)
                    End If

                Else
                    p_gr.FillPath(füllungBrush, pathRahmen)
                End If
                füllungBrush.Dispose()
                p_gr.Restore(einheit)
            ElseIf prg.drucken = False Then
                p_gr.FillPath(Brushes.White, pathRahmen)
                p_gr.DrawString(sprache.GetString("nicht gefunden"), New Drawing.Font("Arial", 6 * anzeige.Zoom), Brushes.Red, rectNormal)

            End If
        End If


        ' The outline is drawn last, on top of shadow and fill.
        If Me.rahmenSichtbar = True Then
            ' Pen anlegen
            Dim rahmenBrush As New Pen(Me.rahmenColor1)
            ' The pen starts as a solid rahmenColor1 pen, which code 1 and any unlisted code keep;
            ' each case only replaces the pen's brush.
            Select Case Me.rahmenFarbart

                ' Gradient Horizontal
                Case 2
                    rahmenBrush.Brush = New Drawing2D.LinearGradientBrush(rectNormal, Me.rahmenColor1, Me.rahmenColor2, Drawing2D.LinearGradientMode.Horizontal)

                ' Gradient Vertikal
                Case 3
                    rahmenBrush.Brush = New Drawing2D.LinearGradientBrush(rectNormal, Me.rahmenColor1, Me.rahmenColor2, Drawing2D.LinearGradientMode.Vertical)

                ' Gradient ForwardDiagonal' von oben links nach rechts unten
                Case 4
                    rahmenBrush.Brush = New Drawing2D.LinearGradientBrush(rectNormal, Me.rahmenColor1, Me.rahmenColor2, Drawing2D.LinearGradientMode.ForwardDiagonal)

                ' Gradient BackwardDiagonal' von oben rechts nach links unten
                Case 5
                    rahmenBrush.Brush = New Drawing2D.LinearGradientBrush(rectNormal, Me.rahmenColor1, Me.rahmenColor2, Drawing2D.LinearGradientMode.BackwardDiagonal)

                ' Image
                Case 7
                    ' The frame image is cached like the shadow image: loaded only when empty,
                    ' errors ignored, and with no image the solid pen remains.
                    Try
                        ' wenn image muster an bilddatei und datei existiert
                        If Me.rahmenBildmuster = 0 And IO.File.Exists(Me.rahmenBildmusterFile) And IsNothing(imagerahmen) Then

                            ' wenn drucken dann normale image laden sonst mit verkleinerungs prozedure
                            If prg.drucken Then
                                imagerahmen = Image.FromFile(Me.rahmenBildmusterFile)
                            Else
                                Dim original As Image = Image.FromFile(Me.rahmenBildmusterFile)
                                imagerahmen = sf.bildVerkleinern(original, rectNormal)
                                original.Dispose()
                            End If
                        ElseIf IsNothing(imagerahmen) Then

                            ' image von muster laden
                            If Me.rahmenBildmuster = 0 Or Me.rahmenBildmuster > prg.countMuster Then Me.rahmenBildmuster = 1
                            Dim filenamepart As String
                            filenamepart = Me.rahmenBildmuster
                            While Len(filenamepart) < 4
                                filenamepart = "0" & filenamepart
                            End While
                            filenamepart = "/SF_Muster" & filenamepart & ".jpg"
                            ' wenn mustered existiert
                            If IO.File.Exists(prg.pfadMuster & filenamepart) Then
                                ' wenn drucken dann normale image laden sonst mit verkleinerungs prozedure
                                If prg.drucken Then
                                    imagerahmen = Image.FromFile(prg.pfadMuster & filenamepart)
                                Else
                                    Dim original As Image = Image.FromFile(prg.pfadMuster & filenamepart)
                                    imagerahmen = sf.bildVerkleinern(original, rectNormal)
                                    original.Dispose()
                                End If
                            End If
                        End If


                    Catch ex As Exception
                    End Try

                    If Not IsNothing(imagerahmen) Then
                        Dim attributes As New Imaging.ImageAttributes
                        attributes.SetGamma(Me.rahmenBildmusterGamma)
                        If Me.rahmenTransparent = True Then
                            Dim bmp As New Bitmap(imagerahmen)
                            attributes.SetColorKey(bmp.GetPixel(0, 0), bmp.GetPixel(0, 0))
                            bmp.Dispose()
                        End If

                        ' Transparent automat aber nur wenn Effekte sichtbar und transparent kleiner 255 automatisieren

                        If rahmen(rahmen(0).getIndex(id)).effekteSichtbar = True And rahmen(rahmen(0).getIndex(id)).transparenz < 255 Then
                            Dim colorMatrix As New Imaging.ColorMatrix
                            ' Transparenz als Alphafaktor von 0 bis 1
                            colorMatrix.Matrix33 = auto / 255
                            attributes.SetColorMatrix(colorMatrix)
                        End If

                        Dim rahmenx As TextureBrush = sf.bildPinsel(imagerahmen, attributes)
                        ' grad is the larger axis ratio, so without rahmenStretch the texture
                        ' covers the frame rectangle uniformly.
                        Dim grad As Decimal = New Decimal(rectNormal.Width / imagerahmen.Width)

                        If grad < rectNormal.Height / imagerahmen.Height Then
                            grad = New Decimal(rectNormal.Height / imagerahmen.Height)
                        End If

                        m5.Translate(rectNormal.X, rectNormal.Y)
                        If Me.rahmenStretch = True Then

                            m5.Scale(rectNormal.Width / imagerahmen.Width, rectNormal.Height / imagerahmen.Height)
                        Else
                            m5.Scale(grad, grad)
                        End If
                        rahmenx.Transform = m5
                        rahmenBrush.Brush = rahmenx
                    End If


                ' GradientsPath
                Case 8
                    ' The pen is painted with a gradient along the shape path from rahmenColor1 at
                    ' the centre to rahmenColor2 at the edge.
                    Dim pathBrush As New Drawing2D.PathGradientBrush(pathRahmen)
                    pathBrush.CenterColor = Me.rahmenColor1
                    pathBrush.WrapMode = Drawing2D.WrapMode.Tile
                    pathBrush.SurroundColors = New Color() {Me.rahmenColor2}
                    rahmenBrush.Brush = pathBrush

                ' Schraffiert     
                Case 6
                    Dim hatch As New Drawing2D.HatchBrush(Me.rahmenHatchmuster, Me.rahmenColor1, Me.rahmenColor2)
                    rahmenBrush.Brush = hatch

            End Select

            ' Inset keeps the stroke inside the closed path, so a wider frame grows inward and
            ' stays within the frame rectangle.
            rahmenBrush.Alignment = PenAlignment.Inset
            rahmenBrush.Width = Me.rahmenStärke
            rahmenBrush.DashStyle = CType(Me.rahmenLinienart, Drawing2D.DashStyle)
            ' The state returned by sf.pinselInPixeln is restored after the outline is drawn and
            ' the pen disposed.
            Dim einheit As Drawing2D.GraphicsState = sf.pinselInPixeln(p_gr, rahmenBrush, pathRahmen)
            If Me.rahmenSichtbar = True Then p_gr.DrawPath(rahmenBrush, pathRahmen)
            rahmenBrush.Dispose()
            p_gr.Restore(einheit)
        End If
        ' This undoes the rotation before the translations, the reverse of the setup. It uses the
        ' origin kept before rectNormal.X and Y were set to 0 when rotating, centred for imageCenter.
        If winkel > 0 Then
            p_gr.RotateTransform(winkel)
            p_gr.TranslateTransform(-winkelUrsprung.X, -winkelUrsprung.Y)
            p_gr.TranslateTransform(-Winkelx, -Winkely)

        End If

    End Function
    ''' <summary>
    ''' Resets formen to a single new ClassForm in slot 0 and count to 0, the same start state from
    ''' which neu appends at slot 1.
    ''' </summary>
    Sub clear()
        count = 0
        ReDim formen(count)
        formen(count) = New ClassForm
    End Sub

    ''' <summary>
    ''' Writes this form as one record to file number 1 with WriteLine, so that file must already be
    ''' open for output. load reads exactly this sequence back, so a field added, removed or moved
    ''' here must change in load at the same place.
    ''' </summary>
    Sub save()
        Dim ZEROsingle As Single = 0.0
        WriteLine(1, Me.Bild)
        ' count and index are shared, so each record stores the values current at save time.
        WriteLine(1, Me.count)

        WriteLine(1, Me.formtyp)
        WriteLine(1, Me.füllungBildmuster)
        WriteLine(1, Me.füllungBildmusterFile)
        WriteLine(1, Me.füllungBildmusterGamma)
        ' Colours are stored as ARGB integers, including the alpha paint last set from the frame
        ' transparency.
        WriteLine(1, Me.füllungColor1.ToArgb)
        WriteLine(1, Me.füllungColor2.ToArgb)
        WriteLine(1, Me.füllungColor3.ToArgb)
        WriteLine(1, Me.füllungColorWinkel)
        WriteLine(1, Me.füllungFarbart)
        WriteLine(1, Me.füllungHatchmuster)
        WriteLine(1, Me.füllungLinienart)
        WriteLine(1, Me.füllungSichtbar)

        WriteLine(1, Me.id)
        WriteLine(1, Me.index)
        WriteLine(1, Me.rahmenBildmuster)
        WriteLine(1, Me.rahmenBildmusterFile)
        WriteLine(1, Me.rahmenBildmusterGamma)
        WriteLine(1, Me.rahmenBrush)
        WriteLine(1, Me.rahmenColor1.ToArgb)
        WriteLine(1, Me.rahmenColor2.ToArgb)
        WriteLine(1, Me.rahmenColor3.ToArgb)
        WriteLine(1, Me.rahmenColorWinkel)
        WriteLine(1, Me.rahmenFarbart)
        WriteLine(1, Me.rahmenHatchmuster)
        WriteLine(1, Me.rahmenLinienart)
        WriteLine(1, Me.rahmenSichtbar)
        WriteLine(1, Me.rahmenStärke)

        WriteLine(1, Me.schattenBildmuster)
        WriteLine(1, Me.schattenBildmusterFile)
        WriteLine(1, Me.schattenBildmusterGamma)
        WriteLine(1, Me.schattenColor1.ToArgb)
        WriteLine(1, Me.schattenColor2.ToArgb)
        WriteLine(1, Me.schattenColor3.ToArgb)
        WriteLine(1, Me.schattenColorWinkel)
        WriteLine(1, Me.schattenFarbart)
        WriteLine(1, Me.schattenHatchmuster)


        WriteLine(1, Me.schattenLinienart)
        WriteLine(1, Me.schattenRichtung)
        WriteLine(1, Me.schattenSichtbar)
        WriteLine(1, Me.schattenStärke)
        WriteLine(1, Me.schattenVerlauf)
        WriteLine(1, Me.Sichtbar)

        WriteLine(1, Me.winkel)
        WriteLine(1, Me.transparent)
        WriteLine(1, Me.stretch)
        WriteLine(1, Me.rahmenTransparent)
        WriteLine(1, Me.rahmenStretch)
        WriteLine(1, Me.schattenTransparent)
        WriteLine(1, Me.schattenStretch)
        WriteLine(1, Me.dataBind)
        WriteLine(1, Me.imageCenter)

        ' Placeholder slots: ten empty strings, ten zero Singles, ten False values and three black
        ' ARGB values. load reads and discards them; a field placed in one later reads the
        ' placeholder from records written before.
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

        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)
        WriteLine(1, ZEROsingle)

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

        WriteLine(1, Color.Black.ToArgb)
        WriteLine(1, Color.Black.ToArgb)
        WriteLine(1, Color.Black.ToArgb)

    End Sub
    ''' <summary>
    ''' Reads one record written by save from file number 1 in the same order. Input assigns through
    ''' the properties, so their setters run and the Bildmuster and BildmusterFile setters clear the
    ''' image caches.
    ''' </summary>
    Sub load()

        Dim leerBool As Boolean
        Dim col As Color
        Dim wert As Integer
        Dim leerText As String
        INPUT(1, Me.Bild)
        ' Each record read overwrites the shared count, and likewise the shared index below, with
        ' the value stored in it.
        INPUT(1, Me.count)
        INPUT(1, Me.formtyp)
        INPUT(1, Me.füllungBildmuster)
        INPUT(1, Me.füllungBildmusterFile)
        INPUT(1, Me.füllungBildmusterGamma)

        ' Colours are read as ARGB integers into wert and converted with Color.FromArgb, keeping
        ' their stored alpha.
        INPUT(1, wert)
        Me.füllungColor1 = Color.FromArgb(wert)
        INPUT(1, wert)
        Me.füllungColor2 = Color.FromArgb(wert)
        INPUT(1, wert)
        Me.füllungColor3 = Color.FromArgb(wert)

        INPUT(1, Me.füllungColorWinkel)
        INPUT(1, Me.füllungFarbart)
        INPUT(1, Me.füllungHatchmuster)
        INPUT(1, Me.füllungLinienart)
        INPUT(1, Me.füllungSichtbar)

        INPUT(1, Me.id)
        INPUT(1, Me.index)
        INPUT(1, Me.rahmenBildmuster)
        INPUT(1, Me.rahmenBildmusterFile)
        INPUT(1, Me.rahmenBildmusterGamma)
        INPUT(1, Me.rahmenBrush)
        INPUT(1, wert)
        Me.rahmenColor1 = Color.FromArgb(wert)
        INPUT(1, wert)
        Me.rahmenColor2 = Color.FromArgb(wert)
        INPUT(1, wert)
        Me.rahmenColor3 = Color.FromArgb(wert)
        INPUT(1, Me.rahmenColorWinkel)
        INPUT(1, Me.rahmenFarbart)
        INPUT(1, Me.rahmenHatchmuster)
        INPUT(1, Me.rahmenLinienart)
        INPUT(1, Me.rahmenSichtbar)
        INPUT(1, Me.rahmenStärke)

        INPUT(1, Me.schattenBildmuster)
        INPUT(1, Me.schattenBildmusterFile)
        INPUT(1, Me.schattenBildmusterGamma)

        INPUT(1, wert)
        Me.schattenColor1 = Color.FromArgb(wert)
        INPUT(1, wert)
        Me.schattenColor2 = Color.FromArgb(wert)
        INPUT(1, wert)
        Me.schattenColor3 = Color.FromArgb(wert)

        INPUT(1, Me.schattenColorWinkel)
        INPUT(1, Me.schattenFarbart)
        INPUT(1, Me.schattenHatchmuster)
        INPUT(1, Me.schattenLinienart)
        INPUT(1, Me.schattenRichtung)
        INPUT(1, Me.schattenSichtbar)
        INPUT(1, Me.schattenStärke)
        INPUT(1, Me.schattenVerlauf)
        INPUT(1, Me.Sichtbar)
        INPUT(1, Me.winkel)
        INPUT(1, Me.transparent)
        INPUT(1, Me.stretch)
        INPUT(1, Me.rahmenTransparent)
        INPUT(1, Me.rahmenStretch)
        INPUT(1, Me.schattenTransparent)
        INPUT(1, Me.schattenStretch)
        INPUT(1, Me.dataBind)
        INPUT(1, Me.imageCenter)


        ' The placeholder strings, Singles and Booleans are read into throwaway variables only to
        ' keep the file position in step with save; the zero Singles land in the Integer wert.
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, leerText)
        INPUT(1, wert)
        INPUT(1, wert)
        INPUT(1, wert)
        INPUT(1, wert)
        INPUT(1, wert)
        INPUT(1, wert)
        INPUT(1, wert)
        INPUT(1, wert)
        INPUT(1, wert)
        INPUT(1, wert)

        INPUT(1, leerBool)
        INPUT(1, leerBool)
        INPUT(1, leerBool)
        INPUT(1, leerBool)
        INPUT(1, leerBool)
        INPUT(1, leerBool)
        INPUT(1, leerBool)
        INPUT(1, leerBool)
        INPUT(1, leerBool)
        INPUT(1, leerBool)

        ' The three placeholder colours are read into temporary values and not kept.
        INPUT(1, col.ToArgb)
        INPUT(1, col.ToArgb)
        INPUT(1, col.ToArgb)

    End Sub
    ''' <summary>
    ''' Disposes the three cached images and sets each to Nothing, so a second call does nothing and
    ''' the next paint loads fresh images.
    ''' </summary>
    Sub imageDisponse()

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


End Class
