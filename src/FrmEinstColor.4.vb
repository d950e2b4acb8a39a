' Event handlers for the colour and fill settings form: they apply fill options to the selected
' frames and draw the preview boxes. Each change handler walks the rahmen array from 1 to
' ClassRahmen.count. For each selected frame it records an undo step with prg.undoAdd, then
' changes the matching formen or schrift entry, found by passing the frame id to getIndex on
' element 0. Most handlers then call füllungEinschalten on the frame, and anzeige.paint redraws
' after the loop. The Paint handlers mark the current choice by reading the frame in rahmen_select
' and indexing formen or schrift directly by its idObj.
Imports System.IO
Imports System.Drawing.Drawing2D

Partial Public Class FrmEinstColor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the preview box for gradient type 5 by filling it with a diagonal two-colour
    ''' gradient.
    ''' </summary>
    Private Sub PictureBoxFüllungFarbverlauf5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFarbverlauf5.Paint
        Dim colorverlauftyp As Integer
        Dim grect As New Rectangle
        grect.X = 0 : grect.Y = 0 : grect.Width = PictureBoxFüllungFarbverlauf2.Width : grect.Height = PictureBoxFüllungFarbverlauf2.Height
        Dim vonColor As Color, nachColor As Color

        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then _
            colorverlauftyp = formen(rahmen_select.idObj).füllungFarbart
        If rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then _
            colorverlauftyp = schrift(rahmen_select.idObj).füllungFarbart

        ' Only Form and Schrift frames set colorverlauftyp; for any other frame type it keeps 0.
        ' Yellow to green is drawn when the selected object's füllungFarbart is 5, and yellow to
        ' red in every other case.
        If colorverlauftyp = 5 Then
            vonColor = Color.Yellow
            nachColor = Color.Green
        Else
            vonColor = Color.Yellow
            nachColor = Color.Red
        End If
        ' BackwardDiagonal runs the blend from the upper-right corner (vonColor) to the lower-left
        ' (nachColor); the brush is disposed after its single fill.
        Dim hgb As Drawing2D.LinearGradientBrush
        hgb = New Drawing2D.LinearGradientBrush(grect, vonColor, nachColor, LinearGradientMode.BackwardDiagonal)
        e.Graphics.FillRectangle(hgb, 0, 0, PictureBoxFüllungFarbverlauf1.Width, PictureBoxFüllungFarbverlauf1.Height)
        hgb.Dispose()
    End Sub

    ''' <summary>
    ''' Picks a picture pattern from a grid of 48-pixel cells, two per row, numbered row by row from
    ''' 1. Example: a click at (60, 70) gives 60\48 = 1 and 70\48 = 1, so c1 = 1 + 1*2 + 1 = 4,
    ''' accepted only if prg.countMuster is at least 4.
    ''' </summary>
    Private Sub PictureBoxFüllungBildmuster_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxFüllungBildmuster.MouseDown
        Dim c1 As Integer
        If (e.X < 96) And (e.X > 0) And (e.Y > 0) Then
            c1 = Int(e.X \ 48) + Int(e.Y \ 48) * 2 + 1
        End If

        ' Outside the two-column area c1 keeps 0, which this check refuses. Pattern 0 is what
        ' choosing a pattern file stores.
        If (c1 >= 1) And (c1 <= prg.countMuster) Then
            Dim i As Integer
            ' Frames are held in rahmen from index 1 up to ClassRahmen.count.
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        ' undoAdd runs before the property is changed, so whatever it records is
                        ' taken from the unchanged object.
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(i).id)).füllungBildmuster = c1
                        ' The cached image is disposed and set to Nothing, so the bitmap built for
                        ' the previous pattern is not kept; the Nothing test comes first because
                        ' there may be no cached image.
                        If Not IsNothing(formen(formen(0).getIndex(rahmen(i).id)).image) Then
                            formen(formen(0).getIndex(rahmen(i).id)).image.Dispose()
                            formen(formen(0).getIndex(rahmen(i).id)).image = Nothing
                        End If
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).füllungBildmuster = c1
                        If Not IsNothing(schrift(schrift(0).getIndex(rahmen(i).id)).image) Then
                            schrift(schrift(0).getIndex(rahmen(i).id)).image.Dispose()
                            schrift(schrift(0).getIndex(rahmen(i).id)).image = Nothing
                        End If
                    End If
                    rahmen(i).füllungEinschalten()
                End If
            Next
        End If
        ' The display is redrawn even when c1 was refused and nothing changed.
        anzeige.paint()
        PictureBoxFüllungFüllmuster.Refresh()
    End Sub

    ''' <summary>
    ''' Sets transparency on each selected Form or Schrift object. Nothing is written while
    ''' prg.optionenSetzen is True, so checking the box from code under that flag neither changes
    ''' objects nor adds undo steps.
    ''' </summary>
    Private Sub CheckBoxTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTransparent.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(i).id)).transparent = CheckBoxTransparent.Checked
                    ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(i).id)).transparent = CheckBoxTransparent.Checked
                    End If
                    rahmen(i).füllungEinschalten()
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Only Form objects carry imageCenter; selected Schrift frames get no undo step and no change,
    ''' yet füllungEinschalten still runs for them.
    ''' </summary>
    Private Sub CheckBoxImageCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxImageCenter.CheckedChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert Then
                    If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(i).id)).imageCenter = CheckBoxImageCenter.Checked
                    End If
                    rahmen(i).füllungEinschalten()
                End If
            Next
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Lets the user choose a JPG or BMP file as the fill pattern for every selected Form and
    ''' Schrift object. The path is written only when the dialog returns OK and the file exists,
    ''' while the display is redrawn in every case, including cancel.
    ''' </summary>
    Private Sub LinkLabelFüllungMusterdatei_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFüllungMusterdatei.LinkClicked
        steuerung_rahmen = 0
        OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien
        OpenFileDialog1.Filter = "JPG/BMP-Grafik (*.jpg *.bmp)|*.jpg;*.bmp|JPG-Grafik (*.jpg)|*.jpg|BMP-Grafik (*.bmp)|*.bmp"
        ' Filter index 1 picks the first filter pair, the combined JPG/BMP entry, so both file
        ' types are listed when the dialog opens.
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.DefaultExt = "*.jpg;*.bmp"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            If File.Exists(OpenFileDialog1.FileName) Then
                formColor.TextBoxBilddatei.Text = OpenFileDialog1.FileName
                'sonstige Objekt mit der Datei versehen
                Dim i As Integer
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert Then
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(i).id)).füllungBildmusterFile = OpenFileDialog1.FileName
                            formen(formen(0).getIndex(rahmen(i).id)).füllungBildmuster = 0
                        End If
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(i).id)).füllungBildmusterFile = OpenFileDialog1.FileName
                            schrift(schrift(0).getIndex(rahmen(i).id)).füllungBildmuster = 0
                        End If
                        rahmen(i).füllungEinschalten()
                    End If
                Next
            End If
        End If
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Turns the trackbar value into a gamma factor with floating-point division by 10, e.g. a
    ''' Value of 15 gives 1.5. There is no prg.optionenSetzen check, and each Scroll event adds one
    ''' undo step per selected object, so one drag records several steps.
    ''' </summary>
    Private Sub TrackBarFüllungBildmusterhelligkeit_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarFüllungBildmusterhelligkeit.Scroll
        Dim i As Integer
        For i = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).füllungBildmusterGamma = TrackBarFüllungBildmusterhelligkeit.Value / 10
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).füllungBildmusterGamma = TrackBarFüllungBildmusterhelligkeit.Value / 10
                End If
                rahmen(i).füllungEinschalten()
            End If
        Next
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Stores the combo's SelectedIndex as dataBind on selected Form objects only; it is -1 when
    ''' the combo has no selection. Unlike the other handlers, this one does not call
    ''' füllungEinschalten.
    ''' </summary>
    Private Sub ComboBoxDatabindingImage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDatabindingImage.SelectedIndexChanged
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If rahmen(i).selektiert And rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).dataBind = ComboBoxDatabindingImage.SelectedIndex
                End If
            Next
            anzeige.paint()
        End If
    End Sub

        ''' <summary>
        ''' The two colour swatches act as a pair of option buttons. The one with a Fixed3D border
        ''' is the active slot, and the colour handlers read it to choose between füllungColor1 and
        ''' füllungColor2.
        ''' </summary>
        Private Sub PictureBoxFüllungFarbe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbe1.Click
            PictureBoxFüllungFarbe2.BorderStyle = BorderStyle.None
            PictureBoxFüllungFarbe1.BorderStyle = BorderStyle.Fixed3D
        End Sub

        Private Sub PictureBoxFüllungFarbe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFarbe2.Click
            PictureBoxFüllungFarbe1.BorderStyle = BorderStyle.None
            PictureBoxFüllungFarbe2.BorderStyle = BorderStyle.Fixed3D
        End Sub

        ''' <summary>
        ''' Applies the colour under a left click in the palette box to the active slot of each
        ''' selected object; prg.farbauswahlbox_click maps the click coordinates to that colour. If
        ''' neither swatch has the Fixed3D border, no colour changes, but füllungEinschalten still
        ''' runs for each selected frame.
        ''' </summary>
        Private Sub PictureBoxFüllungFarbwahl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxFüllungFarbwahl.MouseDown
            If e.Button = MouseButtons.Left Then
                Dim colorClick As Color = prg.farbauswahlbox_click(e.X, e.Y)
                Dim i As Integer
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert Then
                        If PictureBoxFüllungFarbe1.BorderStyle = BorderStyle.Fixed3D Then
                            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                                formen(formen(0).getIndex(rahmen(i).id)).füllungColor1 = colorClick
                                ' The swatch's BackColor is read back from the object just
                                ' changed, so it shows the stored value.
                                PictureBoxFüllungFarbe1.BackColor = formen(formen(0).getIndex(rahmen(i).id)).füllungColor1
                            End If
                            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                                schrift(schrift(0).getIndex(rahmen(i).id)).füllungColor1 = colorClick
                                PictureBoxFüllungFarbe1.BackColor = schrift(schrift(0).getIndex(rahmen(i).id)).füllungColor1
                            End If
                        ElseIf PictureBoxFüllungFarbe2.BorderStyle = BorderStyle.Fixed3D Then
                            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                                formen(formen(0).getIndex(rahmen(i).id)).füllungColor2 = colorClick
                                PictureBoxFüllungFarbe2.BackColor = formen(formen(0).getIndex(rahmen(i).id)).füllungColor2
                            End If
                            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                                schrift(schrift(0).getIndex(rahmen(i).id)).füllungColor2 = colorClick
                                PictureBoxFüllungFarbe2.BackColor = schrift(schrift(0).getIndex(rahmen(i).id)).füllungColor2
                            End If
                        End If
                        rahmen(i).füllungEinschalten()
                    End If
                Next
                anzeige.paint()
            End If
        End Sub

        ''' <summary>
        ''' Opens the full colour dialog preset with the active swatch's colour. When Farbe1 is not
        ''' active it presets Farbe2's colour, even if Farbe2 has no Fixed3D border either. On OK
        ''' the chosen colour goes to the same slot the palette handler would use.
        ''' </summary>
        Private Sub ButtonFüllungFarbemehr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFüllungFarbemehr.Click
            ColorDialog1.FullOpen = True
            If PictureBoxFüllungFarbe1.BorderStyle = BorderStyle.Fixed3D Then
                ColorDialog1.Color = PictureBoxFüllungFarbe1.BackColor
            Else
                ColorDialog1.Color = PictureBoxFüllungFarbe2.BackColor
            End If
            If ColorDialog1.ShowDialog() = DialogResult.OK Then
                Dim i As Integer
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert Then
                        If PictureBoxFüllungFarbe1.BorderStyle = BorderStyle.Fixed3D Then
                            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                                formen(formen(0).getIndex(rahmen(i).id)).füllungColor1 = ColorDialog1.Color
                                PictureBoxFüllungFarbe1.BackColor = formen(formen(0).getIndex(rahmen(i).id)).füllungColor1
                            End If
                            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                                schrift(schrift(0).getIndex(rahmen(i).id)).füllungColor1 = ColorDialog1.Color
                                PictureBoxFüllungFarbe1.BackColor = schrift(schrift(0).getIndex(rahmen(i).id)).füllungColor1
                            End If
                        ElseIf PictureBoxFüllungFarbe2.BorderStyle = BorderStyle.Fixed3D Then
                            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                                prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                                formen(formen(0).getIndex(rahmen(i).id)).füllungColor2 = ColorDialog1.Color
                                PictureBoxFüllungFarbe2.BackColor = formen(formen(0).getIndex(rahmen(i).id)).füllungColor2
                            End If
                            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                                prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                                schrift(schrift(0).getIndex(rahmen(i).id)).füllungColor2 = ColorDialog1.Color
                                PictureBoxFüllungFarbe2.BackColor = schrift(schrift(0).getIndex(rahmen(i).id)).füllungColor2
                            End If
                        End If
                        rahmen(i).füllungEinschalten()
                    End If
                Next
                anzeige.paint()
            End If
        End Sub

        ''' <summary>
        ''' Picks a hatch style from 16-pixel cells counted seven per row. Example: a click at (40,
        ''' 20) gives 40\16 = 2 and 20\16 = 1, so f5 = 2 + 1*7 = 9. Choosing a style also sets
        ''' füllungSichtbar to True on the object.
        ''' </summary>
        Private Sub PictureBoxFüllungFüllmuster_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxFüllungFüllmuster.MouseDown
            Dim f5 As Integer = -1
            If (e.X < 160) And (e.X > 0) And (e.Y > 0) Then
                f5 = Int(e.X \ 16) + Int(e.Y \ 16) * 7
            End If
            ' Styles 0 to 52 are drawn; a click outside the area keeps f5 at -1.
            If (f5 >= 0) And (f5 <= 52) Then
                Dim i As Integer
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert Then
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(i).id)).füllungHatchmuster = f5
                            formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = True
                        ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(i).id)).füllungHatchmuster = f5
                            schrift(schrift(0).getIndex(rahmen(i).id)).füllungSichtbar = True
                        End If
                        rahmen(i).füllungEinschalten()
                    End If
                Next
            End If
            ' Redraw and refresh run even for a refused click; the refresh repaints the swatches,
            ' so the newly stored style shows in green.
            anzeige.paint()
            PictureBoxFüllungFüllmuster.Refresh()
        End Sub

        Private Sub PictureBoxFüllungFüllmuster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFüllungFüllmuster.Click
        End Sub

        ''' <summary>
        ''' Draws hatch styles 0 to 52 as 16-pixel swatches from left to right, starting a new row
        ''' when the next cell would pass the box's width. The style stored on the frame in
        ''' rahmen_select is drawn green on light green, the others red on yellow. Any frame type
        ''' other than Form is looked up in schrift.
        ''' </summary>
        Private Sub PictureBoxFüllungFüllmuster_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllungFüllmuster.Paint
            Dim rect9 As Rectangle
            Dim size8 As Integer = 16
            rect9.X = 0 : rect9.Y = 0 : rect9.Width = size8 : rect9.Height = size8
            Dim sbGrau As New SolidBrush(Color.LightGray)

            Dim i As Integer
            Dim c1, c2 As Color
            For i = 0 To 52
                If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
                    If formen(rahmen_select.idObj).füllungHatchmuster = i Then
                        c1 = Color.LightGreen : c2 = Color.Green
                    Else
                        c1 = Color.Yellow : c2 = Color.Red
                    End If
                Else
                    If schrift(rahmen_select.idObj).füllungHatchmuster = i Then
                        c1 = Color.LightGreen : c2 = Color.Green
                    Else
                        c1 = Color.Yellow : c2 = Color.Red
                    End If
                End If
                ' The Integer i is converted to the HatchStyle of the same value; one brush is
                ' created and disposed per swatch.
                Dim hgb As HatchBrush = New HatchBrush(i, c1, c2)
                ' The light-grey square, offset by 4 pixels, is drawn first and the pattern,
                ' offset by 2, goes over it. Both are 12 pixels square, so a 2-pixel grey edge
                ' stays visible at the right and bottom as a shadow.
                e.Graphics.FillRectangle(sbGrau, rect9.X + 4, rect9.Y + 4, rect9.Width - 4, rect9.Height - 4)
                e.Graphics.FillRectangle(hgb, rect9.X + 2, rect9.Y + 2, rect9.Width - 4, rect9.Height - 4)
                rect9.X = rect9.X + size8
                ' Example: in a box 112 pixels wide, seven cells fit per row. After the seventh, X
                ' is 112 and 112 + 16 = 128 exceeds the width, so the eighth cell starts the next
                ' row.
                If (rect9.X + rect9.Width) > PictureBoxFüllungFüllmuster.Width Then
                    rect9.X = 0
                    rect9.Y = rect9.Y + size8
                End If
                hgb.Dispose()
            Next
            sbGrau.Dispose()
        End Sub

        ''' <summary>
        ''' Works like the transparency handler, but writes stretch to the selected Form and Schrift
        ''' objects.
        ''' </summary>
        Private Sub CheckBoxStretch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxStretch.CheckedChanged
            If Not prg.optionenSetzen Then
                Dim i As Integer
                For i = 1 To ClassRahmen.count
                    If rahmen(i).selektiert Then
                        If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(i).id)).stretch = CheckBoxStretch.Checked
                        ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(i).id)).stretch = CheckBoxStretch.Checked
                        End If
                        rahmen(i).füllungEinschalten()
                    End If
                Next
                anzeige.paint()
            End If
        End Sub

        ''' <summary>
        ''' Runs the main form's MenuItemGrafikpaket through PerformClick, which raises its Click
        ''' event as if the user had chosen it.
        ''' </summary>
        Private Sub LinkLabelGrafikerweiterungladne_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelGrafikerweiterungladne.LinkClicked
            formmain.MenuItemGrafikpaket.PerformClick()
        End Sub

    End Class
