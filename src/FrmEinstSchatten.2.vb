' Lets the user pick a shadow colour style and shadow colours for every selected frame, where a
' frame wraps either a shape (formen) or a text object (schrift). Each numbered swatch has a Click
' handler and a Paint handler, and both share one pattern. The Click handler records an undo
' entry, writes the style number into the object's schattenFarbart, calls schattenEinschalten and
' switches the option groups. It then repaints every swatch and the main display. The Paint
' handlers read schattenFarbart from rahmen_select, so each swatch draws its preview green when it
' is the active style and red otherwise.
Imports System.Drawing.Drawing2D
Partial Public Class FrmEinstSchatten
    Inherits System.Windows.Forms.Form

    'Schattenfarbverlauf 6
    Private Sub PictureBoxSchattenFarbverlauf6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFarbverlauf6.Paint
        ' The gradient rectangle is sized from PictureBoxFarbverlauf2 on formRahmen, not from this
        ' swatch, so the preview depends on that control's dimensions.
        Dim rec As Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = formRahmen.PictureBoxFarbverlauf2.Width
        rec.Height = formRahmen.PictureBoxFarbverlauf2.Height
        ' farbart stays 0 when rahmen_select is neither a shape nor text, so the Else branch below
        ' runs and the swatch shows as not selected.
        Dim farbart As Integer
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Form) Then
            ' For shapes and text, idObj() is used directly as the array index here, whereas the
            ' Click handlers map a frame id through getIndex.
            farbart = formen(rahmen_select.idObj()).schattenFarbart
        End If
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift) Then
            farbart = schrift(rahmen_select.idObj()).schattenFarbart
        End If
        Dim farbe1, farbe2 As Color
        ' Yellow is always the first colour, and only the second colour signals state: green when
        ' style 6 is active, red otherwise.
        If (farbart = 6) Then
            farbe1 = Color.Yellow
            farbe2 = Color.Green
        Else
            farbe1 = Color.Yellow
            farbe2 = Color.Red
        End If
        ' Style 6 is previewed as a forward-diagonal hatch, with farbe1 as the hatch lines and
        ' farbe2 as the background.
        Dim brush As New HatchBrush(HatchStyle.ForwardDiagonal, farbe1, farbe2)
        e.Graphics.FillRectangle(brush, 0, 0, formRahmen.PictureBoxFarbverlauf1.Width, formRahmen.PictureBoxFarbverlauf1.Height)
        ' The brush wraps a GDI+ handle, so it is disposed as soon as the fill is done rather than
        ' left to the finalizer.
        brush.Dispose()
    End Sub

    'Schattenfarbverlauf 7
    Private Sub PictureBox1SchattenFarbverlauf7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbverlauf7.Click
        Dim rahmenindex As Integer
        ' Frames are visited from index 1 up to ClassRahmen.count, and only those flagged
        ' selektiert are changed, so a multi-selection gets the style in one click.
        For rahmenindex = 1 To ClassRahmen.count
            If (rahmen(rahmenindex).selektiert = True) Then
                If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Form) Then
                    ' The undo entry is pushed before the value changes, so an undo can restore
                    ' the prior state of that object. Each selected frame gets its own entry.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(rahmenindex).id, 0, 0)
                    ' formen(0).getIndex turns the frame's id into the array slot of the shape it
                    ' wraps. Text frames use schrift(0).getIndex the same way below.
                    formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 7
                ElseIf (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(rahmenindex).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 7
                End If
                ' This runs for every selected frame, whatever its type, so picking a colour style
                ' also switches the shadow on.
                rahmen(rahmenindex).schattenEinschalten()
            End If
        Next rahmenindex
        ' Style 7 hides the second colour box and the colour picker and shows the picture-pattern
        ' group, since this style is driven by an image rather than two colours.
        PictureBoxSchattenFarbe2.Visible = False
        GroupBoxSchattenFüllmuster.Visible = False
        GroupBoxSchattenBildmuster.Visible = True
        GroupBoxSchattenFarbwahl.Visible = False
        ' Refreshing every swatch makes each Paint handler re-read schattenFarbart, so the newly
        ' chosen swatch turns green and the old one turns red.
        PictureBoxSchattenFarbverlauf1.Refresh()
        PictureBoxSchattenFarbverlauf2.Refresh()
        PictureBoxSchattenFarbverlauf3.Refresh()
        PictureBoxSchattenFarbverlauf4.Refresh()
        PictureBoxSchattenFarbverlauf5.Refresh()
        PictureBoxSchattenFarbverlauf6.Refresh()
        PictureBoxSchattenFarbverlauf7.Refresh()
        PictureBoxSchattenFarbverlauf8.Refresh()
        ' Only the style 7 handler refreshes the picture-pattern preview, because it is the only
        ' style that shows that group.
        PictureBoxSchattenBildmuster.Refresh()
        ' Redraws the main drawing so the changed shadows appear at once.
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' Unlike the other swatches, style 7 draws no gradient; its state is shown only by switching
    ''' the control's BackColor between green and red.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbverlauf7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFarbverlauf7.Paint
        Dim rec As Rectangle
        rec.X = 0
        rec.Y = 0
        ' rec is computed from formColor's picture box but is not used further in this handler.
        rec.Width = formColor.PictureBoxFüllungFarbverlauf2.Width
        rec.Height = formColor.PictureBoxFüllungFarbverlauf2.Height
        Dim farbart As Integer
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Form) Then
            farbart = formen(rahmen_select.idObj()).schattenFarbart
        End If
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift) Then
            farbart = schrift(rahmen_select.idObj()).schattenFarbart
        End If
        ' When rahmen_select is neither a shape nor text, farbart remains 0 and the swatch turns
        ' red.
        If (farbart = 7) Then
            PictureBoxSchattenFarbverlauf7.BackColor = Color.Green
        Else
            PictureBoxSchattenFarbverlauf7.BackColor = Color.Red
        End If
    End Sub


    'Schattenfarbverlauf 8
    Private Sub PictureBoxSchattenFarbverlauf8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbverlauf8.Click
        Dim rahmenindex As Integer
        For rahmenindex = 1 To ClassRahmen.count
            ' Same per-frame loop as the other Click handlers, storing style 8 for each selected
            ' shape or text object.
            If (rahmen(rahmenindex).selektiert = True) Then
                If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Form) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(rahmenindex).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 8
                ElseIf (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(rahmenindex).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 8
                End If
                rahmen(rahmenindex).schattenEinschalten()
            End If
        Next rahmenindex
        ' Style 8 uses two colours, so the second colour box and the colour picker are shown, and
        ' both pattern groups are hidden.
        PictureBoxSchattenFarbe2.Visible = True
        GroupBoxSchattenFüllmuster.Visible = False
        GroupBoxSchattenBildmuster.Visible = False
        GroupBoxSchattenFarbwahl.Visible = True
        PictureBoxSchattenFarbverlauf1.Refresh()
        PictureBoxSchattenFarbverlauf2.Refresh()
        PictureBoxSchattenFarbverlauf3.Refresh()
        PictureBoxSchattenFarbverlauf4.Refresh()
        PictureBoxSchattenFarbverlauf5.Refresh()
        PictureBoxSchattenFarbverlauf6.Refresh()
        PictureBoxSchattenFarbverlauf7.Refresh()
        PictureBoxSchattenFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    Private Sub PictureBoxSchattenFarbverlauf8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFarbverlauf8.Paint
        ' The path defines the outline that the path gradient radiates from; it is disposed at the
        ' end together with the brush.
        Dim path As New GraphicsPath()
        Dim rec As Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = formColor.PictureBoxFüllungFarbverlauf2.Width
        rec.Height = formColor.PictureBoxFüllungFarbverlauf2.Height
        ' The path is shrunk by 4 pixels in each dimension. For example, a 40×30 source box gives
        ' a 36×26 path starting at the origin.
        rec.Width = rec.Width - 4
        rec.Height = rec.Height - 4
        Dim farbart As Integer
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Form) Then
            farbart = formen(rahmen_select.idObj()).schattenFarbart
        End If
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift) Then
            farbart = schrift(rahmen_select.idObj()).schattenFarbart
        End If
        Dim farbe1 As Color
        Dim farbe2 As Color
        ' Style 8 previews as a radial-style blend, yellow at the centre fading to green when
        ' active or red when not.
        If (farbart = 8) Then
            farbe1 = Color.Yellow
            farbe2 = Color.Green
        Else
            farbe1 = Color.Yellow
            farbe2 = Color.Red
        End If
        path.AddRectangle(rec)
        ' A PathGradientBrush takes its centre point from the path, which here is the middle of
        ' the shrunken rectangle.
        Dim brush As New PathGradientBrush(path)
        brush.CenterColor = farbe1
        ' A single surround colour is applied to every point on the path outline.
        brush.SurroundColors = New Color() {farbe2}
        ' The fill uses the full size of formColor's first swatch, which is larger than the
        ' 4-pixel-smaller path the brush was built from.
        e.Graphics.FillRectangle(brush, 0, 0, formColor.PictureBoxFüllungFarbverlauf1.Width, formColor.PictureBoxFüllungFarbverlauf1.Height)
        brush.Dispose()
        path.Dispose()
    End Sub

    'Schattenfarbverlauf 2
    Private Sub PictureBoxSchattenFarbverlauf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbverlauf2.Click
        ' Style 2 is applied to every selected frame in the same way as the other styles, with an
        ' undo entry for each.
        Dim rahmenindex As Integer
        For rahmenindex = 1 To ClassRahmen.count
            If (rahmen(rahmenindex).selektiert = True) Then
                If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Form) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(rahmenindex).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 2
                ElseIf (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(rahmenindex).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 2
                End If
                rahmen(rahmenindex).schattenEinschalten()
            End If
        Next rahmenindex
        ' Selecting a two-colour gradient hides the picture and fill pattern groups and shows the
        ' second colour box and the colour picker.
        GroupBoxSchattenBildmuster.Visible = False
        PictureBoxSchattenFarbe2.Visible = True
        GroupBoxSchattenFüllmuster.Visible = False
        GroupBoxSchattenBildmuster.Visible = False
        GroupBoxSchattenFarbwahl.Visible = True
        PictureBoxSchattenFarbverlauf1.Refresh()
        PictureBoxSchattenFarbverlauf2.Refresh()
        PictureBoxSchattenFarbverlauf3.Refresh()
        PictureBoxSchattenFarbverlauf4.Refresh()
        PictureBoxSchattenFarbverlauf5.Refresh()
        PictureBoxSchattenFarbverlauf6.Refresh()
        PictureBoxSchattenFarbverlauf7.Refresh()
        PictureBoxSchattenFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' The preview for style 2 is a horizontal linear gradient across a rectangle taken from
    ''' formRahmen's swatch size.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbverlauf2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFarbverlauf2.Paint
        Dim rec As Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = formRahmen.PictureBoxFarbverlauf2.Width
        rec.Height = formRahmen.PictureBoxFarbverlauf2.Height
        Dim farbart As Integer
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Form) Then
            farbart = formen(rahmen_select.idObj()).schattenFarbart
        End If
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift) Then
            farbart = schrift(rahmen_select.idObj()).schattenFarbart
        End If
        Dim farbe1, farbe2 As Color
        If (farbart = 2) Then
            farbe1 = Color.Yellow
            farbe2 = Color.Green
        Else
            farbe1 = Color.Yellow
            farbe2 = Color.Red
        End If
        ' LinearGradientMode.Horizontal blends farbe1 on the left into farbe2 on the right across
        ' rec.
        Dim brush As New LinearGradientBrush(rec, farbe1, farbe2, LinearGradientMode.Horizontal)
        e.Graphics.FillRectangle(brush, 0, 0, formRahmen.PictureBoxFarbverlauf1.Width, formRahmen.PictureBoxFarbverlauf1.Height)
        brush.Dispose()
    End Sub


    'Schattenfarbverlauf 3
    Private Sub PictureBoxSchattenFarbverlauf3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbverlauf3.Click
        ' Stores style 3 for each selected shape or text object and turns its shadow on.
        Dim rahmenindex As Integer
        For rahmenindex = 1 To ClassRahmen.count
            If (rahmen(rahmenindex).selektiert = True) Then
                If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Form) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(rahmenindex).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 3
                ElseIf (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(rahmenindex).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 3
                End If
                rahmen(rahmenindex).schattenEinschalten()
            End If
        Next rahmenindex
        GroupBoxSchattenBildmuster.Visible = False
        PictureBoxSchattenFarbe2.Visible = True
        GroupBoxSchattenFüllmuster.Visible = False
        GroupBoxSchattenBildmuster.Visible = False
        GroupBoxSchattenFarbwahl.Visible = True
        PictureBoxSchattenFarbverlauf1.Refresh()
        PictureBoxSchattenFarbverlauf2.Refresh()
        PictureBoxSchattenFarbverlauf3.Refresh()
        PictureBoxSchattenFarbverlauf4.Refresh()
        PictureBoxSchattenFarbverlauf5.Refresh()
        PictureBoxSchattenFarbverlauf6.Refresh()
        PictureBoxSchattenFarbverlauf7.Refresh()
        PictureBoxSchattenFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' This preview takes its rectangle size from formColor's swatches, while the styles 2, 4 and 5
    ''' previews use formRahmen's swatches.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbverlauf3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFarbverlauf3.Paint
        Dim rec As Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = formColor.PictureBoxFüllungFarbverlauf2.Width
        rec.Height = formColor.PictureBoxFüllungFarbverlauf2.Height
        Dim farbart As Integer
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Form) Then
            farbart = formen(rahmen_select.idObj()).schattenFarbart
        End If
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift) Then
            farbart = schrift(rahmen_select.idObj()).schattenFarbart
        End If
        Dim farbe1, farbe2 As Color
        If (farbart = 3) Then
            farbe1 = Color.Yellow
            farbe2 = Color.Green
        Else
            farbe1 = Color.Yellow
            farbe2 = Color.Red
        End If
        ' Vertical mode blends farbe1 at the top into farbe2 at the bottom.
        Dim brush As New LinearGradientBrush(rec, farbe1, farbe2, LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(brush, 0, 0, formColor.PictureBoxFüllungFarbverlauf1.Width, formColor.PictureBoxFüllungFarbverlauf1.Height)
        brush.Dispose()
    End Sub

    'Schattenfarbverlauf 4
    Private Sub PictureBoxSchattenFarbverlauf4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbverlauf4.Click
        ' Stores style 4, the forward-diagonal gradient, for each selected frame.
        Dim rahmenindex As Integer
        For rahmenindex = 1 To ClassRahmen.count
            If (rahmen(rahmenindex).selektiert = True) Then
                If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Form) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(rahmenindex).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 4
                ElseIf (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(rahmenindex).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 4
                End If
                rahmen(rahmenindex).schattenEinschalten()
            End If
        Next rahmenindex
        PictureBoxSchattenFarbe2.Visible = True
        GroupBoxSchattenBildmuster.Visible = False
        GroupBoxSchattenFüllmuster.Visible = False
        GroupBoxSchattenBildmuster.Visible = False
        GroupBoxSchattenFarbwahl.Visible = True
        PictureBoxSchattenFarbverlauf1.Refresh()
        PictureBoxSchattenFarbverlauf2.Refresh()
        PictureBoxSchattenFarbverlauf3.Refresh()
        PictureBoxSchattenFarbverlauf4.Refresh()
        PictureBoxSchattenFarbverlauf5.Refresh()
        PictureBoxSchattenFarbverlauf6.Refresh()
        PictureBoxSchattenFarbverlauf7.Refresh()
        PictureBoxSchattenFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' The style 4 preview blends diagonally across a rectangle sized from formRahmen's swatch.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbverlauf4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFarbverlauf4.Paint
        Dim rec As Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = formRahmen.PictureBoxFarbverlauf2.Width
        rec.Height = formRahmen.PictureBoxFarbverlauf2.Height
        Dim farbart As Integer
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Form) Then
            farbart = formen(rahmen_select.idObj()).schattenFarbart
        End If
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift) Then
            farbart = schrift(rahmen_select.idObj()).schattenFarbart
        End If
        Dim farbe1, farbe2 As Color
        If (farbart = 4) Then
            farbe1 = Color.Yellow
            farbe2 = Color.Green
        Else
            farbe1 = Color.Yellow
            farbe2 = Color.Red
        End If
        ' ForwardDiagonal blends from the top-left corner, farbe1, to the bottom-right corner,
        ' farbe2.
        Dim brush As New LinearGradientBrush(rec, farbe1, farbe2, LinearGradientMode.ForwardDiagonal)
        e.Graphics.FillRectangle(brush, 0, 0, formRahmen.PictureBoxFarbverlauf1.Width, formRahmen.PictureBoxFarbverlauf1.Height)
        brush.Dispose()
    End Sub

    'Schattenfarbverlauf 5
    Private Sub PictureBoxSchattenFarbverlauf5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbverlauf5.Click
        ' Stores style 5, the backward-diagonal gradient, for each selected frame.
        Dim rahmenindex As Integer
        For rahmenindex = 1 To ClassRahmen.count
            If (rahmen(rahmenindex).selektiert = True) Then
                If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Form) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(rahmenindex).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 5
                ElseIf (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(rahmenindex).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenFarbart = 5
                End If
                rahmen(rahmenindex).schattenEinschalten()
            End If
        Next rahmenindex
        PictureBoxSchattenFarbe2.Visible = True
        GroupBoxSchattenBildmuster.Visible = False
        GroupBoxSchattenFüllmuster.Visible = False
        GroupBoxSchattenBildmuster.Visible = False
        GroupBoxSchattenFarbwahl.Visible = True
        PictureBoxSchattenFarbverlauf1.Refresh()
        PictureBoxSchattenFarbverlauf2.Refresh()
        PictureBoxSchattenFarbverlauf3.Refresh()
        PictureBoxSchattenFarbverlauf4.Refresh()
        PictureBoxSchattenFarbverlauf5.Refresh()
        PictureBoxSchattenFarbverlauf6.Refresh()
        PictureBoxSchattenFarbverlauf7.Refresh()
        PictureBoxSchattenFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' The style 5 preview follows the same steps as the styles 2 and 4 previews, differing only in
    ''' the gradient direction.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbverlauf5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSchattenFarbverlauf5.Paint
        Dim rec As Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = formRahmen.PictureBoxFarbverlauf2.Width
        rec.Height = formRahmen.PictureBoxFarbverlauf2.Height
        Dim farbart As Integer
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Form) Then
            farbart = formen(rahmen_select.idObj()).schattenFarbart
        End If
        If (rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift) Then
            farbart = schrift(rahmen_select.idObj()).schattenFarbart
        End If
        Dim farbe1, farbe2 As Color
        If (farbart = 5) Then
            farbe1 = Color.Yellow
            farbe2 = Color.Green
        Else
            farbe1 = Color.Yellow
            farbe2 = Color.Red
        End If
        ' BackwardDiagonal blends from the top-right corner, farbe1, to the bottom-left corner,
        ' farbe2.
        Dim brush As New LinearGradientBrush(rec, farbe1, farbe2, LinearGradientMode.BackwardDiagonal)
        e.Graphics.FillRectangle(brush, 0, 0, formRahmen.PictureBoxFarbverlauf1.Width, formRahmen.PictureBoxFarbverlauf1.Height)
        brush.Dispose()
    End Sub


    ''' <summary>
    ''' The Fixed3D border marks which colour slot the next click in the colour picker writes to.
    ''' Choosing slot 1 clears the mark on slot 2, so at most one slot is marked at a time.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbe1.Click
        PictureBoxSchattenFarbe2.BorderStyle = BorderStyle.None
        PictureBoxSchattenFarbe1.BorderStyle = BorderStyle.Fixed3D
    End Sub
    ''' <summary>
    ''' Choosing slot 2 makes later picker clicks write schattenColor2 instead of schattenColor1.
    ''' </summary>
    Private Sub PictureBoxSchattenFarbe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSchattenFarbe2.Click
        PictureBoxSchattenFarbe1.BorderStyle = BorderStyle.None
        PictureBoxSchattenFarbe2.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBoxSchattenFarbwahl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSchattenFarbwahl.MouseDown
        ' Only the left mouse button picks a colour; other buttons do nothing.
        If (e.Button = MouseButtons.Left) Then
            ' prg.farbauswahlbox_click maps the click position inside the picker to a colour, and
            ' the result is cast to Color.
            Dim Farbe As Color = CType(prg.farbauswahlbox_click(e.X, e.Y), Color)
            Dim rahmenindex As Integer
            For rahmenindex = 1 To ClassRahmen.count
                If (rahmen(rahmenindex).selektiert = True) Then
                    ' The target slot is chosen by which colour box carries the Fixed3D border.
                    ' Slot 1 wins if it is marked. If neither box is marked, no colour is stored,
                    ' but the shadow is still switched on below.
                    If (PictureBoxSchattenFarbe1.BorderStyle = BorderStyle.Fixed3D) Then
                        If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Form) Then
                            ' One undo entry is pushed per selected frame before its colour is
                            ' overwritten.
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(rahmenindex).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenColor1 = Farbe
                            ' The preview box is set from the stored value on every pass, so after
                            ' a multi-selection it shows the colour written to the last selected
                            ' frame.
                            PictureBoxSchattenFarbe1.BackColor = formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenColor1
                        End If
                        If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(rahmenindex).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenColor1 = Farbe
                            PictureBoxSchattenFarbe1.BackColor = schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenColor1
                        End If
                    ElseIf (PictureBoxSchattenFarbe2.BorderStyle = BorderStyle.Fixed3D) Then
                        If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Form) Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(rahmenindex).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenColor2 = Farbe
                            PictureBoxSchattenFarbe2.BackColor = formen(formen(0).getIndex(rahmen(rahmenindex).id)).schattenColor2
                        End If
                        If (rahmen(rahmenindex).typ = ClassRahmen.MyRahmentyp.Schrift) Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(rahmenindex).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenColor2 = Farbe
                            PictureBoxSchattenFarbe2.BackColor = schrift(schrift(0).getIndex(rahmen(rahmenindex).id)).schattenColor2
                        End If
                    End If
                    ' Turns the shadow on for each selected frame, so picking a colour also makes
                    ' that shadow visible.
                    rahmen(rahmenindex).schattenEinschalten()
                End If
            Next rahmenindex
            ' One repaint of the main display after the loop shows the colour change on all
            ' selected frames together.
            anzeige.paint()
        End If
    End Sub


End Class
