''' <summary>
''' Manages groups of frames on a page: each group keeps an ordered list of frame ids and paints,
''' deletes and reorders those frames. neu grows the shared gruppe array and sets a new instance's
''' defaults, so a group's id equals its slot in that array. addRahmen creates a frame through
''' rahmen(0).add and appends the returned id. paint draws the frames in list order, so the Bring*
''' methods change the drawing order by moving ids within the list.
''' </summary>
Public Class ClassGruppe

    '
    '   BOF Klasse Gruppe
    '

    Private m_id, m_xAnzahl, m_yAnzahl, m_rahmenAnzahl, m_seiteNr As Integer
    Private m_x, m_y, m_xAbstand, m_yAbstand As Single
    Private m_Key As Object
    ''' <summary>
    ''' Shared by all instances; neu uses m_count both as the last id handed out and as the upper
    ''' bound of gruppe.
    ''' </summary>
    Private Shared m_index, m_count As Integer
    Private m_selektierbar As Boolean
    ''' <summary>
    ''' Slots 1 to rahmenAnzahl hold frame ids in drawing order and slot 0 stays unused; values are
    ''' stored as Object and turned back to Integer through CInt in rahmenId.
    ''' </summary>
    Private m_rahmenId(0) As Object

    Public Property Key() As String
        Get
            Key = CStr(m_Key)
        End Get
        Set(ByVal Value As String)
            m_Key = Value
        End Set
    End Property

    Public Property id() As Integer
        Get
            id = m_id
        End Get
        Set(ByVal Value As Integer)
            m_id = Value
        End Set
    End Property

    Public Property x() As Single
        Get
            x = m_x
        End Get
        Set(ByVal Value As Single)
            m_x = Value
        End Set
    End Property

    Public Property y() As Single
        Get
            y = m_y
        End Get
        Set(ByVal Value As Single)
            m_y = Value
        End Set
    End Property

    Public Property xAbstand() As Single
        Get
            xAbstand = m_xAbstand
        End Get
        Set(ByVal Value As Single)
            m_xAbstand = Value
        End Set
    End Property

    Public Property yAbstand() As Single
        Get
            yAbstand = m_yAbstand
        End Get
        Set(ByVal Value As Single)
            m_yAbstand = Value
        End Set
    End Property

    Public Property xAnzahl() As Integer
        Get
            xAnzahl = m_xAnzahl
        End Get
        Set(ByVal Value As Integer)
            m_xAnzahl = Value
        End Set
    End Property

    Public Property yAnzahl() As Integer
        Get
            yAnzahl = m_yAnzahl
        End Get
        Set(ByVal Value As Integer)
            m_yAnzahl = Value
        End Set
    End Property

    Public Property rahmenAnzahl() As Integer
        Get
            rahmenAnzahl = m_rahmenAnzahl
        End Get
        Set(ByVal Value As Integer)
            m_rahmenAnzahl = Value
        End Set
    End Property

    Public Property seiteNr() As Integer
        Get
            seiteNr = m_seiteNr
        End Get
        Set(ByVal Value As Integer)
            m_seiteNr = Value
        End Set
    End Property

    Public Shared Property index() As Integer
        Get
            index = m_index
        End Get
        Set(ByVal Value As Integer)
            m_index = Value
        End Set
    End Property

    Public Shared Property count() As Integer
        Get
            count = m_count
        End Get
        Set(ByVal Value As Integer)
            m_count = Value
        End Set
    End Property

    Public Property selektierbar() As Boolean
        Get
            selektierbar = m_selektierbar
        End Get
        Set(ByVal Value As Boolean)
            m_selektierbar = Value
        End Set
    End Property

    ''' <summary>
    ''' Default indexer, so a group can be indexed directly, e.g. gruppe(n)(i) reads the i-th frame
    ''' id.
    ''' </summary>
    Default Public Property rahmenId(ByVal nr) As Integer
        Get
            rahmenId = CInt(m_rahmenId(nr))
        End Get
        Set(ByVal Value As Integer)
            m_rahmenId(nr) = Value
        End Set
    End Property

    ''' <summary>
    ''' Call it on any instance: it changes only the shared count and the new array entry, never Me.
    ''' With count 3 it grows gruppe to bound 4, fills slot 4 with a one-by-one group on page
    ''' p_seite, and returns 4.
    ''' </summary>
    Public Function neu(ByVal p_seite As Integer) As Integer
        count = count + 1
        '
        ' bei neuer Gruppe Bereich in Array vergrößern (Array Gruppe)
        '
        ReDim Preserve gruppe(count)
        gruppe(count) = New ClassGruppe
        '
        ' Setzen der Werte für die neue Gruppe
        '
        With gruppe(count)
            .y = 0
            .x = 0
            .xAnzahl = 1
            .yAnzahl = 1
            .xAbstand = 0
            .yAbstand = 0
            .seiteNr = p_seite
            .rahmenAnzahl = 0
            .id = count
        End With

        neu = count
    End Function

    Public Function addRahmen(ByVal p_rahmentyp As String) As Integer
        Dim i As Integer

        rahmenAnzahl = rahmenAnzahl + 1
        ' Goes through gruppe(id), so Me must be the instance stored at gruppe(id). The bound
        ' rahmenAnzahl + 1 leaves one spare slot after the new last entry.
        ReDim Preserve gruppe(id).m_rahmenId(gruppe(id).rahmenAnzahl + 1)
        ' The frame is created with this group's page number and id, and the new frame's id is
        ' stored at the end of the list.
        i = rahmen(0).add(CInt(p_rahmentyp), seiteNr, id) ' Ids = Seiten Id, Gruppen Id
        gruppe(id).rahmenId(gruppe(id).rahmenAnzahl) = i

        addRahmen = i
    End Function

    Public Sub paint(ByVal gr As System.Drawing.Graphics)
        Dim i As Integer

        If rahmenAnzahl > 0 Then
            ' Each frame is found through rahmen(0).getIndex. An exception is swallowed, so one
            ' failing frame does not stop the rest from painting.
            For i = 1 To rahmenAnzahl
                Try
                    rahmen(rahmen(0).getIndex(rahmenId(i))).paint(gr)
                Catch ex As Exception
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' Example: with ids 5, 7, 9, deleting 7 shifts 9 left and shrinks the list to 5, 9. Deleting 9
    ''' needs no shift, because the decrement and ReDim already drop the last slot. That is why the
    ''' search stops before the last slot.
    ''' </summary>
    Public Sub rahmenDeleteListe(ByVal idRahmen As Integer)
        Dim i, i2 As Integer

        If rahmenAnzahl > 1 Then
            For i = 1 To rahmenAnzahl - 1
                If Me.rahmenId(i) = idRahmen Then
                    If i < rahmenAnzahl Then
                        For i2 = i To rahmenAnzahl - 1
                            Me.rahmenId(i2) = Me.rahmenId(i2 + 1)
                        Next
                    End If

                    Exit For
                End If
            Next
        End If

        rahmenAnzahl = rahmenAnzahl - 1
        ' The ReDim leaves no spare slot. addRahmen resizes again before it writes.
        ReDim Preserve m_rahmenId(rahmenAnzahl)
    End Sub

    ''' <summary>
    ''' Moves the id to the last slot, which paint draws last. Example: 4, 6, 8 with 4 becomes 6, 8,
    ''' 4. If the id is already last, nothing changes.
    ''' </summary>
    Public Sub rahmenBringToFront(ByVal rahmenId As Integer)
        Dim index As Integer

        For i As Integer = 1 To Me.rahmenAnzahl
            If Me.m_rahmenId(i) = rahmenId Then
                index = i
                Exit For
            End If
        Next
        If index < Me.rahmenAnzahl Then
            For i As Integer = index To Me.rahmenAnzahl - 1
                Me.m_rahmenId(i) = Me.m_rahmenId(i + 1)
            Next
            Me.m_rahmenId(Me.rahmenAnzahl) = rahmenId
        End If
    End Sub

    ''' <summary>
    ''' Shifts the entries before the id one slot right and puts the id in slot 1, which paint draws
    ''' first. Example: 4, 6, 8 with 8 becomes 8, 4, 6.
    ''' </summary>
    Public Sub rahmenBringToBack(ByVal rahmenId As Integer)
        Dim index As Integer

        For i As Integer = 1 To Me.rahmenAnzahl
            If Me.m_rahmenId(i) = rahmenId Then
                index = i
                Exit For
            End If
        Next
        If index > 1 Then
            For i As Integer = index To 2 Step -1
                Me.m_rahmenId(i) = Me.m_rahmenId(i - 1)
            Next
            Me.m_rahmenId(1) = rahmenId
        End If
    End Sub

    Public Sub rahmenBringForward(ByVal rahmenId As Integer)
        Dim index, i As Integer

        For i = 1 To Me.rahmenAnzahl
            If Me.m_rahmenId(i) = rahmenId Then
                index = i
                Exit For
            End If
        Next
        If index < Me.rahmenAnzahl Then
            ' After Exit For, i still equals index, so m_rahmenId(i + 1) is the next entry and the two
            ' trade places.
            Me.m_rahmenId(index) = Me.m_rahmenId(i + 1)
            Me.m_rahmenId(index + 1) = rahmenId
        End If
    End Sub

    ''' <summary>
    ''' Swaps the id with the entry just before it. Example: 4, 6, 8 with 8 becomes 4, 8, 6. Nothing
    ''' changes if the id is already in slot 1.
    ''' </summary>
    Public Sub rahmenBringBackward(ByVal rahmenId As Integer)
        Dim index, i As Integer

        For i = 1 To Me.rahmenAnzahl
            If Me.m_rahmenId(i) = rahmenId Then
                index = i
                Exit For
            End If
        Next
        If index > 1 Then
            ' As in rahmenBringForward, i still equals index after Exit For, so i - 1 is the
            ' previous slot.
            Me.m_rahmenId(index) = Me.m_rahmenId(i - 1)
            Me.m_rahmenId(index - 1) = rahmenId
        End If
    End Sub
    '
    '   EOF Klasse Gruppe
    '
End Class
