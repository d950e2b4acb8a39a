Imports System.IO
Imports System.Reflection

''' <summary>
''' The left assistant tabs change the document and what the page draws: the Bild und Text
''' galleries (templates from Vorlagen.dat, cliparts), data entry, page settings and the calendar
''' panel, each through its control's own handler.
''' </summary>
Public Class AssistenzleisteTests
    Private Shared Sub NeueVisitenkarte()
        Dim assistent As New FrmNeueVisitenkarte
        assistent.Show()
        assistent.ButtonOk.PerformClick()
    End Sub

    ''' <summary>
    ''' A click into a gallery strip, as the mouse gives it.
    ''' </summary>
    Private Shared Sub Maus(ByVal bild As PictureBox, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(bild, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    Private Shared Sub Verlassen(ByVal feld As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(feld, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Sub Link(ByVal verweis As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(verweis, New Object() {New LinkLabelLinkClickedEventArgs(verweis.Links(0))})
    End Sub

    Private Shared Function RahmenMit(ByVal key As String) As ClassRahmen
        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).key = key And rahmen(i).idSeite = ClassSeite.index Then Return rahmen(i)
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub GalerienSetzenVorlagenAufDieSeite()
        Programm.Variante("SF-Visitenkarte").Ausführen(AddressOf GalerienSetzenVorlagenAufDieSeiteImProgramm)
    End Sub

    Private Shared Sub GalerienSetzenVorlagenAufDieSeiteImProgramm()
        NeueVisitenkarte()
        ' The shipped Vorlagen.dat fills each strip with one 48-pixel cell per template, as a
        ' 32-bit image (a PictureBox under Mono shows no 24-bit one).
        Assert.True(prg.countHintergründe >= 2 And prg.countFrames >= 2 And prg.countDesign >= 2 And prg.countFonts >= 2)
        Assert.Equal(prg.countHintergründe * 48 + 3, formmain.PictureBoxBackground.Image.Height)
        Assert.Equal(Imaging.PixelFormat.Format32bppArgb, formmain.PictureBoxBackground.Image.PixelFormat)
        Assert.Equal(Imaging.PixelFormat.Format32bppArgb, formmain.PictureBoxCliparts.Image.PixelFormat)

        ' The second background cell lays its template over the whole card, behind everything.
        Maus(formmain.PictureBoxBackground, 24, 72)
        Dim hintergrund = RahmenMit("Hintergrund")
        Assert.True(hintergrund.sichtbar)
        Assert.Equal(seite(ClassSeite.index).breite, hintergrund.breite)
        Assert.Equal(prg.FormHintergrund(2).füllungColor1, formen(formen(0).getIndex(hintergrund.id)).füllungColor1)
        Assert.True(formmain.CheckBoxHintergrundAnzeigen.Checked)
        ' A click below the last cell changes nothing.
        Maus(formmain.PictureBoxBackground, 24, prg.countHintergründe * 48 + 10)
        Assert.Equal(prg.FormHintergrund(2).füllungColor1, formen(formen(0).getIndex(RahmenMit("Hintergrund").id)).füllungColor1)

        ' The first frame template keeps the place of the page's frame and brings its cut-out.
        Maus(formmain.PictureBoxFrame, 24, 24)
        Dim umrahmung = RahmenMit("Frame")
        Assert.Equal(prg.RahmenFrame(1).clipProzente, umrahmung.clipProzente)
        Assert.Equal(prg.FormFrame(1).füllungColor1, formen(formen(0).getIndex(umrahmung.id)).füllungColor1)

        ' Design 2 is the strip along the top edge.
        Maus(formmain.PictureBoxDesign, 24, 72)
        Dim design = RahmenMit("Design")
        Assert.Equal(seite(ClassSeite.index).breite, design.breite)
        Assert.Equal(15.0F, design.höhe)
        Assert.Equal(prg.FormDesign(2).füllungColor1, formen(formen(0).getIndex(design.id)).füllungColor1)

        ' A clipart becomes the picture frame's fill.
        Maus(formmain.PictureBoxCliparts, 24, 24)
        Assert.EndsWith("/SFTClipart0001.bmp", formen(formen(0).getIndex(RahmenMit("Bild").id)).füllungBildmusterFile)

        ' "Anzeigen" off hides the background again.
        formmain.CheckBoxHintergrundAnzeigen.Checked = False
        Assert.False(RahmenMit("Hintergrund").sichtbar)
    End Sub

    <Fact>
    Public Sub DateneingabeFülltDieKarte()
        Programm.Variante("SF-Visitenkarte").Ausführen(AddressOf DateneingabeFülltDieKarteImProgramm)
    End Sub

    Private Shared Sub DateneingabeFülltDieKarteImProgramm()
        NeueVisitenkarte()
        Dim tabelle = prg.dataset.Tables(0)
        Dim anzahl = tabelle.Rows.Count
        ' A new record is in the table at once, so the card's data frames read it (row
        ' prg.dataIndex, as ClassSchrift.paint does) while it is being typed.
        formmain.ButtonNew.PerformClick()
        Assert.Equal(anzahl + 1, tabelle.Rows.Count)
        Assert.Equal(anzahl, prg.dataIndex)
        formmain.TextBoxData2.Text = "Muster GmbH"
        formmain.TextBoxData2.DataBindings(0).WriteValue()
        Assert.Equal("Muster GmbH", tabelle.Rows(prg.dataIndex).Item(2))
        formmain.ButtonNew.PerformClick()
        formmain.TextBoxData2.Text = "Beispiel AG"
        formmain.TextBoxData2.DataBindings(0).WriteValue()
        ' Tab goes from the first data field to the next visible one below it.
        Dim felder = formmain.PanelDatenfelder.Controls.OfType(Of TextBox)().Where(Function(f) f.Visible And f.TabStop).OrderBy(Function(f) f.Top).ToArray()
        formmain.SelectNextControl(felder(0), True, True, True, True)
        Assert.Same(felder(1), formmain.ActiveControl)

        ' Navigation moves the record the card shows.
        formmain.ButtonDataPos1.PerformClick()
        Assert.Equal(0, prg.dataIndex)
        Assert.Equal("1", formmain.TextBoxDataPos.Text)
        formmain.ButtonDataEnde.PerformClick()
        Assert.Equal("Beispiel AG", tabelle.Rows(prg.dataIndex).Item(2))
        formmain.ButtonDataZurück.PerformClick()
        Assert.Equal("Muster GmbH", formmain.TextBoxData2.Text)
        formmain.ButtonDataVor.PerformClick()
        formmain.ButtonDelete.PerformClick()
        Assert.Equal(anzahl + 1, tabelle.Rows.Count)

        ' A field ticked in the list gets its data frame on the card and its entry field.
        formmain.CheckedListBoxData.SetItemChecked(3, True)
        Assert.NotNull(RahmenMit("Data3"))
        Assert.True(prg.dataColumnVisible(3))
        ' Unticking a field whose frame has others after it takes just that frame off; ticking adds it back.
        formmain.CheckedListBoxData.SetItemChecked(2, False)
        Assert.Null(RahmenMit("Data2"))
        Assert.NotNull(RahmenMit("Data3"))
        formmain.CheckedListBoxData.SetItemChecked(2, True)
        Assert.NotNull(RahmenMit("Data2"))
        formmain.CheckedListBoxData.SetItemChecked(3, False)
        Assert.Null(RahmenMit("Data3"))

        ' Hide, show and mark act on the data frames of the page.
        Link(formmain.LinkLabelDataHide)
        Assert.False(RahmenMit("Data2").sichtbar)
        Link(formmain.LinkLabelDataView)
        Link(formmain.LinkLabelDataAlign)
        Assert.True(RahmenMit("Data2").sichtbar And RahmenMit("Data2").selektiert)

        ' Layout preset 1 puts the company name large at the top left.
        Maus(formmain.PictureBoxTextDesign, 24, 24)
        Dim firma = RahmenMit("Data2")
        Assert.Equal(7.0F, firma.x)
        Assert.Equal(5.0F, firma.y)
        Assert.Equal(18, schrift(schrift(0).getIndex(firma.id)).Size)
    End Sub

    <Fact>
    Public Sub SeiteneinstellungenÄndernDieSeite()
        Programm.Variante("SF-Visitenkarte").Ausführen(AddressOf SeiteneinstellungenÄndernDieSeiteImProgramm)
    End Sub

    Private Shared Sub SeiteneinstellungenÄndernDieSeiteImProgramm()
        NeueVisitenkarte()
        ' Margins go to the current page; a background shown afterwards lies inside them.
        formmain.NumericUpDownRandLinks.Value = 5
        formmain.NumericUpDownRandOben.Value = 4
        Assert.Equal(5.0F, seite(ClassSeite.index).randlinks)
        formmain.CheckBoxHintergrundAnzeigen.Checked = True
        Dim hintergrund = RahmenMit("Hintergrund")
        Assert.Equal(5.0F, hintergrund.x)
        Assert.Equal(4.0F, hintergrund.y)
        Assert.Equal(seite(ClassSeite.index).breite - 5, hintergrund.breite)

        ' The card size reaches every page and the full-page frames when the field is left.
        formmain.NumericUpDownKarteBreite.Value = 60
        Verlassen(formmain.NumericUpDownKarteBreite)
        Assert.Equal(60.0F, seite(1).breite)
        Assert.Equal(60.0F, seite(2).breite)
        Assert.Equal(60.0F, RahmenMit("Hintergrund").breite)

        ' The sheet layout is stored in the document the print reads.
        formmain.NumericUpDownKarteAnzahlX.Value = 3
        Verlassen(formmain.NumericUpDownKarteAnzahlX)
        formmain.NumericUpDownKarteAbstandY.Value = 2
        Verlassen(formmain.NumericUpDownKarteAbstandY)
        formmain.NumericUpDownKarteRandLinks.Value = 12
        Verlassen(formmain.NumericUpDownKarteRandLinks)
        Assert.Equal(3, dokument(1).KarteAnzahlX)
        Assert.Equal(2.0F, dokument(1).KarteAbstandY)
        Assert.Equal(12.0F, dokument(1).KarteRandlins)
    End Sub

    ''' <summary>
    ''' The calendar test answers the appointment file dialogs; the file lies in the temp folder.
    ''' </summary>
    Private Shared ReadOnly termindatei As String = Path.Combine(Path.GetTempPath(), "AssistenzleisteTests.sfd")
    Private Shared dateidialog As FileDialog

    <Fact>
    Public Sub KalenderfeldWirktAufDenKalender()
        Dim p = Programm.Variante("SF-Kalender")
        p.Ausführen(AddressOf KalenderfeldWirktAufDenKalenderImProgramm)
        ' Export and import through their menu items and file dialogs: the appointment comes
        ' back after it was cleared.
        File.Delete(termindatei)
        p.Anstoßen(AddressOf TermineExportieren)
        p.Dateidialog()
        p.Ausführen(AddressOf DialogBeantworten)
        ' The export writes once its dialog has closed.
        Dim bis = Date.Now.AddSeconds(10)
        While Not File.Exists(termindatei) And Date.Now < bis
            Threading.Thread.Sleep(100)
        End While
        p.Anstoßen(AddressOf TermineImportieren)
        p.Dateidialog()
        p.Ausführen(AddressOf DialogBeantworten)
        ' The import reads once its dialog has closed.
        Threading.Thread.Sleep(1000)
        p.Ausführen(AddressOf TerminIstZurück)
        ' Quick formatting opens the tool window on the title font of the calendar.
        p.Anstoßen(AddressOf TitelschriftFormatieren)
        p.Titel("FrmToolFenster")
        p.Ausführen(AddressOf ToolFensterZeigtTitelschrift)
    End Sub

    Private Shared Function ErsterKalender() As ClassKalender
        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).typ = ClassRahmen.MyRahmentyp.Kalender Then Return kalender(kalender(0).getIndex(rahmen(i).id))
        Next
        Return Nothing
    End Function

    Private Shared Sub KalenderfeldWirktAufDenKalenderImProgramm()
        ' A new calendar with its own layout and one calendar frame, as the insert menu adds it.
        Dim assistent As New FrmNeuerKalender
        assistent.ComboBoxPaper.SelectedIndex = 0
        assistent.RadioButtonOwn.Checked = True
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(assistent.ButtonOk, New Object() {EventArgs.Empty})
        ' MenuItemNeu does this once the wizard is closed.
        prg.optionenSetzen = False
        Dim id = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Kalender)
        With rahmen(rahmen(0).getIndex(id))
            .x = 10 : .y = 10 : .breite = 180 : .höhe = 130
        End With
        Dim k = ErsterKalender()
        anzeige.paint()

        ' Title, year and holidays reach every calendar and make it draw itself anew.
        formmain.TextBoxTitle.Text = "Familienkalender"
        Assert.Equal("Familienkalender", ClassKalender.titel)
        Assert.True(k.neuaufbau)
        formmain.TextBoxYear.Text = "2027"
        Verlassen(formmain.TextBoxYear)
        Assert.Equal(2027, ClassKalender.jahr)
        formmain.TextBoxYear.Text = "0"
        Verlassen(formmain.TextBoxYear)
        Assert.Equal(Today.Year, ClassKalender.jahr)
        formmain.CheckBoxHolidays.Checked = False
        Assert.False(ClassKalender.feiertageAn)

        ' An appointment typed for 2 January is stored and listed under its day.
        formmain.ListBoxTerminDatum.SelectedIndex = 1
        formmain.TextBoxTerminText.Text = "Omas Geburtstag"
        Verlassen(formmain.TextBoxTerminText)
        Assert.Equal("Omas Geburtstag", ClassKalender.termin(1, 2))
        Assert.Equal("2.1" & vbTab & "Omas Geburtstag", formmain.ListBoxTerminDatum.Items(1))
        ' Two days selected and the empty text box left without typing: both keep their texts.
        formmain.ListBoxTerminDatum.SetSelected(0, True)
        formmain.ListBoxTerminDatum.SetSelected(1, True)
        Verlassen(formmain.TextBoxTerminText)
        Assert.Equal("Omas Geburtstag", ClassKalender.termin(1, 2))

        ' A month picture makes the calendar draw again, and its picture frame takes the file.
        rahmen(rahmen(0).getIndex(k.IdRahmenBild)).sichtbar = True
        anzeige.paint()
        Dim bild = Path.Combine(sf.PfadProgramm, "Muster", "SF_Muster0001.jpg")
        formmain.ListBoxPictures.SelectedIndex = 0
        formmain.TextBoxMonat.Text = bild
        Assert.Equal(bild, ClassKalender.pictureMonat(1))
        anzeige.paint()
        Assert.Equal(bild, formen(formen(0).getIndex(k.IdRahmenBild)).füllungBildmusterFile)

        ' "Auf alle Kalender anwenden" is a switch whose check mark follows it.
        formmain.MenuItemAlleKalender.PerformClick()
        Assert.Equal(prg.alleKalender, formmain.MenuItemAlleKalender.Checked)
    End Sub

    Private Shared vorExport As Byte()

    Private Shared Sub TermineExportieren()
        ' The appointment gets a colour; the page (weekends greyed) is kept to compare after import.
        ClassKalender.terminFarbeHintergrund(1, 2) = Color.Orange
        vorExport = KalenderTests.Png(KalenderTests.Gezeichnet())
        dateidialog = formmain.SaveFileDialog1
        formmain.MenuItemTermExport.PerformClick()
    End Sub

    Private Shared Sub TermineImportieren()
        ClassKalender.termin(1, 2) = ""
        dateidialog = formmain.OpenFileDialog1
        formmain.MenuItemTermImport.PerformClick()
    End Sub

    ''' <summary>
    ''' Types the file name into the shown file dialog and presses its Save/Open button.
    ''' </summary>
    Private Shared Sub DialogBeantworten()
        Dim felder = BindingFlags.Instance Or BindingFlags.NonPublic
        CType(GetType(FileDialog).GetField("fileNameComboBox", felder).GetValue(dateidialog), ComboBox).Text = termindatei
        CType(GetType(FileDialog).GetField("openSaveButton", felder).GetValue(dateidialog), Button).PerformClick()
    End Sub

    Private Shared Sub TerminIstZurück()
        Assert.Equal("Omas Geburtstag", ClassKalender.termin(1, 2))
        Assert.Equal(vorExport, KalenderTests.Png(KalenderTests.Gezeichnet()))
        Assert.Equal("2.1" & vbTab & "Omas Geburtstag", formmain.ListBoxTerminDatum.Items(1))
    End Sub

    Private Shared Sub TitelschriftFormatieren()
        Link(formmain.LinkLabelQuickTitleFont)
    End Sub

    Private Shared Sub ToolFensterZeigtTitelschrift()
        Dim fenster = Application.OpenForms.OfType(Of FrmToolFenster).First()
        Assert.Equal(ErsterKalender().IdSchriftTitel, fenster.ToolId)
        Assert.True(rahmen(rahmen(0).getIndex(fenster.ToolId)).selektiert)
        fenster.Button1.PerformClick()
    End Sub
End Class
