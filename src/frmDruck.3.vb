' Print and preview dialog for the current document. Load enables, hides and pre-fills options
' according to the key of dokument(1) and sf.ProgrammName, lists the installed printers and fills
' the database sort and filter lists. The print and preview handlers pick the records, derive the
' card counts into the shared fields Kopien, gesamtDruckAnzahl and nochzudrucken, set durchlauf,
' vorschau, prg.dataIndex and prg.seriennummer, call setDataIndex, and then start the
' PrintDocument that matches the program. Printing can run a second pass for back sides. Closing
' the form refreshes the main form.
Partial Public Class FrmDruck
    Inherits System.Windows.Forms.Form


#Region " Klick-Prozeduren "
  ''' <summary>
  ''' Close raises Closed, so this also triggers the main-form refresh in FrmDruck_Closed.
  ''' </summary>
  Private Sub FrmDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrmDrucken.Click
    Me.Close()
  End Sub

#End Region

#Region " Load-Prozeduren "
  Private Sub FrmDruck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim i, r As Int16
    Dim printer As String

    ' Start at the first record so the form never opens with a record pointer left over from an
    ' earlier run.
    prg.dataIndex = 0
    With dokument(1)
      ' The plain A formats and their L-prefixed versions get no cut marks. Fold marks stay
      ' enabled for A5 and LA5 but not for the other keys listed.
      If .Key = "A4" Or .Key = "A3" Or .Key = "A5" Or .Key = "A4quer" Then CheckBoxSchnittmarkten.Enabled = False
      If .Key = "A4" Or .Key = "A3" Or .Key = "A4quer" Then CheckBoxKnickmarken.Enabled = False

      If .Key = "LA4" Or .Key = "LA3" Or .Key = "LA5" Or .Key = "LA4quer" Then CheckBoxSchnittmarkten.Enabled = False
      If .Key = "LA4" Or .Key = "LA3" Or .Key = "LA4quer" Then CheckBoxKnickmarken.Enabled = False

      ' For these keys the card-side options are unavailable, so the RadioButtonCard and
      ' RadioButtonSide settings below are the only ones that still apply.
      If .Key = "A4" Or .Key = "A5" Or .Key = "Lang" Or .Key = "A4quer" Or .Key = "LA4" Or .Key = "LA5" Or .Key = "LLang" Or .Key = "LA4quer" Then
        RadioButtonKarteAufEineSeite.Enabled = False
        RadioButtonKarteAufRückseite.Enabled = False
      End If

      If .Key = "CD-Slim" Then CheckBoxKnickmarken.Visible = False
      If .Key = "CD-Papierbox" Then
        prg.schnittmarken = True
        GroupBoxTab.Visible = True
        CheckBoxTab.Checked = prg.tabDrucken
        NumericUpDownTab.Value = prg.tabPosition
        TextBoxTab.Text = prg.tabText
      End If
    End With

    ' The database options can only be used when table 0 has rows. The lists below are filled
    ' whenever the group is visible, even if it stays disabled.
    If prg.dataset.Tables(0).Rows.Count > 0 Then GroupBoxDatabase.Enabled = True

    CheckBoxSchnittmarkten.Checked = prg.schnittmarken
    CheckBoxKnickmarken.Checked = prg.knickmarken

    ' X-Y-Koordinaten
    NumericUpDownPosx.Value = prg.DruckKalibrierungX * prg.InchWert
    NumericUpDownPosy.Value = prg.DruckKalibrierungY * prg.InchWert

    NumericUpDownX.Value = prg.DruckProzentX * 100
    NumericUpDownY.Value = prg.DruckProzentY * 100

    ' Drucker
    For Each printer In Printing.PrinterSettings.InstalledPrinters
      ComboBoxDruckerwahl.Items.Add(printer)
    Next
    ' The first loop preselects the default printer of PrintDocumentKarte. The second loop runs
    ' later and wins whenever prg.DruckerName matches an installed printer.
    For i = 0 To ComboBoxDruckerwahl.Items.Count - 1
      If ComboBoxDruckerwahl.Items(i) = PrintDocumentKarte.PrinterSettings.PrinterName Then ComboBoxDruckerwahl.SelectedIndex = i
    Next
    For i = 0 To ComboBoxDruckerwahl.Items.Count - 1
      If ComboBoxDruckerwahl.Items(i) = prg.DruckerName Then ComboBoxDruckerwahl.SelectedIndex = i
    Next i

    If prg.inch Then
      Labelmm1.Text = "inch"
      Labelmm2.Text = "inch"
    End If

    ' Datenbank
    If GroupBoxDatabase.Visible Then
      ' Index 0 is the "keine Daten" placeholder, so column r sits at index r + 1. The print
      ' handlers subtract 1 to get back to the column.
      ComboBoxFilter.Items.Add(sprache.GetString("keine Daten"))
      ComboBoxSort.Items.Add(sprache.GetString("keine Daten"))
      For r = 0 To prg.dataset.Tables(0).Columns.Count - 1
        ComboBoxFilter.Items.Add(prg.dataset.Tables(0).Columns(r).ColumnName)
        ComboBoxSort.Items.Add(prg.dataset.Tables(0).Columns(r).ColumnName())
      Next r
      ComboBoxFilter.SelectedIndex = 0
      ComboBoxSort.SelectedIndex = 0
    End If


    ' Each program hides the groups that do not apply to its document type. Any other program name
    ' keeps all groups.
    Select Case sf.ProgrammName
      Case "SF-Etikett"
        GroupBoxSide.Visible = False
        CheckBoxKnickmarken.Visible = False

      Case "SF-Visitenkarte"
        CheckBoxKnickmarken.Visible = False

      Case "SF-Kalender"
        GroupBoxLines.Visible = False
        GroupBoxSideCard.Visible = False
        GroupBoxSide.Visible = False
        LabelFirstCard.Visible = False
        NumericUpDownFirstCard.Visible = False

      Case "SF-Karte"
        LabelFirstCard.Visible = False
        NumericUpDownFirstCard.Visible = False
        GroupBoxSideCard.Visible = False

      Case "SF-CDHülle"
        LabelFirstCard.Visible = False
        NumericUpDownFirstCard.Visible = False
        GroupBoxSideCard.Visible = False
        GroupBoxSide.Visible = False

    End Select

    ' Restores the stored choice between printing whole pages and printing single cards.
    If prg.druckSeitenweise Then
      RadioButtonSide.Checked = True
      RadioButtonCard.Checked = False
    Else
      RadioButtonCard.Checked = False
      RadioButtonCard.Checked = True
    End If

  End Sub
#End Region

#Region " Neuzeichnen "
  Private Sub FrmDruck_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
    formmain.Refresh()
  End Sub
#End Region


#Region " Drucken "

  ''' <summary>
  ''' Works out how many cards to print, lets the user confirm the printer, and prints one or two
  ''' passes. The shared counters are then reset and the form closes, whether printing succeeded or
  ''' failed.
  ''' </summary>
  Private Sub ButtonDrucken_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDrucken.Click
    Dim druckFilter As String
    Dim frmData As FrmDataPrint
    Dim ID As Integer
    Dim idAusgewählt As Boolean
    Dim i As Integer
    Dim dialog As Windows.Forms.PrintDialog
    Dim result As DialogResult

    ' Druckt die Karte/Hülle aus
    ' 1. Drucker wählen
    ' 2. Daten
    ' 2.1. filtern/ ID wählen /alle
    ' 2.2. Kopien ermitteln

    durchlauf = 1
    vorschau = False
    Kopien = NumericUpDownAnzahl.Value
    prg.seriennummer = NumericUpDownSerielnumber.Value

    ' In page mode each copy fills the whole sheet. For example, 2 copies on a 2 x 5 grid give
    ' Kopien = 20.
    If RadioButtonSide.Checked Then Kopien = Kopien * prg.karteAnzahlX * prg.karteAnzahlY 'Mehrfachdruck
    gesamtDruckAnzahl = Kopien

    Try

      ' Daten
      If GroupBoxDatabase.Enabled = True Then
        prg.dataIndex = 0
        ' The view works on a copy of the table, so deleting rows in ID mode never removes rows
        ' from prg.dataset.
        DataViewDatabase.Table = prg.dataset.Tables(0).Copy

        ' Sortierung
        If ComboBoxSort.SelectedIndex > 0 Then
          DataViewDatabase.Sort = prg.dataset.Tables(0).Columns(ComboBoxSort.SelectedIndex - 1).ColumnName
        End If

        ' Filtern
        If RadioButtonDataFilter.Checked Then
          ' A filter is used only when both a text and a real column are given; otherwise the
          ' count stays at Kopien. Quotes are doubled for the RowFilter syntax, so O'Neil on
          ' column Name becomes Name = 'O''Neil'.
          If TextBoxFilterString.Text > "" And ComboBoxFilter.SelectedIndex > 0 Then
            druckFilter = prg.dataset.Tables(0).Columns(ComboBoxFilter.SelectedIndex - 1).ColumnName & " = '" & _
            TextBoxFilterString.Text.Replace("'", "''") & "'"
            DataViewDatabase.RowFilter = druckFilter
            gesamtDruckAnzahl = Kopien * DataViewDatabase.Count
          End If
        End If

        ' ID
        If RadioButtonDataId.Checked Then
          ' Shows the records modally. Afterwards, every row whose first column is not found in
          ' prg.datenSelektiert is removed from the copied view.
          frmData = New FrmDataPrint
          frmData.DataGrid1.DataSource = DataViewDatabase
          frmData.ShowDialog()
          frmData.Dispose()

          DataViewDatabase.AllowDelete = True
          ID = 0
          ' ID advances only when a row is kept, because deleting a row shifts the next one into
          ' the same index.
          While ID < DataViewDatabase.Count
            idAusgewählt = False
            For i = 0 To prg.datenSelektiert.Count - 1
              If prg.datenSelektiert(i) = DataViewDatabase(ID)(0) Then
                idAusgewählt = True
                Exit For
              End If
            Next i
            If idAusgewählt = False Then
              DataViewDatabase(ID).Delete()
            Else
              ID += 1
            End If
          End While
          gesamtDruckAnzahl = Kopien * DataViewDatabase.Count

          ' Bereich
        ElseIf RadioButtonDataFromTo.Checked Then
          ' Clamps the range to From..row count and turns From into a zero-based index. For
          ' example, From 3 and To 7 with Kopien 2 give dataIndex 2 and gesamtDruckAnzahl 10.
          If NumericUpDownDataTo.Value < NumericUpDownDataFrom.Value Then NumericUpDownDataTo.Value = NumericUpDownDataFrom.Value
          If NumericUpDownDataTo.Value > prg.dataset.Tables(0).Rows.Count Then NumericUpDownDataTo.Value = prg.dataset.Tables(0).Rows.Count
          prg.dataIndex = NumericUpDownDataFrom.Value - 1
          gesamtDruckAnzahl = Kopien * (NumericUpDownDataTo.Value - NumericUpDownDataFrom.Value + 1)
          ' Alle
        ElseIf RadioButtonDataAll.Checked Then
          gesamtDruckAnzahl = Kopien * DataViewDatabase.Count
        End If
      End If
      ' Zero or fewer remaining cards, for example an empty filter result, skip printing and show
      ' an error instead.
      nochzudrucken = gesamtDruckAnzahl  ' Anzahl verbliebener Karten


      ' Drucken
      If nochzudrucken > 0 Then
        dialog = New PrintDialog()

        ' The printer chosen in the combo box is written into the document before the dialog
        ' opens, so the dialog starts on that printer. The calendar also gets a page range of
        ' 1..seiteAnzahl and the copy count.
        Select Case sf.ProgrammName
          Case "SF-Karte"
            PrintDocumentKarte.PrinterSettings.PrinterName = ComboBoxDruckerwahl.Text
            dialog.Document = PrintDocumentKarte
          Case "SF-CDHülle"
            PrintDocumentHülle.PrinterSettings.PrinterName = ComboBoxDruckerwahl.Text
            dialog.Document = PrintDocumentHülle
          Case "SF-Visitenkarte", "SF-Etikett"
            PrintDocumentVisitenkarte.PrinterSettings.PrinterName = ComboBoxDruckerwahl.Text
            dialog.Document = PrintDocumentVisitenkarte
          Case "SF-Kalender"
            PrintDocumentKalender.PrinterSettings.PrinterName = ComboBoxDruckerwahl.Text
            dialog.Document = PrintDocumentKalender
            dialog.PrinterSettings = PrintDocumentKalender.PrinterSettings
            dialog.AllowSomePages = True
            dialog.PrinterSettings.MinimumPage = 1
            dialog.PrinterSettings.MaximumPage = dokument(1).seiteAnzahl
            dialog.PrinterSettings.FromPage = 1
            dialog.PrinterSettings.ToPage = dokument(1).seiteAnzahl
            dialog.PrinterSettings.Copies = NumericUpDownAnzahl.Value
        End Select
        result = dialog.ShowDialog

        If result = DialogResult.OK Then
          ' Positions the data for the first pass. The printer settings from the dialog are copied
          ' back to the document before printing.
          setDataIndex()
          Select Case sf.ProgrammName
            Case "SF-Karte"
              PrintDocumentKarte.PrinterSettings = dialog.PrinterSettings
              PrintDocumentKarte.Print()
            Case "SF-CDHülle"
              PrintDocumentHülle.PrinterSettings = dialog.PrinterSettings
              PrintDocumentHülle.Print()
            Case "SF-Visitenkarte", "SF-Etikett"
              PrintDocumentVisitenkarte.PrinterSettings = dialog.PrinterSettings
              PrintDocumentVisitenkarte.Print()
            Case "SF-Kalender"

              ' Turns the dialog's page choice into the page window seiteDrucken..seiteDruckEnde
              ' that the calendar print uses.
              If dialog.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
                seiteDrucken = 1
                seiteDruckEnde = dokument(1).seiteAnzahl
              Else
                seiteDrucken = dialog.PrinterSettings.FromPage
                seiteDruckEnde = dialog.PrinterSettings.ToPage
              End If
              ' Calendar copies go through PrinterSettings.Copies with collation, so the shared
              ' copy counter is set to a single copy.
              Kopien = 1
              kopiengedruckt = 1
              PrintDocumentKalender.PrinterSettings = dialog.PrinterSettings
              PrintDocumentKalender.PrinterSettings.Collate = True

              ' Only duplex-capable printers get a duplex mode: horizontal when the document uses
              ' back sides, simplex otherwise.
              If PrintDocumentKalender.PrinterSettings.CanDuplex Then
                If dokument(1).benutzeRückseite Then
                  PrintDocumentKalender.PrinterSettings.Duplex = Printing.Duplex.Horizontal
                Else
                  PrintDocumentKalender.PrinterSettings.Duplex = Printing.Duplex.Simplex
                End If
              End If
              ' Print is repeated as long as seitenwechsel is set after a run. Without duplex the
              ' user is asked to insert the back side before the next run. A run that ends without
              ' seitenwechsel stops the loop.
              Do
                PrintDocumentKalender.Print()
                If seitenwechsel = True Then
                  Me.Enabled = False
                  If Not PrintDocumentKalender.PrinterSettings.CanDuplex Then sf.MSG(sprache.GetString("Seitenwechsel"), sprache.GetString("Bitte die Rückseite einlegen!"), ClassSFTool.MyMessageBox.Ok)
                  seitenwechsel = False
                  Me.Enabled = True
                Else
                  Exit Do
                End If
              Loop
              ' The calendar finishes within its loop, so the counter is cleared to skip the
              ' generic second pass below.
              nochzudrucken = 0
          End Select


          ' Cards still left after the first pass are printed as a second pass with durchlauf = 2,
          ' after the user inserts the back side. SF-CDHülle has no case here.
          If nochzudrucken > 0 Then
            setDataIndex()
            Me.Enabled = False
            sf.MSG(sprache.GetString("Seitenwechsel"), sprache.GetString("Bitte die Rückseite einlegen!"), ClassSFTool.MyMessageBox.Ok)
            Me.Enabled = True

            durchlauf = 2

            Select Case sf.ProgrammName
              Case "SF-Karte"
                PrintDocumentKarte.Print()
              Case "SF-Visitenkarte", "SF-Etikett"
                PrintDocumentVisitenkarte.Print()
              Case "SF-Kalender"
                seiteDrucken = 1
                seiteDruckEnde = dokument(1).seiteAnzahl
                PrintDocumentKalender.Print()
            End Select

          End If
        End If

      Else
        sf.MSG(sprache.GetString("Fehlermeldung"), sprache.GetString("Keine Daten zum Drucken"), ClassSFTool.MyMessageBox.Ok)
      End If

    Catch ex As Exception
      ' Errors are only logged. The reset and Close below still run.
      sf.fehlerLog("Drucken 1 " & ex.Message)

    End Try

    ' Clears the shared state so the next print or preview starts from the first record without a
    ' serial-number offset.
    prg.dataIndex = 0
    gesamtDruckAnzahl = 0
    prg.seriennummer = 0
    Me.Close()
  End Sub
