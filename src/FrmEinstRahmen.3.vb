' Handlers for the frame settings form. Paint handlers draw preview swatches for fill kinds 6, 7
' and 8 and for the hatch patterns. A swatch shows green when it matches the setting of the object
' in rahmen_select, and red otherwise. Input handlers write a color, image pattern, hatch pattern,
' transparency, stretch, image file or brightness into every selected entry of rahmen, from 1 to
' ClassRahmen.count. Each value goes to the matching formen or schrift object, found through
' getIndex on element 0. Each change first calls prg.undoAdd, most then call rahmenEinschalten on
' the frame, and anzeige.paint redraws once after the loop.
#Region " Imports "

Imports System.Data.OleDb
Imports System.IO
Imports System.IO.Path
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Web.HttpUtility
Imports System.Drawing.Printing

#End Region
Partial Public Class FrmEinstRahmen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Previews fill kind 8 as a path gradient with a yellow center. The border is green when the
    ''' selected object's rahmenFarbart is 8, and red otherwise. If rahmen_select.typ is neither
    ''' Form nor Schrift, both colors keep their default Color value.
    ''' </summary>
    Private Sub PictureBoxFarbverlauf8_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFarbverlauf8.Paint

            Dim DrawingPath As New GraphicsPath

            Dim rFull As Rectangle
            Dim LinearColor2 As Color
            Dim LinearColor3 As Color

            rFull.X = 0
            rFull.Y = 0
            ' The path size comes from PictureBoxFarbverlauf2, but the fill below covers
            ' PictureBoxFarbverlauf1's size, so these boxes are expected to be the same size.
            rFull.Width = PictureBoxFarbverlauf2.Width
            rFull.Height = PictureBoxFarbverlauf2.Height

            ' The gradient path is 4 pixels narrower and shorter than the box: for a 40x30 box it
            ' spans 0..36 by 0..26.
            rFull.Width = rFull.Width - 4
            rFull.Height = rFull.Height - 4

            ' Previews index formen and schrift directly with rahmen_select.idObj, while the edit
            ' handlers convert a frame id through getIndex.
            If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
                If formen(rahmen_select.idObj).rahmenFarbart = 8 Then
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Green
                Else
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Red
                End If
            ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
                If schrift(rahmen_select.idObj).rahmenFarbart = 8 Then
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Green
                Else
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Red
                End If
            End If


            DrawingPath.AddRectangle(rFull)

            ' With a single surround color, the brush blends from CenterColor at the path center
            ' to that color along the whole rectangle edge.
            Dim myPathGradientBrush As New PathGradientBrush(DrawingPath)
            myPathGradientBrush.CenterColor = LinearColor2
            myPathGradientBrush.SurroundColors = New Color() {LinearColor3}


            e.Graphics.FillRectangle(myPathGradientBrush, 0, 0, PictureBoxFarbverlauf1.Width, PictureBoxFarbverlauf1.Height)
            ' Brush and path are created on every paint, so both are disposed here to release
            ' their GDI+ handles.
            myPathGradientBrush.Dispose()
            DrawingPath.Dispose()

    End Sub


    ''' <summary>
    ''' Previews fill kind 6 as a ForwardDiagonal hatch with yellow lines. The background is green
    ''' when rahmenFarbart is 6, and red otherwise.
    ''' </summary>
    Private Sub PictureBoxFarbverlauf6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFarbverlauf6.Paint

            Dim rFull As Rectangle
            Dim LinearColor2 As Color
            Dim LinearColor3 As Color

            rFull.X = 0
            rFull.Y = 0
            rFull.Width = PictureBoxFarbverlauf2.Width
            rFull.Height = PictureBoxFarbverlauf2.Height

            If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
                If formen(rahmen_select.idObj).rahmenFarbart = 6 Then
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Green
                Else
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Red
                End If
            ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
                If schrift(rahmen_select.idObj).rahmenFarbart = 6 Then
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Green
                Else
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Red
                End If
            End If



            ' HatchBrush takes the foreground (line) color first, then the background color.
            Dim myPathGradientBrush As New HatchBrush(HatchStyle.ForwardDiagonal, LinearColor2, LinearColor3)

            ' Fills the whole area of PictureBoxFarbverlauf1 regardless of rFull.
            e.Graphics.FillRectangle(myPathGradientBrush, 0, 0, PictureBoxFarbverlauf1.Width, PictureBoxFarbverlauf1.Height)
            myPathGradientBrush.Dispose()

    End Sub


    ''' <summary>
    ''' Previews fill kind 7 as a plain color: instead of drawing, it sets the box's own BackColor
    ''' to green when rahmenFarbart is 7 and to red otherwise.
    ''' </summary>
    Private Sub PictureBoxFarbverlauf7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFarbverlauf7.Paint


            Dim LinearColor2 As Color
            Dim LinearColor3 As Color
            Dim rFull As Rectangle


            rFull.X = 0
            rFull.Y = 0
            rFull.Width = PictureBoxFarbverlauf2.Width
            rFull.Height = PictureBoxFarbverlauf2.Height

            If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
                If formen(rahmen_select.idObj).rahmenFarbart = 7 Then
                    PictureBoxFarbverlauf7.BackColor = Color.Green
                Else
                    PictureBoxFarbverlauf7.BackColor = Color.Red
                End If
            ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
                If schrift(rahmen_select.idObj).rahmenFarbart = 7 Then
                    PictureBoxFarbverlauf7.BackColor = Color.Green
                Else
                    PictureBoxFarbverlauf7.BackColor = Color.Red
                End If
            End If
    End Sub

    ''' <summary>
    ''' The two color boxes act as a radio pair: the one with the Fixed3D border is the active slot
    ''' that later color picks write into (rahmenColor1 or rahmenColor2).
    ''' </summary>
    Private Sub PictureBoxRahmenFarbe2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxRahmenFarbe2.Click
        PictureBoxRahmenFarbe1.BorderStyle = BorderStyle.None
        PictureBoxRahmenFarbe2.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub PictureBoxRahmenFarbe1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxRahmenFarbe1.Click
        PictureBoxRahmenFarbe2.BorderStyle = BorderStyle.None
        PictureBoxRahmenFarbe1.BorderStyle = BorderStyle.Fixed3D
    End Sub


    ''' <summary>
    ''' On a left click, reads the color under the cursor from the palette through
    ''' prg.farbauswahlbox_click. It then stores that color in the active slot of every selected
    ''' frame.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Dim farbcode As Color
        ' Other mouse buttons are ignored, so nothing changes and nothing is redrawn.
        If CInt(e.Button) = MouseButtons.Left Then
            farbcode = prg.farbauswahlbox_click(e.X, e.Y)
            For for_schleife As Integer = 1 To ClassRahmen.count
                If rahmen(for_schleife).selektiert = True Then
                    ' If neither slot box has the Fixed3D border, no color is written, but
                    ' rahmenEinschalten still runs for the frame.
                    If PictureBoxRahmenFarbe1.BorderStyle = BorderStyle.Fixed3D Then
                        If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                            ' undoAdd is called before the assignment, once for each changed
                            ' object, with the frame id and zeros for the two other arguments.
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                            ' formen(0).getIndex turns the frame's id into the array position of
                            ' its object; element 0 serves only as the object that performs the
                            ' lookup.
                            formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenColor1 = farbcode
                            ' The slot box shows the stored color; with several frames selected it
                            ' ends with the last one's value, which is the same color for all of
                            ' them.
                            PictureBoxRahmenFarbe1.BackColor = formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenColor1
                        ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenColor1 = farbcode
                            PictureBoxRahmenFarbe1.BackColor = schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenColor1
                        End If
                    ElseIf PictureBoxRahmenFarbe2.BorderStyle = BorderStyle.Fixed3D Then
                        If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenColor2 = farbcode
                            PictureBoxRahmenFarbe2.BackColor = formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenColor2
                        ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenColor2 = farbcode
                            PictureBoxRahmenFarbe2.BackColor = schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenColor2
                        End If
                    End If
                    rahmen(for_schleife).rahmenEinschalten()
                End If
            Next for_schleife
            ' Redraws the display once after all selected frames are updated, not once per frame.
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Opens the full color dialog preset to the active slot's current color. If the result is OK,
    ''' the dialog's color goes into that slot on every selected frame. On cancel nothing changes
    ''' and no redraw happens.
    ''' </summary>
    Private Sub ButtonRahmenColorMehr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRahmenColorMehr.Click
        ' FullOpen shows the custom color section right away.
        formmain.ColorDialog1.FullOpen = True
        If PictureBoxRahmenFarbe1.BorderStyle = BorderStyle.Fixed3D Then
            formmain.ColorDialog1.Color = PictureBoxRahmenFarbe1.BackColor
        Else
            formmain.ColorDialog1.Color = PictureBoxRahmenFarbe2.BackColor
        End If
        Dim farbcode As Color
        If formmain.ColorDialog1.ShowDialog() = DialogResult.OK Then
            For for_schleife As Integer = 1 To ClassRahmen.count
                If rahmen(for_schleife).selektiert = True Then
                    ' The slot test is repeated for every frame, just as in the palette click
                    ' handler.
                    If PictureBoxRahmenFarbe1.BorderStyle = BorderStyle.Fixed3D Then
                        If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenColor1 = formmain.ColorDialog1.Color
                            PictureBoxRahmenFarbe1.BackColor = formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenColor1
                        ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenColor1 = formmain.ColorDialog1.Color
                            PictureBoxRahmenFarbe1.BackColor = schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenColor1
                        End If
                    ElseIf PictureBoxRahmenFarbe2.BorderStyle = BorderStyle.Fixed3D Then
                        If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenColor2 = formmain.ColorDialog1.Color
                            PictureBoxRahmenFarbe2.BackColor = formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenColor2
                        ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenColor2 = formmain.ColorDialog1.Color
                            PictureBoxRahmenFarbe2.BackColor = schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenColor2
                        End If
                    End If
                    ' Called for each selected frame after its color has been stored.
                    rahmen(for_schleife).rahmenEinschalten()
                End If
            Next for_schleife
            anzeige.paint()
        End If
    End Sub


    ''' <summary>
    ''' Picks a built-in image pattern from a grid of 48-pixel cells with two columns. The number is
    ''' column + row * 2 + 1, so a click at (60, 100) gives 1 + 2*2 + 1 = 6.
    ''' </summary>
    Private Sub PictureBoxBildmuster_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxBildmuster.MouseDown

        Dim farbcode As Integer
        '---- Muster selektieren...

        If e.X < 96 And e.X > 0 And e.Y > 0 Then
            farbcode = CInt(e.X) \ 48 + CInt((e.Y) \ 48) * 2 + 1
        End If
        ' Valid pattern numbers are 1 through prg.countMuster; anything else changes no frame.
        If farbcode >= 1 And farbcode <= prg.countMuster Then
            For for_schleife As Integer = 1 To ClassRahmen.count
                If rahmen(for_schleife).selektiert = True Then
                    If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenBildmuster = farbcode
                        ' After the pattern number changes, the object's cached imagerahmen is
                        ' disposed and set to Nothing, so the image built for the old pattern is
                        ' no longer held.
                        If IsNothing(formen(formen(0).getIndex(rahmen(for_schleife).id)).imagerahmen) = False Then
                            formen(formen(0).getIndex(rahmen(for_schleife).id)).imagerahmen.Dispose()
                            formen(formen(0).getIndex(rahmen(for_schleife).id)).imagerahmen = Nothing
                        End If
                    ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenBildmuster = farbcode
                        If IsNothing(schrift(schrift(0).getIndex(rahmen(for_schleife).id)).imagerahmen) = False Then
                            schrift(schrift(0).getIndex(rahmen(for_schleife).id)).imagerahmen.Dispose()
                            schrift(schrift(0).getIndex(rahmen(for_schleife).id)).imagerahmen = Nothing
                        End If
                    End If

                    rahmen(for_schleife).rahmenEinschalten()
                End If
            Next for_schleife
        End If
        ' Both redraws run even when the click was rejected.
        anzeige.paint()
        ' Refresh forces the hatch preview to repaint at once.
        PictureBoxFüllmuster.Refresh()
    End Sub

    ''' <summary>
    ''' Draws every hatch style, from HatchStyle.Horizontal (value 0) through 52, as a 16-pixel
    ''' cell. Cells run left to right and wrap to a new row before passing the box width. The
    ''' selected object's current style is drawn light green on green and all others yellow on red.
    ''' </summary>
    Private Sub PictureBoxFüllmuster_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFüllmuster.Paint
        Dim LinearColor2 As Color
        Dim LinearColor3 As Color
        Dim größe As Integer
        Dim P As Rectangle

        größe = 16
        P.X = 0
        P.Y = 0
        P.Width = größe
        P.Height = größe


        Dim SolidBrush2 As New SolidBrush(Color.LightGray)
        ' That gives 53 swatches; the MouseDown handler accepts the same range, 0 to 52.
        For i As Integer = HatchStyle.Horizontal To 52
            If rahmen_select.typ = ClassRahmen.MyRahmentyp.Form Then
                If formen(rahmen_select.idObj).rahmenHatchmuster = i Then
                    LinearColor2 = Color.LightGreen
                    LinearColor3 = Color.Green
                Else
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Red
                End If
            ElseIf rahmen_select.typ = ClassRahmen.MyRahmentyp.Schrift Then
                If schrift(rahmen_select.idObj).rahmenHatchmuster = i Then
                    LinearColor2 = Color.LightGreen
                    LinearColor3 = Color.Green
                Else
                    LinearColor2 = Color.Yellow
                    LinearColor3 = Color.Red
                End If
            End If

            Dim myHatchBrush As New HatchBrush(CType(i, HatchStyle), LinearColor2, LinearColor3)

            ' A light gray square at offset 4 lies under the 12x12 hatch square at offset 2. This
            ' leaves a 2-pixel gray shadow at the right and bottom, spanning pixels 14 to 16.
            e.Graphics.FillRectangle(SolidBrush2, P.X + 4, P.Y + 4, P.Width - 4, P.Height - 4)
            e.Graphics.FillRectangle(myHatchBrush, P.X + 2, P.Y + 2, P.Width - 4, P.Height - 4)


            ' Moves one cell right. A new row starts when the next cell would cross the edge. A
            ' box 112 to 127 pixels wide therefore holds 7 cells per row, which is the row width
            ' the MouseDown handler assumes.
            P.X = P.X + größe
            If P.X + P.Width > PictureBoxFüllmuster.Width Then
                P.X = 0
                P.Y = P.Y + größe
            End If
            ' One brush is created per style, so each is disposed inside the loop; the shared gray
            ' brush is disposed after it.
            myHatchBrush.Dispose()
        Next
        SolidBrush2.Dispose()
    End Sub

    ''' <summary>
    ''' Maps a click in the hatch preview to a style number, column + row * 7, with 16-pixel cells:
    ''' a click at (40, 20) gives 2 + 1*7 = 9. That number is stored as rahmenHatchmuster on every
    ''' selected frame.
    ''' </summary>
    Private Sub PictureBoxFüllmuster_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxFüllmuster.MouseDown

        ' Starts at -1 so that a click outside the accepted area fails the range check below.
        Dim hatchmuster As Integer = -1
        '---- hatchmuster selektieren...

        If e.X < 160 And e.X > 0 And e.Y > 0 Then
            hatchmuster = CInt(e.X) \ 16 + CInt((e.Y) \ 16) * 7
        End If
        ' Accepts only 0 to 52, the styles the preview draws.
        If hatchmuster >= 0 And hatchmuster <= 52 Then
            For for_schleife As Integer = 1 To ClassRahmen.count
                If rahmen(for_schleife).selektiert = True Then
                    If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenHatchmuster = hatchmuster
                    ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenHatchmuster = hatchmuster

                    End If
                    rahmen(for_schleife).rahmenEinschalten()
                End If
            Next for_schleife
        End If
        anzeige.paint()
        ' Repaints the preview so the new style shows in green.
        PictureBoxFüllmuster.Refresh()
    End Sub

    ''' <summary>
    ''' Writes the checkbox state into rahmenTransparent of every selected frame.
    ''' </summary>
    Private Sub CheckBoxRahmenTansparenz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRahmenTansparenz.CheckedChanged
        ' While prg.optionenSetzen is True, the change is ignored. Checkbox states set from code
        ' then neither write back to the objects nor add undo entries.
        If prg.optionenSetzen = False Then
            For for_schleife As Integer = 1 To ClassRahmen.count
                If rahmen(for_schleife).selektiert = True Then
                    If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenTransparent = CheckBoxRahmenTansparenz.Checked
                    ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenTransparent = CheckBoxRahmenTansparenz.Checked
                    End If
                    rahmen(for_schleife).rahmenEinschalten()
                End If
            Next for_schleife
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Writes the checkbox state into rahmenStretch of every selected frame, with the same
    ''' optionenSetzen guard as the transparency box.
    ''' </summary>
    Private Sub CheckBoxRahmenStretch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRahmenStretch.CheckedChanged
        If prg.optionenSetzen = False Then
            For for_schleife As Integer = 1 To ClassRahmen.count
                If rahmen(for_schleife).selektiert = True Then
                    If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenStretch = CheckBoxRahmenStretch.Checked
                    ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenStretch = CheckBoxRahmenStretch.Checked
                    End If
                    rahmen(for_schleife).rahmenEinschalten()
                End If
            Next for_schleife
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Lets the user choose a JPG or BMP file as the frame image. The path goes into the textbox
    ''' and into rahmenBildmusterFile of every selected frame.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        steuerung_rahmen = 0
        ' The dialog starts in sf.PfadEigeneDateien. RestoreDirectory puts the process's current
        ' directory back after the dialog closes.
        formmain.OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien
        formmain.OpenFileDialog1.Filter = "JPG/BMP-Grafik (*.jpg *.bmp)|*.jpg;*.bmp|JPG-Grafik (*.jpg)|*.jpg|BMP-Grafik (*.bmp)|*.bmp"
        formmain.OpenFileDialog1.FilterIndex = 1
        formmain.OpenFileDialog1.RestoreDirectory = True
        formmain.OpenFileDialog1.DefaultExt = "*.jpg;*.bmp"

        If formmain.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The chosen path is checked on disk before anything is stored.
            If File.Exists(formmain.OpenFileDialog1.FileName) = True Then
                TextBoxRahmenBilddatei.Text = formmain.OpenFileDialog1.FileName
                For for_schleife As Integer = 1 To ClassRahmen.count
                    If rahmen(for_schleife).selektiert = True Then
                        If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                            formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenBildmusterFile = formmain.OpenFileDialog1.FileName
                            ' Pattern number 0 lies below the range 1 to prg.countMuster used by
                            ' the built-in pattern grid.
                            formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenBildmuster = 0
                        End If
                        ' A separate If rather than ElseIf; since a frame has one typ, at most one
                        ' branch runs.
                        If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                            prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                            schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenBildmusterFile = formmain.OpenFileDialog1.FileName
                            schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenBildmuster = 0

                        End If
                    End If
                Next for_schleife
            End If
        End If
        ' Unlike the other handlers, this one calls no rahmenEinschalten. It redraws even when the
        ' dialog was cancelled.
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Stores the trackbar value divided by 10 as rahmenBildmusterGamma on every selected frame, so
    ''' a value of 15 becomes 1.5. Each Scroll event adds one undo entry per selected frame, so
    ''' dragging over several steps records several entries.
    ''' </summary>
    Private Sub TrackBarBildmusterHelligkeit_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarBildmusterHelligkeit.Scroll
        ' Skips the update while prg.optionenSetzen is True, as the checkbox handlers do.
        If prg.optionenSetzen = False Then
            For for_schleife As Integer = 1 To ClassRahmen.count
                If rahmen(for_schleife).selektiert = True Then
                    If rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Form Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(for_schleife).id, 0, 0)
                        formen(formen(0).getIndex(rahmen(for_schleife).id)).rahmenBildmusterGamma = CSng(TrackBarBildmusterHelligkeit.Value / 10)
                    ElseIf rahmen(for_schleife).typ = ClassRahmen.MyRahmentyp.Schrift Then
                        prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(for_schleife).id, 0, 0)
                        schrift(schrift(0).getIndex(rahmen(for_schleife).id)).rahmenBildmusterGamma = CSng(TrackBarBildmusterHelligkeit.Value / 10)
                    End If

                    rahmen(for_schleife).rahmenEinschalten()
                End If
            Next for_schleife
            anzeige.paint()
        End If
    End Sub

End Class
