' Event handlers of the main form that edit a layout and redraw it through anzeige. They cover
' inserting data-field placeholders into the text editor, applying grid and page-size inputs,
' dropping an image file onto the display to create a picture frame, zooming with the mouse wheel,
' applying or storing design templates, and stepping through data records. They share the global
' collections rahmen (frames), formen, seite and dokument, the settings object prg, and the flag
' prg.optionenSetzen: while it is True the guarded handlers skip their work, so code can change
' controls without triggering them. Each change to the model is followed by anzeige.paint, and
' page-size changes call anzeige.init first. Option Strict Off lets Decimal control values and
' Object results from GetData be assigned without explicit casts.
Option Strict Off
Option Explicit On

Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports Microsoft.Win32
Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form

#Region "Menü_Klick"


    ''' <summary>
    ''' Each MenuItemInsN handler inserts the placeholder "#Data" + column name + "#" at the caret
    ''' of the formSchrift text box, using column N of the first table of prg.dataset. For example,
    ''' if column 5 is named "Ort", "#DataOrt#" is inserted. The whole Text property is replaced
    ''' with the new string rather than editing the selection in place.
    ''' </summary>
    Private Sub MenuItemIns5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns5.Click
        ' Columns(5) needs at least six columns in the first table; with fewer, the indexer throws
        ' instead of inserting anything.
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(5).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns6.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(6).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns7.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(7).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns8.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(8).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns9.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(9).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns10.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(10).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns11.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(11).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns12.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(12).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns13.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(13).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns14.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(14).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns15.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(15).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns16.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(16).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns17.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(17).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns18.Click
        ' Same pattern as the other items: the menu item number is the zero-based column index, so
        ' item 18 reads the nineteenth column.
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(18).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns19.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(19).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns20.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(20).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns21.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(21).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns22.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(22).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns23.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(23).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns24.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(24).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns25.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(25).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns26.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(26).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns27.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(27).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns28.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(28).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns29.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(29).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns30.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(30).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns31.Click
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(31).ColumnName & "#")
    End Sub
    Private Sub MenuItemIns32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIns32.Click
        ' Item 32 is the highest column handled here, so it needs at least 33 columns in the first
        ' table.
        formSchrift.TextBoxText.Text = formSchrift.TextBoxText.Text.Insert(formSchrift.TextBoxText.SelectionStart, "#Data" & prg.dataset.Tables(0).Columns(32).ColumnName & "#")
    End Sub

#End Region

#Region "_ÄNDERT"

    ''' <summary>
    ''' Horizontal grid spacing. The optionenSetzen guard keeps code that fills the options controls
    ''' from storing and repainting during that fill.
    ''' </summary>
    Private Sub NumericUpDownGridWidht_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownGridWidht.ValueChanged
        If Not prg.optionenSetzen Then
            ' Decimal from the NumericUpDown is narrowed to Single for the grid field.
            prg.rasterLinieX = CType(Me.NumericUpDownGridWidht.Value, Single)
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Stores the value again when focus leaves, so a value that was typed but not committed
    ''' through ValueChanged still reaches prg.rasterLinieX. The Decimal is converted implicitly
    ''' under Option Strict Off.
    ''' </summary>
    Private Sub NumericUpDownGridWidht_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownGridWidht.LostFocus
        If Not prg.optionenSetzen Then
            prg.rasterLinieX = Me.NumericUpDownGridWidht.Value
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' Vertical grid spacing, handled the same way as the width: it is stored in prg.rasterLinieY
    ''' and the display is repainted, unless options are being set by code.
    ''' </summary>
    Private Sub NumericUpDownGridHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownGridHeight.ValueChanged
        If Not prg.optionenSetzen Then
            prg.rasterLinieY = CType(Me.NumericUpDownGridHeight.Value, Single)
            anzeige.paint()
        End If
    End Sub
    ''' <summary>
    ''' On leaving the field the height is only stored; no repaint is requested here.
    ''' </summary>
    Private Sub NumericUpDownGridHeight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownGridHeight.LostFocus
        If Not prg.optionenSetzen Then
            prg.rasterLinieY = Me.NumericUpDownGridHeight.Value
        End If
    End Sub


#End Region

