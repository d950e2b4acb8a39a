Public Class ClassRTF
    '################ VARIABLEN #################################
    Protected m_id, m_winkel As Integer
    Private Shared m_count, m_index As Integer

    '################ CLASS'E VARIABLEN #########################
    Property id() As Integer
        Get
            id = m_id
        End Get
        Set(ByVal Value As Integer)
            m_id = Value
        End Set
    End Property
    Property winkel() As Integer
        Get
            winkel = m_winkel
        End Get
        Set(ByVal Value As Integer)
            m_winkel = Value
        End Set
    End Property
    '############### FUNKTIONEN DER KLASSE ######################################

    Public Shared Property count() As Integer
        Get
            count = m_count
        End Get
        Set(ByVal Value As Integer)
            m_count = Value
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
    '### Gibt den NumberIndex des FORMS zurück mit id = p_id
    Public Function getIndex(ByVal p_id As Integer) As Integer
        Dim k As Integer
        ' Count is the highest used index, not a length, so the loop includes it. With count 3,
        ' slots 0 to 3 are checked.
        For k = 0 To count() Step 1
            If rtf(k).id() = p_id Then
                getIndex = k
                Exit Function
            End If
        Next
        ' Reached only when no element in slots 0 to count has this id.
        getIndex = -1
    End Function
    '### Löschen eines FORMS ###############################################
    Public Sub delete(ByVal p_id As Integer) 'p_id = id des zu löschenden FORMS
        Dim index As Integer
        Dim k As Integer
        index = getIndex(p_id)
        If index = -1 Then Exit Sub
        If index < count() Then
            ' Each later element moves down one slot to close the gap. An element already in the
            ' last slot needs no shift.
            For k = index To count() - 1 Step 1
                rtf(k) = copy(rtf(k + 1))
            Next
        End If
        count() = count() - 1
        ReDim Preserve rtf(count())
    End Sub

    Public Function copy(ByVal form As ClassRTF) As ClassRTF
        copy = New ClassRTF
    End Function
    Public Function neu(ByVal p_id As Integer)
        ' Count is raised before the resize, so the new element lands in the new last slot. For
        ' example, count 2 becomes 3 and the element goes into slot 3.
        count() = count() + 1
        ReDim Preserve rtf(count())
        rtf(count()) = New ClassRTF
        With rtf(count())
            .id = p_id
        End With
    End Function
    Public Function paint(ByVal p_gr As System.Drawing.Graphics)
    End Function
    Public Sub clear()
        ' One fresh entry stays in slot 0, because count is an index.
        count() = 0
        ReDim rtf(count())
        rtf(count()) = New ClassRTF
    End Sub
    ''' <summary>
    ''' File number 1 must already be open for sequential output; the caller owns opening and
    ''' closing it.
    ''' </summary>
    Public Sub save()
        Dim onefloat As Single
        Dim onecolor As Color
        onefloat = 0
        ' Count comes first so load can restore it, then the id that ties this element to its
        ' frame. The rest is a fixed block of defaults.
        FileSystem.WriteLine(1, count())
        FileSystem.WriteLine(1, id)           ' id
        FileSystem.WriteLine(1, "")        ' winkel
        FileSystem.WriteLine(1, "")      ' x
        FileSystem.WriteLine(1, "")      ' y
        FileSystem.WriteLine(1, "")      ' breite
        FileSystem.WriteLine(1, "")      ' hoehe
        FileSystem.WriteLine(1, "")      ' winkel pfeil
        FileSystem.WriteLine(1, "")     ' x pfeil
        FileSystem.WriteLine(1, "")     ' y pfeil
        FileSystem.WriteLine(1, "")      ' breite pfeil
        FileSystem.WriteLine(1, onefloat)     ' x ID
        FileSystem.WriteLine(1, onefloat)     ' y ID
        FileSystem.WriteLine(1, onefloat)   ' breite ID
        FileSystem.WriteLine(1, onefloat)    ' hoehe ID
        FileSystem.WriteLine(1, onefloat)     ' x WinkelID
        FileSystem.WriteLine(1, onefloat)     ' y WinkelID
        FileSystem.WriteLine(1, onefloat)     ' breite WinkelID
        FileSystem.WriteLine(1, onefloat)     ' x pfeil ID
        FileSystem.WriteLine(1, onefloat)     ' y pfeil ID
        FileSystem.WriteLine(1, onefloat)    ' breite pfeil ID
        FileSystem.WriteLine(1, False)       ' Item1.visible
        FileSystem.WriteLine(1, False)       ' item2.visible
        FileSystem.WriteLine(1, False)       ' Item3.visible
        FileSystem.WriteLine(1, False)       ' Item4.visible
        FileSystem.WriteLine(1, False)       ' PfeilItem
        FileSystem.WriteLine(1, False)       ' PfeilItem2
        FileSystem.WriteLine(1, False)       ' Item5.visible
        FileSystem.WriteLine(1, False)       ' Item6.visible
        FileSystem.WriteLine(1, False)    ' Item7.visible
        FileSystem.WriteLine(1, False)    ' Item8.visible
        FileSystem.WriteLine(1, onecolor.Black.ToArgb) ' Color1
        FileSystem.WriteLine(1, onecolor.Black.ToArgb) ' Color2
        FileSystem.WriteLine(1, onecolor.Black.ToArgb) ' color3
    End Sub

    ''' <summary>
    ''' File number 1 must already be open for sequential input at the position where save started
    ''' writing.
    ''' </summary>
    Public Sub load()
        Dim onebool As Boolean
        Dim onecolor As Color
        Dim onefloat As Single
        Dim onestr As String

        ' Reads back in exactly the order and types save writes: one Integer, the id, nine
        ' strings, ten Singles, ten Booleans, three colours. Changing either list alone shifts
        ' every later field.
        FileSystem.Input(1, count())
        FileSystem.Input(1, id)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onestr)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onefloat)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onebool)
        FileSystem.Input(1, onecolor.ToArgb())
        FileSystem.Input(1, onecolor.ToArgb())
        FileSystem.Input(1, onecolor.ToArgb())
    End Sub


End Class
