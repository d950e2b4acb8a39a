' Keeps one page's size, margins, owning document and an ordered list of frame ids, and through
' the shared index and count tracks which entry of the global seite array is current and how many
' pages exist. New frames go through addRahmen, which registers them with the global rahmen
' collection and puts their id at the top of this page's stack. The add helpers then shape the new
' frame into a background, border, picture, text, design or data frame. The Bring methods reorder
' the stack, all but rahmenBringToPos recording an undo step first, and they do not move anything
' past a "Hintergrund" frame in slot 1 or a "Frame" frame in the top slot. paint draws the stack
' from slot 1 upward, and save and load write and read one fixed-order record on file number 1, so
' the two must change together.
Option Strict Off
Option Explicit On 
Imports System.Drawing.Drawing2D


''' <summary>
''' One page of a document. Its stacking order is a 1-based list of frame ids in m_GruppenId, painted from
''' slot 1 upward, so the last slot is on top. Slot 0 is unused.
''' </summary>
Public Class ClassSeite

    
    Private m_breite As Single
    Private m_höhe As Single
    Private i3 As Single
    Private i4 As Single
    Private m_randlinks As Single
    Private m_randoben As Single
    Private m_randrechts As Single
    Private m_randunten As Single
    Private i9 As Integer
    Private i10 As Integer
    Private m_dokumentNr As Integer

    Private i12 As Single

    ''' <summary>
    ''' Number of the current page in the seite array, shared by all pages; the index setter also
    ''' copies it to anzeige.Seiten_id.
    ''' </summary>
    Private Shared m_index As Integer
    ''' <summary>
    ''' Highest used slot of the seite array, shared by all pages; add raises it and clear sets it
    ''' back to 0.
    ''' </summary>
    Private Shared m_count As Integer

    Private i15 As Integer
    Private m_rahmenAnzahl As Integer
    Private m_id As Integer
    Private i18 As Integer
    Private i19 As Single
    Private i20 As Single
    Private m_key As String
    Private m_bezeichnung As String
    Private col1 As Color
    Private m_querformat As Boolean

    Public Property breite() As Single
        Get
            breite = m_breite
        End Get
        Set(ByVal Value As Single)
            m_breite = Value
        End Set
    End Property

    Public Property höhe() As Single
        Get
            höhe = m_höhe
        End Get
        Set(ByVal Value As Single)
            m_höhe = Value
        End Set
    End Property

    Public Property randlinks() As Single
        Get
            randlinks = m_randlinks
        End Get
        Set(ByVal Value As Single)
            m_randlinks = Value
            ' Each margin setter refits the background and border frames to the new inner area
            ' through hintergrundsetzen.
            hintergrundsetzen()
        End Set
    End Property
    Public Property randoben() As Single
        Get
            randoben = m_randoben
        End Get
        Set(ByVal Value As Single)
            m_randoben = Value
            hintergrundsetzen()
        End Set
    End Property
    Public Property randrechts() As Single
        Get
            randrechts = m_randrechts
        End Get
        Set(ByVal Value As Single)
            m_randrechts = Value
            hintergrundsetzen()
        End Set
    End Property
    Public Property randunten() As Single
        Get
            randunten = m_randunten
        End Get
        Set(ByVal Value As Single)
            m_randunten = Value
            hintergrundsetzen()
        End Set
    End Property

    Public Property dokumentNr() As Integer
        Get
            dokumentNr = m_dokumentNr
        End Get
        Set(ByVal Value As Integer)
            m_dokumentNr = Value
        End Set
    End Property

    Public Shared Property index() As Integer
        Get
            index = m_index
        End Get
        Set(ByVal Value As Integer)
            m_index = Value
            ' The display is told about every change of the current page, including the ones made
            ' by add and load.
            ModInit.anzeige.Seiten_id = index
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
    Public Property rahmenAnzahl() As Integer
        Get
            rahmenAnzahl = m_rahmenAnzahl
        End Get
        Set(ByVal Value As Integer)
            m_rahmenAnzahl = Value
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
    Public Property key() As String
        Get
            key = m_key
        End Get
        Set(ByVal Value As String)
            m_key = Value
        End Set
    End Property

    Public Property bezeichnung() As String
        Get
            bezeichnung = m_bezeichnung
        End Get
        Set(ByVal Value As String)
            m_bezeichnung = Value
        End Set
    End Property


    ''' <summary>
    ''' Starts with only slot 0 and grows or shrinks in step with rahmenAnzahl in addRahmen,
    ''' rahmenDeleteListe and load.
    ''' </summary>
    Private m_GruppenId(0) As Integer
    ''' <summary>
    ''' nr is a stacking slot, 1 to rahmenAnzahl. m_GruppenId must already be sized to that.
    ''' </summary>
    Default Public Property GruppenId(ByVal nr) As Integer

        Get
            ' nr is untyped, so under Option Strict Off any value that converts to an integer is
            ' accepted as the slot.
            GruppenId = m_GruppenId(nr)
        End Get
        Set(ByVal Value As Integer)
            m_GruppenId(nr) = Value
        End Set
    End Property


    Public Property querformat() As Boolean
        Get
            querformat = m_querformat
        End Get
        Set(ByVal Value As Boolean)
            m_querformat = Value
        End Set
    End Property


    ''' <summary>
    ''' Creates a page from the size and margins of document p_dokument, makes it current and
    ''' returns its number, which is also its id. Me is not used, so any instance, including
    ''' seite(0), can call it; the return type is Object because none is declared.
    ''' </summary>
    Function add(ByVal p_dokument As Integer, ByVal p_bezeichnung As String)
        Dim cl1 As ClassSeite
        count = count + 1
        ' Preserve keeps the existing pages; slot 0 stays unused, so page n sits in seite(n).
        ReDim Preserve seite(count)
        seite(count) = New ClassSeite
        cl1 = seite(count)
        cl1.id = count
        ' The margins go straight into the fields, since the new page has no frames for the
        ' margin setters to refit yet.
        cl1.breite = dokument(p_dokument).breite
        cl1.höhe = dokument(p_dokument).höhe
        cl1.dokumentNr = p_dokument
        cl1.querformat = False
        cl1.key = ""
        cl1.m_randlinks = dokument(p_dokument).randlinks
        cl1.m_randoben = dokument(p_dokument).randoben
        cl1.m_randrechts = dokument(p_dokument).randrechts
        cl1.m_randunten = dokument(p_dokument).randunten
        cl1.bezeichnung = p_bezeichnung
        cl1 = Nothing

        ' Setting index here makes the new page current and updates the display's page id.
        index = count

        Return count

    End Function

    ''' <summary>
    ''' Appends the new frame at the top of this page's stack. This expects seite(id) to be this
    ''' same object, because the count is raised on seite(id) but m_GruppenId and rahmenAnzahl of Me are
    ''' used.
    ''' </summary>
    Function addRahmen(ByVal p_rahmentyp As ClassRahmen.MyRahmentyp) As Integer
        Dim ret As Integer
        ' The count is raised first because the ReDim and the slot written below both use the new
        ' top slot.
        seite(id).rahmenAnzahl = seite(id).rahmenAnzahl + 1
        ReDim Preserve m_GruppenId(seite(id).rahmenAnzahl)
        ret = rahmen(0).add(p_rahmentyp, id)
        GruppenId(seite(id).rahmenAnzahl) = ret
        ' When the frame just below the new one is keyed "Frame", the two swap, so the border
        ' stays on top; for example [A, F] plus N gives [A, F, N] and then [A, N, F].
        If rahmen(rahmen(0).getIndex(m_GruppenId(rahmenAnzahl - 1))).key = "Frame" Then
            ' Swapped here, as rahmenBringBackward would record an undo step inside the insert.
            m_GruppenId(rahmenAnzahl) = m_GruppenId(rahmenAnzahl - 1)
            m_GruppenId(rahmenAnzahl - 1) = ret
        End If
        ' A calendar frame also needs its matching kalender entry told about the new frame, looked
        ' up by the same frame id.
        If rahmen(rahmen(0).getIndex(ret)).typ = ClassRahmen.MyRahmentyp.Kalender Then
            kalender(kalender(0).getIndex(ret)).addRahmen()
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Removes p_id from the stack by shifting every later id down one slot, then drops the now
    ''' duplicated top slot; for example [A, B, C] without B becomes [A, C, C] and then [A, C].
    ''' </summary>
    Sub rahmenDeleteListe(ByVal p_id As Integer)
        Dim i As Integer
        For i = 1 To rahmenAnzahl
            If GruppenId(i) = p_id Then
                Dim j As Integer
                If i <= rahmenAnzahl - 1 Then
                    For j = i To rahmenAnzahl - 1
                        GruppenId(j) = GruppenId(j + 1)
                    Next
                End If
                Exit For
            End If
        Next
        rahmenAnzahl = rahmenAnzahl - 1
        ' The ReDim uses seite(id).rahmenAnzahl, so it matches the count lowered on the line above
        ' only when seite(id) is this object.
        ReDim Preserve m_GruppenId(seite(id).rahmenAnzahl)
    End Sub

    Sub paint(ByVal gr As Graphics)

        Dim i As Integer
        ' Each frame's drawn flag is reset on every paint, covering all frames of all pages.
        If ClassRahmen.count > 0 Then
            For i = 1 To ClassRahmen.count
                rahmen(i).gezeichnet = False
            Next
        End If


        ' For a round card, the page rectangle is first filled with the panel's back colour and
        ' the ellipse inside it filled white, so only the round area looks like paper.
        If ModInit.dokument(1).karteRund Then
            gr.ResetClip()
            Dim rec As RectangleF

            rec.Width = breite
            rec.height = höhe
            Dim path As GraphicsPath = New GraphicsPath
            Dim br As New SolidBrush(formmain.panelseite.BackColor)
            gr.FillRectangle(br, rec)
            br.Dispose()
            path.AddEllipse(rec)
            Dim reg As Region = New Region()
            gr.SetClip(path)
            gr.FillPath(Brushes.White, path)

            ' The clip is removed again after the white fill, so the frames themselves are not cut
            ' to the ellipse.
            gr.ResetClip()
            path.Dispose()
            reg.Dispose()
        Else
            gr.ResetClip()
            Dim rec As RectangleF
            rec.Width = breite
            rec.height = höhe
            ' Rectangular pages clip all frame painting to the page size, starting at the origin.
            gr.SetClip(rec)
        End If


        If rahmenAnzahl > 0 Then
            Dim x
            x = anzeige.zoom
            ' While printing, frames are drawn at zoom 1 and the screen zoom is put back
            ' afterwards.
            If prg.drucken = True Then
                anzeige.zoom = 1
            End If

            For i = 1 To rahmenAnzahl
                ' An exception from one frame is swallowed, so the frames above it are still
                ' painted.
                Try
                    rahmen(rahmen(0).getIndex(GruppenId(i))).paint(gr)
                Catch ex As Exception

                End Try

            Next

            ' ProtectionCode
            If sf.vollversion = False And prg.drucken = True Then
                ' The rotated notice is drawn only on printed pages without the full version, and
                ' the rotation is undone so later drawing is not turned.
                gr.RotateTransform(25)
                If breite > 150 Then
                    gr.DrawString("Demodruck - bitte bestellen Sie die Vollversion", New Font("Arial", 10, FontStyle.Bold), Brushes.DarkRed, 70, 30)
                Else
                    gr.DrawString("Demodruck - bitte bestellen Sie die Vollversion", New Font("Arial", 7), Brushes.DarkRed, 0, 0)
                End If
                gr.RotateTransform(-25)
            End If

            If prg.drucken = True Then
                anzeige.zoom = x
            End If
        End If


        If prg.drucken = False And key = "inlay" Then
            Dim pn As Pen
            pn = New Pen(Color.Black)
            pn.width = 0.4
            ' Under Option Strict Off, 1 converts to DashStyle.Dash.
            pn.dashstyle = 1
            gr.DrawLine(pn, 6, 0, 6, höhe)
            gr.DrawLine(pn, breite - 6, 0, breite - 6, höhe)
            pn.Dispose()
        ElseIf prg.drucken = False And key = "DVD-Box" Then
            Dim pn As Pen
            pn = New Pen(Color.Black)
            pn.width = 0.4
            pn.dashstyle = 1
            ' Lines at 130.5 and 142.5 leave a 12 unit strip, against 5 units (130.5 to 135.5) for
            ' DVD-Slim.
            gr.DrawLine(pn, 130.5F, 0, 130.5F, höhe)
            gr.DrawLine(pn, 142.5F, 0, 142.5F, höhe)
            pn.Dispose()
        ElseIf prg.drucken = False And key = "DVD-Slim" Then
            Dim pn As Pen
            pn = New Pen(Color.Black)
            pn.width = 0.4
            pn.dashstyle = 1
            gr.DrawLine(pn, 130.5F, 0, 130.5F, höhe)
            gr.DrawLine(pn, 135.5F, 0, 135.5F, höhe)
            pn.Dispose()
        End If


        ' Each printed page raises the serial number by one.
        If prg.drucken = True Then
            prg.seriennummer = prg.seriennummer + 1
        End If
       
    End Sub

    ''' <summary>
    ''' Moves rahmenId to the top of the stack, shifting the frames above it down one slot. If the
    ''' top is a "Frame" frame it stays there and the target goes just below it; for example [A, B,
    ''' C, F] with A moved to the front gives [B, C, A, F].
    ''' </summary>
    Sub rahmenBringToFront(ByVal rahmenId As Integer)
        Dim oldpos As Integer
        Dim i As Integer
        For i = 1 To rahmenAnzahl
            If m_GruppenId(i) = rahmenId Then
                oldpos = i
                Exit For
            End If
        Next

        If rahmen(rahmen(0).getIndex(m_GruppenId(rahmenAnzahl))).key = "Frame" Then
            If oldpos < rahmenAnzahl - 1 Then
                ' The undo step records the frame, the shared current page index (not id) and the
                ' old slot, and it is written before the stack changes.
                prg.undoAdd(ClassProgramm.MyUndotyp.Position, rahmenId, index, oldPos)
                Dim j As Integer
                For j = oldpos To rahmenAnzahl - 2
                    m_GruppenId(j) = m_GruppenId(j + 1)
                Next
                m_GruppenId(rahmenAnzahl - 1) = rahmenId
            End If
        Else
            If oldpos < rahmenAnzahl Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Position, rahmenId, index, oldPos)
                Dim j As Integer
                For j = oldpos To rahmenAnzahl - 1
                    m_GruppenId(j) = m_GruppenId(j + 1)
                Next
                m_GruppenId(rahmenAnzahl) = rahmenId
            End If

        End If

    End Sub
    ''' <summary>
    ''' Moves rahmenId to slot 1, shifting the frames below it up one slot, or to slot 2 when slot 1
    ''' holds a "Hintergrund" frame; for example [H, A, B, C] with C moved to the back gives [H, C,
    ''' A, B].
    ''' </summary>
    Sub rahmenBringToBack(ByVal rahmenId As Integer)
        Dim oldpos As Integer
        Dim i As Integer
        For i = 1 To rahmenAnzahl
            If m_GruppenId(i) = rahmenId Then
                oldpos = i
                Exit For
            End If
        Next


        If rahmen(rahmen(0).getIndex(m_GruppenId(1))).key = "Hintergrund" Then
            ' A frame already in slot 2, or the background itself, is not moved and no undo step
            ' is recorded.
            If oldpos > 2 Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Position, rahmenId, index, oldPos)
                Dim j As Integer
                For j = oldpos To 3 Step -1
                    m_GruppenId(j) = m_GruppenId(j - 1)
                Next
                m_GruppenId(2) = rahmenId
            End If
        Else
            If oldpos > 1 Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Position, rahmenId, index, oldPos)
                Dim j As Integer
                For j = oldpos To 2 Step -1
                    m_GruppenId(j) = m_GruppenId(j - 1)
                Next
                m_GruppenId(1) = rahmenId
            End If

        End If

    End Sub

    ''' <summary>
    ''' Swaps rahmenId with the frame directly above it; a frame just below a top "Frame" frame, or
    ''' already on top, does not move.
    ''' </summary>
    Sub rahmenBringForward(ByVal rahmenId As Integer)
        Dim oldPos As Integer
        Dim i As Integer
        For i = 1 To rahmenAnzahl
            If m_GruppenId(i) = rahmenId Then
                oldPos = i
                Exit For
            End If
        Next
        If rahmen(rahmen(0).getIndex(m_GruppenId(rahmenAnzahl))).key = "Frame" Then
            If oldpos < rahmenAnzahl - 1 Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Position, rahmenId, index, oldPos)
                ' After Exit For, i equals oldPos, so i + 1 is the slot directly above; for
                ' example [A, B, C] with A moved forward gives [B, A, C].
                m_GruppenId(oldpos) = m_GruppenId(i + 1)
                m_GruppenId(oldpos + 1) = rahmenId
            End If
        Else
            If oldpos < rahmenAnzahl Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Position, rahmenId, index, oldPos)
                m_GruppenId(oldpos) = m_GruppenId(i + 1)
                m_GruppenId(oldpos + 1) = rahmenId
            End If

        End If

    End Sub

    ''' <summary>
    ''' Swaps rahmenId with the frame directly below it, never swapping into slot 1 while a
    ''' "Hintergrund" frame holds it.
    ''' </summary>
    Sub rahmenBringBackward(ByVal rahmenId As Integer)
        Dim oldPos As Integer
        Dim i As Integer
        For i = 1 To rahmenAnzahl
            If m_GruppenId(i) = rahmenId Then
                oldPos = i
                Exit For
            End If
        Next

        If rahmen(rahmen(0).getIndex(m_GruppenId(1))).key = "Hintergrund" Then
            If oldpos > 2 Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Position, rahmenId, index, oldPos)
                ' As in rahmenBringForward, i equals oldPos here, so i - 1 is the slot directly
                ' below.
                m_GruppenId(oldpos) = m_GruppenId(i - 1)
                m_GruppenId(oldpos - 1) = rahmenId
            End If
        Else
            If oldpos > 1 Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Position, rahmenId, index, oldPos)
                m_GruppenId(oldpos) = m_GruppenId(i - 1)
                m_GruppenId(oldpos - 1) = rahmenId
            End If

        End If

    End Sub

    ''' <summary>
    ''' Moves rahmenId to slot posNeu and shifts the frames in between by one, with no undo step and
    ''' no guard for the background or border slots; for example moving slot 4 to slot 2 copies slot
    ''' 3 into 4 and slot 2 into 3, then writes the id into slot 2.
    ''' </summary>
    Sub rahmenBringToPos(ByVal rahmenId As Integer, ByVal posNeu As Integer)
        Dim oldPos
        Dim i As Integer
        For i = 1 To rahmenAnzahl
            If m_GruppenId(i) = rahmenId Then
                oldPos = i
                Exit For
            End If
        Next
        If oldPos > posNeu Then
            For i = oldPos To posNeu + 1 Step -1
                m_GruppenId(i) = m_GruppenId(i - 1)
            Next
            m_GruppenId(posNeu) = rahmenId
        ElseIf oldPos < posNeu Then
            For i = oldPos To posNeu - 1
                m_GruppenId(i) = m_GruppenId(i + 1)
            Next
            m_GruppenId(posNeu) = rahmenId
        End If
    End Sub
    ''' <summary>
    ''' Empties the whole frame collection and all pages, leaving only a fresh placeholder in
    ''' seite(0); index is not reset.
    ''' </summary>
    Sub clear()
        rahmen(0).clear()
        count = 0
        ReDim seite(count)
        seite(count) = New ClassSeite

    End Sub

    ''' <summary>
    ''' Writes to file number 1, which the caller must already have opened; the field order here
    ''' must match load exactly.
    ''' </summary>
    Sub save()
        Dim i As Integer
        Dim lf As Single
        lf = 0
        WriteLine(1, breite)
        ' The shared count and index are saved with every page, and load reads them back into the
        ' shared fields.
        WriteLine(1, count)
        WriteLine(1, dokumentNr)
        WriteLine(1, höhe)
        WriteLine(1, id)
        WriteLine(1, index)
        WriteLine(1, key)
        WriteLine(1, bezeichnung)
        WriteLine(1, querformat)
        WriteLine(1, rahmenAnzahl)
        WriteLine(1, randlinks)
        WriteLine(1, randoben)
        WriteLine(1, randrechts)
        WriteLine(1, randunten)

        ' Thirty filler values follow (ten empty strings, ten zeros and ten False), which load
        ' reads and then discards.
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
        WriteLine(1, lf)
        WriteLine(1, lf)
        WriteLine(1, lf)
        WriteLine(1, lf)
        WriteLine(1, lf)
        WriteLine(1, lf)
        WriteLine(1, lf)
        WriteLine(1, lf)
        WriteLine(1, lf)
        WriteLine(1, lf)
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

        ' The stack ids come last, bottom to top, so load can read them once rahmenAnzahl is
        ' known.
        For i = 1 To rahmenAnzahl
            WriteLine(1, GruppenId(i))
        Next
    End Sub

    Sub load()
        Dim lba As Boolean
        Dim liN As Integer
        Dim ls As String
        Dim i As Integer

        ' Reads through the properties: VB copies each ByRef argument back through the setter, so
        ' the index setter updates the display and each margin setter runs hintergrundsetzen.
        Input(1, breite)
        Input(1, count)
        Input(1, dokumentNr)
        Input(1, höhe)
        Input(1, id)
        ' Reading count and index sets the shared page counters to the values from the file, for
        ' all pages.
        Input(1, index)
        Input(1, key)
        Input(1, bezeichnung)
        Input(1, querformat)
        Input(1, rahmenAnzahl)

        Input(1, randlinks)
        Input(1, randoben)
        Input(1, randrechts)
        Input(1, randunten)

        Input(1, ls)
        Input(1, ls)
        Input(1, ls)
        Input(1, ls)
        Input(1, ls)
        Input(1, ls)
        Input(1, ls)
        Input(1, ls)
        Input(1, ls)
        Input(1, ls)

        ' The saved filler zeros are read into an Integer and dropped.
        Input(1, liN)
        Input(1, liN)
        Input(1, liN)
        Input(1, liN)
        Input(1, liN)
        Input(1, liN)
        Input(1, liN)
        Input(1, liN)
        Input(1, liN)
        Input(1, liN)

        Input(1, lba)
        Input(1, lba)
        Input(1, lba)
        Input(1, lba)
        Input(1, lba)
        Input(1, lba)
        Input(1, lba)
        Input(1, lba)
        Input(1, lba)
        Input(1, lba)

        ' m_GruppenId is resized before the ids are read, because GruppenId indexes it.
        ReDim m_GruppenId(rahmenAnzahl)
        For i = 1 To rahmenAnzahl
            Input(1, GruppenId(i))
        Next

    End Sub

    ''' <summary>
    ''' Resizes every "Hintergrund" frame, on any page, and every "Frame" frame on the current page
    ''' (the shared index) to the area inside this page's margins; for example breite 210 with
    ''' margins 10 and 15 gives a width of 185 at x = 10.
    ''' </summary>
    Sub hintergrundsetzen()
        Dim i As Integer
        If ClassRahmen.count > 0 Then
            For i = 1 To ClassRahmen.count
                If rahmen(i).key = "Hintergrund" Or _
                   (rahmen(i).key = "Frame" And rahmen(i).idSeite = index) Then
                    rahmen(i).x = randlinks
                    rahmen(i).y = randoben
                    rahmen(i).breite = breite - randlinks - randrechts
                    rahmen(i).höhe = höhe - randoben - randunten
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds an unmovable, undeletable and unselectable Form frame keyed "Hintergrund" that covers
    ''' the inner margin area, and sends it to the back of the stack.
    ''' </summary>
    Sub addHintergrund()
        Dim i As Integer
        Dim i1 As Integer
        rahmen(0).selektierenAlleAus()

        i1 = addRahmen(ClassRahmen.MyRahmentyp.Form)
        i = rahmen(0).getIndex(i1)
        rahmen(i).x = randlinks
        rahmen(i).y = randoben
        rahmen(i).breite = breite - randlinks - randrechts
        rahmen(i).höhe = höhe - randoben - randunten

        ' When the current page has a frame keyed "Rahmen", the background takes its bounds
        ' instead; if there are several, the last one in the collection wins.
        Dim l As Integer
        For l = 1 To ClassRahmen.count
            If rahmen(l).key = "Rahmen" And rahmen(l).idSeite = index Then
                rahmen(i).x = rahmen(l).x
                rahmen(i).y = rahmen(l).y
                rahmen(i).breite = rahmen(l).breite
                rahmen(i).höhe = rahmen(l).höhe
            End If
        Next


        rahmen(i).verschiebbar = False
        rahmen(i).löschbar = False
        rahmen(i).sichtbar = True
        rahmen(i).selektiert = False
        rahmen(i).key = "Hintergrund"
        rahmen(i).seleketierbar = False

        ' The fill stays hidden, but its colours and fill kind are preset for later use.
        formen(formen(0).getIndex(i1)).füllungSichtbar = False
        formen(formen(0).getIndex(i1)).füllungColor1 = Color.SteelBlue
        formen(formen(0).getIndex(i1)).füllungColor2 = Color.White
        formen(formen(0).getIndex(i1)).füllungFarbart = 4
        formen(formen(0).getIndex(i1)).rahmenSichtbar = False

        ' If slot 1 already holds a background, rahmenBringToBack puts this one into slot 2
        ' instead.
        seite(rahmen(i).idSeite).rahmenBringToBack(rahmen(i).id)

    End Sub

    ''' <summary>
    ''' Adds a selected picture frame showing the first clipart file, sized from the image's aspect
    ''' ratio and centred in the middle half of the current page.
    ''' </summary>
    Sub addBild()
        Dim i, i1 As Integer
        Dim im As Image
        rahmen(0).selektierenAlleAus()
        i1 = addRahmen(ClassRahmen.MyRahmentyp.Form)
        i = rahmen(0).getIndex(i1)
        With rahmen(i)
            .proportional = True
            ' \ converts the Singles to whole numbers before dividing; for example breite 210
            ' gives x = 52 and a width of 105.
            .x = breite \ 4
            .y = höhe \ 4
            .breite = breite \ 2
            .höhe = höhe \ 2
            .clip = True
            .sichtbar_rahmen = True
            .sichtbar = True
            .selektiert = True
            .vergrößerbar = True
            .raster()
            formen(formen(0).getIndex(i1)).rahmenSichtbar = False
            formen(formen(0).getIndex(i1)).füllungFarbart = 7
            formen(formen(0).getIndex(i1)).füllungBildmusterFile = prg.pfadClipart & "/SFTClipart0001.bmp"
            formen(formen(0).getIndex(i1)).füllungBildmuster = 0
            formen(formen(0).getIndex(i1)).stretch = True
            formen(formen(0).getIndex(i1)).transparent = True

        End With

        ' Image.FromFile keeps the file open until Dispose, which runs once the proportion has
        ' been read.
        im = Image.FromFile(formen(formen(0).getIndex(i1)).füllungBildmusterFile)
        With rahmen(i)
            .proportion = im.Width / im.Height
            .clip = True
            .sichtbar_rahmen = True
            .sichtbar = True
            .selektiert = True
            .vergrößerbar = True
            .breite = seite(index).breite \ 2
            .höhe = seite(index).höhe \ 2
            .raster()
            ' raster() may change the size, so the frame is centred inside the half-page box; for
            ' example breite 210 and a width of 100 after raster gives x = 52 + (105 - 100) / 2 =
            ' 54.5.
            .x = seite(index).breite \ 4 + (seite(index).breite / 2 - .breite) / 2
            .y = seite(index).höhe \ 4 + (seite(index).höhe / 2 - .höhe) / 2
            im.Dispose()
            .key = "Bild"
        End With
        ' The menu clicks run the form's vertical and horizontal positioning on the selected
        ' frame.
        formmain.menuitemposvertikal.performclick()
        formmain.MenuItemPosHorizontal.PerformClick()

    End Sub

    ''' <summary>
    ''' Adds a border frame keyed "Frame" over the inner margin area, or over a "Rahmen" frame's
    ''' bounds when the current page has one. Its outline is visible and its fill is hidden;
    ''' addRahmen and the Bring methods keep it on top of the stack.
    ''' </summary>
    Sub addUmrahmung()
        Dim i As Integer
        Dim i1 As Integer
        rahmen(0).selektierenAlleAus()

        i1 = addRahmen(ClassRahmen.MyRahmentyp.Form)
        i = rahmen(0).getIndex(i1)
        rahmen(i).x = randlinks
        rahmen(i).y = randoben
        rahmen(i).breite = breite - randlinks - randrechts
        rahmen(i).höhe = höhe - randoben - randunten

        Dim l As Integer
        For l = 1 To ClassRahmen.count
            If rahmen(l).key = "Rahmen" And rahmen(l).idSeite = index Then
                rahmen(i).x = rahmen(l).x
                rahmen(i).y = rahmen(l).y
                rahmen(i).breite = rahmen(l).breite
                rahmen(i).höhe = rahmen(l).höhe
            End If
        Next


        rahmen(i).verschiebbar = False
        rahmen(i).löschbar = False
        rahmen(i).sichtbar = True
        rahmen(i).selektiert = False
        rahmen(i).key = "Frame"
        ' The clip settings are set only here; their values are read elsewhere.
        rahmen(i).clipProzente = 90
        rahmen(i).clipPath = 3
        rahmen(i).seleketierbar = False

        formen(formen(0).getIndex(i1)).füllungSichtbar = False
        formen(formen(0).getIndex(i1)).füllungColor1 = Color.Black
        formen(formen(0).getIndex(i1)).füllungColor2 = Color.White
        formen(formen(0).getIndex(i1)).füllungFarbart = 4
        formen(formen(0).getIndex(i1)).rahmenSichtbar = True


        seite(rahmen(i).idSeite).rahmenBringToFront(rahmen(i).id)

    End Sub

    Sub addText()
        Dim i, i1 As Integer
        rahmen(0).selektierenAlleAus()
        i1 = addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        i = rahmen(0).getIndex(i1)
        With rahmen(i)
            ' The text frame covers the middle three fifths of the page; for example breite 210
            ' gives x = 42 and a width of 126.
            .x = breite \ 5
            .y = höhe \ 5
            .breite = (breite \ 5) * 3
            .höhe = (höhe \ 5) * 3
            .clip = True
            .sichtbar_rahmen = True
            .sichtbar = True
            .selektiert = True
            .vergrößerbar = True
            .raster()
            .key = "Text"
            schrift(schrift(0).getIndex(rahmen(i).id)).Size = 20
            schrift(schrift(0).getIndex(rahmen(i).id)).StringformatAlignment = StringAlignment.Center

        End With
        formmain.menuitemposvertikal.performclick()
        formmain.MenuItemPosHorizontal.PerformClick()
        ' The text display option is switched on so the new text can be seen at once.
        formmain.CheckBoxTextanzeigen.Checked = True
    End Sub

    ''' <summary>
    ''' Adds a movable, selectable 40 by 40 Form frame at (10, 10), or one with the bounds of the
    ''' current page's last "Design" frame.
    ''' </summary>
    Sub addDesign()
        Dim i, i1 As Integer
        rahmen(0).selektierenAlleAus()

        i1 = addRahmen(ClassRahmen.MyRahmentyp.Form)
        i = rahmen(0).getIndex(i1)
        rahmen(i).x = 10
        rahmen(i).y = 10
        rahmen(i).breite = 40
        rahmen(i).höhe = 40
        Dim l As Integer
        ' The new frame is not matched here, because its key is set to "Design" only after this
        ' loop.
        For l = 1 To ClassRahmen.count
            If rahmen(l).key = "Design" And rahmen(l).idSeite = index Then
                rahmen(i).x = rahmen(l).x
                rahmen(i).y = rahmen(l).y
                rahmen(i).breite = rahmen(l).breite
                rahmen(i).höhe = rahmen(l).höhe
            End If
        Next

        rahmen(i).verschiebbar = True
        rahmen(i).löschbar = True
        rahmen(i).sichtbar = True
        rahmen(i).selektiert = True
        rahmen(i).key = "Design"
        rahmen(i).seleketierbar = True

    End Sub

    ''' <summary>
    ''' With add set, creates a text frame bound to data field indexData; without it, deletes every
    ''' frame on the current page keyed "Data" &amp; indexData.
    ''' </summary>
    Sub addData(ByVal indexData As Integer, ByVal add As Boolean)
        Dim l As Integer

        rahmen(0).selektierenAlleAus()
        If add = True Then
            Dim i1, i As Integer
            i1 = addRahmen(ClassRahmen.MyRahmentyp.Schrift)
            i = rahmen(0).getIndex(i1)
            rahmen(i).key = "Data" & indexData
            rahmen(i).x = 7
            rahmen(i).y = 1
            ' The width always comes from page 1 with 7 units left free on each side, whatever
            ' page this is.
            rahmen(i).breite = seite(1).breite - 14
            rahmen(i).höhe = 10
            ' The binding number is one higher than indexData; for example indexData 0 gives key
            ' "Data0" and dataBind 1.
            schrift(schrift(0).getIndex(i1)).dataBind = indexData + 1
            schrift(schrift(0).getIndex(i1)).text = ""

        Else
            If ClassRahmen.count > 0 Then
                ' From the last frame down: delete moves the later frames down one slot and shrinks the array.
                For l = ClassRahmen.count To 1 Step -1
                    If rahmen(l).idSeite = index And _
                    rahmen(l).key = "Data" & indexData Then
                        rahmen(l).delete(rahmen(l).id)
                    End If
                Next
            End If
        End If

    End Sub

End Class
