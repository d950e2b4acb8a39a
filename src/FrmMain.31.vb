' Event handlers of the main form handle showing, hiding and filling a page's picture and text
' frames, deferred repainting while text is typed, zoom, bitmap export, print preview and aligning
' or resizing the selected frames. Most handlers read the shared state prg, the current page
' ClassSeite.index and the frame array rahmen, whose loops start at 1 while calls such as
' selektierenAlleAus, deleteSelect and raster go through rahmen(0). The option handlers do nothing
' while prg.optionenSetzen is True, so the program can tick their check boxes without re-running
' them. Typing sets prg.Texteingabesteuerung to 1, and the timer counts it up and repaints later,
' so typing does not repaint on every keystroke. Context-menu and toolbar items mostly call
' PerformClick on main-menu items, so each action's logic lives in one handler.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Frames with key "Bild" on the current page are shown or hidden to match CheckBoxBildLaden.
    ''' If at least one exists, a file dialog lets the user put a picture into every selected Form
    ''' frame. If none exists, the page gets a new picture frame and no dialog opens. Either way the
    ''' view is repainted and right-hand button 1 is selected last, after any selectButtonRechts(5)
    ''' call made in the loop.
    ''' </summary>
    Private Sub LinkLabelBildLaden_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelBildLaden.LinkClicked
        Dim vorhanden As Boolean = False
        If Not prg.optionenSetzen Then
            Dim i As Integer
            Dim j As Integer
            Dim bild As Image
            Dim r As ClassRahmen
            ' Bildrahmen der aktuellen Seite ein- oder ausblenden
            For i = 1 To ClassRahmen.count
                ' The frame must match both the "Bild" key and the current page; frames of other
                ' pages are left as they are.
                If rahmen(i).key = "Bild" And rahmen(i).idSeite = ClassSeite.index Then
                    vorhanden = True
                    If CheckBoxBildLaden.Checked Then
                        rahmen(i).sichtbar = True
                        rahmen(i).selektiere()
                        tab.selectButtonRechts(5)
                    Else
                        rahmen(i).sichtbar = False
                        ' Hiding the picture frame also clears the selection, so no hidden frame
                        ' stays selected.
                        rahmen(0).selektierenAlleAus()
                    End If
                End If
            Next
            If vorhanden Then
                steuerung_rahmen = 0
                ' Startverzeichnis für die Bildauswahl festlegen
                If Directory.Exists(sf.PfadProgramm & "\Bilder") Then
                    formmain.OpenFileDialog1.InitialDirectory = sf.PfadProgramm & "\Bilder"
                Else
                    formmain.OpenFileDialog1.InitialDirectory = sf.PfadEigeneBilder
                End If
                OpenFileDialog1.Filter = "JPG/BMP-Grafik (*.jpg *.bmp)|*.jpg;*.bmp|JPG-Grafik (*.jpg)|*.jpg|BMP-Grafik (*.bmp)|*.bmp"
                OpenFileDialog1.FilterIndex = 1
                OpenFileDialog1.RestoreDirectory = True
                OpenFileDialog1.DefaultExt = "*.jpg;*.bmp"
                If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                    ' The file is checked again after the dialog, so a name that no longer exists
                    ' changes nothing.
                    If File.Exists(OpenFileDialog1.FileName) Then
                        formmain.CheckBoxBildLaden.Checked = True
                        formColor.TextBoxBilddatei.Text = OpenFileDialog1.FileName
                        ' Bild in die selektierten Formrahmen übernehmen
                        For j = 1 To ClassRahmen.count
                            If rahmen(j).selektiert Then
                                If rahmen(j).typ = ClassRahmen.MyRahmentyp.Form Then
                                    ' The undo entry is added before any shape property changes,
                                    ' so undo can restore the state from before the picture was
                                    ' applied.
                                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(j).id, 0, 0)
                                    ' The shape that belongs to the frame is found with
                                    ' formen(0).getIndex and the frame's id, then filled with the
                                    ' chosen file, stretched and not transparent.
                                    formen(formen(0).getIndex(rahmen(j).id)).füllungFarbart = 7
                                    formen(formen(0).getIndex(rahmen(j).id)).füllungBildmusterFile = OpenFileDialog1.FileName
                                    formen(formen(0).getIndex(rahmen(j).id)).füllungBildmuster = 0
                                    formen(formen(0).getIndex(rahmen(j).id)).stretch = True
                                    formen(formen(0).getIndex(rahmen(j).id)).transparent = False
                                    r = rahmen(j)
                                    ' The picture is loaded only to read its size for the frame's
                                    ' proportion, and it is disposed a few lines later so the file
                                    ' is not held open.
                                    bild = Image.FromFile(OpenFileDialog1.FileName)
                                    r.proportional = True
                                    r.x = rect_einfügen.X
                                    r.y = rect_einfügen.Y
                                    ' Width divided by height with "/" gives a fractional ratio,
                                    ' e.g. 800 × 600 pixels gives 1.333.
                                    r.proportion = bild.Width / bild.Height
                                    r.clip = True
                                    r.sichtbar_rahmen = True
                                    r.sichtbar = True
                                    r.selektiert = True
                                    r.vergrößerbar = True
                                    ' Rahmen auf halbe Seitengröße setzen und mittig platzieren
                                    r.breite = seite(ClassSeite.index).breite \ 2
                                    r.höhe = seite(ClassSeite.index).höhe \ 2
                                    ' raster() runs before centring, so the centring below uses
                                    ' whatever width and height the frame has after it.
                                    r.raster()
                                    ' Centring inside the middle half of the page: with breite 210
                                    ' and a frame width of 105, x = 52 + (105 − 105) / 2 = 52.
                                    ' With höhe 297 and a frame height of 148, y = 74 + (148.5 −
                                    ' 148) / 2 = 74.25.
                                    r.x = seite(ClassSeite.index).breite \ 4 + (seite(ClassSeite.index).breite / 2 - r.breite) / 2
                                    r.y = seite(ClassSeite.index).höhe \ 4 + (seite(ClassSeite.index).höhe / 2 - r.höhe) / 2
                                    bild.Dispose()
                                    r = Nothing
                                End If
                            End If
                        Next
                    End If
                End If
            ElseIf Not vorhanden Then
                ' No picture frame exists on this page yet, so one is added instead of opening the
                ' file dialog.
                seite(ClassSeite.index).addBild()
            End If
            anzeige.paint()
            tab.selectButtonRechts(1)
        End If
    End Sub

    ''' <summary>
    ''' This works like the picture link for frames keyed "Text", without a file dialog. A missing
    ''' text frame is added with addText. Afterwards CheckBoxTextanzeigen is ticked in every case,
    ''' including when the guard skipped the body.
    ''' </summary>
    Private Sub LinkLabelTextBearbeiten_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelTextBearbeiten.LinkClicked
        Dim vorhanden As Boolean = False
        If Not prg.optionenSetzen Then
            Dim i As Integer
            ' Textrahmen der aktuellen Seite ein- oder ausblenden
            For i = 1 To ClassRahmen.count
                If rahmen(i).key = "Text" And rahmen(i).idSeite = ClassSeite.index Then
                    vorhanden = True
                    If CheckBoxTextanzeigen.Checked Then
                        rahmen(i).sichtbar = True
                        rahmen(i).selektiere()
                        tab.selectButtonRechts(5)
                    Else
                        rahmen(i).sichtbar = False
                        rahmen(0).selektierenAlleAus()
                    End If
                End If
            Next
            If Not vorhanden Then seite(ClassSeite.index).addText()
            anzeige.paint()
            tab.selectButtonRechts(2)
        End If
        ' The check box is ticked with prg.optionenSetzen raised, so handlers that test the flag
        ' skip their work for this programmatic change.
        prg.optionenSetzen = True
        formmain.CheckBoxTextanzeigen.Checked = True
        prg.optionenSetzen = False
    End Sub

    ''' <summary>
    ''' prg.Texteingabesteuerung is 0 when idle, and a keystroke sets it to 1. In SF-Kalender each
    ''' tick adds 1 up to 11, and the tick that finds 11 repaints and resets it, i.e. the eleventh
    ''' tick after the last keystroke. Other programs repaint on the second tick. Each keystroke
    ''' sets the counter back to 1, so typing postpones the repaint.
    ''' </summary>
    Private Sub TimerTexteingabesteuerung_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTexteingabesteuerung.Tick
        Dim daten As IDataObject
        ' verzögertes Neuzeichnen während der Texteingabe
        If sf.ProgrammName = "SF-Kalender" Then
            If prg.Texteingabesteuerung > 10 Then
                prg.Texteingabesteuerung = 0
                anzeige.paint()
            ElseIf prg.Texteingabesteuerung > 0 Then
                prg.Texteingabesteuerung += 1
            End If
        ElseIf prg.Texteingabesteuerung > 1 Then
            prg.Texteingabesteuerung = 0
            anzeige.paint()
        ElseIf prg.Texteingabesteuerung > 0 Then
            prg.Texteingabesteuerung += 1
        End If
        ' Einfügen freigeben, wenn die Zwischenablage Bild oder Text enthält
        If Not MenuItemEinfügen.Enabled And ClassSeite.index > 0 Then
            ' Mono throws on a picture that another program holds: nothing to paste.
            Try
                ' daten starts as Nothing, so when the exception is caught the check below finds
                ' Nothing and leaves paste disabled.
                daten = Clipboard.GetDataObject()
            Catch ex As ExecutionEngineException
            End Try
            ' Either a bitmap or Unicode text on the clipboard is enough to enable both the menu
            ' item and the toolbar button.
            If daten IsNot Nothing AndAlso (daten.GetDataPresent(DataFormats.Bitmap) Or daten.GetDataPresent(DataFormats.UnicodeText)) Then
                MenuItemEinfügen.Enabled = True
                ToolBarButtonPaste.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' On every change the current page is given a text frame if it lacks one. The typed text is
    ''' then written into the schrift entry of each text frame on the page. The repaint is left to
    ''' the timer by setting the counter to 1, not done per keystroke.
    ''' </summary>
    Private Sub TextBoxTextKey_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTextKey.TextChanged
        Dim vorhanden As Boolean = False
        If Not prg.optionenSetzen Then
            Dim i As Integer
            Dim j As Integer
            ' Textrahmen der aktuellen Seite suchen
            For i = 1 To ClassRahmen.count
                If rahmen(i).key = "Text" And rahmen(i).idSeite = ClassSeite.index Then vorhanden = True
            Next
            ' After addText the second loop can find the new frame, so the first keystroke on an
            ' empty page already stores its text.
            If Not vorhanden Then seite(ClassSeite.index).addText()
            ' Text in den Textrahmen übernehmen
            For j = 1 To ClassRahmen.count
                If rahmen(j).key = "Text" And rahmen(j).idSeite = ClassSeite.index Then
                    ' A frame that is not selected, or not the current frame, is made visible and
                    ' selected, so the text being typed appears in a frame the user can see.
                    If Not rahmen(j).selektiert Or Not (ClassRahmen.index = j) Then
                        rahmen(j).sichtbar = True
                        rahmen(j).selektiere()
                        tab.selectButtonRechts(5)
                    End If
                    ' The schrift entry is found through the frame's id, in the same way the
                    ' picture link finds a frame's shape.
                    schrift(schrift(0).getIndex(rahmen(j).id)).text = TextBoxTextKey.Text
                    ' The condition is tested again after selektiere, and FrmSchrift's text box is
                    ' updated only when this frame is the current selection.
                    If rahmen(j).selektiert And ClassRahmen.index = j Then formSchrift.TextBoxText.Text = TextBoxTextKey.Text
                    prg.Texteingabesteuerung = 1
                End If
            Next
            formmain.CheckBoxTextanzeigen.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' When the box loses focus, the final text is written and the view is repainted at once.
    ''' Setting the counter to 0 cancels the timer's pending repaint. prg.textEingabeAktiv is
    ''' cleared even while the guard flag is set.
    ''' </summary>
    Private Sub TextBoxTextKey_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTextKey.LostFocus
        If Not prg.optionenSetzen Then
            Dim i As Integer
            For i = 1 To ClassRahmen.count
                If rahmen(i).key = "Text" And rahmen(i).idSeite = ClassSeite.index Then
                    schrift(schrift(0).getIndex(rahmen(i).id)).text = TextBoxTextKey.Text
                    If rahmen(i).selektiert And ClassRahmen.index = i Then formSchrift.TextBoxText.Text = TextBoxTextKey.Text
                    anzeige.paint()
                    prg.Texteingabesteuerung = 0
                End If
            Next
        End If
        prg.textEingabeAktiv = False
    End Sub

