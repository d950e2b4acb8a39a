' Lets the user change the border settings of the selected drawing objects and shows the current
' choice in small preview boxes: line on or off, line style, thickness and colouring kind. Each
' change handler walks rahmen from 1 to ClassRahmen.count and acts only on entries whose
' selektiert flag is set. For each one it finds the matching object in formen or schrift by
' passing the frame's id to getIndex on element 0, writes an undo record with prg.undoAdd, and
' then sets the property on that object. After the loop, anzeige.paint() redraws the document. The
' Paint handlers instead read the single object named by rahmen_select, indexing formen or schrift
' directly with its idObj, so the previews show that object rather than the whole selection.
' Choosing a colouring kind also switches which colour, fill-pattern and picture-pattern controls
' are visible, and refreshes the eight kind previews so their highlight follows the new value.
Partial Public Class FrmEinstRahmen
    Inherits System.Windows.Forms.Form

    Private Sub FrmEinstRahmen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ' Schaltet die Rahmenlinie ein oder aus
    Private Sub CheckBoxLinie_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLinie.CheckedChanged
        ' Works only while prg.optionenSetzen is False; when it is True, a checkbox change alters
        ' no object, writes no undo record and causes no repaint.
        If prg.optionenSetzen = False Then
            ' The loop starts at 1, so rahmen(0) is never changed here; if ClassRahmen.count is 0
            ' the body does not run and only the repaint follows.
            For i As Integer = 1 To ClassRahmen.count
                ' Linie nur für selektierte Rahmen verändern
                If rahmen(i).selektiert Then
                    ' Only Form and Schrift frames are handled; a selected frame of any other type
                    ' is passed over without an undo record.
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        ' Daten für UNDO schreiben
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                        ' formen(0).getIndex turns the frame's id into the position of the shape
                        ' in formen, so the flag is set on the object the frame belongs to, not at
                        ' index i.
                        formen(formen(0).getIndex(rahmen(i).id)).rahmenSichtbar = CheckBoxLinie.Checked
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        ' Daten für UNDO schreiben
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                        ' Same lookup for text objects: schrift(0).getIndex maps the frame id to
                        ' its index in schrift.
                        schrift(schrift(0).getIndex(rahmen(i).id)).rahmenSichtbar = CheckBoxLinie.Checked
                    End If
                End If
            Next i
            ' One repaint after the loop covers all selected frames, rather than one per object.
            anzeige.paint()
        End If
    End Sub

    ' Einstellung der Linienart
    Private Sub PictureBoxLinienart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxLinienart.Click
        ' A fresh line-style dialog is created on each click and disposed after it closes.
        Dim FrmRahmLinienarten As New FrmLinienarten

        ' The dialog's left edge is put 2 pixels left of the preview box's left edge on screen;
        ' PointToScreen converts the box's client origin to screen coordinates.
        FrmRahmLinienarten.Left = formRahmen.PictureBoxLinienart.PointToScreen(New Point(0, 0)).X - 2
        ' Its top is put 2 pixels below the box's bottom, since (0, Height) is the bottom-left
        ' corner in client coordinates; if that corner lies at screen y 400, Top becomes 402.
        FrmRahmLinienarten.Top = formRahmen.PictureBoxLinienart.PointToScreen(New Point(0, PictureBoxLinienart.Height)).Y + 2

        ' ShowDialog blocks until the dialog closes, so the lines after it run only once the user
        ' is done with it.
        FrmRahmLinienarten.ShowDialog()
        FrmRahmLinienarten.Dispose()

        ' After the dialog returns, rahmen(0).optionen() is called and the display repainted; this
        ' handler itself changes no object and writes no undo record.
        rahmen(0).optionen()
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' Draws a 3-pixel black sample line in the style of the object named by rahmen_select.
    ''' </summary>
    Private Sub PictureBoxLinienart_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxLinienart.Paint
        Dim Pen As New Pen(Color.Black)

        ' If rahmen_select is neither a Form nor a Schrift frame, DashStyle keeps the Pen's
        ' default, which is Solid.
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            ' idObj is used directly as the index into formen, with no getIndex lookup, unlike the
            ' change handlers.
            Pen.DashStyle = formen(rahmen_select.idObj).rahmenLinienart
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            Pen.DashStyle = schrift(rahmen_select.idObj).rahmenLinienart
        End If

        Pen.Width = 3
        ' The line runs at y 10 from x 10 to 10 pixels short of the right edge; in a box 120
        ' pixels wide it spans x 10 to 110.
        e.Graphics.DrawLine(Pen, 10, 10, formRahmen.PictureBoxLinienart.Width - 10, 10)
        Pen.Dispose()
    End Sub

    ' Ändert die Rahmendicke
    Private Sub NumericUpDownFormRahmenStärke_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFormRahmenStärke.ValueChanged
        ' Acts only while the NumericUpDown has focus, so Value changes made while it is
        ' unfocused, for instance from code, alter nothing and record no undo entry.
        If NumericUpDownFormRahmenStärke.Focused Then
            For i As Integer = 1 To ClassRahmen.count
                ' Dicke nur für selektierte Rahmen verändern
                If rahmen(i).selektiert Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        ' Daten für UNDO schreiben
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                        ' Every selected frame gets the same thickness straight from the control's
                        ' Value, each with its own undo record written just before.
                        formen(formen(0).getIndex(rahmen(i).id)).rahmenStärke = NumericUpDownFormRahmenStärke.Value
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        ' Daten für UNDO schreiben
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                        schrift(schrift(0).getIndex(rahmen(i).id)).rahmenStärke = NumericUpDownFormRahmenStärke.Value
                    End If
                    ' rahmenEinschalten runs for every selected frame after the thickness is set,
                    ' including one whose type matched neither branch.
                    rahmen(i).rahmenEinschalten()

                End If
            Next i
            anzeige.paint()
        End If
    End Sub

    ' Verändert die Farbverläufe
    Private Sub PictureBoxFarbverlauf1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFarbverlauf1.Click
        ' A click sets colouring kind 1 on every selected Form or Schrift frame; the eight
        ' Farbverlauf click handlers differ only in the number stored and in which option controls
        ' they show or refresh.
        For i As Integer = 1 To ClassRahmen.count
            ' Farbe nur für selektierte Rahmen verändern
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                    ' Kind 1 is the value that PictureBoxFarbverlauf1_Paint highlights in solid
                    ' green.
                    formen(formen(0).getIndex(rahmen(i).id)).rahmenFarbart = 1
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenFarbart = 1
                End If
                ' Called once per selected frame, after its kind has been set.
                rahmen(i).rahmenEinschalten()
            End If
        Next i
        ' optionen_rahmenfärbung is set to the chosen kind even when no frame is selected, so it
        ' can differ from the objects' own rahmenFarbart.
        optionen_rahmenfärbung = 1

        GroupBoxBildmuster.Visible = False

        ' Kind 1 hides the second colour box and gives the first a 3D border; kinds 2 to 6 and 8
        ' make the second box visible again, and kind 7 hides it too.
        PictureBoxRahmenFarbe2.Visible = False
        PictureBoxRahmenFarbe1.BorderStyle = BorderStyle.Fixed3D
        GroupBoxFüllmuster.Visible = False
        GroupBoxBildmuster.Visible = False
        GroupBoxFarbwahl.Visible = True

        ' Refreshing all eight previews re-runs their Paint handlers; for boxes 1 to 5 these
        ' compare the box's number with the rahmenFarbart of the rahmen_select object, so green
        ' moves to the new kind when that object was among those changed.
        PictureBoxFarbverlauf1.Refresh()
        PictureBoxFarbverlauf2.Refresh()
        PictureBoxFarbverlauf3.Refresh()
        PictureBoxFarbverlauf4.Refresh()
        PictureBoxFarbverlauf5.Refresh()
        PictureBoxFarbverlauf6.Refresh()
        PictureBoxFarbverlauf7.Refresh()
        PictureBoxFarbverlauf8.Refresh()
        ' Repaints the document so the new colouring shows on the changed objects.
        anzeige.paint()
    End Sub
    Private Sub PictureBoxFarbverlauf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFarbverlauf2.Click
        For i As Integer = 1 To ClassRahmen.count
            ' Farbe nur für selektierte Rahmen verändern
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                    ' Kind 2 matches the horizontal gradient preview in PictureBoxFarbverlauf2.
                    formen(formen(0).getIndex(rahmen(i).id)).rahmenFarbart = 2
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenFarbart = 2
                End If
                rahmen(i).rahmenEinschalten()
            End If
        Next i
        optionen_rahmenfärbung = 2

        GroupBoxBildmuster.Visible = False

        ' Kind 2 shows the second colour box and the colour-choice group, and hides both pattern
        ' groups.
        PictureBoxRahmenFarbe2.Visible = True
        GroupBoxFüllmuster.Visible = False
        GroupBoxBildmuster.Visible = False
        GroupBoxFarbwahl.Visible = True

        PictureBoxFarbverlauf1.Refresh()
        PictureBoxFarbverlauf2.Refresh()
        PictureBoxFarbverlauf3.Refresh()
        PictureBoxFarbverlauf4.Refresh()
        PictureBoxFarbverlauf5.Refresh()
        PictureBoxFarbverlauf6.Refresh()
        PictureBoxFarbverlauf7.Refresh()
        PictureBoxFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    Private Sub PictureBoxFarbverlauf3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFarbverlauf3.Click
        For i As Integer = 1 To ClassRahmen.count
            ' Farbe nur für selektierte Rahmen verändern
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                    ' Kind 3 matches the vertical gradient preview.
                    formen(formen(0).getIndex(rahmen(i).id)).rahmenFarbart = 3
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenFarbart = 3
                End If
                rahmen(i).rahmenEinschalten()
            End If
        Next i
        optionen_rahmenfärbung = 3

        GroupBoxBildmuster.Visible = False

        PictureBoxRahmenFarbe2.Visible = True
        GroupBoxFüllmuster.Visible = False
        GroupBoxBildmuster.Visible = False
        GroupBoxFarbwahl.Visible = True

        PictureBoxFarbverlauf1.Refresh()
        PictureBoxFarbverlauf2.Refresh()
        PictureBoxFarbverlauf3.Refresh()
        PictureBoxFarbverlauf4.Refresh()
        PictureBoxFarbverlauf5.Refresh()
        PictureBoxFarbverlauf6.Refresh()
        PictureBoxFarbverlauf7.Refresh()
        PictureBoxFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    Private Sub PictureBoxFarbverlauf4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFarbverlauf4.Click
        For i As Integer = 1 To ClassRahmen.count
            ' Farbe nur für selektierte Rahmen verändern
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                    ' Kind 4 matches the forward-diagonal gradient preview.
                    formen(formen(0).getIndex(rahmen(i).id)).rahmenFarbart = 4
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenFarbart = 4
                End If
                rahmen(i).rahmenEinschalten()
            End If
        Next i
        optionen_rahmenfärbung = 4

        PictureBoxRahmenFarbe2.Visible = True
        GroupBoxBildmuster.Visible = False
        GroupBoxFüllmuster.Visible = False
        GroupBoxBildmuster.Visible = False
        GroupBoxFarbwahl.Visible = True

        PictureBoxFarbverlauf1.Refresh()
        PictureBoxFarbverlauf2.Refresh()
        PictureBoxFarbverlauf3.Refresh()
        PictureBoxFarbverlauf4.Refresh()
        PictureBoxFarbverlauf5.Refresh()
        PictureBoxFarbverlauf6.Refresh()
        PictureBoxFarbverlauf7.Refresh()
        PictureBoxFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    Private Sub PictureBoxFarbverlauf5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFarbverlauf5.Click
        For i As Integer = 1 To ClassRahmen.count
            ' Farbe nur für selektierte Rahmen verändern
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                    ' Kind 5 matches the backward-diagonal gradient preview.
                    formen(formen(0).getIndex(rahmen(i).id)).rahmenFarbart = 5
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenFarbart = 5
                End If
                rahmen(i).rahmenEinschalten()
            End If
        Next i
        optionen_rahmenfärbung = 5

        PictureBoxRahmenFarbe2.Visible = True
        GroupBoxBildmuster.Visible = False
        GroupBoxFüllmuster.Visible = False
        GroupBoxBildmuster.Visible = False
        GroupBoxFarbwahl.Visible = True

        PictureBoxFarbverlauf1.Refresh()
        PictureBoxFarbverlauf2.Refresh()
        PictureBoxFarbverlauf3.Refresh()
        PictureBoxFarbverlauf4.Refresh()
        PictureBoxFarbverlauf5.Refresh()
        PictureBoxFarbverlauf6.Refresh()
        PictureBoxFarbverlauf7.Refresh()
        PictureBoxFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    Private Sub PictureBoxFarbverlauf6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFarbverlauf6.Click
        For i As Integer = 1 To ClassRahmen.count
            ' Farbe nur für selektierte Rahmen verändern
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                    formen(formen(0).getIndex(rahmen(i).id)).rahmenFarbart = 6
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenFarbart = 6
                End If
                rahmen(i).rahmenEinschalten()
            End If
        Next i
        optionen_rahmenfärbung = 6

        PictureBoxRahmenFarbe2.Visible = True
        ' Kind 6 is the only kind that makes GroupBoxFüllmuster visible, alongside the
        ' colour-choice group.
        GroupBoxFüllmuster.Visible = True
        GroupBoxBildmuster.Visible = False
        GroupBoxBildmuster.Visible = False
        GroupBoxFarbwahl.Visible = True

        PictureBoxFarbverlauf1.Refresh()
        PictureBoxFarbverlauf2.Refresh()
        PictureBoxFarbverlauf3.Refresh()
        PictureBoxFarbverlauf4.Refresh()
        PictureBoxFarbverlauf5.Refresh()
        PictureBoxFarbverlauf6.Refresh()
        PictureBoxFarbverlauf7.Refresh()
        PictureBoxFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    Private Sub PictureBoxFarbverlauf7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFarbverlauf7.Click
        For i As Integer = 1 To ClassRahmen.count
            ' Farbe nur für selektierte Rahmen verändern
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                    formen(formen(0).getIndex(rahmen(i).id)).rahmenFarbart = 7
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenFarbart = 7
                End If
                rahmen(i).rahmenEinschalten()
            End If
        Next i
        optionen_rahmenfärbung = 7

        ' Kind 7 swaps the colour controls for the picture-pattern group: the second colour box
        ' and GroupBoxFarbwahl are hidden and GroupBoxBildmuster is shown.
        PictureBoxRahmenFarbe2.Visible = False
        GroupBoxFüllmuster.Visible = False
        GroupBoxBildmuster.Visible = True
        GroupBoxFarbwahl.Visible = False

        PictureBoxFarbverlauf1.Refresh()
        PictureBoxFarbverlauf2.Refresh()
        PictureBoxFarbverlauf3.Refresh()
        PictureBoxFarbverlauf4.Refresh()
        PictureBoxFarbverlauf5.Refresh()
        PictureBoxFarbverlauf6.Refresh()
        PictureBoxFarbverlauf7.Refresh()
        PictureBoxFarbverlauf8.Refresh()
        ' PictureBoxBildmuster is refreshed only by this handler, so its preview is redrawn as the
        ' picture-pattern group becomes visible.
        PictureBoxBildmuster.Refresh()
        anzeige.paint()
    End Sub
    Private Sub PictureBoxFarbverlauf8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFarbverlauf8.Click
        For i As Integer = 1 To ClassRahmen.count
            ' Farbe nur für selektierte Rahmen verändern
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)

                    formen(formen(0).getIndex(rahmen(i).id)).rahmenFarbart = 8
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    ' Daten für UNDO schreiben
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)

                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenFarbart = 8
                End If
                rahmen(i).rahmenEinschalten()
            End If
        Next i
        optionen_rahmenfärbung = 8

        ' Kind 8 shows the same controls as kinds 2 to 5.
        PictureBoxRahmenFarbe2.Visible = True
        GroupBoxFüllmuster.Visible = False
        GroupBoxBildmuster.Visible = False
        GroupBoxFarbwahl.Visible = True

        PictureBoxFarbverlauf1.Refresh()
        PictureBoxFarbverlauf2.Refresh()
        PictureBoxFarbverlauf3.Refresh()
        PictureBoxFarbverlauf4.Refresh()
        PictureBoxFarbverlauf5.Refresh()
        PictureBoxFarbverlauf6.Refresh()
        PictureBoxFarbverlauf7.Refresh()
        PictureBoxFarbverlauf8.Refresh()
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' Fills the whole box green when the rahmen_select object has kind 1, otherwise red.
    ''' </summary>
    Private Sub PictureBoxFarbverlauf1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFarbverlauf1.Paint
        Dim Farbe1 As Color
        ' If rahmen_select is neither Form nor Schrift, Farbe1 keeps the default Color value and
        ' the brush is built from that.
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj).rahmenFarbart = 1 Then
                Farbe1 = Color.Green
            Else
                Farbe1 = Color.Red
            End If
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            If schrift(rahmen_select.idObj).rahmenFarbart = 1 Then
                Farbe1 = Color.Green
            Else
                Farbe1 = Color.Red
            End If
        End If

        ' Using disposes the brush at End Using, also if FillRectangle throws.
        Using br As New SolidBrush(Farbe1)
            e.Graphics.FillRectangle(br, 0, 0, PictureBoxFarbverlauf1.Width, PictureBoxFarbverlauf1.Height)
        End Using
    End Sub
    ''' <summary>
    ''' Preview for kind 2: a gradient from yellow to green when the rahmen_select object has kind
    ''' 2, or to red otherwise.
    ''' </summary>
    Private Sub PictureBoxFarbverlauf2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFarbverlauf2.Paint
        Dim b As Drawing2D.LinearGradientBrush
        Dim Farbe1 As Color
        Dim Farbe2 As Color
        Dim rec As Rectangle

        ' rec is the area the gradient spans; in this and the next three Paint handlers it is
        ' sized from PictureBoxFarbverlauf2.
        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFarbverlauf2.Width
        rec.Height = PictureBoxFarbverlauf2.Height

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj).rahmenFarbart = 2 Then
                Farbe1 = Color.Yellow
                Farbe2 = Color.Green
            Else
                Farbe1 = Color.Yellow
                Farbe2 = Color.Red
            End If
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            If schrift(rahmen_select.idObj).rahmenFarbart = 2 Then
                Farbe1 = Color.Yellow
                Farbe2 = Color.Green
            Else
                Farbe1 = Color.Yellow
                Farbe2 = Color.Red
            End If
        End If

        ' Horizontal mode runs the colours from rec's left edge (Farbe1) to its right edge
        ' (Farbe2).
        b = New Drawing2D.LinearGradientBrush(rec, Farbe1, Farbe2, Drawing2D.LinearGradientMode.Horizontal)

        e.Graphics.FillRectangle(b, 0, 0, PictureBoxFarbverlauf1.Width, PictureBoxFarbverlauf1.Height)
        ' Releases the GDI+ brush once the fill is done.
        b.Dispose()
    End Sub
    Private Sub PictureBoxFarbverlauf3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFarbverlauf3.Paint
        Dim b As Drawing2D.LinearGradientBrush
        Dim Farbe1 As Color
        Dim Farbe2 As Color
        Dim rec As Rectangle

        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFarbverlauf2.Width
        rec.Height = PictureBoxFarbverlauf2.Height

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj).rahmenFarbart = 3 Then
                Farbe1 = Color.Yellow
                Farbe2 = Color.Green
            Else
                Farbe1 = Color.Yellow
                Farbe2 = Color.Red
            End If
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            If schrift(rahmen_select.idObj).rahmenFarbart = 3 Then
                Farbe1 = Color.Yellow
                Farbe2 = Color.Green
            Else
                Farbe1 = Color.Yellow
                Farbe2 = Color.Red
            End If
        End If

        ' Vertical mode puts Farbe1 at the top of rec and Farbe2 at the bottom; the box ends in
        ' green when the rahmen_select object has kind 3.
        b = New Drawing2D.LinearGradientBrush(rec, Farbe1, Farbe2, Drawing2D.LinearGradientMode.Vertical)

        e.Graphics.FillRectangle(b, 0, 0, PictureBoxFarbverlauf1.Width, PictureBoxFarbverlauf1.Height)
        b.Dispose()
    End Sub
    Private Sub PictureBoxFarbverlauf4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFarbverlauf4.Paint
        Dim b As Drawing2D.LinearGradientBrush
        Dim Farbe1 As Color
        Dim Farbe2 As Color
        Dim rec As Rectangle

        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFarbverlauf2.Width
        rec.Height = PictureBoxFarbverlauf2.Height

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj).rahmenFarbart = 4 Then
                Farbe1 = Color.Yellow
                Farbe2 = Color.Green
            Else
                Farbe1 = Color.Yellow
                Farbe2 = Color.Red
            End If
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            If schrift(rahmen_select.idObj).rahmenFarbart = 4 Then
                Farbe1 = Color.Yellow
                Farbe2 = Color.Green
            Else
                Farbe1 = Color.Yellow
                Farbe2 = Color.Red
            End If
        End If

        ' ForwardDiagonal runs from the upper-left corner (Farbe1) to the lower-right (Farbe2);
        ' green marks kind 4.
        b = New Drawing2D.LinearGradientBrush(rec, Farbe1, Farbe2, Drawing2D.LinearGradientMode.ForwardDiagonal)

        e.Graphics.FillRectangle(b, 0, 0, PictureBoxFarbverlauf1.Width, PictureBoxFarbverlauf1.Height)
        b.Dispose()
    End Sub
    Private Sub PictureBoxFarbverlauf5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFarbverlauf5.Paint
        Dim b As Drawing2D.LinearGradientBrush
        Dim Farbe1 As Color
        Dim Farbe2 As Color
        Dim rec As Rectangle

        rec.X = 0
        rec.Y = 0
        rec.Width = PictureBoxFarbverlauf2.Width
        rec.Height = PictureBoxFarbverlauf2.Height

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
            If formen(rahmen_select.idObj).rahmenFarbart = 5 Then
                Farbe1 = Color.Yellow
                Farbe2 = Color.Green
            Else
                Farbe1 = Color.Yellow
                Farbe2 = Color.Red
            End If
        ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
            If schrift(rahmen_select.idObj).rahmenFarbart = 5 Then
                Farbe1 = Color.Yellow
                Farbe2 = Color.Green
            Else
                Farbe1 = Color.Yellow
                Farbe2 = Color.Red
            End If
        End If

        ' BackwardDiagonal runs from the upper-right corner (Farbe1) to the lower-left (Farbe2);
        ' green marks kind 5.
        b = New Drawing2D.LinearGradientBrush(rec, Farbe1, Farbe2, Drawing2D.LinearGradientMode.BackwardDiagonal)

        e.Graphics.FillRectangle(b, 0, 0, PictureBoxFarbverlauf1.Width, PictureBoxFarbverlauf1.Height)
        b.Dispose()
    End Sub
End Class
