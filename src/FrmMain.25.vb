' Sets up the main window of a product family whose variant is chosen by sf.ProgrammName, and
' routes its toolbar and menu commands. The load handler runs datenbankInit first and then reads
' the prg and sf settings it fills. From those it sets control limits and visible menus, docks the
' settings panels, fills the recent-file menu and the font lists, and measures pixels per
' millimetre. It then shows the shareware dialogs and opens a start document. Toolbar buttons call
' PerformClick on menu items, so each command lives in one menu handler. The ruler paint handler
' uses the zoom and the anzeige.x_mm scale set during load.
Option Strict On
Imports System.ComponentModel
Imports System.IO

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: every check after datenbankInit reads prg or sf values, so the database
    ''' and config must be loaded first.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim b As New SolidBrush(Color.LightGray)

        ' Datenbank/ Configdatei einlesen
        datenbankInit()

        ' The graphics-package link and menu entry are offered only while fewer than 20 patterns
        ' are installed. At 20 or more they keep their designer visibility.
        If (prg.countMuster < 20) Then
            LinkLabelGrafikpaket.Visible = True
            MenuItemGrafikpaket.Visible = True
        End If

        ' The order link is shown only in the non-full version. The full version also hides the
        ' order and unlock menu items further down.
        If sf.vollversion = False Then
            LinkLabelOrder.Visible = True
        End If

        prg.createImages()

        ' Label variant: the sheet may be up to 230 x 310 and at least 1 in each direction, with
        ' up to 99 items per row and column. Spacing and margin maximums sit a little below the
        ' sheet maximums.
        If sf.ProgrammName = "SF-Etikett" Then
            NumericUpDownKarteBreite.Maximum = CType(230, Decimal)
            NumericUpDownKarteHöhe.Maximum = CType(310, Decimal)
            NumericUpDownKarteBreite.Minimum = CType(1, Decimal)
            NumericUpDownKarteHöhe.Minimum = CType(1, Decimal)

            NumericUpDownKarteAnzahlX.Maximum = CType(99, Decimal)
            NumericUpDownKarteAnzahlY.Maximum = CType(99, Decimal)
            NumericUpDownKarteAbstandX.Maximum = CType(220, Decimal)

            NumericUpDownKarteAbstandY.Maximum = CType(300, Decimal)
            NumericUpDownKarteRandLinks.Maximum = CType(200, Decimal)
            NumericUpDownKarteRandOben.Maximum = CType(290, Decimal)
            GroupBoxDataAllignment.Visible = False

        ElseIf sf.ProgrammName = "SF-Kalender" Then
            MenuItemKalender.Visible = True
            MenuItemAlleKalender.Visible = True

            CheckBoxUseBackside.Visible = True

            ' Calendar variant: refreshes the appointment list of the first calendar, then fills
            ' the picture list with twelve localized names from the keys "Monat1" to "Monat12" and
            ' selects the first one.
            kalender(0).terminrefreshListbox()

            For x As Integer = 1 To 12
                formmain.ListBoxPictures.Items.Add(sprache.GetString("Monat" & CStr(x)))
            Next

            formmain.ListBoxPictures.SelectedIndex = 0

            MenuItemTermExport.Visible = True
            MenuItemTermImport.Visible = True

            MenuItemNeueSeite.Visible = True
        End If

        ' Standard-Eigenschaften für Picturebox PictureBoxAnzeige setzen:
        PictureBoxAnzeige.AllowDrop = True

        ' Zuweisung TabPages mit Picturebox
        PictureBoxTabPageLinks1.Height = 24
        PictureBoxTabPageLinks2.Height = 24
        PictureBoxTabPageLinks3.Height = 24
        PictureBoxTabpageLinks4.Height = 24
        PictureBoxTabPageLinks5.Height = 24
        PictureBoxTabPageLinks6.Height = 24
        PictureBoxTabpageLinksTitel.Height = 24

        ' Each settings panel fills its host, so only z-order and visibility decide which one is
        ' seen.
        PanelTabPageLinks1.Dock = DockStyle.Fill
        PanelTabPageLinks2.Dock = DockStyle.Fill
        PanelTabPageLinks3.Dock = DockStyle.Fill
        PanelTabPageLinks4.Dock = DockStyle.Fill
        PanelTabPageLinks5.Dock = DockStyle.Fill
        PanelTabPageLinks6.Dock = DockStyle.Fill

        PictureBoxTabPage1.Height = 24
        PictureBoxTabPage2.Height = 24
        PictureBoxTabPage3.Height = 24
        PictureBoxTabPage4.Height = 24
        PictureBoxTabPage5.Height = 24
        PictureBoxTabPage6.Height = 24
        PictureBoxTabPage7.Height = 24
        PictureBoxTabPage8.Height = 24
        PictureBoxTabPage9.Height = 24
        PictureBoxTabPage10.Height = 24
        PictureBoxTabPage11.Height = 24
        PictureBoxTabPageTitel.Height = 24

        ' EInstellungen dockieren:
        PanelTabPage1.Dock = DockStyle.Fill
        PanelTabPage2.Dock = DockStyle.Fill
        PanelTabPage3.Dock = DockStyle.Fill

        ' The scroll height grows by 40 pixels for each group of four paths, using integer
        ' division. For example, countPath = 10 gives 10 \ 4 = 2, so the height is 40 + 80 = 120
        ' pixels.
        Dim m_auto As New Size(10, 40 + 40 * CInt(prg.countPath \ 4))
        PanelTabPage3.AutoScrollMinSize = m_auto

        ' Einstellungen dockieren:
        PanelTabPage4.Dock = DockStyle.Fill
        PanelTabPage5.Dock = DockStyle.Fill
        PanelTabPage6.Dock = DockStyle.Fill
        PanelTabPage7.Dock = DockStyle.Fill
        PanelTabPage8.Dock = DockStyle.Fill
        PanelTabPage9.Dock = DockStyle.Fill
        PanelTabPage10.Dock = DockStyle.Fill
        PanelTabPage11.Dock = DockStyle.Fill

        ' Each BringToFront call moves its panel to the top, so after this sequence PanelTabPage9
        ' lies frontmost of these nine. Panels 10 and 11 are not reordered.
        PanelTabPage1.BringToFront()
        PanelTabPage2.BringToFront()
        PanelTabPage3.BringToFront()
        PanelTabPage4.BringToFront()
        PanelTabPage5.BringToFront()
        PanelTabPage6.BringToFront()
        PanelTabPage7.BringToFront()
        PanelTabPage8.BringToFront()
        PanelTabPage9.BringToFront()

        PanelTabPageProgramminfo.Dock = DockStyle.Fill

        tab.TabpageRechtsSelect = 1
        PanelTabPageProgramminfo.Visible = True

        ' ausgewählte Farbe für die Schrift übernehmen:
        formSchrift.ComboBoxSchriftgröße.BackColor = design.ColorTextbox
        formSchrift.ComboBoxSchriftart.BackColor = design.ColorTextbox
        ' The shadow picture link lives on formSchatten; its handler uses this form's file dialog.
        AddHandler formSchatten.LinkLabelSchattenBilddatei.LinkClicked, AddressOf LinkLabelSchattenBilddatei_LinkClicked

        ' The toolbar grid button and the check marks on the alignment and calendar menus start
        ' from the saved settings, so what is shown matches prg on startup.
        ToolBarButtonGrid.Pushed = prg.RasterlinienAnzeigen
        MenuItemAusrichtenLinien.Checked = prg.AusrichtenRasterlinien
        MenuItemAusrichtenMM.Checked = prg.AusrichtenMMRaster
        MenuItemAlleKalender.Checked = prg.alleKalender

        MenuItemRasterlinien.Checked = prg.RasterlinienAnzeigen

        ' The recent-file menu opens only when the first slot is filled, so slots 2 to 5 stay
        ' hidden if slot 1 is empty. Each slot is shown only if its file still exists, and it
        ' displays the file name without the folder.
        If prg.DateiLast1 <> "" Then

            MenuItemDateien.Visible = True

            ' Menueeinträge mit den zuletzt benutzen Daten füllen:
            If prg.DateiLast1 <> "" Then
                Dim file1 As New FileInfo(prg.DateiLast1)
                If file1.Exists Then
                    MenuItemDatei1.Visible = True
                    MenuItemDatei1.Text = file1.Name
                End If
            End If

            If prg.DateiLast2 <> "" Then
                Dim file2 As New FileInfo(prg.DateiLast2)
                If file2.Exists Then
                    MenuItemDatei2.Visible = True
                    MenuItemDatei2.Text = file2.Name
                End If
            End If

            If prg.DateiLast3 <> "" Then
                Dim file3 As New FileInfo(prg.DateiLast3)
                If file3.Exists Then
                    MenuItemDatei3.Visible = True
                    MenuItemDatei3.Text = file3.Name
                End If
            End If

            If prg.DateiLast4 <> "" Then
                Dim file4 As New FileInfo(prg.DateiLast4)
                If file4.Exists Then
                    MenuItemDatei4.Visible = True
                    MenuItemDatei4.Text = file4.Name
                End If
            End If

            If prg.DateiLast5 <> "" Then
                Dim file5 As New FileInfo(prg.DateiLast5)
                If file5.Exists Then
                    MenuItemDatei5.Visible = True
                    MenuItemDatei5.Text = file5.Name
                End If
            End If

        End If

        ' Installed font families are added in the same order to the font dialog's list and to the
        ' toolbar list, so both offer the same choices.
        Dim fam As New System.Drawing.Text.InstalledFontCollection()
        Dim infoFontFamilys() As System.Drawing.FontFamily = fam.Families
        Dim a As Integer

        For k As Integer = 0 To infoFontFamilys.Length - 1
            formSchrift.ComboBoxSchriftart.Items.Add(infoFontFamilys(k).Name)
            ComboBoxToolbarFontname.Items.Add(infoFontFamilys(k).Name)
        Next

        ' The help file is expected in the program folder. MenuItemHilfe_Click opens this same
        ' path.
        HelpProvider1.HelpNamespace = sf.PfadProgramm & "\hilfe.chm"


        ' Breite des Panels an der Formbreite ausrichten:
        formRahmen.PictureBoxBildmuster.Width = formRahmen.PanelBildmuster.Width - 4


        ' The title is the localized product name plus the version. Non-full versions get " -
        ' Shareware" appended below.
        Me.Text = sprache.GetString(sf.ProgrammName) & " " & sf.ProgrammVersion

        ' Variant-specific group boxes: the card shows text templates, business cards and labels
        ' show settings instead, and the calendar copies the shared year and holiday switch into
        ' its controls.
        Select Case sf.ProgrammName
            Case "SF-Karte"
                GroupBoxVorlageText.Visible = True
            Case "SF-Visitenkarte"
                GroupBoxVorlageDesign.Visible = True
                GroupBoxSettings.Visible = True
                GroupBoxVorlageText.Visible = False

            Case "SF-Etikett"
                GroupBoxSettings.Visible = True
                GroupBoxVorlageText.Visible = False

            Case "SF-Kalender"
                TextBoxYear.Text = CStr(ClassKalender.jahr)
                CheckBoxHolidays.Checked = ClassKalender.feiertageAn

        End Select

        ' Bildschirminformationen ermitteln:
        Dim raufc As System.Drawing.Graphics

        ' Screen DPI divided by 25.4 gives pixels per millimetre. For example, 96 dpi gives about
        ' 3.78 pixels per mm. The ruler and zoom drawing multiply millimetres by this value, and
        ' the Graphics object is disposed once both values are stored.
        raufc = PictureBoxAnzeige.CreateGraphics()

        anzeige.x_mm = raufc.DpiX / 25.4

        anzeige.y_mm = raufc.DpiY / 25.4

        If sf.vollversion Then
            MenuItemBestellen.Visible = False
            MenuItemFreischalten.Visible = False
        Else
            Me.Text = Me.Text & " - Shareware"
        End If

        anzeige.x_mm = raufc.DpiX / 25.4

        anzeige.y_mm = raufc.DpiY / 25.4
        raufc.Dispose()

        'Startfenster nur für die Shareware anzeigen:
        If startfenster = True And sf.vollversion = False Then
            ' The flag is cleared before the dialog opens, so the start window appears only once
            ' while startfenster stays false.
            startfenster = False

            Dim start As New FrmStart
            Dim result = start.ShowDialog()
            ' Yes starts ordering: English uses the single FrmOrder3 dialog, other languages use
            ' FrmOrder1 and then FrmOrder2 only if the first returns Yes. No opens the unlock
            ' dialog, and any other result skips both.
            If (result = DialogResult.Yes) Then

                If sf.englisch Then
                    Dim bestellen As New FrmOrder3
                    bestellen.ShowDialog()
                Else


                    Dim bestellen As New FrmOrder1
                    Dim dr As DialogResult = bestellen.ShowDialog()
                    If dr = DialogResult.Yes Then
                        Dim bestellen2 As New FrmOrder2
                        bestellen2.ShowDialog()
                    End If
                End If

            ElseIf (result = DialogResult.No) Then
                Dim freischalten As New FrmFreischalten
                freischalten.ShowDialog()
            End If

            ' Checked after the dialogs so that an unlock done there can still change the trial
            ' state first; zero or negative remaining days mark the trial as over.
            If sf.TrialTage <= 0 And sf.trial = True Then
                sf.trialVorbei = True
            End If

        End If


        ' Element 0 of GetCommandLineArgs is the program itself, so args(1) is the first real
        ' argument. If an argument is given but the file is missing, no fallback is tried.
        Dim args() As String = System.Environment.GetCommandLineArgs

        Dim str As String
        If args.Length > 1 Then
            str = args(1)
        End If

        If args.Length > 1 Then
            Dim startDatei As New FileInfo(str)
            If startDatei.Exists Then
                daten.laden(args(1))
            End If

        ElseIf sf.FileStandard > "" Then
            If File.Exists(sf.FileStandard) Then
                daten.laden(sf.FileStandard)
            End If

        ElseIf File.Exists(sf.PfadEigeneDateien & "\default." & sf.ProgrammExtension) Then
            daten.laden(sf.PfadEigeneDateien & "\default." & sf.ProgrammExtension)

        End If

        ' The zoom factor is shown as a percentage. For example, Zoom = 1.5 gives "Zoom 150%".
        formmain.TextBoxZoom.Text = "Zoom " & CStr(anzeige.Zoom * 100) & "%"


        prg.optionenSetzen = False
        tab.optionenLinks()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As Short
        a += CType(1, Short)

    End Sub

    Private Sub ToolBar1_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Dim b As Integer

        ' Buttons are dispatched by their ImageIndex, not by the button object. Reordering the
        ' toolbar image list changes which menu command a button runs. Index 9 triggers nothing.
        Select Case e.Button.ImageIndex
            Case 0
                MenuItemNeu.PerformClick()

            Case 1
                MenuItemLaden.PerformClick()

            Case 2
                MenuItemSpeichern.PerformClick()

            Case 3
                MenuItemOption.PerformClick()

            Case 4
                MenuItemDrucken.PerformClick()

            Case 5
                MenuItemHilfe.PerformClick()

            Case 6
                formmain.MenuItemRückgängig.PerformClick()

            Case 7
                formmain.MenuItemWiederholen.PerformClick()

            Case 8
                MenuItemLöschen.PerformClick()

            Case 10
                MenuItemVorschau.PerformClick()

            Case 11
                MenuItemAusschneiden.PerformClick()

            Case 12
                MenuItemKopieren.PerformClick()

            Case 13
                MenuItemEinfügen.PerformClick()

            Case 14
                MenuItemRasterlinien.PerformClick()

            Case 15
                MenuItemPosHorizontal.PerformClick()

            Case 16
                MenuItemPosVertikal.PerformClick()

            Case 17
                MenuItemPosVordergrund.PerformClick()

            Case 18
                MenuItemPosHintergrund.PerformClick()
            Case 19
                MenuItemDatabaseEdit.PerformClick()

        End Select


    End Sub


    ''' <summary>
    ''' Refresh repaints the form and its child controls at once, so the rulers redraw their ticks
    ''' for the new size.
    ''' </summary>
    Private Sub FrmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.Refresh()

    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItemDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDrucken.Click

        Dim druck As New FrmDruck
        druck.ShowDialog()

    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEnde.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The save prompt appears only while frames exist. MSG returns "ja" to save or "abbruch" to
    ''' cancel closing; any other answer closes without saving.
    ''' </summary>
    Private Sub FrmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Dim br As String

        ' Prüfe, ob die Daten gespeichert sind:
        If ClassRahmen.count > 0 Then
            br = sf.MSG(sprache.GetString("Datensicherung"), sprache.GetString("Sollen die Daten gespeichert werden?"), ClassSFTool.MyMessageBox.FrageAbbruch)

            If br = "ja" Then
                ' An existing file is overwritten in place. Otherwise the save dialog is offered,
                ' and if it is cancelled the window still closes.
                If sf.FileSelect <> "" Then
                    daten.speichern(sf.FileSelect)
                Else
                    formmain.SaveFileDialog1.InitialDirectory = sf.PfadEigeneDateien
                    formmain.SaveFileDialog1.Filter = sprache.GetString(sf.ProgrammName) & " (*." & sf.ProgrammExtension & " )|*." & sf.ProgrammExtension
                    formmain.SaveFileDialog1.FilterIndex = 1
                    formmain.SaveFileDialog1.RestoreDirectory = True

                    formmain.SaveFileDialog1.FileName = sf.FileSelect
                    formmain.SaveFileDialog1.DefaultExt = "*." & sf.ProgrammExtension


                    If formmain.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                        daten.speichern(formmain.SaveFileDialog1.FileName)
                    End If

                End If

            ElseIf br = "abbruch" Then
                ' Exit Sub here also skips the feedback dialog, because the window stays open.
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' Nach Meinung fragen:
        If sf.MeinungSendenNichtAnzeigen = False And (sf.deutsch = True Or sf.englisch = True) Then
            Dim meinung As New FrmMeinung
            meinung.ShowDialog()
        End If

    End Sub

    Private Sub MenuItemInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInfo.Click
        Dim info As New FrmInfo
        info.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same ordering flow as the startup window: English uses one dialog, other languages use two
    ''' steps.
    ''' </summary>
    Private Sub MenuItemBestellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBestellen.Click

        If sf.englisch Then
            Dim bestellen As New FrmOrder3
            bestellen.ShowDialog()
        Else

            Dim bestellen As New FrmOrder1
            Dim result As DialogResult = bestellen.ShowDialog()

            If result = DialogResult.Yes Then
                Dim bestellen2 As New FrmOrder2
                bestellen2.ShowDialog()
            End If
        End If


    End Sub

    ''' <summary>
    ''' The filter pairs the localized product name with the program's own extension. The dialog
    ''' opens on the current file name, and data is written only on OK.
    ''' </summary>
    Private Sub MenuItemSpeichernunter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSpeichernunter.Click
        ' sf.pfadeigene Dateien:
        SaveFileDialog1.InitialDirectory = sf.PfadEigeneDateien
        SaveFileDialog1.Filter = sprache.GetString(sf.ProgrammName) & " (*." & sf.ProgrammExtension & " )|*." & sf.ProgrammExtension
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.FileName = sf.FileSelect
        SaveFileDialog1.DefaultExt = "*." & sf.ProgrammExtension

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            daten.speichern(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub MenuItemSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSpeichern.Click

        ' Without a current file name, Save falls through to the Save As handler, which prompts
        ' for a path.
        If sf.FileSelect <> "" Then
            daten.speichern(sf.FileSelect)
        Else
            MenuItemSpeichernunter.PerformClick()

        End If

    End Sub

    Private Sub FrmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub
    Private Sub MenuItemFreischalten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemFreischalten.Click

        Dim freischalten As New FrmFreischalten
        freischalten.ShowDialog()

    End Sub


    Private Sub MenuItemHomepage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemHomepage.Click
        Try
            ' Opens the product web page in the default browser. Any failure to start it is
            ' ignored, so the menu never raises an error.
            Process.Start("http://www.vendor.example")
        Catch

        End Try

    End Sub

    Private Sub MenuItemAktualisieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAktualisieren.Click
        Try
            ' The update page is told the localized product name and the version, so it can offer
            ' the matching update.
            Process.Start("http://www.vendor.example/steuerung.aspx?seite=update&programm=" & sprache.GetString(sf.ProgrammName) & "&version=" & sf.ProgrammVersion)
        Catch

        End Try
    End Sub

    Private Sub MenuItemHilfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemHilfe.Click
        ' Uses the help path set during form load.
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    Private Sub MenuItemLaden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemLaden.Click
        ' Datenpfad einstellen:
        OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien

        OpenFileDialog1.Filter = sf.ProgrammName & " (*." & sf.ProgrammExtension & ")|*." & sf.ProgrammExtension
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.DefaultExt = "*." & sf.ProgrammExtension & ""

        ' rubberRahmen is reset before loading, and only when a file is chosen, so cancelling
        ' keeps the current selection state.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            rubberRahmen = 0
            daten.laden(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub MenuItemNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemNeu.Click
        ' Evtl. sind noch Daten offen, Prüfe, ob die Daten gespeichert sind:
        If ClassDokument.count > 0 Then
            Dim tue As String
            tue = sf.MSG(sprache.GetString("Datensicherung"), sprache.GetString("Sollen die Daten gespeichert werden?"), ClassSFTool.MyMessageBox.Frage)
            If tue = "ja" Then
                MenuItemSpeichern.PerformClick()
            End If
        End If

        rubberRahmen = 0

        ' Each variant opens its own new-document dialog. For the calendar, OK also selects left
        ' button 4, and optionenSetzen is cleared whatever the result.
        Select Case sf.ProgrammName

            Case "SF-Karte"
                Dim neueKarte As New FrmNeueKarte
                neueKarte.ShowDialog()

            Case "SF-Visitenkarte", "SF-Etikett"
                Dim neueVisitenkarte As New FrmNeueVisitenkarte
                neueVisitenkarte.ShowDialog()

            Case "SF-Kalender"
                Dim neueCD As New FrmNeuerKalender
                If neueCD.ShowDialog = DialogResult.OK Then
                    tab.selectButtonLinks(4)
                End If
                prg.optionenSetzen = False

            Case "SF-CDHülle"
                Dim neueCD As New FrmNeueCD
                neueCD.ShowDialog()
        End Select

    End Sub

    ''' <summary>
    ''' Draws the horizontal ruler. A tick at x1a mm lies at x1a * Zoom * x_mm pixels, moved by the
    ''' panel's scroll offset. For example, at Zoom 1 and 3.78 pixels per mm, 10 mm lands at pixel
    ''' 38.
    ''' </summary>
    Private Sub PictureBoxLinealx_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxLinealx.Paint
        Dim posx As Single
        Dim abstand As Integer
        Dim h As Integer
        Dim i1a As Single
        Dim x1a As Single
        Dim pena As New Pen(Color.Black)
        Dim pen2 As New Pen(Color.LightGray)
        Dim fontr As New Font("Arial", 7)

        ' allgemeinen punktlinie definieren
        pena.Width = 0.05

        Dim g As Graphics = e.Graphics

        ' posx starts at 0, and AutoScrollPosition.X is zero or negative, so scrolling right moves
        ' the ticks left.
        posx = posx + Me.PanelSeite.AutoScrollPosition.X
        g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit

        If prg.inch Then
            ' Inch mode steps in tenths of an inch (2.54 mm), or in whole inches (25.4 mm) when
            ' zoomed below 1.
            i1a = 2.54
            If (anzeige.Zoom) < 1 Then
                i1a = 25.4
            End If
            For x1a = 0 To anzeige.Breite Step i1a
                ' Scaling by 100 and rounding to an integer lets multiples be tested on whole
                ' numbers. For example, 25.4 mm becomes 2540, a full inch that gets a tall tick
                ' and the label "1"; 12.7 mm becomes 1270, a half inch with a short tick.
                abstand = CInt(Math.Abs((100 * x1a)))
                If Math.IEEERemainder(abstand, 2540) = 0 Then
                    h = CInt((PictureBoxLinealx.Height / 1.2))
                    ' Numbers are drawn only from 50 % zoom upward, which keeps the labels from
                    ' crowding at small zoom.
                    If (anzeige.Zoom) >= 0.5 Then
                        g.DrawString(CStr((abstand / 2540)), fontr, System.Drawing.Brushes.Black, CInt((x1a * anzeige.Zoom * anzeige.x_mm)) + posx + 2, 5)
                    End If

                ElseIf Math.IEEERemainder(abstand, 1270) = 0 Then
                    h = CInt((PictureBoxLinealx.Height / 5))
                Else
                    h = 1
                End If
                g.DrawLine(pena, CInt((x1a * anzeige.Zoom * anzeige.x_mm)) + posx, 0, CInt((x1a * anzeige.Zoom * anzeige.x_mm)) + posx, h)

            Next
        Else
            ' Metric mode steps 1 mm, or 5 mm when zoomed below 1.
            i1a = 1
            If (anzeige.Zoom) < 1 Then
                i1a = 5
            End If
            For x1a = 0 To anzeige.Breite Step i1a
                ' Every 10 mm gets a tall tick labelled in centimetres, for example 30 mm shows
                ' "3". Every other 5 mm gets a short tick, and everything else a 1-pixel mark.
                If Math.IEEERemainder(x1a, 10) = 0 Then
                    h = CInt((PictureBoxLinealx.Height / 1.2))
                    If (anzeige.Zoom) >= 0.5 Then
                        g.DrawString(CStr((x1a / 10)), fontr, System.Drawing.Brushes.Black, CInt((x1a * anzeige.Zoom * anzeige.x_mm)) + posx + 2, 5)
                    End If
                ElseIf Math.IEEERemainder(x1a, 5) = 0 Then
                    h = CInt((PictureBoxLinealx.Height / 5))
                Else
                    h = 1
                End If
                g.DrawLine(pena, CInt((x1a * (anzeige.Zoom) * anzeige.x_mm)) + posx, 0, CInt((x1a * (anzeige.Zoom) * anzeige.x_mm)) + posx, h)

            Next
        End If

        pena.Dispose()
        pen2.Dispose()
        fontr.Dispose()

    End Sub

    Private Sub PictureBoxLiniealy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxLinealy.Click

    End Sub

End Class
