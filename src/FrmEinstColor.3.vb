' Lets the user choose the fill style of every selected frame on the canvas and shows which style
' is current. Each click handler walks the shared rahmen list and records an undo entry. It then
' writes a style number from 1 to 8 into the matching formen or schrift object and switches the
' frame's fill on. Next it shows only the option groups that style uses, refreshes all eight
' preview boxes and repaints anzeige. The Paint handlers read the style of rahmen_select and draw
' their sample with green when it is the current style and red otherwise, so refreshing every
' preview moves the highlight.
Partial Public Class FrmEinstColor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads and decides whether the link label is offered, based only on
    ''' prg.countMuster.
    ''' </summary>
    Private Sub FrmEinstColor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Strictly less than 20: a count of 19 shows the label, while a count of 20 or more leaves
        ' its visibility as it already was.
        If prg.countMuster < 20 Then
            LinkLabelGrafikerweiterungladne.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the checkbox state into füllungSichtbar of every selected form or text object, with
    ''' one undo entry per object, then repaints the canvas.
    ''' </summary>
    Private Sub CheckBoxFüllung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFüllung.CheckedChanged
        ' While prg.optionenSetzen is True the event is ignored entirely: no undo entry, no
        ' property change and no repaint happen.
        If prg.optionenSetzen = False Then
            Dim i As Integer
            ' The rahmen list is walked from index 1 up to ClassRahmen.count, so with a count of 0
            ' nothing changes but the canvas is still repainted.
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert = True Then
                    ' Only frames of type Form or Schrift are handled; a selected frame of any
                    ' other type is passed over without an undo entry.
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        ' The undo entry for this frame's id is recorded first, while the object
                        ' still holds its old value, and only then is the property assigned.
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        ' formen(0).getIndex turns the frame's id into the array index of its form
                        ' object; schrift below is looked up the same way.
                        formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = CheckBoxFüllung.Checked
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).füllungSichtbar = CheckBoxFüllung.Checked
                    End If
                End If
            Next
            ' The canvas is redrawn once after the loop rather than per frame.
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Sets style 1 (solid colour, as its preview draws) on every selected frame and shows only the
    ''' colour choice.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbverlauf1.Click
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Undo is recorded before the style number changes, matching the order used by
                    ' every other handler in this class.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = 1
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungFarbart = 1
                End If
                ' Called for every selected frame after the type check, so the fill is switched on
                ' even for a selected frame that is neither Form nor Schrift.
                rahmen(i).füllungEinschalten()
            End If

        Next
        ' Style 1 needs a single colour, so the second colour box and both pattern groups are
        ' hidden and the first colour box gets a sunken 3D border.
        GroupBoxFüllungBildmuster.Visible = False
        PictureBoxFüllungFarbe2.Visible = False
        PictureBoxFüllungFarbe1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        GroupBoxFüllungFüllmuster.Visible = False
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFarbwahl.Visible = True
        ' All eight previews are refreshed, not only the clicked one, because each Paint handler
        ' picks green or red from the current style; the old choice turns red and the new one
        ' green.
        PictureBoxFüllungFarbverlauf1.Refresh()
        PictureBoxFüllungFarbverlauf2.Refresh()
        PictureBoxFüllungFarbverlauf3.Refresh()
        PictureBoxFüllungFarbverlauf4.Refresh()
        PictureBoxFüllungFarbverlauf5.Refresh()
        PictureBoxFüllungFarbverlauf6.Refresh()
        PictureBoxFüllungFarbverlauf7.Refresh()
        PictureBoxFüllungFarbverlauf8.Refresh()
        ' Redraws the canvas so the new fill becomes visible.
        anzeige.paint()

    End Sub

    ''' <summary>
    ''' Sets style 6 (hatch preview) and, unlike the other colour styles, also shows the
    ''' fill-pattern group next to both colour boxes.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbverlauf6.Click
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = 6
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungFarbart = 6
                End If
                rahmen(i).füllungEinschalten()
            End If
        Next
        ' A hatch uses two colours, so the second colour box is shown together with the pattern
        ' group.
        PictureBoxFüllungFarbe2.Visible = True
        GroupBoxFüllungFüllmuster.Visible = True
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFarbwahl.Visible = True
        PictureBoxFüllungFarbverlauf1.Refresh()
        PictureBoxFüllungFarbverlauf2.Refresh()
        PictureBoxFüllungFarbverlauf3.Refresh()
        PictureBoxFüllungFarbverlauf4.Refresh()
        PictureBoxFüllungFarbverlauf5.Refresh()
        PictureBoxFüllungFarbverlauf6.Refresh()
        PictureBoxFüllungFarbverlauf7.Refresh()
        PictureBoxFüllungFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Sets style 7, which switches from the colour controls to the picture-pattern group.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbverlauf7.Click
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = 7
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungFarbart = 7
                End If
                rahmen(i).füllungEinschalten()
            End If
        Next

        ' Style 7 shows only the picture-pattern group; the colour choice and fill-pattern groups
        ' are hidden.
        GroupBoxFüllungFüllmuster.Visible = False
        GroupBoxFüllungBildmuster.Visible = True
        GroupBoxFüllungFarbwahl.Visible = False

        PictureBoxFüllungFarbverlauf1.Refresh()
        PictureBoxFüllungFarbverlauf2.Refresh()
        PictureBoxFüllungFarbverlauf3.Refresh()
        PictureBoxFüllungFarbverlauf4.Refresh()
        PictureBoxFüllungFarbverlauf5.Refresh()
        PictureBoxFüllungFarbverlauf6.Refresh()
        PictureBoxFüllungFarbverlauf7.Refresh()
        PictureBoxFüllungFarbverlauf8.Refresh()
        ' The picture-pattern preview is refreshed as well, since its group has just become
        ' visible.
        PictureBoxFüllungBildmuster.Refresh()
        anzeige.paint()

    End Sub

    ''' <summary>
    ''' Sets style 8 (centre-to-edge gradient preview), which uses two colours and no pattern group.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbverlauf8.Click
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = 8
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungFarbart = 8
                End If
                rahmen(i).füllungEinschalten()
            End If
        Next

        ' Both colour boxes stay in use, while both pattern groups are hidden.
        PictureBoxFüllungFarbe2.Visible = True
        GroupBoxFüllungFüllmuster.Visible = False
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFarbwahl.Visible = True

        PictureBoxFüllungFarbverlauf1.Refresh()
        PictureBoxFüllungFarbverlauf2.Refresh()
        PictureBoxFüllungFarbverlauf3.Refresh()
        PictureBoxFüllungFarbverlauf4.Refresh()
        PictureBoxFüllungFarbverlauf5.Refresh()
        PictureBoxFüllungFarbverlauf6.Refresh()
        PictureBoxFüllungFarbverlauf7.Refresh()
        PictureBoxFüllungFarbverlauf8.Refresh()
        anzeige.paint()

    End Sub

    ''' <summary>
    ''' Sets style 2 (horizontal gradient preview) on every selected frame.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbverlauf2.Click
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = 2
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungFarbart = 2
                End If
                rahmen(i).füllungEinschalten()
            End If
        Next
        ' Gradients need a start and an end colour, so the second colour box is shown and both
        ' pattern groups are hidden.
        GroupBoxFüllungBildmuster.Visible = False
        PictureBoxFüllungFarbe2.Visible = True
        GroupBoxFüllungFüllmuster.Visible = False
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFarbwahl.Visible = True

        PictureBoxFüllungFarbverlauf1.Refresh()
        PictureBoxFüllungFarbverlauf2.Refresh()
        PictureBoxFüllungFarbverlauf3.Refresh()
        PictureBoxFüllungFarbverlauf4.Refresh()
        PictureBoxFüllungFarbverlauf5.Refresh()
        PictureBoxFüllungFarbverlauf6.Refresh()
        PictureBoxFüllungFarbverlauf7.Refresh()
        PictureBoxFüllungFarbverlauf8.Refresh()
        anzeige.paint()


    End Sub

    ''' <summary>
    ''' Sets style 3 (vertical gradient preview), with the same visibility as style 2.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbverlauf3.Click
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = 3
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungFarbart = 3
                End If
                rahmen(i).füllungEinschalten()
            End If

        Next
        GroupBoxFüllungBildmuster.Visible = False
        PictureBoxFüllungFarbe2.Visible = True
        GroupBoxFüllungFüllmuster.Visible = False
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFarbwahl.Visible = True


        PictureBoxFüllungFarbverlauf1.Refresh()
        PictureBoxFüllungFarbverlauf2.Refresh()
        PictureBoxFüllungFarbverlauf3.Refresh()
        PictureBoxFüllungFarbverlauf4.Refresh()
        PictureBoxFüllungFarbverlauf5.Refresh()
        PictureBoxFüllungFarbverlauf6.Refresh()
        PictureBoxFüllungFarbverlauf7.Refresh()
        PictureBoxFüllungFarbverlauf8.Refresh()
        anzeige.paint()


    End Sub

    ''' <summary>
    ''' Sets style 4 (diagonal gradient preview), with the same visibility as style 2.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbverlauf4.Click
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = 4
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungFarbart = 4
                End If
                rahmen(i).füllungEinschalten()
            End If
        Next
        PictureBoxFüllungFarbe2.Visible = True
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFüllmuster.Visible = False
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFarbwahl.Visible = True


        PictureBoxFüllungFarbverlauf1.Refresh()
        PictureBoxFüllungFarbverlauf2.Refresh()
        PictureBoxFüllungFarbverlauf3.Refresh()
        PictureBoxFüllungFarbverlauf4.Refresh()
        PictureBoxFüllungFarbverlauf5.Refresh()
        PictureBoxFüllungFarbverlauf6.Refresh()
        PictureBoxFüllungFarbverlauf7.Refresh()
        PictureBoxFüllungFarbverlauf8.Refresh()
        anzeige.paint()

    End Sub

    ''' <summary>
    ''' Sets style 5 with the same visibility as styles 2 to 4; beyond the number written, only the
    ''' preview drawing tells the styles apart.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbverlauf5.Click
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungFarbart = 5
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungFarbart = 5
                End If
                rahmen(i).füllungEinschalten()
            End If

        Next
        PictureBoxFüllungFarbe2.Visible = True
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFüllmuster.Visible = False
        GroupBoxFüllungBildmuster.Visible = False
        GroupBoxFüllungFarbwahl.Visible = True

        PictureBoxFüllungFarbverlauf1.Refresh()
        PictureBoxFüllungFarbverlauf2.Refresh()
        PictureBoxFüllungFarbverlauf3.Refresh()
        PictureBoxFüllungFarbverlauf4.Refresh()
        PictureBoxFüllungFarbverlauf5.Refresh()
        PictureBoxFüllungFarbverlauf6.Refresh()
        PictureBoxFüllungFarbverlauf7.Refresh()
        PictureBoxFüllungFarbverlauf8.Refresh()
        anzeige.paint()

    End Sub

    ''' <summary>
    ''' Fills preview 1 with one flat colour: green when the selected frame uses style 1, red for
    ''' any other style.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFarbverlauf1.Paint
        Dim art As Integer
        ' Here the object is indexed directly with rahmen_select.idObj, not through getIndex; when
        ' the selected frame is neither Form nor Schrift, art stays 0 and the preview shows red.
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            art = formen(rahmen_select.idObj).füllungFarbart
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            art = schrift(rahmen_select.idObj).füllungFarbart
        End If
        Dim farbe As Color
        If art = 1 Then
            farbe = Color.Green
        Else
            farbe = Color.Red
        End If
        ' The Using block disposes the brush even if the fill throws.
        Using br As New SolidBrush(farbe)
            e.Graphics.FillRectangle(br, 0, 0, PictureBoxFüllungFarbverlauf1.Width, PictureBoxFüllungFarbverlauf1.Height)
        End Using

    End Sub

    ''' <summary>
    ''' Draws preview 6 as a forward-diagonal hatch of yellow on green when style 6 is current, or
    ''' yellow on red otherwise.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFarbverlauf6.Paint
        Dim rec As New Rectangle
        rec.X = 0
        rec.Y = 0
        ' The rectangle is sized from preview 2 here, but the fill below uses preview 1's size.
        rec.Width = PictureBoxFüllungFarbverlauf2.Width
        rec.Height = PictureBoxFüllungFarbverlauf2.Height
        Dim art As Integer
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            art = formen(rahmen_select.idObj).füllungFarbart
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            art = schrift(rahmen_select.idObj).füllungFarbart
        End If
        Dim color1 As Color
        Dim color2 As Color
        If art = 6 Then
            color1 = Color.Yellow
            color2 = Color.Green
        Else
            color1 = Color.Yellow
            color2 = Color.Red
        End If
        ' The hatch brush's first colour is the line colour and the second the background colour.
        Dim hBrush As New System.Drawing.Drawing2D.HatchBrush(Drawing2D.HatchStyle.ForwardDiagonal, color1, color2)
        e.Graphics.FillRectangle(hBrush, 0, 0, PictureBoxFüllungFarbverlauf1.Width, PictureBoxFüllungFarbverlauf1.Height)
        ' The brush is disposed by hand; an exception in FillRectangle would skip this call.
        hBrush.Dispose()
    End Sub

    ''' <summary>
    ''' Preview 7 draws nothing on e.Graphics; it only sets the box's BackColor to green or red,
    ''' leaving the box's own image drawing untouched.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFarbverlauf7.Paint
        Dim art As Integer
        Dim rec As New Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFüllungFarbverlauf2.Width
        rec.Height = PictureBoxFüllungFarbverlauf2.Height
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            art = formen(rahmen_select.idObj).füllungFarbart
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            art = schrift(rahmen_select.idObj).füllungFarbart
        End If
        ' Example: style 7 current gives green; style 2 current, or a selected frame of another
        ' type (art 0), gives red.
        If art = 7 Then
            PictureBoxFüllungFarbverlauf7.BackColor = Color.Green
        Else
            PictureBoxFüllungFarbverlauf7.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Draws preview 8 as a path gradient: the colour starts at the rectangle's centre and fades
    ''' out toward its edges.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFarbverlauf8.Paint
        Dim art As Integer
        Dim gPath As New System.Drawing.Drawing2D.GraphicsPath
        Dim rec As New Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFüllungFarbverlauf2.Width
        rec.Height = PictureBoxFüllungFarbverlauf2.Height
        ' The path rectangle is 4 pixels narrower and shorter than preview 2. For a 40×30 box this
        ' gives a 36×26 rectangle at (0,0), so the strip along the right and bottom edges lies
        ' outside the path.
        rec.Width = rec.Width - 4
        rec.Height = rec.Height - 4
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            art = formen(rahmen_select.idObj).füllungFarbart
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            art = schrift(rahmen_select.idObj).füllungFarbart
        End If
        Dim color1 As Color
        Dim color2 As Color
        ' Yellow is always the centre colour; only the edge colour shows whether style 8 is
        ' current.
        If art = 8 Then
            color1 = Color.Yellow
            color2 = Color.Green
        Else
            color1 = Color.Yellow
            color2 = Color.Red
        End If
        gPath.AddRectangle(rec)
        Dim pthGrBrush As New System.Drawing.Drawing2D.PathGradientBrush(gPath)
        pthGrBrush.CenterColor = color1
        ' With a single surround colour, every point on the path's outline gets that same colour,
        ' so the fade is even on all four sides.
        pthGrBrush.SurroundColors = New Color() {color2}
        ' The fill covers preview 1's full size, while the gradient itself is shaped by the
        ' smaller path.
        e.Graphics.FillRectangle(pthGrBrush, 0, 0, PictureBoxFüllungFarbverlauf1.Width, PictureBoxFüllungFarbverlauf1.Height)
        pthGrBrush.Dispose()
        gPath.Dispose()

    End Sub

    ''' <summary>
    ''' Draws preview 2 as a left-to-right gradient from yellow to green when style 2 is current, or
    ''' to red otherwise.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFarbverlauf2.Paint
        Dim rec As New Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFüllungFarbverlauf2.Width
        rec.Height = PictureBoxFüllungFarbverlauf2.Height
        Dim art As Integer
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            art = formen(rahmen_select.idObj).füllungFarbart
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            art = schrift(rahmen_select.idObj).füllungFarbart
        End If
        Dim color1 As Color
        Dim color2 As Color
        If art = 2 Then
            color1 = Color.Yellow
            color2 = Color.Green
        Else
            color1 = Color.Yellow
            color2 = Color.Red
        End If
        ' The gradient band spans rec, which is taken from preview 2's size, while the fill area
        ' is preview 1's size. The previews must keep equal sizes for one band to cover the box
        ' exactly; otherwise the gradient repeats or stops short.
        Dim lg As New Drawing2D.LinearGradientBrush(rec, color1, color2, Drawing2D.LinearGradientMode.Horizontal)
        e.Graphics.FillRectangle(lg, 0, 0, PictureBoxFüllungFarbverlauf1.Width, PictureBoxFüllungFarbverlauf1.Height)
        lg.Dispose()
    End Sub

    ''' <summary>
    ''' Draws preview 3 as a top-to-bottom gradient, with green marking style 3 as current.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFarbverlauf3.Paint
        Dim rec As New Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFüllungFarbverlauf2.Width
        rec.Height = PictureBoxFüllungFarbverlauf2.Height
        Dim art As Integer
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            art = formen(rahmen_select.idObj).füllungFarbart
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            art = schrift(rahmen_select.idObj).füllungFarbart
        End If
        Dim color1 As Color
        Dim color2 As Color
        If art = 3 Then
            color1 = Color.Yellow
            color2 = Color.Green
        Else
            color1 = Color.Yellow
            color2 = Color.Red
        End If
        ' Vertical mode runs the colour change from rec's top edge to its bottom edge.
        Dim lg As New Drawing2D.LinearGradientBrush(rec, color1, color2, Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(lg, 0, 0, PictureBoxFüllungFarbverlauf1.Width, PictureBoxFüllungFarbverlauf1.Height)
        lg.Dispose()
    End Sub

    ''' <summary>
    ''' Draws preview 4 as a diagonal gradient, with green marking style 4 as current.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFarbverlauf4.Paint
        Dim rec As New Rectangle
        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFüllungFarbverlauf2.Width
        rec.Height = PictureBoxFüllungFarbverlauf2.Height
        Dim art As Integer
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            art = formen(rahmen_select.idObj).füllungFarbart
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            art = schrift(rahmen_select.idObj).füllungFarbart
        End If
        Dim color1 As Color
        Dim color2 As Color
        If art = 4 Then
            color1 = Color.Yellow
            color2 = Color.Green
        Else
            color1 = Color.Yellow
            color2 = Color.Red
        End If
        ' ForwardDiagonal runs from rec's upper-left corner to its lower-right corner, again using
        ' preview 2's size for the band.
        Dim lg As New Drawing2D.LinearGradientBrush(rec, color1, color2, Drawing2D.LinearGradientMode.ForwardDiagonal)
        e.Graphics.FillRectangle(lg, 0, 0, PictureBoxFüllungFarbverlauf1.Width, PictureBoxFüllungFarbverlauf1.Height)
        lg.Dispose()
    End Sub

End Class