#Region "Menu-Ansicht"
    ''' <summary>
    ''' The zoom is the panel width minus a 25-pixel margin, divided by the page width times
    ''' anzeige.x_mm. For example, an 800-pixel panel, a 210 page and an x_mm of 4 give 775 / 840 ≈
    ''' 0.92.
    ''' </summary>
    Private Sub MenuItemAnsichtSeitenbreite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAnsichtSeitenbreite.Click
        ' Zoom für Seitenbreite berechnen
        anzeige.zoomsetzen((PanelSeite.Width - 25) / (seite(ClassSeite.index).breite * anzeige.x_mm))
    End Sub

    Private Sub MenuItemAnsichtGanzeSeite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAnsichtGanzeSeite.Click
        Dim x_zoom As Single
        Dim y_zoom As Single
        ' Zoom für ganze Seite berechnen
        x_zoom = (PanelSeite.Width - 25) / (seite(ClassSeite.index).breite * anzeige.x_mm)
        ' Height uses a 5-pixel margin and anzeige.y_mm in the same way as the width zoom.
        y_zoom = (PanelSeite.Height - 5) / (seite(ClassSeite.index).höhe * anzeige.y_mm)
        ' kleineren Zoomfaktor wählen
        anzeige.zoomsetzen(Math.Min(x_zoom, y_zoom))
    End Sub

    ''' <summary>
    ''' The export dialog opens first, and only OK leads on to the bitmap and the save dialog. Any
    ''' exception raised in between, for example while creating a bitmap that is too large, ends in
    ''' one message asking for a smaller resolution.
    ''' </summary>
    Private Sub MenuItemExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExport.Click
        Dim graphic As Graphics
        ' frmExport anzeigen
        Try
            prg.DpiExport = prg.DpiExport
            Dim form As New FrmExport
            Dim reflection As DialogResult = form.ShowDialog
            form.Dispose()
            If reflection = DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor
                ' Neue Bitmap erstellen
                Dim bmp As New System.Drawing.Bitmap(CInt(sf.MMinZoll(seite(ClassSeite.index).breite) * 96 * (prg.DpiExport / 96)), CInt(sf.MMinZoll(seite(ClassSeite.index).höhe) * 96 * (prg.DpiExport / 96)), Imaging.PixelFormat.Format24bppRgb)

                graphic = Graphics.FromImage(bmp)
                graphic.Clear(Color.White)
                ' Millimetre page units and a scale of DpiExport / 96 let the page paint in
                ' millimetres while filling the pixel size above, which was multiplied by the same
                ' factor.
                graphic.PageUnit = GraphicsUnit.Millimeter
                graphic.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
                graphic.SmoothingMode = Drawing.Drawing2D.SmoothingMode.HighQuality
                graphic.ScaleTransform(prg.DpiExport / 96, prg.DpiExport / 96)

                SaveFileDialog1.InitialDirectory = sf.PfadEigeneDateien
                SaveFileDialog1.Filter = "JPEG-Bilddatei (*.jpg)|*.jpg|Bitmap-Bilddatei (*.bmp)|*.bmp"
                SaveFileDialog1.FilterIndex = 1
                SaveFileDialog1.RestoreDirectory = True
                SaveFileDialog1.FileName = "SFBildExport"
                SaveFileDialog1.DefaultExt = "*.jpg"
                Dim dateientyp As String

                ' The bitmap is created before the save dialog, so cancelling the dialog still
                ' disposes it below.
                If SaveFileDialog1.ShowDialog = DialogResult.OK And SaveFileDialog1.FileName <> "" Then
                    ' The type comes only from the last three characters, lower-cased. Any ending
                    ' other than jpg or bmp saves nothing and shows no message.
                    dateientyp = LCase(Strings.Right(SaveFileDialog1.FileName, 3))
                    If dateientyp = "jpg" Or dateientyp = "bmp" Then
                        ' prg.drucken is True only while the page paints into the export bitmap,
                        ' and it is cleared right after.
                        prg.drucken = True
                        seite(ClassSeite.index).paint(graphic)
                        prg.drucken = False
                        If dateientyp = "jpg" Then
                            bmp.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Jpeg)
                        ElseIf dateientyp = "bmp" Then
                            bmp.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Bmp)
                        End If
                    End If
                End If
                graphic.Dispose()
                bmp.Dispose()
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception
            ' Meldung ausgeben
            sf.MSG(sprache.GetString("Export"), sprache.GetString("Bitte wählen Sie eine kleinere Auflösung!"), ClassSFTool.MyMessageBox.Ok)
        End Try
        prg.DpiExport = prg.DpiExport

    End Sub