#Region "Drag n DropEvent"

    ''' <summary>
    ''' Decides whether a drag over the display may be accepted. Nothing is accepted while there are
    ''' no pages (ClassSeite.count = 0), because a dropped image must be added to the current page.
    ''' </summary>
    Private Sub PictureBoxAnzeige_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBoxAnzeige.DragOver
        Dim allformats() As String = e.Data.GetFormats
        ' Without a page, e.Effect keeps its default, so the drop is refused.
        If ClassSeite.count > 0 Then
            Dim i As Integer
            For i = 0 To allformats.GetUpperBound(0)
                ' The "FileName" format marks a file drag, and the actual paths are then read
                ' through FileDrop.
                If (allformats(i) = "FileName") Then
                    Dim myfiles() As String
                    Dim myfile As String

                    ' Only the first dropped file is examined; any further files in a multi-file
                    ' drag are ignored.
                    myfiles = e.Data.GetData(System.Windows.Forms.DataFormats.FileDrop, True)
                    myfile = myfiles(0)
                    ' The check is on the last three characters, lower-cased, so "Foto.JPG" gives
                    ' "jpg" and is accepted.
                    If LCase(Microsoft.VisualBasic.Right(myfile, 3)) = "jpg" Or LCase(Microsoft.VisualBasic.Right(myfile, 3)) = "bmp" Then
                        ' Only the Copy effect is set here, and only for a .jpg or .bmp name (file
                        ' managers under X offer Copy; Mono drops nothing on a Link answer).
                        e.Effect = DragDropEffects.Copy
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Creates a new frame on the current page, filled with the dropped image. Its aspect ratio is
    ''' taken from the image so that proportional resizing keeps the picture undistorted.
    ''' </summary>
    Private Sub PictureBoxAnzeige_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBoxAnzeige.DragDrop

        Dim allformats() As String = e.Data.GetFormats
        Dim i As Integer
        ' Same page and format checks as DragOver, repeated here because the drop arrives as a
        ' separate event.
        If ClassSeite.count > 0 Then
            For i = 0 To allformats.GetUpperBound(0)
                If (allformats(i) = "FileName") Then

                    Dim myfiles() As String
                    Dim myfile As String


                    myfiles = e.Data.GetData(System.Windows.Forms.DataFormats.FileDrop, True)
                    ' As in DragOver, only the first file of the drop is used.
                    myfile = myfiles(0)

                    ' Extension test matching DragOver; any other file type is dropped without
                    ' effect.
                    If LCase(Microsoft.VisualBasic.Right(myfile, 3)) = "jpg" Or LCase(Microsoft.VisualBasic.Right(myfile, 3)) = "bmp" Then

                        ' The file is opened only to read its size, before any frame is added. An
                        ' unreadable file adds nothing.
                        Dim image As System.Drawing.Image
                        Try
                            image = System.Drawing.Image.FromFile(myfile)
                        Catch ex As Exception
                            Exit Sub
                        End Try

                        ' Clears the existing selection so that only the new frame ends up
                        ' selected.
                        rahmen(0).selektierenAlleAus()

                        ' addRahmen returns an id, not an array position. rahmen(0).getIndex and
                        ' formen(0).getIndex translate that id into the positions of the frame and
                        ' of its form object.
                        Dim j As Integer = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Form)
                        Dim index2 As Integer = rahmen(0).getIndex(j)
                        With rahmen(index2)
                            ' Starts the frame at 10,10 with a size of 50 by 50, proportional and
                            ' clipped; raster then aligns it to the grid.
                            .proportional = True
                            .x = 10
                            .y = 10
                            .breite = 50
                            .höhe = 50
                            .clip = True
                            .sichtbar_rahmen = True
                            .sichtbar = True
                            .selektiert = True
                            .vergrößerbar = True
                            .raster()

                            ' The form belonging to the same id is set up as an image fill:
                            ' outline hidden, fill kind 7, the dropped path as the fill file,
                            ' index 0, stretched and opaque.
                            formen(formen(0).getIndex(j)).rahmenSichtbar = False
                            formen(formen(0).getIndex(j)).füllungFarbart = 7
                            formen(formen(0).getIndex(j)).füllungBildmusterFile = myfile
                            formen(formen(0).getIndex(j)).füllungBildmuster = 0
                            formen(formen(0).getIndex(j)).stretch = True
                            formen(formen(0).getIndex(j)).transparent = False

                            ' Aspect ratio as width divided by height. An 800 x 600 image gives
                            ' 1.3333, which the proportional frame uses when it is resized.
                            .proportion = CType(image.Width / image.Height, Single)

                            .clip = True
                            .sichtbar_rahmen = True
                            .sichtbar = True
                            .selektiert = True
                            .vergrößerbar = True
                            ' The flags are set and raster is called a second time after the
                            ' proportion has been assigned, so the grid alignment runs with the
                            ' final ratio.
                            .raster()

                            ' The image was needed only for its size; disposing it releases the
                            ' file handle, while the form keeps just the path.
                            image.Dispose()

                        End With
                        ' A single repaint after all of the frame and form settings are in place.
                        anzeige.paint()
                    End If
                End If
            Next
        End If
    End Sub
  
