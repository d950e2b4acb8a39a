' Writes and reads the document file as a fixed sequence of VB WriteLine/Input fields on file
' number 1. The order is: program name, version, the dokument(1) section, column titles with
' visibility flags, the address table, then 12 × 31 calendar entries. laden must read the fields
' in exactly the order speichern writes them. speichern also makes an optional .bak copy and
' rotates the five recent-file slots. laden refills prg.dataset and ClassKalender, sets the
' Kalenderbilder group, and re-initialises the page display through anzeige.
Option Explicit On 
Imports System.IO

Public Class ClassDaten
    '-----------------------------------------------------------
    '   Datei speichern
    '
    '------------------------------------------------------------
    Public Sub speichern(ByVal filename As String)
        Try
            Cursor.Current = Cursors.WaitCursor
            sf.FileSelect = filename
            ' A backup is made only when file_backup is set and the target already exists. It goes
            ' beside the file with the extension replaced by .bak, so plan.dat gives plan.bak.
            If file_backup Then
                If System.IO.File.Exists(filename) Then
                    backup(filename, System.IO.Path.GetDirectoryName(filename))
                End If
            End If
            ' OpenMode.Output creates the file or empties an existing one before writing.
            FileOpen(1, filename, OpenMode.Output)
            '------------- Daten Speichern ---------------------------
            '------------- Programmspezifische Angaben ---------------
            WriteLine(1, sf.ProgrammName)
            WriteLine(1, sf.ProgrammVersion)

            ' dokument(1).save is called while file 1 is open, between the version and the table
            ' data. laden calls dokument(1).load at the same point in the sequence.
            dokument(1).save()
            '------------- Daten von prg speichern -------------------
            WriteLine(1, "DatenbankTitel")
            ' Column count, then one pair of fields per column: its name and its visibility flag.
            WriteLine(1, prg.dataset.Tables(0).Columns.Count)
            Dim datei As Integer
            For datei = 0 To prg.dataset.Tables(0).Columns.Count - 1
                WriteLine(1, prg.dataset.Tables(0).Columns(datei).ColumnName)
                WriteLine(1, prg.dataColumnVisible(datei))
            Next
            ' The column count is written a second time before the row count. laden reads it again
            ' and uses it to size each row.
            WriteLine(1, "Adressendatenbank")
            WriteLine(1, prg.dataset.Tables(0).Columns.Count)
            WriteLine(1, prg.dataset.Tables(0).Rows.Count)
            Dim za, sa As Integer
            For za = 0 To prg.dataset.Tables(0).Rows.Count - 1
                For sa = 0 To prg.dataset.Tables(0).Columns.Count - 1
                    WriteLine(1, sf.stringSave(CStr(prg.dataset.Tables(0).Rows(za).Item(sa))))
                Next
            Next
            '-------------- Daten kalender Termine ------------------
            Dim monat As Integer
            Dim tag As Integer
            Dim hfarbe As System.Drawing.Color
            ' Every month gets 31 day slots, whatever its real length, so this section always
            ' holds 372 entries of four fields each.
            For monat = 1 To 12
                For tag = 1 To 31
                    WriteLine(1, sf.stringSave(ClassKalender.termin(monat, tag)))
                    ' The "-1" marker ends the entry text. laden joins any fields found before it
                    ' to the text with CR LF.
                    WriteLine(1, "-1")
                    ' Empty placeholder field that laden reads and discards.
                    WriteLine(1, "")
                    hfarbe = ClassKalender.terminFarbeHintergrund(monat, tag)
                    ' A colour is written only when its alpha is above 0, as its ARGB integer
                    ' (opaque red is -65536); otherwise an empty field is written, and laden then
                    ' leaves the colour unchanged.
                    If hfarbe.A > 0 Then
                        WriteLine(1, CStr(ClassKalender.terminFarbeHintergrund(monat, tag).ToArgb.ToString))
                    Else
                        WriteLine(1, "")
                    End If
                Next
            Next
            '-------------------------------------------------------------------------------------------------
            FileClose(1)
            formmain.StatusBarPanel1.Text = "Dokument: " & filename
            ' The list moves only when the file differs from slot 1: slots 1–4 shift down one
            ' place and slot 5's entry is dropped. A name already in slots 2–5 is not removed, so
            ' it can appear twice.
            If Not prg.DateiLast1 = filename Then
                prg.DateiLast5 = prg.DateiLast4
                prg.DateiLast4 = prg.DateiLast3
                prg.DateiLast3 = prg.DateiLast2
                prg.DateiLast2 = prg.DateiLast1
                prg.DateiLast1 = filename
                formmain.MenuItemDateien.Visible = True
                ' A menu item is shown only for a non-empty path whose file still exists. This
                ' code never hides items.
                If Not prg.DateiLast1 = "" Then
                    Dim xfile1 As New FileInfo(prg.DateiLast1)
                    If xfile1.Exists = True Then
                        formmain.MenuItemDatei1.Visible = True
                        formmain.MenuItemDatei1.Text = xfile1.Name
                    End If
                End If
                If Not prg.DateiLast2 = "" Then
                    Dim xfile2 As New FileInfo(prg.DateiLast2)
                    If xfile2.Exists = True Then
                        formmain.MenuItemDatei2.Visible = True
                        formmain.MenuItemDatei2.Text = xfile2.Name
                    End If
                End If
                If Not prg.DateiLast3 = "" Then
                    Dim xfile3 As New FileInfo(prg.DateiLast3)
                    If xfile3.Exists = True Then
                        formmain.MenuItemDatei3.Visible = True
                        formmain.MenuItemDatei3.Text = xfile3.Name
                    End If
                End If
                If Not prg.DateiLast4 = "" Then
                    Dim xfile4 As New FileInfo(prg.DateiLast4)
                    If xfile4.Exists = True Then
                        formmain.MenuItemDatei4.Visible = True
                        formmain.MenuItemDatei4.Text = xfile4.Name
                    End If
                End If
                If Not prg.DateiLast5 = "" Then
                    Dim xfile5 As New FileInfo(prg.DateiLast5)
                    If xfile5.Exists = True Then
                        formmain.MenuItemDatei5.Visible = True
                        formmain.MenuItemDatei5.Text = xfile5.Name
                    End If
                End If
            End If
            ' Runs only after a complete save, because an exception jumps past it to the Catch
            ' block.
            prg.änderungVorhanden = False
        Catch ex As Exception
            ' Closing file 1 here releases the file number for the next FileOpen(1, …). The cursor
            ' reset after End Try runs on both paths.
            sf.MSG(sprache.GetString("Fehlermeldung"), sprache.GetString("Fehler beim Speichern der Datei!") & vbCr & vbLf & ex.Message, ClassSFTool.MyMessageBox.Ok)
            FileClose(1)
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    '************************************************************************************************
    '   Datei laden
    '
    '************************************************************************************************
    Public Sub laden(ByVal filename As String)
        ' Stays True for the whole load, so paint skips refreshes for "SF-Kalender". It is reset
        ' on the incompatible-file exit and at the end.
        prg.optionenSetzen = True
        Dim fehler As Boolean
        Dim alt As Boolean = False
        Dim f As System.IO.FileInfo
        Dim s2 As String
        Try
            Cursor.Current = Cursors.WaitCursor
            f = New System.IO.FileInfo(filename)
            ' A missing file reads nothing, but the code after End Try still runs and
            ' re-initialises the display with the current dokument(1).
            If f.Exists Then
                FileOpen(1, filename, OpenMode.Input)
                Input(1, s2)
                ' The first field must equal the program name exactly. Otherwise the load stops
                ' before anything is cleared.
                If s2 = sf.ProgrammName Then
                Else
                    sf.MSG(sprache.GetString("Fehlermeldung"), sprache.GetString("Die Datei ist nicht kompatibel zu dem Programm!"), ClassSFTool.MyMessageBox.Ok)
                    FileClose(1)
                    Cursor.Current = Cursors.Default
                    prg.optionenSetzen = False
                    Exit Sub
                End If
                ' The version field is read and not used.
                Input(1, s2)
                ' The old document is cleared and both slots are rebuilt before dokument(1).load
                ' reads its section at the position speichern wrote it.
                dokument(0).clear()
                ReDim dokument(1)
                dokument(0) = New ClassDokument
                dokument(1) = New ClassDokument
                dokument(1).load()
                '------------- Daten von prg laden -------------------
                prg.dataset.Tables(0).Clear()
                Input(1, s2)
                Dim spalte, zeile As Integer
                Dim i As Integer
                Dim neueZeile As DataRow
                Input(1, spalte)
                For i = 0 To spalte - 1
                    Input(1, s2)
                    prg.dataset.Tables(0).Columns(i).ColumnName = s2
                    With prg
                        Input(1, .dataColumnVisible(i))
                    End With
                Next
                ' The "Adressendatenbank" label is read and discarded, then the column and row
                ' counts. Here sa counts rows and za counts columns.
                Input(1, s2)
                Input(1, spalte)
                Input(1, zeile)
                Dim sa, za As Integer
                For sa = 0 To zeile - 1
                    neueZeile = prg.dataset.Tables(0).NewRow
                    For za = 0 To spalte - 1
                        Input(1, s2)
                        neueZeile.Item(za) = sf.stringSave(s2)
                    Next
                    prg.dataset.Tables(0).Rows.Add(neueZeile)
                Next
                '-------------- Daten kalender Termine ------------------
                If EOF(1) = False Then
                    Dim monat As Integer
                    Dim tag As Integer
                    For monat = 1 To 12
                        For tag = 1 To 31
                            Input(1, s2)
                            ClassKalender.termin(monat, tag) = sf.stringSave(s2)
                            Input(1, s2)
                            s2 = sf.stringSave(s2)
                            ' Fields are appended to the entry until the "-1" marker arrives.
                            While (s2 <> "-1")
                                ClassKalender.termin(monat, tag) = ClassKalender.termin(monat, tag) & vbCr & vbLf & s2
                                Input(1, s2)
                                s2 = sf.stringSave(s2)
                            End While
                            ' The first Input skips the empty placeholder; the second reads the
                            ' colour, where an empty field keeps the current colour.
                            Input(1, s2)
                            Input(1, s2)
                            If s2 <> "" Then
                                ' Rebuilds the colour from its ARGB integer, so "-65536" becomes
                                ' opaque red.
                                ClassKalender.terminFarbeHintergrund(monat, tag) = System.Drawing.Color.FromArgb(CInt(s2))
                            End If
                        Next
                    Next
                End If
                FileClose(1)
                prg.SetDatababind()
                sf.FileSelect = filename
                dokument(1).seiteIndex = 1
                formmain.StatusBarPanel1.Text = "Dokument: " & filename
            End If
        Catch ex As Exception
            If alt = True Then
                filename = CStr(sf.PfadProgramm) & "\neu.dat"
            End If
            sf.MSG(sprache.GetString("Fehlermeldung"), sprache.GetString("Fehler beim Laden der Datei!") & vbCr & vbLf & ex.Message, ClassSFTool.MyMessageBox.Ok)
            fehler = False
            FileClose(1)
            formmain.MenuItemNeu.PerformClick()
        End Try
        Cursor.Current = Cursors.Default
        ' The group is shown if any calendar frame's image frame is visible. The lookup goes frame
        ' id → kalender index → IdRahmenBild → frame index → sichtbar. This loop runs from 0 to
        ' count inclusive.
        If sf.ProgrammName = "SF-Kalender" Then
            formmain.GroupBoxKalenderbilder.Visible = False
            Dim i As Integer
            For i = 0 To ClassRahmen.count
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then
                    If rahmen(rahmen(0).getIndex(kalender(kalender(0).getIndex(rahmen(i).id)).IdRahmenBild)).sichtbar = True Then
                        formmain.GroupBoxKalenderbilder.Visible = True
                    End If
                End If
            Next
        End If
        ' Runs after success, failure or a missing file: it sets the page size from dokument(1)
        ' and lets anzeige.init lay out the rulers and the page box.
        formmain.PanelSetiensteuerung.Visible = True
        prg.menüleisenteEnable()
        dokument(1).seiteIndex = 1
        anzeige.Breite = dokument(1).breite
        anzeige.Höhe = dokument(1).höhe
        anzeige.init()
        ' The flag is cleared only after init, so paint refreshes again from here on.
        prg.optionenSetzen = False
        If sf.ProgrammName = "SF-Visitenkarte" Or sf.ProgrammName = "SF-Etikett" Then
            tab.selectButtonLinks(3)
        End If
    End Sub
    ''' <summary>
    ''' The backup name is the file name without its extension plus ".bak" in backupdir. Files
    ''' differing only in extension therefore share one backup, and an existing .bak is overwritten.
    ''' </summary>
    Public Sub backup(ByVal oldfilename As String, ByVal backupdir As String)
        Dim backupName As String = Path.GetFileNameWithoutExtension(oldfilename) & ".bak"
        Dim backupPath As String = Path.Combine(backupdir, backupName)
        If File.Exists(oldfilename) Then
            Try
                ' Copy errors are swallowed, so a failed backup never stops the save that called
                ' it.
                File.Copy(oldfilename, backupPath, True)
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