#End Region
#Region "Contextmenu Rahmen"
    Private Sub ContextMenu1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
    End Sub
    ''' <summary>
    ''' Duplicating is a copy followed by a paste, and the order matters: the paste reads what the
    ''' copy has just put in the clipboard.
    ''' </summary>
    Private Sub MenuItemVerdoppeln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemVerdoppeln.Click
        ' Rahmen kopieren
        MenuItemKopieren.PerformClick()
        ' Rahmen einfügen
        MenuItemEinfügen.PerformClick()
    End Sub

    Private Sub MenuItemConverdoppeln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConverdoppeln.Click
        MenuItemVerdoppeln.PerformClick()
    End Sub

    ' The arrow keys on the page move the selected frames (FrmMain_KeyDown); without this Mono
    ' moves the focus on to the next control with them.
    Private Sub PanelSeite_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles PanelSeite.PreviewKeyDown
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then e.IsInputKey = True
    End Sub

    Private Sub PanelSeite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelSeite.Click
        ' A click on the page panel clears the selection of every frame and repaints.
        rahmen(0).selektierenAlleAus()
        anzeige.paint()
    End Sub

    Private Sub PanelSeite_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelSeite.MouseWheel
    End Sub

    ''' <summary>
    ''' Cutting is a copy followed by deleting the selected frames, so prg.listClipboard and the
    ''' "SF-Rahmen" marker are filled the way paste reads them.
    ''' </summary>
    Private Sub MenuItemAusschneiden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAusschneiden.Click
        ' Rahmen kopieren
        MenuItemKopieren.PerformClick()

        ' selektierte rahmen löschen
        rahmen(0).deleteSelect()
        anzeige.paint()

    End Sub

    Private Sub MenuItemConAusschneiden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConAusschneiden.Click
        MenuItemAusschneiden.PerformClick()
    End Sub