#End Region

#Region "Option_Click"
    ''' <summary>
    ''' Opens a new, modeless options window on every click; Show returns at once, so more than one
    ''' window can be open.
    ''' </summary>
    Private Sub MenuItemOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemOption.Click

        Dim formOptionen As New FrmOptionen
        formOptionen.Show()
    End Sub
#End Region

#Region "NumericUpDown KeyDown"

    ''' <summary>
    ''' Applies the card width everywhere when the field loses focus: the display, document 1 and
    ''' every page all get the same width.
    ''' </summary>
    Private Sub NumericUpDownKarteBreite_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteBreite.LostFocus
        anzeige.Breite = Me.NumericUpDownKarteBreite.Value
        dokument(1).breite = Me.NumericUpDownKarteBreite.Value
        Dim i As Integer
        ' Pages are numbered from 1 to ClassSeite.count; index 0 is not part of the loop.
        For i = 1 To ClassSeite.count
            seite(i).breite = NumericUpDownKarteBreite.Value
        Next

        ' Only frames keyed "Hintergrund" or "Frame" are stretched to the new width. Their x is
        ' left unchanged, and other frames keep their size.
        For i = 1 To ClassRahmen.count
            If CType(rahmen(i).key, String) = "Hintergrund" Or CType(rahmen(i).key, String) = "Frame" Then
                rahmen(i).breite = CType(NumericUpDownKarteBreite.Value, Single)
            End If
        Next

        ' init runs before paint so that the display rebuilds itself for the new size before
        ' drawing.
        anzeige.init()
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' Enter moves focus to the display. That fires LostFocus on this field, which is where the
    ''' width is actually applied.
    ''' </summary>
    Private Sub NumericUpDownKarteBreite_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownKarteBreite.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            PictureBoxAnzeige.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Height counterpart of the width handler: the display, document 1, every page, and the
    ''' "Hintergrund" and "Frame" frames all take the new height.
    ''' </summary>
    Private Sub NumericUpDownKarteHöhe_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKarteHöhe.LostFocus
        anzeige.Höhe = Me.NumericUpDownKarteHöhe.Value
        dokument(1).höhe = Me.NumericUpDownKarteHöhe.Value
        Dim i As Integer
        For i = 1 To ClassSeite.count
            seite(i).höhe = NumericUpDownKarteHöhe.Value
        Next

        ' Only the height of matching frames changes; their y is kept.
        For i = 1 To ClassRahmen.count
            If CType(rahmen(i).key, String) = "Hintergrund" Or CType(rahmen(i).key, String) = "Frame" Then
                rahmen(i).höhe = CType(NumericUpDownKarteHöhe.Value, Single)
            End If
        Next

        anzeige.init()
        anzeige.paint()
    End Sub
    ''' <summary>
    ''' Enter commits the height through the LostFocus handler by moving focus to the display.
    ''' </summary>
    Private Sub NumericUpDownKarteHöhe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownKarteHöhe.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            PictureBoxAnzeige.Focus()
        End If
    End Sub
#End Region

#Region "ZoomEvent"

    ''' <summary>
    ''' Zooms in or out by 0.25 per wheel event, whatever the size of Delta. Nothing happens while
    ''' there are no pages.
    ''' </summary>
    Private Sub FrmMain_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        If ClassSeite.count > 0 Then
            If e.Delta > 0 Then
                ' Delta greater than 0 zooms in; zero or negative values zoom out.
                anzeige.Zoom += 0.25
            Else
                anzeige.Zoom -= 0.25
            End If

            ' Clamps the zoom to the range 0.1 to 10. For example, 0.25 minus 0.25 gives 0, which
            ' becomes 0.1, and the next step in gives 0.35.
            If anzeige.Zoom < 0.1 Then anzeige.Zoom = 0.1
            If anzeige.Zoom > 10 Then anzeige.Zoom = 10

            ' zoomsetzen applies the clamped value to the display.
            anzeige.zoomsetzen(anzeige.Zoom)
        End If
    End Sub

#End Region

#Region "Design"

    ''' <summary>
    ''' Shows or hides the "Design" frame of the current page, creating one first if the page has
    ''' none yet.
    ''' </summary>
    Private Sub CheckBoxDesign_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDesign.CheckedChanged
        Dim found As Boolean = False
        If Not prg.optionenSetzen Then

            ' The loop ends only when a frame keyed "Design" with idSeite equal to the current
            ' page exists. addDesign must therefore create such a frame, or the loop keeps
            ' repeating.
            While Not found
                For i As Integer = 1 To ClassRahmen.count
                    If CType(rahmen(i).key, String) = "Design" And rahmen(i).idSeite = ClassSeite.index Then
                        found = True
                        ' When shown, the form's fill is also made visible and the frame is
                        ' selected. When hidden, every selection is cleared so that no invisible
                        ' frame stays selected.
                        If CheckBoxDesign.Checked Then
                            rahmen(i).sichtbar = True
                            formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = True

                            rahmen(i).selektiere()
                        Else
                            rahmen(i).sichtbar = False
                            rahmen(0).selektierenAlleAus()
                        End If
                    End If
                Next
                ' Only after a full pass without a match is a design added, and the For loop then
                ' searches again.
                If Not found Then
                    seite(ClassSeite.index).addDesign()
                End If
            End While
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Always makes the page's Design frame visible and selected, creating it when it is missing,
    ''' then marks the check box as checked.
    ''' </summary>
    Private Sub LinkLabelDesign_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDesign.LinkClicked
        Dim found As Boolean = False
        If Not prg.optionenSetzen Then

            While Not found
                For i As Integer = 1 To ClassRahmen.count
                    If CType(rahmen(i).key, String) = "Design" And rahmen(i).idSeite = ClassSeite.index Then
                        found = True
                        rahmen(i).sichtbar = True
                        rahmen(i).selektiere()
                    End If
                Next
                If Not found Then
                    seite(ClassSeite.index).addDesign()
                End If
            End While
            anzeige.paint()

        End If

        ' The check box is set with optionenSetzen True, so CheckBoxDesign_CheckedChanged skips
        ' its body and does not run the search again. The flag is reset right afterwards.
        prg.optionenSetzen = True
        formmain.CheckBoxDesign.Checked = True
        prg.optionenSetzen = False
    End Sub

    Private Sub PictureBoxDesign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxDesign.Click

    End Sub

    ''' <summary>
    ''' Picks a template from the design strip and applies it to the Design frame of the current
    ''' page. An undo step is recorded first, and the frame keeps its identity.
    ''' </summary>
    Private Sub PictureBoxDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxDesign.MouseDown

        Dim index As Int32
        ' Only clicks with x between 1 and 47 count, so the strip is read as a single column of
        ' 48-pixel cells. Otherwise index stays 0 and nothing is applied.
        If e.X < 48 And e.X > 0 And e.Y > 0 Then
            ' Because e.X is below 48, e.X \ 48 is 0, so index is e.Y \ 48 + 1. For example, e.Y =
            ' 100 gives 2 + 1 = 3.
            index = (e.X \ 48) + (e.Y \ 48) + 1
        End If
        ' The index must lie within the templates in prg; values above prg.countDesign are
        ' ignored.
        If index > 0 And index <= prg.countDesign And Not prg.optionenSetzen Then
            Dim found As Boolean = False
            While Not found
                For i As Int32 = 1 To ClassRahmen.count
                    If CType(rahmen(i).key, String) = "Design" And rahmen(i).idSeite = ClassSeite.index Then
                        ' The undo entry is added before any change, so the earlier form can be
                        ' restored.
                        prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                        found = True
                        ' Position, size, id and page id are saved, because the copies below
                        ' overwrite the whole frame and form objects.
                        Dim tx As Single = rahmen(i).x
                        Dim ty As Single = rahmen(i).y
                        Dim tbr As Single = rahmen(i).breite
                        Dim thö As Single = rahmen(i).höhe
                        Dim tid, tns As Int32
                        tid = rahmen(i).id
                        tns = rahmen(i).idSeite
                        Dim fi As Int32 = formen(0).getIndex(rahmen(i).id)
                        ' The form and the frame are replaced by copies of the chosen template.
                        ' Both then get the original id back so that frame and form stay linked.
                        formen(fi) = formen(0).copy(prg.FormDesign(index))
                        formen(fi).id = tid
                        rahmen(i) = rahmen(0).copy(prg.RahmenDesign(index))
                        ' Restoring idSeite and id keeps the frame on the same page and lets
                        ' getIndex find it again.
                        rahmen(i).idSeite = tns
                        rahmen(i).id = tid
                        rahmen(i).x = tx
                        rahmen(i).y = ty
                        rahmen(i).breite = tbr
                        rahmen(i).höhe = thö
                        ' The template copy may carry its own flags; these lines force the frame
                        ' to be visible, selectable, movable, resizable and keyed "Design".
                        rahmen(i).sichtbar = True
                        rahmen(i).seleketierbar = True
                        rahmen(i).verschiebbar = True
                        rahmen(i).vergrößerbar = True

                        rahmen(i).key = "Design"
                        rahmen(i).sichtbar_rahmen = True

                        With rahmen(i)
                            ' Some templates replace the saved geometry with a placement derived
                            ' from the page size. For an index with no Case, such as 53, the saved
                            ' position and size are kept.
                            Select Case index
                                Case 1 'linker Rand
                                    .x = 5
                                    .y = 0
                                    .breite = 15
                                    .höhe = seite(ClassSeite.index).höhe
                                Case 2 'oberer Rand
                                    .x = 0 : .y = 5
                                    .höhe = 15
                                    .breite = seite(ClassSeite.index).breite
                                Case 3 'unterer Rand
                                    .x = 0
                                    ' A 20-high strip at the bottom: on a page 297 high, y is 277.
                                    .y = seite(ClassSeite.index).höhe - 20
                                    .höhe = 20
                                    .breite = seite(ClassSeite.index).breite

                                Case 4 'rechter Rand
                                    ' Right strip 25 wide, placed so that it ends exactly at the
                                    ' page's right edge: on a page 210 wide, x is 185.
                                    .x = seite(ClassSeite.index).breite - 25
                                    .y = 0
                                    .höhe = seite(ClassSeite.index).höhe
                                    .breite = 25

                                Case 5, 6 ' Hintergrund, Frame
                                    .x = 5
                                    .y = 5
                                    ' A 5 margin on every side: a page of 210 by 297 gives a frame
                                    ' of 200 by 287 at 5,5.
                                    .höhe = seite(ClassSeite.index).höhe - 10
                                    .breite = seite(ClassSeite.index).breite - 10

                                Case 7 'Eckverzierung unten
                                    .x = seite(ClassSeite.index).breite - 20
                                    .y = seite(ClassSeite.index).höhe - 20
                                    .höhe = 20
                                    .breite = 20

                                ' These templates cover the whole page from 0,0.
                                Case 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 25, 26, 35, 44 ' Hintergrund, Logo, Rahmen, Texte, Bilder, AGB, Adresse,Impressum, Linie, Signatur, Chrismas 
                                    .x = 0
                                    .y = 0
                                    .höhe = seite(ClassSeite.index).höhe
                                    .breite = seite(ClassSeite.index).breite

                                Case 19  'Listentitel
                                    .x = 5
                                    .y = 5
                                    .höhe = 10
                                    .breite = seite(ClassSeite.index).breite - 10

                                Case 20 'Europalette
                                    .x = 5
                                    .y = 5
                                    .höhe = seite(ClassSeite.index).höhe - 10
                                    .breite = 15
                                Case 21 'Mittelkreis
                                    .x = 5
                                    .y = 3
                                    .höhe = seite(ClassSeite.index).höhe - 6
                                    .breite = 5
                                Case 22 ' Anschnitt u. Passermarken
                                    .x = 15
                                    .y = 25
                                    .höhe = seite(ClassSeite.index).höhe - 30
                                    .breite = seite(ClassSeite.index).breite - 30
                                Case 23 ' Titel rot
                                    .x = 5
                                    .y = 5
                                    .höhe = 10
                                    .breite = seite(ClassSeite.index).breite - 10
                                ' Same inset of 5 on every side as cases 5 and 6.
                                Case 24, 27, 28, 29, 30, 31, 32, 33 'Bilder Rahmen 1, 2, 3, 4, 5, 6, 7, 8
                                    .x = 5
                                    .y = 5
                                    .höhe = seite(ClassSeite.index).höhe - 10
                                    .breite = seite(ClassSeite.index).breite - 10

                                Case 34 'Bild 1
                                    .x = 5
                                    .y = 5
                                    .höhe = seite(ClassSeite.index).höhe - 10
                                    .breite = 30

                                Case 36, 41 'Firmenaddresse und Seitenzahl 
                                    .x = 0
                                    .y = seite(ClassSeite.index).höhe - 15
                                    .höhe = 15
                                    .breite = seite(ClassSeite.index).breite
                                Case 37 'Dekobalken
                                    .x = 0
                                    .y = 10
                                    .höhe = seite(ClassSeite.index).höhe - 20
                                    .breite = 15

                                Case 38, 39, 40, 42, 43, 45
                                    'Seitenzahl
                                    .x = 0
                                    .y = 0
                                    .höhe = seite(ClassSeite.index).höhe
                                    .breite = 30

                                Case 46 'Strich
                                    ' A 30 by 30 square in the bottom-right corner, ending at the
                                    ' page's edges.
                                    .x = seite(ClassSeite.index).breite - 30
                                    .y = seite(ClassSeite.index).höhe - 30
                                    .höhe = 30
                                    .breite = 30
                                Case 47 'Kopf
                                    .x = 0
                                    .y = 0
                                    .höhe = 15
                                    .breite = seite(ClassSeite.index).breite

                                Case 48 'Linke Seite
                                    .x = 0
                                    .y = 0
                                    .höhe = seite(ClassSeite.index).höhe
                                    .breite = 15

                                Case 49 'Buchseite
                                    .x = 10
                                    .y = 0
                                    .höhe = seite(ClassSeite.index).höhe
                                    .breite = 10
                                Case 50, 52 'Fuß und Urkundenfuß
                                    .x = 0
                                    .y = seite(ClassSeite.index).höhe - 10
                                    .höhe = 10
                                    .breite = seite(ClassSeite.index).breite

                                Case 51 'Hintergrund_Plakat
                                    .x = 0
                                    .y = 0
                                    .höhe = seite(ClassSeite.index).höhe
                                    .breite = seite(ClassSeite.index).breite


                            End Select
                        End With
                        ' The frame is selected and then sent behind the other frames on the page.
                        rahmen(i).selektiere()
                        rahmen(i).bringToBack()

                    End If

                Next
                ' If the page had no Design frame, one is created and the next pass applies the
                ' template to it.
                If Not found Then
                    seite(ClassSeite.index).addDesign()
                End If
            End While

            ' Ticks the check box without running its handler, because optionenSetzen is True
            ' while it is set.
            prg.optionenSetzen = True
            formmain.CheckBoxDesign.Checked = True
            prg.optionenSetzen = False
            anzeige.paint()
        End If
    End Sub

    ''' <summary>
    ''' Stores the selected frame and its form as a new design template and writes the templates
    ''' out.
    ''' </summary>
    Private Sub MenuItemAdminDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAdminDesign.Click

        ' Requires a selected frame of type Form; any other selection, or none, does nothing.
        If ClassRahmen.selektiertRahmen Then
            If rahmen(ClassRahmen.index).typ = ClassRahmen.MyRahmentyp.Form Then
                ' Copies are passed, so later edits to the frame or form on the page do not change
                ' the stored template.
                prg.addDesign(rahmen(0).copy(rahmen(ClassRahmen.index)), formen(0).copy(formen(formen(0).getIndex(rahmen(ClassRahmen.index).id))))
                prg.saveVorlagen()

            End If
        End If

    End Sub


#End Region

#Region "EditDatabase"
    ''' <summary>
    ''' Reuses the menu command's handler through PerformClick, so the link and the menu behave the
    ''' same way.
    ''' </summary>
    Private Sub LinkLabelEditDatagrid_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEditDatagrid.LinkClicked
        Me.MenuItemDatabaseEdit.PerformClick()
    End Sub

    ''' <summary>
    ''' Forwards to the Options menu item, which opens a new options window.
    ''' </summary>
    Private Sub LinkLabelEditCaptions_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEditCaptions.LinkClicked
        Me.MenuItemOption.PerformClick()
    End Sub

    ''' <summary>
    ''' Moves to the next data record through the binding of TextBoxData1 and repaints the display
    ''' with that record.
    ''' </summary>
    Private Sub ButtonDataVor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDataVor.Click
        ' The position belongs to the binding manager shared by the bound controls, so the other
        ' controls bound to the same source move with it.
        TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position += 1
        ' Shown one-based: position 0 is displayed as "1".
        TextBoxDataPos.Text = CStr(TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position + 1)
        ' prg.dataIndex keeps the zero-based position, which is used when the layout is drawn with
        ' data.
        prg.dataIndex = TextBoxData1.DataBindings.Item(0).BindingManagerBase.Position
        anzeige.paint()
    End Sub

#End Region


End Class
