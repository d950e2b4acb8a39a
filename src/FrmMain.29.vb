' Pastes clipboard content into the current page (ClassSeite.index) of the open document. It
' handles three kinds of content. A picture is saved to a JPEG or BMP file that the user picks,
' then shown as the picture fill of a new Form frame. The marker text "SF-Rahmen" rebuilds frames
' and their objects from prg.listClipboard. Any other text goes into the text box of the selected
' Schrift frame, or else into a new Schrift frame. Every branch works on the shared arrays rahmen,
' formen, schrift, rtf and kalender. Element 0 of each array serves as the caller for getIndex,
' copy and selektierenAlleAus, and getIndex turns a frame id from addRahmen into an array slot. A
' link label repeats an existing menu command.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Steuerelement-Routinen "

    Private Sub MenuItemEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEinfügen.Click
        ' Starts as Nothing so that a failed clipboard read leaves it Nothing, and the check
        ' further down then skips pasting entirely.
        Dim Daten As IDataObject = Nothing
        Try
            ' An ExecutionEngineException from the clipboard read is swallowed. Daten keeps
            ' Nothing and the command quietly does nothing.
            Daten = Clipboard.GetDataObject()
        Catch ex As ExecutionEngineException
        End Try
        ' i walks through prg.listClipboard while frames are rebuilt. j holds the rahmen slot of
        ' the frame being rebuilt.
        Dim i, j As Integer
        ' Nothing is pasted unless the first document has at least one page and the clipboard has
        ' an owner whose data Mono can read (it gives Nothing without one and throws on a picture
        ' that another program holds).
        If dokument(1).seiteAnzahl > 0 And Daten IsNot Nothing Then

            'Bild einfügen, wenn in der Zwischenablage ein Bild ist
            If Daten.GetDataPresent(DataFormats.Bitmap) Then
                ' Any failure while converting, saving, reloading or building the frame ends up in
                ' the Catch below as a message box. The paste then stops without a rethrow.
                Try
                    MenuItemEinfügen.Enabled = True
                    Dim bilddaten As New System.Drawing.Bitmap(20, 20)
                    ' GetData returns Object, and it is converted late-bound to the Bitmap
                    ' variable. Content that cannot be converted throws into the Catch below.
                    bilddaten = Daten.GetData(DataFormats.Bitmap)
                    ' The dialog opens in the folder that sf.PfadEigeneDateien gives. The picture
                    ' has to be written to disk because the new frame refers to a file path.
                    SaveFileDialog1.InitialDirectory = sf.PfadEigeneDateien

                    SaveFileDialog1.Filter = "JPEG-Bilddatei (*.jpg)|*.jpg|" & "Bitmap-Bilddatei (*.bmp)|*.bmp"
                    ' FilterIndex counts from 1, so 1 preselects the JPEG entry of the filter
                    ' above.
                    SaveFileDialog1.FilterIndex = 1
                    ' RestoreDirectory puts the process's current directory back after the dialog
                    ' closes. Relative paths elsewhere therefore stay unaffected by where the user
                    ' browsed.
                    SaveFileDialog1.RestoreDirectory = True
                    SaveFileDialog1.FileName = "Bild"
                    SaveFileDialog1.DefaultExt = ("*.jpg")
                    ' The comparison with "" is true for any non-empty name. The paste goes on
                    ' only when the user confirmed with OK and a name is present.
                    If SaveFileDialog1.ShowDialog() = DialogResult.OK And SaveFileDialog1.FileName > "" Then
                        ' The image format comes from the last three characters of the name,
                        ' lowercased. "Bild.JPG" gives "jpg" and is saved as JPEG. "Bild.bmp"
                        ' gives "bmp" and is saved as BMP. "Bild.jpeg" gives "peg", so nothing is
                        ' saved and no frame is created.
                        Dim s As String = LCase(Microsoft.VisualBasic.Right(SaveFileDialog1.FileName, 3))
                        If s = "jpg" Then
                            bilddaten.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                        ElseIf s = "bmp" Then
                            bilddaten.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                        End If
                        ' A frame is only added when one of the two save calls above actually ran.
                        ' Otherwise the file would not exist for FromFile.
                        If s = "jpg" Or s = "bmp" Then
                            ' The saved file is read back only to learn its pixel size. The Using
                            ' block disposes the image at its end, which releases the lock that
                            ' Image.FromFile holds on the file.
                            Using bitmap1 As System.Drawing.Image = System.Drawing.Image.FromFile(SaveFileDialog1.FileName)
                            ' addRahmen returns the new frame's id, not its array slot.
                            ' rahmen(0).getIndex converts that id into the slot that the With
                            ' block works on.
                            Dim ri As Integer = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Form)
                            With rahmen(rahmen(0).getIndex(ri))
                                .proportional = True
                                .x = 10
                                .y = 10
                                ' The division yields a Double, so the ratio is not truncated. An
                                ' 800 by 600 picture gives 1.333…, and a 600 by 800 picture gives
                                ' 0.75.
                                .proportion = bitmap1.Width / bitmap1.Height
                                ' The frame starts at 40 by 40 regardless of the picture's ratio.
                                ' The proportion and proportional values above are stored along
                                ' with the size.
                                .breite = 40.0
                                .höhe = 40.0
                                .clip = True
                                .sichtbar_rahmen = True
                                .sichtbar = True
                                .selektiert = True
                                .vergrößerbar = True
                                .raster()
                                ' The Form object shares its id with the frame (.idObj). It gets
                                ' the fill settings below: an own-picture pattern, fill type
                                ' picture, and the saved file's path rather than the bitmap
                                ' itself.
                                formen(.idObj()).füllungBildmuster = ClassForm.mybildmuster.eigenesBild
                                formen(.idObj()).füllungFarbart = ClassForm.MyFüllungFarbart.Bild
                                formen(.idObj()).füllungBildmusterFile = SaveFileDialog1.FileName
                                formen(.idObj()).stretch = True
                                ' With its border hidden and stretch on, the form shows just the
                                ' stretched picture inside the frame.
                                formen(.idObj()).rahmenSichtbar = False
                            End With
                            End Using
                        End If
                    End If
                Catch ex As Exception
                    ' Shows the exception text under the localized "Fehlermeldung" caption with a
                    ' single OK button. Anything already created before the failure is left as it
                    ' is.
                    sf.MSG(sprache.GetString("Fehlermeldung"), ex.Message, ClassSFTool.MyMessageBox.Ok)
                End Try
                'Text einfügen, wenn in der Zwischenablage Text ist
            ElseIf Daten.GetDataPresent(DataFormats.UnicodeText) Then
                ' The system clipboard only carries this marker text. The frames themselves are
                ' read from prg.listClipboard, which the program's own copy command fills.
                If Daten.GetData(DataFormats.Text).ToString = "SF-Rahmen" Then 'Rahmen einfügen
                    ' Every frame is deselected first. Each frame pasted below sets selektiert to
                    ' True, so afterwards exactly the pasted frames are selected.
                    rahmen(0).selektierenAlleAus()
                    i = 0
                    ' Layout of prg.listClipboard: a Form, Schrift or RTF frame is followed by its
                    ' form, text or RTF object, 2 entries in all. A Kalender frame is followed by 53
                    ' entries, 54 in all. Stopping at Count - 1 keeps at least two entries ahead
                    ' of i. For example, one Form frame and one Schrift frame give Count 4, so i
                    ' runs 0, then 2, and stops at 4.
                    Do Until i >= prg.listClipboard.Count - 1
                        ' The entry at i must be a ClassRahmen of type Form, Schrift, RTF or
                        ' Kalender. Only these four branches advance i, and DirectCast throws for
                        ' any other class.
                        If DirectCast(prg.listClipboard(i), ClassRahmen).typ = ClassRahmen.MyRahmentyp.Form Then ' Rahmen ist vom Typ Form
                            'Rahmen einfügen
                            Dim rahmenindex As Integer = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Form)
                            ' Frame and Form object share the same id. j is the frame's slot in
                            ' rahmen and objektIndex is the object's slot in formen, both found
                            ' from rahmenindex.
                            j = rahmen(0).getIndex(rahmenindex)
                            Dim objektIndex As Integer = formen(0).getIndex(rahmenindex)
                            ' The copy replaces the empty frame that addRahmen made, and it brings
                            ' the original's id along. The next line therefore restores the new
                            ' id; without that, two frames would share one id.
                            rahmen(j) = rahmen(0).copy(prg.listClipboard(i))
                            rahmen(j).id = rahmenindex
                            rahmen(j).selektiert = True
                            ' The key is cleared so the pasted frame does not carry over the
                            ' source frame's key.
                            rahmen(j).key = ""
                            ' Only Form frames are forced to be selectable and movable here. The
                            ' Schrift and RTF branches keep whatever the copied frame had.
                            rahmen(j).seleketierbar = True
                            rahmen(j).verschiebbar = True
                            ' Pasting onto the same page the frame was copied from shifts it by 10
                            ' in x and y so it does not cover the original. A frame copied at
                            ' (20,30) and pasted on the same page lands at (30,40); on another
                            ' page it stays at (20,30). The test must come before idSeite is
                            ' overwritten on the next line.
                            If rahmen(j).idSeite = seite(ClassSeite.index).id Then
                                rahmen(j).x += 10
                                rahmen(j).y += 10
                            End If
                            rahmen(j).idSeite = seite(ClassSeite.index).id
                            ' The entry right after a frame is its object. The copy again carries
                            ' the old id, so the id is reset to the frame's new id, keeping frame
                            ' and object linked.
                            formen(objektIndex) = formen(0).copy(prg.listClipboard(i + 1))
                            formen(objektIndex).id = rahmenindex
                            ' One undo entry for each pasted top-level frame, under its new id and
                            ' its page, where redo puts it back.
                            prg.undoAdd(ClassProgramm.MyUndotyp.Einfügen, rahmen(j).id, ClassSeite.index, 0)
                            ' Skips past the frame and its form object, 2 entries in all.
                            i += 2
                        ElseIf DirectCast(prg.listClipboard(i), ClassRahmen).typ = ClassRahmen.MyRahmentyp.Schrift Then 'Rahmen ist vom Typ Schrift
                            ' Same steps as for a Form frame, except that the object goes into the
                            ' schrift array.
                            Dim rahmenindex As Integer = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
                            j = rahmen(0).getIndex(rahmenindex)
                            ' The text object's slot comes from schrift(0).getIndex with the same
                            ' id as the frame.
                            Dim objektIndex As Integer = schrift(0).getIndex(rahmenindex)
                            rahmen(j) = rahmen(0).copy(prg.listClipboard(i))
                            rahmen(j).id = rahmenindex
                            rahmen(j).selektiert = True
                            rahmen(j).key = ""
                            If rahmen(j).idSeite = seite(ClassSeite.index).id Then
                                rahmen(j).x += 10
                                rahmen(j).y += 10
                            End If
                            rahmen(j).idSeite = seite(ClassSeite.index).id
                            ' Entry i + 1 holds the text object. Its id is set to the new frame id
                            ' on the next line.
                            schrift(objektIndex) = schrift(0).copy(prg.listClipboard(i + 1))
                            schrift(objektIndex).id = rahmenindex
                            prg.undoAdd(ClassProgramm.MyUndotyp.Einfügen, rahmen(j).id, ClassSeite.index, 0)
                            i += 2
                        ElseIf DirectCast(prg.listClipboard(i), ClassRahmen).typ = ClassRahmen.MyRahmentyp.RTF Then 'Rahmen ist vom Typ RTF
                            ' Same steps again, with the object held in the rtf array.
                            Dim rahmenindex As Integer = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.RTF)
                            j = rahmen(0).getIndex(rahmenindex)
                            Dim objektIndex As Integer = rtf(0).getIndex(rahmenindex)
                            rahmen(j) = rahmen(0).copy(prg.listClipboard(i))
                            rahmen(j).id = rahmenindex
                            rahmen(j).selektiert = True
                            rahmen(j).key = ""
                            If rahmen(j).idSeite = seite(ClassSeite.index).id Then
                                rahmen(j).x += 10
                                rahmen(j).y += 10
                            End If
                            rahmen(j).idSeite = seite(ClassSeite.index).id
                            ' Entry i + 1 holds the RTF object, and it gets the new frame id just
                            ' like the frame.
                            rtf(objektIndex) = rtf(0).copy(prg.listClipboard(i + 1))
                            rtf(objektIndex).id = rahmenindex
                            prg.undoAdd(ClassProgramm.MyUndotyp.Einfügen, rahmen(j).id, ClassSeite.index, 0)
                            i += 2
                        ElseIf DirectCast(prg.listClipboard(i), ClassRahmen).typ = ClassRahmen.MyRahmentyp.Kalender Then 'Rahmen ist vom Typ Kalender
                            ' Made as a group frame, which gets no sub-frames, and given its calendar
                            ' entry by hand: .addRahmen below makes the calendar's sub-frames once.
                            Dim rahmenindex As Integer = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Gruppe)
                            ' Creates the calendar record for the new group id, so that
                            ' kalender(0).getIndex below can find a slot for it.
                            kalender(0).neu(rahmenindex)
                            j = rahmen(0).getIndex(rahmenindex)
                            ' Reused below in turn as a slot in rahmen, then in formen, then in
                            ' schrift. Each time it is read before the copy and used after it.
                            Dim objektIndex As Integer
                            rahmen(j) = rahmen(0).copy(prg.listClipboard(i))
                            rahmen(j).id = rahmenindex
                            rahmen(j).selektiert = True
                            rahmen(j).key = ""
                            If rahmen(j).idSeite = seite(ClassSeite.index).id Then
                                rahmen(j).x += 10
                                rahmen(j).y += 10
                            End If
                            rahmen(j).idSeite = seite(ClassSeite.index).id
                            Dim tmpIndex As Integer = kalender(0).getIndex(rahmenindex)
                            ' The copy from entry i + 1 replaces the record created by neu and
                            ' brings the old id along, so the next line resets it to rahmenindex.
                            kalender(kalender(0).getIndex(rahmenindex)) = kalender(0).copy(prg.listClipboard(i + 1))
                            kalender(tmpIndex).id = rahmenindex
                            With kalender(tmpIndex)
                                ' addRahmen creates the calendar's sub-frames and stores their new
                                ' ids in the Id… properties used below. The copies that follow
                                ' overwrite those frames but restore each new id.
                                .addRahmen()

                                ' Entries i + 2 to i + 16 are the 15 frames whose ids are named
                                ' IdRahmen… (or IDRahmen…). Each pair of steps finds the slot from
                                ' the new id, overwrites it with the copy, and then puts the new
                                ' id back.
                                objektIndex = rahmen(0).getIndex(.IdRahmenDatumMontag)
                                rahmen(rahmen(0).getIndex(.IdRahmenDatumMontag)) = rahmen(0).copy(prg.listClipboard(i + 2))
                                rahmen(objektIndex).id = .IdRahmenDatumMontag
                                objektIndex = rahmen(0).getIndex(.IdRahmenDatumSamstag)
                                rahmen(rahmen(0).getIndex(.IdRahmenDatumSamstag)) = rahmen(0).copy(prg.listClipboard(i + 3))
                                rahmen(objektIndex).id = .IdRahmenDatumSamstag
                                objektIndex = rahmen(0).getIndex(.IdRahmenDatumSonntag)
                                rahmen(rahmen(0).getIndex(.IdRahmenDatumSonntag)) = rahmen(0).copy(prg.listClipboard(i + 4))
                                rahmen(objektIndex).id = .IdRahmenDatumSonntag
                                objektIndex = rahmen(0).getIndex(.IdRahmenHintergrund)
                                rahmen(rahmen(0).getIndex(.IdRahmenHintergrund)) = rahmen(0).copy(prg.listClipboard(i + 5))
                                rahmen(objektIndex).id = .IdRahmenHintergrund
                                objektIndex = rahmen(0).getIndex(.IdRahmenKalender)
                                rahmen(rahmen(0).getIndex(.IdRahmenKalender)) = rahmen(0).copy(prg.listClipboard(i + 6))
                                rahmen(objektIndex).id = .IdRahmenKalender
                                objektIndex = rahmen(0).getIndex(.IDRahmenMonat)
                                rahmen(rahmen(0).getIndex(.IDRahmenMonat)) = rahmen(0).copy(prg.listClipboard(i + 7))
                                rahmen(objektIndex).id = .IDRahmenMonat
                                objektIndex = rahmen(0).getIndex(.IdRahmenTagMontag)
                                rahmen(rahmen(0).getIndex(.IdRahmenTagMontag)) = rahmen(0).copy(prg.listClipboard(i + 8))
                                rahmen(objektIndex).id = .IdRahmenTagMontag
                                objektIndex = rahmen(0).getIndex(.IdRahmenTagSamstag)
                                rahmen(rahmen(0).getIndex(.IdRahmenTagSamstag)) = rahmen(0).copy(prg.listClipboard(i + 9))
                                rahmen(objektIndex).id = .IdRahmenTagSamstag
                                objektIndex = rahmen(0).getIndex(.IdRahmenTagSonntag)
                                rahmen(rahmen(0).getIndex(.IdRahmenTagSonntag)) = rahmen(0).copy(prg.listClipboard(i + 10))
                                rahmen(objektIndex).id = .IdRahmenTagSonntag
                                objektIndex = rahmen(0).getIndex(.IdRahmenTermin)
                                rahmen(rahmen(0).getIndex(.IdRahmenTermin)) = rahmen(0).copy(prg.listClipboard(i + 11))
                                rahmen(objektIndex).id = .IdRahmenTermin
                                objektIndex = rahmen(0).getIndex(.IdRahmenTerminMontag)
                                rahmen(rahmen(0).getIndex(.IdRahmenTerminMontag)) = rahmen(0).copy(prg.listClipboard(i + 12))
                                rahmen(objektIndex).id = .IdRahmenTerminMontag
                                objektIndex = rahmen(0).getIndex(.IdRahmenTerminSamstag)
                                rahmen(rahmen(0).getIndex(.IdRahmenTerminSamstag)) = rahmen(0).copy(prg.listClipboard(i + 13))
                                rahmen(objektIndex).id = .IdRahmenTerminSamstag
                                objektIndex = rahmen(0).getIndex(.IdRahmenTerminSonntag)
                                rahmen(rahmen(0).getIndex(.IdRahmenTerminSonntag)) = rahmen(0).copy(prg.listClipboard(i + 14))
                                rahmen(objektIndex).id = .IdRahmenTerminSonntag
                                objektIndex = rahmen(0).getIndex(.IdRahmenTitel)
                                rahmen(rahmen(0).getIndex(.IdRahmenTitel)) = rahmen(0).copy(prg.listClipboard(i + 15))
                                rahmen(objektIndex).id = .IdRahmenTitel
                                objektIndex = rahmen(0).getIndex(.IdRahmenBild)
                                rahmen(rahmen(0).getIndex(.IdRahmenBild)) = rahmen(0).copy(prg.listClipboard(i + 16))
                                rahmen(objektIndex).id = .IdRahmenBild

                                ' Entries i + 17 to i + 27 are the frames for the 11 Schrift ids,
                                ' with Titel first. These are still frame entries in rahmen, not
                                ' text objects.
                                objektIndex = rahmen(0).getIndex(.IdSchriftTitel)
                                rahmen(rahmen(0).getIndex(.IdSchriftTitel)) = rahmen(0).copy(prg.listClipboard(i + 17))
                                rahmen(objektIndex).id = .IdSchriftTitel
                                objektIndex = rahmen(0).getIndex(.IdSchriftDatumMontag)
                                rahmen(rahmen(0).getIndex(.IdSchriftDatumMontag)) = rahmen(0).copy(prg.listClipboard(i + 18))
                                rahmen(objektIndex).id = .IdSchriftDatumMontag
                                objektIndex = rahmen(0).getIndex(.IdSchriftDatumSamstag)
                                rahmen(rahmen(0).getIndex(.IdSchriftDatumSamstag)) = rahmen(0).copy(prg.listClipboard(i + 19))
                                rahmen(objektIndex).id = .IdSchriftDatumSamstag
                                objektIndex = rahmen(0).getIndex(.IdSchriftDatumSonntag)
                                rahmen(rahmen(0).getIndex(.IdSchriftDatumSonntag)) = rahmen(0).copy(prg.listClipboard(i + 20))
                                rahmen(objektIndex).id = .IdSchriftDatumSonntag
                                objektIndex = rahmen(0).getIndex(.IdSchriftFeiertag)
                                rahmen(rahmen(0).getIndex(.IdSchriftFeiertag)) = rahmen(0).copy(prg.listClipboard(i + 21))
                                rahmen(objektIndex).id = .IdSchriftFeiertag
                                objektIndex = rahmen(0).getIndex(.IdSchriftMonat)
                                rahmen(rahmen(0).getIndex(.IdSchriftMonat)) = rahmen(0).copy(prg.listClipboard(i + 22))
                                rahmen(objektIndex).id = .IdSchriftMonat
                                objektIndex = rahmen(0).getIndex(.IdSchriftTermin)
                                rahmen(rahmen(0).getIndex(.IdSchriftTermin)) = rahmen(0).copy(prg.listClipboard(i + 23))
                                rahmen(objektIndex).id = .IdSchriftTermin
                                objektIndex = rahmen(0).getIndex(.IdSchriftWoche)
                                rahmen(rahmen(0).getIndex(.IdSchriftWoche)) = rahmen(0).copy(prg.listClipboard(i + 24))
                                rahmen(objektIndex).id = .IdSchriftWoche
                                objektIndex = rahmen(0).getIndex(.IdSchriftWochentagMontag)
                                rahmen(rahmen(0).getIndex(.IdSchriftWochentagMontag)) = rahmen(0).copy(prg.listClipboard(i + 25))
                                rahmen(objektIndex).id = .IdSchriftWochentagMontag
                                objektIndex = rahmen(0).getIndex(.IdSchriftWochentagSamstag)
                                rahmen(rahmen(0).getIndex(.IdSchriftWochentagSamstag)) = rahmen(0).copy(prg.listClipboard(i + 26))
                                rahmen(objektIndex).id = .IdSchriftWochentagSamstag
                                objektIndex = rahmen(0).getIndex(.IdSchriftWochentagSonntag)
                                rahmen(rahmen(0).getIndex(.IdSchriftWochentagSonntag)) = rahmen(0).copy(prg.listClipboard(i + 27))
                                rahmen(objektIndex).id = .IdSchriftWochentagSonntag

                                ' Entries i + 28 to i + 42 are the Form objects of the 15
                                ' IdRahmen… sub-frames, in the same order as their frames at i + 2
                                ' to i + 16.
                                objektIndex = formen(0).getIndex(.IdRahmenDatumMontag)
                                formen(formen(0).getIndex(.IdRahmenDatumMontag)) = formen(0).copy(prg.listClipboard(i + 28))
                                formen(objektIndex).id = .IdRahmenDatumMontag
                                objektIndex = formen(0).getIndex(.IdRahmenDatumSamstag)
                                formen(formen(0).getIndex(.IdRahmenDatumSamstag)) = formen(0).copy(prg.listClipboard(i + 29))
                                formen(objektIndex).id = .IdRahmenDatumSamstag
                                objektIndex = formen(0).getIndex(.IdRahmenDatumSonntag)
                                formen(formen(0).getIndex(.IdRahmenDatumSonntag)) = formen(0).copy(prg.listClipboard(i + 30))
                                formen(objektIndex).id = .IdRahmenDatumSonntag
                                objektIndex = formen(0).getIndex(.IdRahmenHintergrund)
                                formen(formen(0).getIndex(.IdRahmenHintergrund)) = formen(0).copy(prg.listClipboard(i + 31))
                                formen(objektIndex).id = .IdRahmenHintergrund
                                objektIndex = formen(0).getIndex(.IdRahmenKalender)
                                formen(formen(0).getIndex(.IdRahmenKalender)) = formen(0).copy(prg.listClipboard(i + 32))
                                formen(objektIndex).id = .IdRahmenKalender
                                objektIndex = formen(0).getIndex(.IDRahmenMonat)
                                formen(formen(0).getIndex(.IDRahmenMonat)) = formen(0).copy(prg.listClipboard(i + 33))
                                formen(objektIndex).id = .IDRahmenMonat
                                objektIndex = formen(0).getIndex(.IdRahmenTagMontag)
                                formen(formen(0).getIndex(.IdRahmenTagMontag)) = formen(0).copy(prg.listClipboard(i + 34))
                                formen(objektIndex).id = .IdRahmenTagMontag
                                objektIndex = formen(0).getIndex(.IdRahmenTagSamstag)
                                formen(formen(0).getIndex(.IdRahmenTagSamstag)) = formen(0).copy(prg.listClipboard(i + 35))
                                formen(objektIndex).id = .IdRahmenTagSamstag
                                objektIndex = formen(0).getIndex(.IdRahmenTagSonntag)
                                formen(formen(0).getIndex(.IdRahmenTagSonntag)) = formen(0).copy(prg.listClipboard(i + 36))
                                formen(objektIndex).id = .IdRahmenTagSonntag
                                objektIndex = formen(0).getIndex(.IdRahmenTermin)
                                formen(formen(0).getIndex(.IdRahmenTermin)) = formen(0).copy(prg.listClipboard(i + 37))
                                formen(objektIndex).id = .IdRahmenTermin
                                objektIndex = formen(0).getIndex(.IdRahmenTerminMontag)
                                formen(formen(0).getIndex(.IdRahmenTerminMontag)) = formen(0).copy(prg.listClipboard(i + 38))
                                formen(objektIndex).id = .IdRahmenTerminMontag
                                objektIndex = formen(0).getIndex(.IdRahmenTerminSamstag)
                                formen(formen(0).getIndex(.IdRahmenTerminSamstag)) = formen(0).copy(prg.listClipboard(i + 39))
                                formen(objektIndex).id = .IdRahmenTerminSamstag
                                objektIndex = formen(0).getIndex(.IdRahmenTerminSonntag)
                                formen(formen(0).getIndex(.IdRahmenTerminSonntag)) = formen(0).copy(prg.listClipboard(i + 40))
                                formen(objektIndex).id = .IdRahmenTerminSonntag
                                objektIndex = formen(0).getIndex(.IdRahmenTitel)
                                formen(formen(0).getIndex(.IdRahmenTitel)) = formen(0).copy(prg.listClipboard(i + 41))
                                formen(objektIndex).id = .IdRahmenTitel
                                objektIndex = formen(0).getIndex(.IdRahmenBild)
                                formen(formen(0).getIndex(.IdRahmenBild)) = formen(0).copy(prg.listClipboard(i + 42))
                                formen(objektIndex).id = .IdRahmenBild

                                ' Entries i + 43 to i + 52 are the text objects in the same order
                                ' as the frames at i + 18 to i + 27. The Titel text object comes
                                ' last, at i + 53, although its frame was first at i + 17.
                                objektIndex = schrift(0).getIndex(.IdSchriftDatumMontag)
                                schrift(schrift(0).getIndex(.IdSchriftDatumMontag)) = schrift(0).copy(prg.listClipboard(i + 43))
                                schrift(objektIndex).id = .IdSchriftDatumMontag
                                objektIndex = schrift(0).getIndex(.IdSchriftDatumSamstag)
                                schrift(schrift(0).getIndex(.IdSchriftDatumSamstag)) = schrift(0).copy(prg.listClipboard(i + 44))
                                schrift(objektIndex).id = .IdSchriftDatumSamstag
                                objektIndex = schrift(0).getIndex(.IdSchriftDatumSonntag)
                                schrift(schrift(0).getIndex(.IdSchriftDatumSonntag)) = schrift(0).copy(prg.listClipboard(i + 45))
                                schrift(objektIndex).id = .IdSchriftDatumSonntag
                                objektIndex = schrift(0).getIndex(.IdSchriftFeiertag)
                                schrift(schrift(0).getIndex(.IdSchriftFeiertag)) = schrift(0).copy(prg.listClipboard(i + 46))
                                schrift(objektIndex).id = .IdSchriftFeiertag
                                objektIndex = schrift(0).getIndex(.IdSchriftMonat)
                                schrift(schrift(0).getIndex(.IdSchriftMonat)) = schrift(0).copy(prg.listClipboard(i + 47))
                                schrift(objektIndex).id = .IdSchriftMonat
                                objektIndex = schrift(0).getIndex(.IdSchriftTermin)
                                schrift(schrift(0).getIndex(.IdSchriftTermin)) = schrift(0).copy(prg.listClipboard(i + 48))
                                schrift(objektIndex).id = .IdSchriftTermin
                                objektIndex = schrift(0).getIndex(.IdSchriftWoche)
                                schrift(schrift(0).getIndex(.IdSchriftWoche)) = schrift(0).copy(prg.listClipboard(i + 49))
                                schrift(objektIndex).id = .IdSchriftWoche
                                objektIndex = schrift(0).getIndex(.IdSchriftWochentagMontag)
                                schrift(schrift(0).getIndex(.IdSchriftWochentagMontag)) = schrift(0).copy(prg.listClipboard(i + 50))
                                schrift(objektIndex).id = .IdSchriftWochentagMontag
                                objektIndex = schrift(0).getIndex(.IdSchriftWochentagSamstag)
                                schrift(schrift(0).getIndex(.IdSchriftWochentagSamstag)) = schrift(0).copy(prg.listClipboard(i + 51))
                                schrift(objektIndex).id = .IdSchriftWochentagSamstag
                                objektIndex = schrift(0).getIndex(.IdSchriftWochentagSonntag)
                                schrift(schrift(0).getIndex(.IdSchriftWochentagSonntag)) = schrift(0).copy(prg.listClipboard(i + 52))
                                schrift(objektIndex).id = .IdSchriftWochentagSonntag

                                objektIndex = schrift(0).getIndex(.IdSchriftTitel)
                                schrift(schrift(0).getIndex(.IdSchriftTitel)) = schrift(0).copy(prg.listClipboard(i + 53))
                                schrift(objektIndex).id = .IdSchriftTitel

                            End With
                            ' Only the group frame gets an undo entry, with 0 as the page
                            ' argument. The sub-frames get no entries of their own.
                            prg.undoAdd(ClassProgramm.MyUndotyp.Einfügen, rahmen(j).id, 0, 0)
                            ' Skips past the group frame, its calendar record and the 52 sub-frame
                            ' and object entries, 54 in all.
                            i += 54
                        End If
                    Loop
                    ' The page is repainted once, after every frame in the list has been rebuilt.
                    anzeige.paint()
                ElseIf ClassRahmen.selektiertRahmen And rahmen(ClassRahmen.index).typ = ClassRahmen.MyRahmentyp.Schrift Then 'Text in Schriftrahmen einfügen
                    ' If the text box is disabled, nothing is pasted, and no new frame is made
                    ' either.
                    If formSchrift.TextBoxText.Enabled Then
                        ' String.Insert adds the text at the caret without removing any selected
                        ' text. "Hallo" with the caret at 2 and clipboard text "xx" becomes
                        ' "Haxxllo".
                        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, Daten.GetData(DataFormats.Text).ToString)
                    End If
                Else
                    ' Otherwise a new Schrift frame is made on the current page. It is the only
                    ' frame left selected.
                    rahmen(0).selektierenAlleAus()
                    ' Tmp is the new frame's id. Both rahmen and schrift look up their slots from
                    ' it below.
                    Dim Tmp As Integer = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
                    With rahmen(rahmen(0).getIndex(Tmp))
                        ' The frame is 40 wide and 30 high and is placed at (10,10), the same
                        ' corner that a pasted picture uses.
                        .breite = 40
                        .höhe = 30
                        .x = 10
                        .y = 10
                        .clip = True
                        .sichtbar_rahmen = True
                        .sichtbar = True
                        .selektiert = True
                        .vergrößerbar = True
                        ' The frame's text object takes the clipboard text read in
                        ' DataFormats.Text form.
                        schrift(schrift(0).getIndex(Tmp)).text = Daten.GetData(DataFormats.Text).ToString
                    End With
                    ' Repainting shows the new frame with its text.
                    anzeige.paint()
                End If
            End If
        End If
    End Sub



    Private Sub LinkLabelVolleGröße_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelVolleGröße.LinkClicked
        ' PerformClick runs the menu item's Click handler, so the link and the menu command share
        ' one code path.
        MenuItemVolleGröße.PerformClick()
    End Sub

#End Region

End Class
