' Holds the page-view settings (page size, zoom, ruler width and colour, offsets, grid,
' rubber-band rectangles) and applies them to the picture boxes on formmain. init lays out the
' horizontal ruler, the vertical ruler and the page box, each sized as Breite × Zoom × x_mm by
' Höhe × Zoom × y_mm, and zoomsetzen rounds a new zoom and resizes the same three boxes with that
' formula. cursoranzeige hit-tests a page position against the selected frames and sets both the
' mouse cursor and the code in steuerung_rahmen that names the handle under the mouse. rubber
' clips a screen rectangle to PanelSeite and draws it as a reversible dashed frame.
Option Explicit On 
Public Class ClassAnzeige
    ''' <summary>
    ''' Page width in page units; init and zoomsetzen multiply it by Zoom and x_mm to get the pixel
    ''' width of the ruler and the page box.
    ''' </summary>
    Private m_Breite As Single    ' --> Breite
    Private m_Höhe As Single    ' --> Höhe
    ''' <summary>
    ''' Zoom factor where 1 means 100 %, as the text set in zoomsetzen shows.
    ''' </summary>
    Private m_Zoom As Single    ' --> Zoom
    Private m_Lineal_breite As Integer    ' --> Lineal_breite
    Private m_Seiten_id As Integer    ' --> Seiten_id
    ''' <summary>
    ''' Stored as Single but read and written through an Integer property, so any fraction is lost
    ''' on the way out.
    ''' </summary>
    Private m_offsetX As Single    ' --> offsetX
    Private m_offsetY As Single    ' --> offsetY
    Private m_rubber_typ As Integer    ' --> rubber_typ
    Private m_rasterX As Single    ' --> rasterX
    Private m_rasterY As Single    ' --> rasterY
    Private i11 As Integer
    Private i12 As Integer
    Private i13 As Integer
    Private i14 As Integer
    ''' <summary>
    ''' Shared, so every ClassAnzeige instance uses one horizontal scale factor from page units to
    ''' pixels; y_mm is the vertical counterpart.
    ''' </summary>
    Private Shared m_x_mm As Double    ' --> x_mm
    Private Shared m_y_mm As Double    ' --> y_mm
    Private Shared i23 As Double
    Private Shared i24 As Double
    Private Shared i25
    Private m_Color As Color       ' --> Color
    Private m_Lineal_Color As Color       ' --> Lineal_Color
    Private m_rubber_rec As Rectangle       ' --> rubber_rec
    Private m_rubber_recalt As Rectangle       ' --> rubber_recalt
    Private m_Graphics As Graphics     ' --> Graphics
    Private m_MaßeinheitZoll As Boolean    ' --> MaßeinheitZoll
    '***********************************************************************************************
    Public Property Breite() As Single
        Get
            Breite = m_Breite
        End Get
        Set(ByVal Value As Single)
            m_Breite = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property Höhe() As Single
        Get
            Höhe = m_Höhe
        End Get
        Set(ByVal Value As Single)
            m_Höhe = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property Zoom() As Single
        Get
            Zoom = m_Zoom
        End Get
        Set(ByVal Value As Single)
            ' Setting Zoom has a side effect: once the value is stored, kalender(0) is told to
            ' redraw its image. The call is skipped while kalender(0) does not exist.
            m_Zoom = Value
            If Not IsNothing(kalender(0)) Then kalender(0).imageNeuzeichnen()
        End Set
    End Property
    '***********************************************************************************************
    Public Property Lineal_breite() As Integer
        Get
            Lineal_breite = m_Lineal_breite
        End Get
        Set(ByVal Value As Integer)
            m_Lineal_breite = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property Seiten_id() As Integer
        Get
            Seiten_id = m_Seiten_id
        End Get
        Set(ByVal Value As Integer)
            m_Seiten_id = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property offsetX() As Integer
        Get
            ' CInt rounds to the nearest integer and sends halves to the even neighbour, so 2.5
            ' gives 2 and 3.5 gives 4.
            offsetX = CInt(m_offsetX)
        End Get
        Set(ByVal Value As Integer)
            m_offsetX = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property offsetY() As Integer
        Get
            offsetY = CInt(m_offsetY)
        End Get
        Set(ByVal Value As Integer)
            m_offsetY = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property rubber_typ() As Integer
        Get
            rubber_typ = m_rubber_typ
        End Get
        Set(ByVal Value As Integer)
            m_rubber_typ = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property rasterX() As Single
        Get
            rasterX = m_rasterX
        End Get
        Set(ByVal Value As Single)
            m_rasterX = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property rasterY() As Single
        Get
            rasterY = m_rasterY
        End Get
        Set(ByVal Value As Single)
            m_rasterY = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property x_mm() As Double
        Get
            x_mm = m_x_mm
        End Get
        Set(ByVal Value As Double)
            m_x_mm = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property y_mm() As Double
        Get
            y_mm = m_y_mm
        End Get
        Set(ByVal Value As Double)
            m_y_mm = Value
        End Set
    End Property
    '************************************************************************************************
    Public Property rubber_rec() As Rectangle
        Get
            rubber_rec = m_rubber_rec
        End Get
        Set(ByVal Value As Rectangle)
            m_rubber_rec = Value
        End Set
    End Property
    '*************************************************************************************************
    Public Property rubber_recalt() As Rectangle
        Get
            rubber_recalt = m_rubber_recalt
        End Get
        Set(ByVal Value As Rectangle)
            m_rubber_recalt = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property Color() As Color
        Get
            Color = m_Color
        End Get
        Set(ByVal Value As Color)
            m_Color = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property Lineal_Color() As Color
        Get
            Lineal_Color = m_Lineal_Color
        End Get
        Set(ByVal Value As Color)
            m_Lineal_Color = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property Graphics() As Graphics
        Get
            Graphics = m_Graphics
        End Get
        Set(ByVal Value As Graphics)
            m_Graphics = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Property MaßeinheitZoll() As Boolean
        Get
            MaßeinheitZoll = m_MaßeinheitZoll
        End Get
        Set(ByVal Value As Boolean)
            m_MaßeinheitZoll = Value
        End Set
    End Property
    '***********************************************************************************************
    Public Function init()
        '---------------------------------------------------------
        '   Init
        '---------------------------------------------------------
        formmain.PictureBoxAnzeige.Visible = False
        ' The page box stays hidden while both rulers are laid out and is shown again last.
        ' Example of the width formula: Breite 210, Zoom 0.5 and x_mm 3 give a ruler 315 pixels
        ' wide.
        With formmain.PictureBoxLinealx 'Formatierung des Seiten Lineal auf dem Formular
            ' The horizontal ruler starts Lineal_breite to the right and the vertical one
            ' Lineal_breite down, so the two strips never cover the same corner square.
            .Left = Lineal_breite
            .Top = 0
            .Width = CInt(Breite * Zoom * x_mm)
            .Height = Lineal_breite
            .BackColor = Lineal_Color
            .Visible = True
            .Refresh()
        End With
        With formmain.PictureBoxLinealy ' Formatierung des Seiten Lineal auf dem Formular2
            .Left = 0
            .Top = Lineal_breite
            .Width = Lineal_breite
            .Height = CInt(Höhe * Zoom * y_mm)
            .BackColor = Lineal_Color
            .Visible = True
            .Refresh()
        End With
        With formmain.PictureBoxAnzeige ' Formatierung des Seiten auf dem Formular
            .Left = 0
            .Top = 0
            ' The page box uses the same formulas as the rulers, so the rulers always match the
            ' page size at the current zoom.
            .Width = CInt(Breite * Zoom * x_mm)
            .Height = CInt(Höhe * Zoom * y_mm)
            .BackColor = Color.White
            .Visible = True
            .Refresh()
        End With
    End Function
    '***********************************************************************************************
    Public Function zoomsetzen(ByVal p_zoom As Single)
        ' Rounds the zoom to two decimals: 0.756 becomes 0.76. Math.Round sends halves to even, so
        ' 0.125 gives 12.5, rounds to 12 and ends as 0.12.
        p_zoom = CSng((Math.Round(CDbl(p_zoom * 100)) / 100))
        Cursor.Current = Cursors.WaitCursor
        ' Assigning through the property starts the kalender(0) redraw before the boxes are
        ' resized below.
        Zoom = p_zoom
        With formmain.PictureBoxLinealx
            .Width = CInt(Breite * p_zoom * x_mm)
            .Refresh()
        End With
        With formmain.PictureBoxLinealy
            .Height = CInt(Höhe * p_zoom * y_mm)
            .Refresh()
        End With
        With formmain.PictureBoxAnzeige
            .Width = CInt(Breite * p_zoom * x_mm)
            .Height = CInt(Höhe * p_zoom * y_mm)
            .Refresh()
        End With
        ' Shows the stored zoom as a percentage, for example 0.5 as "Zoom 50%".
        formmain.TextBoxZoom.Text = "Zoom " & CStr(Zoom * 100) & "%"
        Cursor.Current = Cursors.Default
        rahmen(0).imageDisponse()
    End Function
    '***********************************************************************************************
    Public Function paint()
        '-----------------------------------------------------------------------------------------
        '   Paint
        '-----------------------------------------------------------------------------------------
        If (sf.ProgrammName = "SF-Kalender") = False Or prg.optionenSetzen = False Then
            ' The refresh is skipped only when the program name is "SF-Kalender" and
            ' prg.optionenSetzen is True. ClassDaten.laden sets that flag for the whole load, so
            ' this program does not repaint in the middle of loading.
            Cursor.Current = Cursors.WaitCursor
            formmain.PictureBoxAnzeige.Refresh()
            Cursor.Current = Cursors.Default
        End If
    End Function
    '***********************************************************************************************
    Public Sub cursoranzeige(ByVal x As Double, ByVal y As Double)
        Dim f As Integer
        Dim p As Single
        ' The handle hit zone is measured in page units, so it shrinks as the zoom grows: a handle
        ' size of 8 at Zoom 2 gives a zone of 4 units.
        p = CSng(design.Ziehpunkt_größe / anzeige.Zoom)
        ' Resetting to the default cursor first means a position that hits no frame or handle
        ' leaves the plain arrow.
        formmain.PictureBoxAnzeige.Cursor = Cursors.Default
        If ClassRahmen.selektiertRahmen = True Then
            If seite(anzeige.Seiten_id).rahmenAnzahl > 0 Then
                ' Frames are tested from index 1 to count, and index 0 is not tested. Each match
                ' overwrites steuerung_rahmen and the cursor, so where selected frames overlap,
                ' the highest index wins.
                For f = 1 To ClassRahmen.count
                    With rahmen(f)
                        If .selektiert = True And .sichtbar = True Then
                            ' The test includes the edges: x must lie between .x and .x2 and y
                            ' between .y and .y2.
                            If x >= .x And y >= .y And x <= .x2 And y <= .y2 Then
                                If .verschiebbar = True Then
                                    ' Code 9 is set first for any movable frame. A handle test
                                    ' below replaces it when the point is also on a handle. A
                                    ' frame that is neither movable nor on a handle leaves
                                    ' steuerung_rahmen at its earlier value.
                                    steuerung_rahmen = 9
                                    formmain.PictureBoxAnzeige.Cursor = Cursors.Hand
                                End If
                                If .vergrößerbar = True Then
                                    ' Corners are tested before edge midpoints, so on a small
                                    ' frame where the zones overlap the corner wins. The codes run
                                    ' clockwise from the top-left corner: 1 top-left, 2 top
                                    ' middle, 3 top-right, 4 right middle, 5 bottom-right, 6
                                    ' bottom middle, 7 bottom-left, 8 left middle.
                                    If x >= .x And y >= .y And x <= .x + p And y <= .y + p Then
                                        steuerung_rahmen = 1
                                        formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNWSE
                                    ElseIf x >= .x2 - p And y >= .y And x <= .x2 And y <= .y + p Then
                                        steuerung_rahmen = 3
                                        formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNESW  ' Pfeil über Eck
                                    ElseIf x >= .x2 - p And y >= .y2 - p And x <= .x2 And y <= .y2 Then
                                        steuerung_rahmen = 5
                                        formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNWSE
                                    ElseIf x >= .x And y >= .y2 - p And x <= .x + p And y <= .y2 Then
                                        steuerung_rahmen = 7
                                        formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNESW  ' Pfeil über Eck
                                    ' Edge-midpoint handles exist only for frames that are not
                                    ' proportional, so a proportional frame offers just the four
                                    ' corner codes.
                                    ElseIf .proportional = False Then
                                        ' The zone reaches p inward from the left edge and ±p
                                        ' around the vertical middle. With y 100, höhe 40 and p 4,
                                        ' it covers y 116 to 124.
                                        If x >= .x And y >= .y + .höhe / 2 - p And x <= .x + p And y <= .y + .höhe / 2 + p Then
                                            steuerung_rahmen = 8
                                            formmain.PictureBoxAnzeige.Cursor = Cursors.SizeWE 'Pfeil nach rechts
                                        ElseIf x >= .x + .breite / 2 - p And y >= .y And x <= .x + .breite / 2 + p And y <= .y + p Then
                                            steuerung_rahmen = 2
                                            formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNS 'Pfeil nach untern 
                                        ElseIf x >= .x2 - p And y >= .y + .höhe / 2 - p And x <= .x2 And y <= .y + .höhe / 2 + p Then
                                            steuerung_rahmen = 4
                                            formmain.PictureBoxAnzeige.Cursor = Cursors.SizeWE ' Pfeil nach links
                                        ElseIf x >= .x + .breite / 2 - p And y >= .y2 - p And x <= .x + .breite / 2 + p And y <= .y2 Then
                                            steuerung_rahmen = 6
                                            formmain.PictureBoxAnzeige.Cursor = Cursors.SizeNS ' Pfeil nach oben 
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End With
                Next
            End If
        ElseIf prg.einfügen = True Then
            formmain.PictureBoxAnzeige.Cursor = Cursors.Cross
        End If
    End Sub
    '***********************************************************************************************
    Public Sub rubber(ByRef rect As Rectangle)
        '--------------------------------------------------------------
        '       auf Bildschirmabmessung begrenzen
        '--------------------------------------------------------------
        Dim pt As Point
        ' The origin and the point (Width − 4, Height − 4) of PanelSeite are turned into screen
        ' coordinates, because rect and DrawReversibleFrame work in screen coordinates.
        pt.X = 0
        pt.Y = 0
        Dim xmax As Integer
        Dim ymax As Integer
        ' Clips the left and top edges. Moving X right by the overhang also shrinks the width by
        ' that amount, so the right edge stays in place. Example: X 90 against a panel left edge
        ' of 100 gives X 100 and a width 10 smaller.
        xmax = Math.Max(rect.X, formmain.PanelSeite.PointToScreen(pt).X)
        ymax = Math.Max(rect.Y, formmain.PanelSeite.PointToScreen(pt).Y)
        rect.Width -= xmax - rect.X
        rect.Height -= ymax - rect.Y
        rect.X = xmax
        rect.Y = ymax
        pt.X = formmain.PanelSeite.Width - 4
        pt.Y = formmain.PanelSeite.Height - 4
        ' Clips the right and bottom edges to the panel, 4 pixels inside its far corner.
        xmax = Math.Min(rect.X + rect.Width, formmain.PanelSeite.PointToScreen(pt).X)
        ymax = Math.Min(rect.Y + rect.Height, formmain.PanelSeite.PointToScreen(pt).Y)
        '----------- verschieben so als wäre die Grafi mit in einem Panel dargestellt-----
        rect.Width = xmax - rect.X
        rect.Height = ymax - rect.Y
        ' A size of at least 5 pixels is enforced, so a rectangle that is clipped away entirely
        ' still draws as a small frame.
        If rect.Width < 5 Then rect.Width = 5
        If rect.Height < 5 Then rect.Height = 5
        ' rect is ByRef, so the caller gets back the clipped rectangle. Drawing that same
        ' rectangle again inverts the pixels back and erases the frame.
        ControlPaint.DrawReversibleFrame(rect, Color.Black, FrameStyle.Dashed)
    End Sub
End Class
