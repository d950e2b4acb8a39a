' Collects the grid layout for a new sheet of cards: card size, rows and columns, spacing and
' margins. It shows a scaled preview and, on OK, turns these settings into a fresh document with
' preset text and picture frames. The numeric fields and the shared prg settings are kept in step
' by dividing by prg.InchWert when showing a value and multiplying by it when the user leaves a
' field. The OK handler has a fixed order: reset the documents and data, build pages and frames,
' bind data, then set up and paint the main view.
Imports System.Drawing.Printing

Partial Public Class FrmNeueVisitenkarte
  Inherits System.Windows.Forms.Form

  Private Sub FrmNeueVisitenkarte_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Each Maximum and Minimum must be set before the matching Value is assigned below, because
    ' NumericUpDown throws ArgumentOutOfRangeException for a value outside its range. So every
    ' stored prg value, once divided by prg.InchWert, has to fall inside these limits.
    NumericUpDownWidht.Maximum = 230
    NumericUpDownHeight.Maximum = 310
    NumericUpDownWidht.Minimum = 1
    NumericUpDownHeight.Minimum = 1
    NumericUpDownCountX.Maximum = 99
    NumericUpDownCountY.Maximum = 99
    NumericUpDownSpaceX.Maximum = 220
    NumericUpDownSpaceY.Maximum = 300
    NumericUpDownLeftBound.Maximum = 200
    NumericUpDownTopbound.Maximum = 290

    ' Item 0 is a localized placeholder and is selected at once, so any real preset starts at
    ' combo position 1.
    ComboBoxEtiketten.Items.Add(sprache.GetString("Vordefinierte Etiketten"))
    ComboBoxEtiketten.SelectedIndex = 0

    GroupBoxEtiketten.Visible = True
    ' Names 1 to 1000 that are empty are skipped, so a combo position matches the array index only
    ' when no earlier name is empty.
    For i As Integer = 1 To 1000
      If prg.etikettenName(i) <> "" Then
        ComboBoxEtiketten.Items.Add(prg.etikettenName(i))
      End If
    Next


    ' Assigning Value in code does not write back to prg. The LostFocus handlers fire only when a
    ' field loses focus, and the CountX ValueChanged handler runs only while that field has focus.
    NumericUpDownCountX.Value = prg.karteAnzahlX
    NumericUpDownCountY.Value = prg.karteAnzahlY

    ' Stored values are divided by prg.InchWert for display. The LostFocus handlers multiply by
    ' the same factor, so a value that is shown and then left unchanged goes back unchanged.
    NumericUpDownSpaceX.Value = prg.KarteAbstandX / prg.InchWert
    NumericUpDownSpaceY.Value = prg.KarteAbstandY / prg.InchWert
    NumericUpDownLeftBound.Value = prg.KarteRandLinks / prg.InchWert
    NumericUpDownTopbound.Value = prg.KarteRandOben / prg.InchWert
    NumericUpDownWidht.Value = prg.KarteBreite / prg.InchWert
    NumericUpDownHeight.Value = prg.KarteHöhe / prg.InchWert


    PictureBoxPreview.Refresh()
    ' Setting Checked raises that radio button's CheckedChanged handler when the state actually
    ' changes, which fills the fields again and repaints the preview.
    If prg.inch Then
      RadioButtonInch.Checked = True
    Else
      RadioButtonMM.Checked = True
    End If

  End Sub

  Private Sub ButtonAbbruch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' Builds the new document from the current prg card settings, fills it with preset frames that
  ''' depend on sf.ProgrammName, binds data, and refreshes the main window's view.
  ''' </summary>
  Private Sub ButtonOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOk.Click

    Dim drucker As New PrinterSettings
    formmain.PanelSetiensteuerung.Visible = True

    sf.FileSelect = ""
    formmain.StatusBarPanel1.Text = "Dokument: "

    ' Takes the largest of the default printer's four default page margins.
    Dim randdrucker As Integer = drucker.DefaultPageSettings.Margins.Left
    randdrucker = Math.Max(randdrucker, drucker.DefaultPageSettings.Margins.Right)
    randdrucker = Math.Max(randdrucker, drucker.DefaultPageSettings.Margins.Top)
    randdrucker = Math.Max(randdrucker, drucker.DefaultPageSettings.Margins.Bottom)

    ' Empties the document list and adds one entry, which the rest of the method then addresses as
    ' dokument(1) after ClassDokument.index is set to 1.
    dokument(0).clear()
    dokument(0).add()
    ClassDokument.index = 1

    datenbankInit()


    ' Adds one blank row to the first data table. The loop then clears every column visibility
    ' flag, so only the columns that the frames below switch on end up visible.
    Dim dr As System.Data.DataRow = prg.dataset.Tables(0).NewRow()
    prg.dataset.Tables(0).Rows.Add(dr)
    For i As Integer = 0 To prg.dataset.Tables(0).Columns.Count
      prg.dataColumnVisible(i) = False
    Next
    prg.menüleisenteEnable()

    ' The page margins are zero; the sheet layout (card size, spacing, counts, outer margins) is
    ' copied from prg, and the card size is also passed to the display.
    With dokument(1)

      .randlinks = 0
      .randoben = 0
      .randrechts = 0
      .randunten = 0
      .breite = prg.KarteBreite
      anzeige.Breite = .breite
      .höhe = prg.KarteHöhe
      anzeige.Höhe = .höhe
      .Key = "Visitenkarte"
      .KarteAbstandX = prg.KarteAbstandX
      .KarteAbstandY = prg.KarteAbstandY
      .KarteAnzahlX = prg.karteAnzahlX
      .KarteAnzahlY = prg.karteAnzahlY
      .KarteRandlins = prg.KarteRandLinks
      .KarteRandoben = prg.KarteRandOben
      .karteRund = CheckBoxRound.Checked

      ' Frames are added to seite(1), the page created by this call.
      .addSeite("Vorderseite")

      ' Card layout: eight text lines are inset 7 units from each side (width = page width − 14)
      ' and stacked at y 5, 20, 26, 29, 32, 35, 38 and 41. In each line, the text's dataBind is
      ' one higher than the column index it marks visible.
      If sf.ProgrammName = "SF-Visitenkarte" Then
        ' The id returned by addRahmen is turned into a position in rahmen and, separately, in
        ' schrift through getIndex on element 0. Frame geometry and font settings therefore live
        ' in two arrays that share one id.
        Dim index As Integer = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data2"
          .sichtbar = True
          .x = 7
          .y = 5
          .breite = seite(1).breite - 14
          .höhe = 12
          prg.dataColumnVisible(2) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = True
          .Size = 24
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Near
          .dataBind = 3
        End With

        index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data5"
          .sichtbar = True
          .x = 7
          .y = 20
          .breite = seite(1).breite - 14
          .höhe = 7
          .dataSpalte = 5
          prg.dataColumnVisible(5) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = True
          .Size = 14
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Far
          .dataBind = 6
        End With

        index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data7"
          .sichtbar = True
          .x = 7
          .y = 26
          .breite = seite(1).breite - 14
          .höhe = 4
          .dataSpalte = 7
          prg.dataColumnVisible(7) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = False
          .Size = 9
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Far
          .dataBind = 8
        End With

        index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data11"
          .sichtbar = True
          .x = 7
          .y = 29
          .breite = seite(1).breite - 14
          .höhe = 4
          prg.dataColumnVisible(11) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = False
          .Size = 9
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Far
          .dataBind = 12
        End With

        index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data13"
          .sichtbar = True
          .x = 7
          .y = 32
          .breite = seite(1).breite - 14
          .höhe = 4
          prg.dataColumnVisible(13) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = False
          .Size = 9
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Far
          .dataBind = 14
        End With

        index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data14"
          .sichtbar = True
          .x = 7
          .y = 35
          .breite = seite(1).breite - 14
          .höhe = 4
          prg.dataColumnVisible(14) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = False
          .Size = 9
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Far
          .dataBind = 15
        End With

        index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data16"
          .sichtbar = True
          .x = 7
          .y = 38
          .breite = seite(1).breite - 14
          .höhe = 4
          prg.dataColumnVisible(16) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = False
          .Size = 9
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Far
          .dataBind = 17
        End With

        index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data17"
          .sichtbar = True
          .x = 7
          .y = 41
          .breite = seite(1).breite - 14
          .höhe = 4
          prg.dataColumnVisible(17) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = False
          .Size = 9
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Far
          .dataBind = 18
        End With

        ' Bilder und Memofelder
        If CheckBoxMemo.Checked Then
          ' Puts the memo frame in the bottom-right third, 4 units in from the right and bottom
          ' edges. For a page 90 wide and 60 high: x = 90/3*2 − 4 = 56, width 30 (right edge 86);
          ' y = 60/3*2 − 4 = 36, height 20 (bottom edge 56).
          Dim index2 As Integer = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          With rahmen(rahmen(0).getIndex(index2))
            .key = "Data31"
            .sichtbar = True
            .x = seite(1).breite / 3 * 2 - 4
            .y = seite(1).höhe / 3 * 2 - 4
            .breite = seite(1).breite / 3
            .höhe = seite(1).höhe / 3
            .dataSpalte = 31
            prg.dataColumnVisible(31) = True
          End With
          With schrift(schrift(0).getIndex(index2))
            .Bold = False
            .Size = 8
            .fontName = "Times New Roman"
            .StringformatAlignment = StringAlignment.Near
            .dataBind = 32
            .text = ""
          End With
        End If

        If CheckBoxImage.Checked Then
          ' The picture is a Form-type frame in the top-right third, 4 units below the top. Its
          ' shape entry is found through formen with the same id and is bound to column 30.
          Dim indexForm As Integer = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Form)
          With rahmen(rahmen(0).getIndex(indexForm))
            .key = "Data30"
            .sichtbar = True
            .x = seite(1).breite / 3 * 2 - 4
            .y = 4
            .breite = seite(1).breite / 3
            .höhe = seite(1).höhe / 3
            .dataSpalte = 30
            .proportional = False
            prg.dataColumnVisible(30) = True
          End With
          With formen(formen(0).getIndex(indexForm))
            .füllungFarbart = 7
            .imageCenter = True
            .dataBind = 30
          End With
        End If
        ' Only the card layout gets a second page; the label branch keeps a single page.
        .addSeite("Rückseite")

      ElseIf sf.ProgrammName = "SF-Etikett" Then
        ' Label layout: two 4-high lines at y 5 and 9 are always added, and each further line is
        ' added only if the page is taller than that line's threshold.
        prg.dataColumnVisible(0) = True
        prg.dataColumnVisible(1) = True

        Dim index As Integer = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data2"
          .sichtbar = True
          .x = 5
          .y = 5
          .breite = seite(1).breite - 10
          .höhe = 4
          .dataSpalte = 2
          prg.dataColumnVisible(2) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = False
          .Size = 8
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Near
          .dataBind = 3
          .text = ""
        End With

        index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        With rahmen(rahmen(0).getIndex(index))
          .key = "Data3"
          .sichtbar = True
          .x = 5
          .y = 9
          .breite = seite(1).breite - 10
          .höhe = 4
          .dataSpalte = 3
          prg.dataColumnVisible(3) = True
        End With
        With schrift(schrift(0).getIndex(index))
          .Bold = False
          .Size = 8
          .fontName = "Times New Roman"
          .StringformatAlignment = StringAlignment.Near
          .dataBind = 4
          .text = ""
        End With

        ' The thresholds are 17, 21, 24, 28, 32 and 36 for the lines at y 13, 17, 21, 25, 29 and
        ' 33. A page 25 high passes 17, 21 and 24 but not 28, so it gets five lines, the last one
        ' ending at 25.
        If seite(1).höhe > 17 Then
          index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          With rahmen(rahmen(0).getIndex(index))
            .key = "Data4"
            .sichtbar = True
            .x = 5
            .y = 13
            .breite = seite(1).breite - 10
            .höhe = 4
            .dataSpalte = 4
            prg.dataColumnVisible(4) = True
          End With
          With schrift(schrift(0).getIndex(index))
            .Bold = False
            .Size = 8
            .fontName = "Times New Roman"
            .StringformatAlignment = StringAlignment.Near
            .dataBind = 5
            .text = ""
          End With
        End If

        If seite(1).höhe > 21 Then
          index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          With rahmen(rahmen(0).getIndex(index))
            .key = "Data5"
            .sichtbar = True
            .x = 5
            .y = 17
            .breite = seite(1).breite - 10
            .höhe = 4
            .dataSpalte = 5
            prg.dataColumnVisible(5) = True
          End With
          With schrift(schrift(0).getIndex(index))
            .Bold = False
            .Size = 8
            .fontName = "Times New Roman"
            .StringformatAlignment = StringAlignment.Near
            .dataBind = 6
            .text = ""
          End With
        End If

        If seite(1).höhe > 24 Then
          index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          With rahmen(rahmen(0).getIndex(index))
            .key = "Data6"
            .sichtbar = True
            .x = 5
            .y = 21
            .breite = seite(1).breite - 10
            .höhe = 4
            .dataSpalte = 6
            prg.dataColumnVisible(6) = True
          End With
          With schrift(schrift(0).getIndex(index))
            .Bold = False
            .Size = 8
            .fontName = "Times New Roman"
            .StringformatAlignment = StringAlignment.Near
            .dataBind = 7
            .text = ""
          End With
        End If

        If seite(1).höhe > 28 Then
          index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          With rahmen(rahmen(0).getIndex(index))
            .key = "Data7"
            .sichtbar = True
            .x = 5
            .y = 25
            .breite = seite(1).breite - 10
            .höhe = 4
            .dataSpalte = 7
            prg.dataColumnVisible(7) = True
          End With
          With schrift(schrift(0).getIndex(index))
            .Bold = False
            .Size = 8
            .fontName = "Times New Roman"
            .StringformatAlignment = StringAlignment.Near
            .dataBind = 8
            .text = ""
          End With
        End If

        If seite(1).höhe > 32 Then
          index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          With rahmen(rahmen(0).getIndex(index))
            .key = "Data8"
            .sichtbar = True
            .x = 5
            .y = 29
            .breite = seite(1).breite - 10
            .höhe = 4
            .dataSpalte = 8
            prg.dataColumnVisible(8) = True
          End With
          With schrift(schrift(0).getIndex(index))
            .Bold = False
            .Size = 8
            .fontName = "Times New Roman"
            .StringformatAlignment = StringAlignment.Near
            .dataBind = 9
            .text = ""
          End With
        End If

        If seite(1).höhe > 36 Then
          index = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          With rahmen(rahmen(0).getIndex(index))
            .key = "Data9"
            .sichtbar = True
            .x = 5
            .y = 33
            .breite = seite(1).breite - 10
            .höhe = 4
            .dataSpalte = 9
            prg.dataColumnVisible(9) = True
          End With
          With schrift(schrift(0).getIndex(index))
            .Bold = False
            .Size = 8
            .fontName = "Times New Roman"
            .StringformatAlignment = StringAlignment.Near
            .dataBind = 10
            .text = ""
          End With
        End If

        ' Same bottom-right memo frame as in the card layout, sized from this page's width and
        ' height.
        If CheckBoxMemo.Checked Then
          Dim index2 As Integer = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          With rahmen(rahmen(0).getIndex(index2))
            .key = "Data31"
            .sichtbar = True
            .x = seite(1).breite / 3 * 2 - 4
            .y = seite(1).höhe / 3 * 2 - 4
            .breite = seite(1).breite / 3
            .höhe = seite(1).höhe / 3
            .dataSpalte = 31
            prg.dataColumnVisible(31) = True
          End With
          With schrift(schrift(0).getIndex(index2))
            .Bold = False
            .Size = 8
            .fontName = "Times New Roman"
            .StringformatAlignment = StringAlignment.Near
            .dataBind = 32
            .text = ""
          End With
        End If


        If CheckBoxImage.Checked Then
          Dim indexForm As Integer = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Form)
          With rahmen(rahmen(0).getIndex(indexForm))
            .key = "Data30"
            .sichtbar = True
            .x = seite(1).breite / 3 * 2 - 4
            .y = 4
            .breite = seite(1).breite / 3
            .höhe = seite(1).höhe / 3
            .dataSpalte = 30
            .proportional = False
            prg.dataColumnVisible(30) = True
          End With
          With formen(formen(0).getIndex(indexForm))
            .füllungFarbart = 7
            .imageCenter = True
            .dataBind = 30
          End With
        End If


      End If

      ' Makes the front page the current page of the new document.
      .seiteIndex = 1
    End With


    ' Runs only after every frame and column visibility flag for the new document has been set.
    prg.SetDatababind()

    ' Converts the screen DPI to pixels per millimetre. At 96 DPI this gives 96 / 25.4 ≈ 3.78.
    Dim g As Graphics = CreateGraphics()
    anzeige.x_mm = g.DpiX / 25.4F
    anzeige.y_mm = g.DpiY / 25.4F
    g.Dispose()
    anzeige.Zoom = 1.0F
    formmain.TextBoxZoom.Text = "Zoom " & anzeige.Zoom * 100 & "%"
    ' The display takes its size from the current page, which was just set to the front page, so
    ' it matches the card size copied from prg.
    anzeige.Seiten_id = dokument(1).seiteIndex
    anzeige.Breite = seite(dokument(1).seiteIndex).breite
    anzeige.Höhe = seite(dokument(1).seiteIndex).höhe
    anzeige.init()
    anzeige.paint()
    tab.optionenLinks()
    tab.selectButtonLinks(3)
  End Sub

  ''' <summary>
  ''' prg.inch is set before the fields are filled again, so any dependence of prg.InchWert on it
  ''' applies to the new values. The preset group is shown again only for the label program.
  ''' </summary>
  Private Sub RadioButtonMM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMM.CheckedChanged
    If RadioButtonMM.Checked Then
      If sf.ProgrammName = "SF-Etikett" Then
        GroupBoxEtiketten.Visible = True
      End If
      prg.inch = False
      NumericUpDownSpaceX.Value = prg.KarteAbstandX / prg.InchWert
      NumericUpDownSpaceY.Value = prg.KarteAbstandY / prg.InchWert
      NumericUpDownLeftBound.Value = prg.KarteRandLinks / prg.InchWert
      NumericUpDownTopbound.Value = prg.KarteRandOben / prg.InchWert
      NumericUpDownWidht.Value = prg.KarteBreite / prg.InchWert
      NumericUpDownHeight.Value = prg.KarteHöhe / prg.InchWert
      PictureBoxPreview.Refresh()
    End If
  End Sub

  ''' <summary>
  ''' Hides the preset group in inch mode. The fields are then refilled from prg with the factor in
  ''' force after prg.inch is set.
  ''' </summary>
  Private Sub RadioButtonInch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonInch.CheckedChanged
    If RadioButtonInch.Checked Then
      GroupBoxEtiketten.Visible = False
      prg.inch = True
      NumericUpDownSpaceX.Value = prg.KarteAbstandX / prg.InchWert
      NumericUpDownSpaceY.Value = prg.KarteAbstandY / prg.InchWert
      NumericUpDownLeftBound.Value = prg.KarteRandLinks / prg.InchWert
      NumericUpDownTopbound.Value = prg.KarteRandOben / prg.InchWert
      NumericUpDownWidht.Value = prg.KarteBreite / prg.InchWert
      NumericUpDownHeight.Value = prg.KarteHöhe / prg.InchWert
      PictureBoxPreview.Refresh()
    End If
  End Sub

  ''' <summary>
  ''' Stores the field in prg only when the field loses focus, converting back with prg.InchWert,
  ''' then repaints the preview.
  ''' </summary>
  Private Sub NumericUpDownWidht_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownWidht.LostFocus
    prg.KarteBreite = CSng(NumericUpDownWidht.Value) * prg.InchWert
    PictureBoxPreview.Refresh()
  End Sub

  Private Sub NumericUpDownHeight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownHeight.LostFocus
    prg.KarteHöhe = CSng(NumericUpDownHeight.Value) * prg.InchWert
    PictureBoxPreview.Refresh()
  End Sub

  ''' <summary>
  ''' The column count is also written by the ValueChanged handler below, which covers spin-button
  ''' clicks while the field has focus.
  ''' </summary>
  Private Sub NumericUpDownCountX_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownCountX.LostFocus
    prg.karteAnzahlX = CInt(NumericUpDownCountX.Value)
    PictureBoxPreview.Refresh()
  End Sub

  Private Sub NumericUpDownCountY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownCountY.LostFocus
    prg.karteAnzahlY = CInt(NumericUpDownCountY.Value)
    PictureBoxPreview.Refresh()
  End Sub

  Private Sub NumericUpDownLeftBound_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownLeftBound.LostFocus
    prg.KarteRandLinks = CSng(NumericUpDownLeftBound.Value) * prg.InchWert
    PictureBoxPreview.Refresh()
  End Sub

  Private Sub NumericUpDownTopbound_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownTopbound.LostFocus
    prg.KarteRandOben = CSng(NumericUpDownTopbound.Value) * prg.InchWert
    PictureBoxPreview.Refresh()
  End Sub

  Private Sub NumericUpDownSpaceX_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSpaceX.LostFocus
    prg.KarteAbstandX = CSng(NumericUpDownSpaceX.Value) * prg.InchWert
    PictureBoxPreview.Refresh()
  End Sub

  Private Sub NumericUpDownSpaceY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSpaceY.LostFocus
    prg.KarteAbstandY = CSng(NumericUpDownSpaceY.Value) * prg.InchWert
    PictureBoxPreview.Refresh()

  End Sub

  Private Sub PictureBoxPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxPreview.Click

  End Sub

  ''' <summary>
  ''' Draws only if the preview image exists, and sizes the box by unit first. Every card is drawn
  ''' at half its stored size and position, in the Graphics object's default units.
  ''' </summary>
  Private Sub PictureBoxPreview_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxPreview.Paint
    If IO.File.Exists(sf.PfadProgramm & "\Daten\VorschauVisitenkarte.jpg") Then
      If prg.inch Then
        PictureBoxPreview.Width = 115
        PictureBoxPreview.Height = 145
      Else
        PictureBoxPreview.Height = 157
        PictureBoxPreview.Width = 112
      End If
      Dim bild As New Bitmap(sf.PfadProgramm & "/Daten/VorschauVisitenkarte.jpg")
      Dim g As Graphics = e.Graphics
      g.Clear(Color.WhiteSmoke)

      ' The first card starts at half the left and top margins. With left margin 10, width 85 and
      ' spacing 5, the first column is at x 5 and the second at 5 + 42.5 + 2.5 = 50.
      Dim r As New RectangleF()
      r.X = (prg.KarteRandLinks) / 2
      r.Y = (prg.KarteRandOben) / 2
      r.Width = (prg.KarteBreite) / 2
      r.Height = (prg.KarteHöhe) / 2

      ' Columns form the outer loop. r.Y is reset for each column, while r.X only grows, one card
      ' width plus spacing (both halved) per column.
      For x As Integer = 1 To prg.karteAnzahlX
        r.Y = (prg.KarteRandOben) / 2
        For y As Integer = 1 To prg.karteAnzahlY
          ' When the round option is checked, each card is drawn as a blue ellipse with a black
          ' outline instead of the preview image.
          If CheckBoxRound.Checked Then
            g.FillEllipse(Brushes.Blue, r)
            g.DrawEllipse(Pens.Black, r)
          Else
            g.DrawImage(bild, r)
          End If
          r.Y += (prg.KarteHöhe) / 2 + prg.KarteAbstandY / 2
        Next
        r.X += (prg.KarteBreite) / 2 + prg.KarteAbstandX / 2
      Next
      ' The bitmap is released after each paint because a new one is loaded on every paint.
      bild.Dispose()
    End If

  End Sub

  ''' <summary>
  ''' The Focused check means only user changes are stored; values assigned in code during Load or a
  ''' unit switch do not write back.
  ''' </summary>
  Private Sub NumericUpDownCountX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownCountX.ValueChanged
    If NumericUpDownCountX.Focused Then
      prg.karteAnzahlX = CInt(NumericUpDownCountX.Value)
      PictureBoxPreview.Refresh()
    End If
  End Sub

End Class
