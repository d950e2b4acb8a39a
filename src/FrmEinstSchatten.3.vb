' Event handlers for a shadow settings dialog. Each handler takes a value from a control (a colour
' dialog, an image-pattern grid, a hatch grid, two check boxes or a track bar) and writes it to
' every selected frame in rahmen. It routes on the frame's type to the shape in formen or the text
' object in schrift. For each frame the undo entry is added before the property changes, then
' schattenEinschalten is called. The display is repainted once after the loop. The paint handler
' reads the hatch style of rahmen_select, so the grid marks the current frame's style.
Partial Public Class FrmEinstSchatten
    Inherits System.Windows.Forms.Form

    Private Sub ButtonSchattenMehr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSchattenMehr.Click
        ' The colour dialog is shared with formmain, so its settings and start colour are set
        ' again on every use.
        formmain.ColorDialog1.FullOpen = True
        ' Whichever of the two colour swatches has the Fixed3D border counts as the active slot,
        ' and the dialog opens on that swatch's colour. If the first swatch is not Fixed3D, the
        ' dialog starts from the second.
        If PictureBoxSchattenFarbe1.BorderStyle = BorderStyle.Fixed3D Then
            formmain.ColorDialog1.Color = PictureBoxSchattenFarbe1.BackColor
        Else
            formmain.ColorDialog1.Color = PictureBoxSchattenFarbe2.BackColor
        End If
        ' On Cancel nothing is changed, no undo entry is made and no repaint happens.
        If formmain.ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' rahmen is walked from 1 to ClassRahmen.count, and only frames with selektiert set
            ' are edited.
            For i As Integer = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    If PictureBoxSchattenFarbe1.BorderStyle = BorderStyle.Fixed3D Then
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then 'Hintergrundfarbe setzen
                            ' The undo entry is taken before the colour is assigned, so it holds
                            ' the object's previous state.
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                            ' getIndex on element 0 turns the frame's id into a position in
                            ' formen. The same lookup is repeated on each access instead of being
                            ' kept in a variable.
                            formen(formen(0).getIndex(rahmen(i).id)).schattenColor1 = formmain.ColorDialog1.Color
                            ' The swatch is set from the stored value. With several frames
                            ' selected, it ends up showing the colour of the last one processed.
                            PictureBoxSchattenFarbe1.BackColor = formen(formen(0).getIndex(rahmen(i).id)).schattenColor1
                        End If
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then 'Hintergrundfarbe setzen
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(i).id)).schattenColor1 = formmain.ColorDialog1.Color
                            PictureBoxSchattenFarbe1.BackColor = schrift(schrift(0).getIndex(rahmen(i).id)).schattenColor1
                        End If
                    ElseIf PictureBoxSchattenFarbe2.BorderStyle = BorderStyle.Fixed3D Then
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then 'Hintergrundfarbe setzen
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(i).id)).schattenColor2 = formmain.ColorDialog1.Color
                            PictureBoxSchattenFarbe2.BackColor = formen(formen(0).getIndex(rahmen(i).id)).schattenColor2
                        End If
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then 'Hintergrundfarbe setzen
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(i).id)).schattenColor2 = formmain.ColorDialog1.Color
                            PictureBoxSchattenFarbe2.BackColor = schrift(schrift(0).getIndex(rahmen(i).id)).schattenColor2
                        End If
                    End If
                    ' This runs for every selected frame, including frames that are neither Form
                    ' nor Schrift.
                    rahmen(i).schattenEinschalten()
                End If
            Next
            ' Repainting once after the loop redraws all changed frames together.
            anzeige.paint()
        End If
    End Sub

    Private Sub PictureBoxSchattenBildmuster_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSchattenBildmuster.MouseDown
        Dim nummer As Integer
        ' Image patterns sit in 48 px cells, two per row, numbered from 1: X=60, Y=100 gives 1 +
        ' 2*2 + 1 = 6. A click outside the grid leaves nummer at 0, which the range check refuses.
        If e.X < 96 And e.X > 0 And e.Y > 0 Then
            nummer = (e.X \ 48) + ((e.Y \ 48) * 2) + 1
        End If
        ' Valid pattern numbers run from 1 to prg.countMuster, so a cell beyond the loaded
        ' patterns is ignored.
        If nummer >= 1 And nummer <= prg.countMuster Then
            For i As Integer = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then 'Brushid setzen
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(i).id)).schattenBildmuster = nummer
                        ' Any image held for the previous pattern is disposed and its reference
                        ' cleared, so no image from the old number stays attached after the new
                        ' number is set.
                        If Not IsNothing(formen(formen(0).getIndex(rahmen(i).id)).imageSchatten) Then
                            formen(formen(0).getIndex(rahmen(i).id)).imageSchatten.Dispose()
                            formen(formen(0).getIndex(rahmen(i).id)).imageSchatten = Nothing
                        End If
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then 'Brushid setzen
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).schattenBildmuster = nummer
                        If Not IsNothing(schrift(schrift(0).getIndex(rahmen(i).id)).imageSchatten) Then
                            schrift(schrift(0).getIndex(rahmen(i).id)).imageSchatten.Dispose()
                            schrift(schrift(0).getIndex(rahmen(i).id)).imageSchatten = Nothing
                        End If
                    End If
                    rahmen(i).schattenEinschalten()
                End If
            Next
        End If
        ' The repaint and refresh happen even when the click selected no valid pattern.
        anzeige.paint()
        PictureBoxSchattenFüllmuster.Refresh()
    End Sub

    Private Sub CheckBoxSchattenTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSchattenTransparent.CheckedChanged
        ' While prg.optionenSetzen is set, the handler does nothing. A Checked change made by code
        ' then creates no undo entry and touches no object.
        If Not prg.optionenSetzen Then
            For i As Integer = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(i).id)).schattenTransparent = CheckBoxSchattenTransparent.Checked
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).SchattenTransparent = CheckBoxSchattenTransparent.Checked
                    End If
                    rahmen(i).schattenEinschalten()
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    Private Sub CheckBoxSchattenStretch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSchattenStretch.CheckedChanged
        ' Same guard as the transparency box: changes made by code while optionenSetzen is set are
        ' ignored.
        If Not prg.optionenSetzen Then
            For i As Integer = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(i).id)).schattenStretch = CheckBoxSchattenStretch.Checked
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).SchattenStretch = CheckBoxSchattenStretch.Checked
                    End If
                    rahmen(i).schattenEinschalten()
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' The track bar's Scroll event comes from user input, so this handler has no optionenSetzen
    ''' guard. Every scroll step adds one undo entry per selected frame.
    ''' </summary>
    Private Sub TrackBarSchattenGamme_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarSchattenGamme.Scroll
        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    ' The track bar value is divided by 10 with floating-point division, so a
                    ' value of 15 is stored as a gamma of 1.5.
                    formen(formen(0).getIndex(rahmen(i).id)).schattenBildmusterGamma = TrackBarSchattenGamme.Value / 10
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).schattenBildmusterGamma = TrackBarSchattenGamme.Value / 10
                End If
                rahmen(i).schattenEinschalten()
            End If
        Next
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Draws the 53 hatch styles (0 to 52) as 16 px swatches. The style of the selected shape or
    ''' text frame is drawn in light green and green, the rest in yellow and red.
    ''' </summary>
    Private Sub PictureBoxSchattenFüllmuster_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFüllmuster.Paint
        Dim m As Integer = 16
        Dim r As Rectangle
        r.X = 0
        r.Y = 0
        r.Width = m
        r.Height = m
        Dim br As New SolidBrush(Color.LightGray)
        Dim col1, col2 As Color
        For i As Integer = 0 To 52
            ' The current hatch style is read from the text or shape object at
            ' rahmen_select.idObj. The frame's type decides which array is used.
            If If(rahmen_select.typ = ClassRahmen.MyRahmentyp.Form, formen(rahmen_select.idObj).schattenHatchmuster, schrift(rahmen_select.idObj).schattenHatchmuster) = i Then
                col1 = Color.LightGreen
                col2 = Color.Green
            Else
                col1 = Color.Yellow
                col2 = Color.Red
            End If
            ' The loop counter is passed as the hatch style, so style numbers and grid positions
            ' match one to one.
            Dim myBrush As New System.Drawing.Drawing2D.HatchBrush(i, col1, col2)
            ' The light grey square is offset by 4 px and the hatch square by 2 px, both 12 px
            ' wide. The grey shows below and to the right of the hatch.
            e.Graphics.FillRectangle(br, r.X + 4, r.Y + 4, r.Width - 4, r.Height - 4)
            e.Graphics.FillRectangle(myBrush, r.X + 2, r.Y + 2, r.Width - 4, r.Height - 4)
            r.X += m
            ' Once the next cell's right edge would pass the width of formColor's fill pattern
            ' box, drawing moves to the start of the next 16 px row.
            If r.X + r.Width > formColor.PictureBoxFüllungFüllmuster.Width Then
                r.X = 0
                r.Y += m
            End If
            myBrush.Dispose()
        Next
        br.Dispose()
    End Sub

    Private Sub PictureBoxSchattenFüllmuster_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSchattenFüllmuster.MouseDown
        ' Starting at -1 rather than 0 matters because 0 is a valid hatch style. A click outside
        ' the grid must fail the range check.
        Dim nummer As Integer = -1
        If e.X < 160 And e.X > 0 And e.Y > 0 Then
            ' Hatch cells are 16 px, seven per row: X=40, Y=20 gives 2 + 7 = 9.
            nummer = (e.X \ 16) + ((e.Y \ 16) * 7)
        End If
        ' Only numbers from 0 to 52 are applied, matching the 53 styles drawn by the paint
        ' handler.
        If nummer >= 0 And nummer <= 52 Then
            For i As Integer = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then 'Brushid setzen
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(i).id)).schattenHatchmuster = nummer
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then 'Brushid setzen
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).schattenHatchmuster = nummer
                    End If
                    rahmen(i).schattenEinschalten()
                End If
            Next
        End If
        anzeige.paint()
        ' Refreshing the grid redraws it, so the newly chosen style shows in green.
        PictureBoxSchattenFüllmuster.Refresh()
    End Sub
End Class