#End Region
#Region "Rückgängig, Wiederholen"
    Private Sub MenuItemRückgängig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemRückgängig.Click
        prg.undo()
    End Sub

    Private Sub MenuItemWiederholen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemWiederholen.Click
        prg.redo()
    End Sub
#End Region
    Private Sub PictureBoxLinealx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxLinealx.Click

    End Sub
    Private Sub MenuItemEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEmail.Click
        Dim form As New FrmMailversand
        form.ShowDialog()
    End Sub
    ''' <summary>
    ''' The loop treats a button's position in Buttons as equal to its ImageIndex, and it releases
    ''' every other pushed button. Index 0 leaves insert mode, 1 and 2 run the text and picture
    ''' insert menus, and 3 to 10 enter shape insert mode. Any other index only releases the other
    ''' buttons.
    ''' </summary>
    Private Sub ToolBarInsert_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBarInsert.ButtonClick
        Dim i As Integer
        ' alle anderen toolbar schaltflächen auf ungeklickt zurücksetzen
        For i = 0 To ToolBarInsert.Buttons.Count - 1
            If i <> e.Button.ImageIndex Then
                If ToolBarInsert.Buttons(i).Pushed = True Then
                    ToolBarInsert.Buttons(i).Pushed = False
                End If
            End If
        Next
        ' entsprechend der angeklickten toolbar schaltfläche weiter vorgehen
        Select Case e.Button.ImageIndex
            Case 0
                ' Zeiger
                prg.einfügen = False
            Case 1
                ' Text
                MenuItemSchriftEinfügen.PerformClick()
            Case 2
                ' Grafik
                MenuItemBildEinfügen.PerformClick()
            Case 3 To 10
                ' Linien, Rechtecke ...
                MenuItemFormEinfügen.Checked = True
                prg.einfügen = True
                ' The selection is cleared when shape insert mode starts, so the next drag on the
                ' page inserts a shape rather than acting on frames that are still selected.
                If ClassRahmen.selektiertRahmen = True Then
                    rahmen(0).selektierenAlleAus()
                    anzeige.paint()
                End If
        End Select
    End Sub


    ''' <summary>
    ''' The preview is set up for one pass with one run left to print. The document is chosen by
    ''' sf.ProgrammName, and a name not listed gets no document from here. After the preview closes,
    ''' rahmen(0).imageDisponse is called.
    ''' </summary>
    Private Sub MenuItemVorschau_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemVorschau.Click
        ' Druckvorschau
        Dim frmdruck As New FrmDruck
        frmdruck.durchlauf = 1
        frmdruck.nochzudrucken = 1
        frmdruck.vorschau = True
        ' Druckdokument je nach Programm wählen
        Select Case sf.ProgrammName
            Case "SF-Karte"
                frmdruck.PrintPreviewDialog1.Document = frmdruck.PrintDocumentKarte
            Case "SF-CDHülle"
                frmdruck.PrintPreviewDialog1.Document = frmdruck.PrintDocumentHülle
            Case "SF-Visitenkarte", "SF-Etikett"
                frmdruck.PrintPreviewDialog1.Document = frmdruck.PrintDocumentVisitenkarte
            Case "SF-Kalender"
                ' hier nur die aktuelle Seite drucken
                frmdruck.seiteDrucken = dokument(1).seiteIndex
                frmdruck.seiteDruckEnde = dokument(1).seiteIndex
                frmdruck.PrintPreviewDialog1.Document = frmdruck.PrintDocumentKalender
        End Select
        frmdruck.PrintPreviewDialog1.ShowDialog()
        rahmen(0).imageDisponse()


    End Sub


    Private Sub ButtonGanzeSeite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGanzeSeite.Click
        MenuItemAnsichtGanzeSeite.PerformClick()
    End Sub
#Region "Gruppierung"
    ''' <summary>
    ''' An undo entry is added for every frame, selected or not, before any change. min = -1 means
    ''' that no selected frame has been seen yet. With selected x values 30, 12 and 45, min becomes
    ''' 12 and all three frames get x = 12. With nothing selected, no frame changes.
    ''' </summary>
    Private Sub MenuItemGruppeLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGruppeLinks.Click
        Dim i As Integer
        Dim min As Single = -1

        ' am weitesten linken selektierten rahmen finden
        For i = 1 To rahmen(0).count
            ' Undo
            prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
            If rahmen(i).selektiert = True Then
                If min = -1 Then
                    min = rahmen(i).x
                Else
                    min = Math.Min(min, rahmen(i).x)
                End If
            End If
        Next
        ' Positionen der selektierten Rahmen ändern
        For i = 1 To rahmen(0).count
            If rahmen(i).selektiert = True Then rahmen(i).x = min
        Next
        rahmen(0).raster()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' The largest x2 among the selected frames is assigned to the x2 of each of them, with the
    ''' same -1 start value and undo entries for all frames as the left alignment.
    ''' </summary>
    Private Sub MenuItemGruppeRechts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGruppeRechts.Click
        Dim i As Integer
        Dim max As Single = -1

        ' am weitesten rechten selektierten rahmen finden
        For i = 1 To rahmen(0).count
            prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
            If rahmen(i).selektiert = True Then
                If max = -1 Then
                    max = rahmen(i).x2
                Else
                    max = Math.Max(max, rahmen(i).x2)
                End If
            End If
        Next


        ' Positionen der selektierten Rahmen ändern
        For i = 1 To rahmen(0).count
            If rahmen(i).selektiert = True Then rahmen(i).x2 = max
        Next

        rahmen(0).raster()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Same pattern as the left alignment using y: the smallest y of the selected frames becomes
    ''' the y of each of them.
    ''' </summary>
    Private Sub MenuItemGruppeOben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGruppeOben.Click
        Dim i As Integer
        Dim min As Single = -1

        ' am weitesten oberen selektierten rahmen finden
        For i = 1 To rahmen(0).count
            prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
            If rahmen(i).selektiert = True Then
                If min = -1 Then
                    min = rahmen(i).y
                Else
                    min = Math.Min(min, rahmen(i).y)
                End If
            End If
        Next
        ' Positionen der selektierten Rahmen ändern
        For i = 1 To rahmen(0).count
            If rahmen(i).selektiert = True Then rahmen(i).y = min
        Next
        rahmen(0).raster()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' The largest y2 of the selected frames becomes the y2 of each of them, and rahmen(0).raster()
    ''' runs afterwards as in the other alignments.
    ''' </summary>
    Private Sub MenuItemGruppeUnten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGruppeUnten.Click
        Dim i As Integer
        Dim max As Single = -1

        ' am weitesten unteten selektierten rahmen finden
        For i = 1 To rahmen(0).count
            prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
            If rahmen(i).selektiert = True Then
                If max = -1 Then
                    max = rahmen(i).y2
                Else
                    max = Math.Max(max, rahmen(i).y2)
                End If
            End If
        Next
        ' Positionen der selektierten Rahmen ändern
        For i = 1 To rahmen(0).count
            If rahmen(i).selektiert = True Then rahmen(i).y2 = max
        Next
        rahmen(0).raster()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' The tallest selected frame's height is given to every selected frame. For heights 20, 35 and
    ''' 28, all become 35.
    ''' </summary>
    Private Sub MenuItemGruppeHöhe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGruppeHöhe.Click
        Dim i As Integer
        Dim max As Single = -1

        ' größte Höhe der selektierten rahmen finden
        For i = 1 To rahmen(0).count
            prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
            If rahmen(i).selektiert = True Then
                If max = -1 Then
                    max = rahmen(i).höhe
                Else
                    max = Math.Max(max, rahmen(i).höhe)
                End If
            End If
        Next
        ' Höhe der selektierten Rahmen ändern
        For i = 1 To rahmen(0).count
            If rahmen(i).selektiert = True Then rahmen(i).höhe = max
        Next
        rahmen(0).raster()
        anzeige.paint()
    End Sub

    ''' <summary>
    ''' Unlike the other group actions, undo entries here are added only for selected frames. The
    ''' widest selected frame's width is then given to all of them.
    ''' </summary>
    Private Sub MenuItemGruppeBreite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGruppeBreite.Click
        Dim i As Integer
        Dim max As Single = -1

        ' größte Breite der selektierten rahmen finden
        For i = 1 To rahmen(0).count
            If rahmen(i).selektiert = True Then
                prg.undoAdd(ClassProgramm.MyUndotyp.Rahmenänderung, rahmen(i).id, 0, 0)
                If max = -1 Then
                    max = rahmen(i).breite
                Else
                    max = Math.Max(max, rahmen(i).breite)
                End If
            End If
        Next
        ' Breite der selektierten Rahmen ändern
        For i = 1 To rahmen(0).count
            If rahmen(i).selektiert = True Then rahmen(i).breite = max
        Next
        rahmen(0).raster()
        anzeige.paint()
    End Sub
#End Region
    ''' <summary>
    ''' The context-menu group items only click the matching main-menu items, so the alignment logic
    ''' exists once, in the handlers above.
    ''' </summary>
    Private Sub MenuItemConGroupLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConGroupLeft.Click
        MenuItemGruppeLinks.PerformClick()
    End Sub
    Private Sub MenuItemConGroupRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConGroupRight.Click
        MenuItemGruppeRechts.PerformClick()
    End Sub
    Private Sub MenuItemConGroupTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConGroupTop.Click
        MenuItemGruppeOben.PerformClick()
    End Sub
    Private Sub MenuItemConGroupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConGroupButton.Click
        MenuItemGruppeUnten.PerformClick()
    End Sub
    Private Sub MenuItemConGroupHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConGroupHeight.Click
        MenuItemGruppeHöhe.PerformClick()
    End Sub
    Private Sub MenuItemConGroupWidht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemConGroupWidht.Click
        MenuItemGruppeBreite.PerformClick()
    End Sub

End Class