#End Region

#Region " Druckvorschau "

  ''' <summary>
  ''' Repeats the record selection of the print handler with vorschau = True and shows a preview
  ''' instead of printing. The form stays open afterwards.
  ''' </summary>
  Private Sub ButtonDruckvorschau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDruckvorschau.Click
    Dim druckFilter As String
    Dim frmData As FrmDataPrint
    Dim ID As Integer
    Dim idAusgewählt As Boolean
    Dim i As Integer

    durchlauf = 1
    nochzudrucken = 1
    vorschau = True
    prg.seriennummer = NumericUpDownSerielnumber.Value
    Kopien = NumericUpDownAnzahl.Value
    If RadioButtonSide.Checked Then Kopien = Kopien * prg.karteAnzahlX * prg.karteAnzahlY 'Mehrfachdruck
    gesamtDruckAnzahl = Kopien

    If GroupBoxDatabase.Enabled = True Then
      prg.dataIndex = 0
      DataViewDatabase.Table = prg.dataset.Tables(0).Copy

      ' Sortierung
      If ComboBoxSort.SelectedIndex > 0 Then
        DataViewDatabase.Sort = prg.dataset.Tables(0).Columns(ComboBoxSort.SelectedIndex - 1).ColumnName
      End If

      ' Filtern
      If RadioButtonDataFilter.Checked Then
        If TextBoxFilterString.Text > "" And ComboBoxFilter.SelectedIndex > 0 Then
          druckFilter = prg.dataset.Tables(0).Columns(ComboBoxFilter.SelectedIndex - 1).ColumnName & " = '" & _
          TextBoxFilterString.Text.Replace("'", "''") & "'"
          DataViewDatabase.RowFilter = druckFilter
          gesamtDruckAnzahl = Kopien * DataViewDatabase.Count
        End If
      End If

      ' ID
      If RadioButtonDataId.Checked Then
        frmData = New FrmDataPrint
        frmData.DataGrid1.DataSource = DataViewDatabase
        frmData.ShowDialog()
        frmData.Dispose()

        DataViewDatabase.AllowDelete = True
        ID = 0
        While ID < DataViewDatabase.Count
          idAusgewählt = False
          For i = 0 To prg.datenSelektiert.Count - 1
            If prg.datenSelektiert(i) = DataViewDatabase(ID)(0) Then
              idAusgewählt = True
              Exit For
            End If
          Next i
          If idAusgewählt = False Then
            DataViewDatabase(ID).Delete()
          Else
            ID += 1
          End If
        End While
        gesamtDruckAnzahl = Kopien * DataViewDatabase.Count

        ' Bereich
      ElseIf RadioButtonDataFromTo.Checked Then
        If NumericUpDownDataTo.Value < NumericUpDownDataFrom.Value Then NumericUpDownDataTo.Value = NumericUpDownDataFrom.Value
        If NumericUpDownDataTo.Value > prg.dataset.Tables(0).Rows.Count Then NumericUpDownDataTo.Value = prg.dataset.Tables(0).Rows.Count
        prg.dataIndex = NumericUpDownDataFrom.Value - 1
        gesamtDruckAnzahl = Kopien * (NumericUpDownDataTo.Value - NumericUpDownDataFrom.Value + 1)
        ' Alle
      ElseIf RadioButtonDataAll.Checked Then
        gesamtDruckAnzahl = Kopien * DataViewDatabase.Count
      End If

    End If
    nochzudrucken = gesamtDruckAnzahl  ' Anzahl verbliebener Karten

    ' Vorschau
    If GroupBoxDatabase.Enabled = True Then
      prg.dataIndex = 0
      If RadioButtonDataId.Checked Then

      ElseIf RadioButtonDataFromTo.Checked Then
        prg.dataIndex = NumericUpDownDataFrom.Value - 1
      End If
    End If

    setDataIndex()
    ' The calendar preview always covers all pages, 1..seiteAnzahl.
    Select Case sf.ProgrammName
      Case "SF-Karte"
        PrintPreviewDialog1.Document = PrintDocumentKarte
      Case "SF-CDHülle"
        PrintPreviewDialog1.Document = PrintDocumentHülle
      Case "SF-Visitenkarte", "SF-Etikett"
        PrintPreviewDialog1.Document = PrintDocumentVisitenkarte
      Case "SF-Kalender"
        seiteDrucken = 1
        seiteDruckEnde = dokument(1).seiteAnzahl
        PrintPreviewDialog1.Document = PrintDocumentKalender
    End Select
    PrintPreviewDialog1.ShowDialog()
    ' Mono's preview leaves its own print controller on the document; Drucken would print into it.
    PrintPreviewDialog1.Document.PrintController = New Printing.StandardPrintController
    ' Unlike printing, only the pointer and the serial number are reset here; the counters keep
    ' their values until the next run sets them.
    prg.dataIndex = 0
    prg.seriennummer = 0
  End Sub

#End Region

End Class
