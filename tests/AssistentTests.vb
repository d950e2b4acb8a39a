Imports System.Reflection

''' <summary>
''' The new-document wizards of each variant, driven through their own controls and OK
''' handlers the way File > Neu opens them, create their documents with the expected pages.
''' </summary>
Public Class AssistentTests
    <Fact>
    Public Sub KalenderMitEigenemLayout()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf KalenderMitEigenemLayoutImProgramm)
    End Sub

    Private Shared Sub KalenderMitEigenemLayoutImProgramm()
        Dim assistent As New FrmNeuerKalender
        assistent.Show()
        assistent.RadioButtonOwn.Checked = True
        assistent.ComboBoxPaper.SelectedIndex = 0
        assistent.CheckBoxQuerformat.Checked = True
        assistent.ButtonOk.PerformClick()
        ' One empty A4 landscape page, shown.
        Assert.Equal(1, dokument(1).seiteAnzahl)
        Assert.Equal(297.0F, seite(1).breite)
        Assert.Equal(210.0F, seite(1).höhe)
        Assert.Equal(0, seite(1).rahmenAnzahl)
        Assert.Equal(1, anzeige.Seiten_id)
        Assert.True(formmain.Enabled)
    End Sub

    <Fact>
    Public Sub KalenderAusSchnellvorlage()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf KalenderAusSchnellvorlageImProgramm)
    End Sub

    Private Shared Sub KalenderAusSchnellvorlageImProgramm()
        ' Template 1 is the calendar with twelve month pages.
        Dim assistent As New FrmNeuerKalender
        assistent.Show()
        assistent.ComboBoxPaper.SelectedIndex = 0
        assistent.ListBox1.SelectedIndex = 0
        assistent.ButtonOk.PerformClick()
        Assert.Equal(1, prg.kalenderNr)
        Assert.Equal(12, dokument(1).seiteAnzahl)
        Assert.Equal(12, ClassKalender.count)
        Assert.Equal(12, kalender(12).monat)
        ' Template 2, the year on one page, chosen from the list and fitted to A3 by its number's
        ' rule: full width inside the margins, moved down by half the extra height.
        assistent = New FrmNeuerKalender
        assistent.Show()
        assistent.ComboBoxPaper.SelectedIndex = 1
        assistent.ListBox1.SelectedIndex = 1
        ' The list repaints its items after the choice, as it does after a click.
        assistent.ListBox1.Refresh()
        assistent.ButtonOk.PerformClick()
        Assert.Equal(2, prg.kalenderNr)
        Assert.Equal(1, dokument(1).seiteAnzahl)
        Assert.Equal(420.0F, seite(1).höhe)
        Assert.Equal(1, ClassKalender.count)
        Assert.Equal(12, kalender(1).AnzahlMonatX * kalender(1).AnzahlMonatY)
        Dim rahmenKalender = rahmen(rahmen(0).getIndex(kalender(1).id))
        Assert.Equal(297.0F - 20, rahmenKalender.breite)
        Assert.Equal(10.0F + (420 - 294) / 2, rahmenKalender.y)
        Assert.Equal(1, anzeige.Seiten_id)
        prg.papierart = 0
    End Sub

    <Fact>
    Public Sub VisitenkartenbogenAusVorgabe()
        Programm.Variante("SF-Visitenkarte").Ausführen(AddressOf VisitenkartenbogenAusVorgabeImProgramm)
    End Sub

    Private Shared Sub VisitenkartenbogenAusVorgabeImProgramm()
        Dim assistent As New FrmNeueVisitenkarte
        assistent.Show()
        ' Visiten.ini, first sheet: 85 x 54 mm, 2 x 5 cards.
        assistent.ComboBoxEtiketten.SelectedIndex = 1
        assistent.ButtonOk.PerformClick()
        assistent.Close()
        With dokument(1)
            Assert.Equal(85.0F, .breite)
            Assert.Equal(54.0F, .höhe)
            Assert.Equal(2, .KarteAnzahlX)
            Assert.Equal(5, .KarteAnzahlY)
        End With
        ' Front with the address frames, empty back.
        Assert.Equal(2, dokument(1).seiteAnzahl)
        Assert.Equal(8, seite(1).rahmenAnzahl)
        Assert.Equal("Data2", rahmen(rahmen(0).getIndex(seite(1).GruppenId(1))).key)
        Assert.Equal(0, seite(2).rahmenAnzahl)
        ' A margin typed in inch mode is stored times the inch factor, as the width is.
        Dim zoll As New FrmNeueVisitenkarte
        zoll.Show()
        Try
            zoll.RadioButtonInch.Checked = True
            zoll.NumericUpDownLeftBound.Value = 1
            GetType(Control).GetMethod("OnLostFocus", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(zoll.NumericUpDownLeftBound, New Object() {EventArgs.Empty})
            Assert.Equal(prg.InchWert, prg.KarteRandLinks, 3)
        Finally
            prg.inch = False
            zoll.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EtikettenbogenAusVorgabe()
        Programm.Variante("SF-Etikett").Ausführen(AddressOf EtikettenbogenAusVorgabeImProgramm)
    End Sub

    Private Shared Sub EtikettenbogenAusVorgabeImProgramm()
        Dim assistent As New FrmNeueVisitenkarte
        assistent.Show()
        ' Etikett.ini, first sheet: 70 x 37 mm, 3 x 8 labels; 37 mm takes eight address lines.
        assistent.ComboBoxEtiketten.SelectedIndex = 1
        assistent.ButtonOk.PerformClick()
        assistent.Close()
        Assert.Equal(70.0F, dokument(1).breite)
        Assert.Equal(37.0F, dokument(1).höhe)
        Assert.Equal(3, dokument(1).KarteAnzahlX)
        Assert.Equal(8, dokument(1).KarteAnzahlY)
        Assert.Equal(1, dokument(1).seiteAnzahl)
        Assert.Equal(8, seite(1).rahmenAnzahl)
    End Sub

    <Fact>
    Public Sub HüllenJederArtAuchInZoll()
        Programm.Variante("SF-CDHülle").Ausführen(AddressOf HüllenJederArtAuchInZollImProgramm)
    End Sub

    Private Shared Sub HüllenJederArtAuchInZollImProgramm()
        Try
            ' Each cover type with its pages.
            Hülle(False, "RadioButton1", "CD-Standard", 2, 121.5F, 121.5F)
            Assert.Equal(150.0F, seite(2).breite)
            Assert.Equal(2, seite(2).rahmenAnzahl)
            Hülle(False, "RadioButton5", "CD-Slim", 2, 121.5F, 121.5F)
            Hülle(False, "RadioButton2", "CD-Papierbox", 2, 124.0F, 124.0F)
            Hülle(False, "RadioButton3", "DVD-Box", 1, 273.0F, 185.0F)
            Hülle(False, "RadioButton4", "DVD-Slim", 1, 268.0F, 185.0F)
            ' The sizes are physical, so inch mode gives the same millimetres.
            Hülle(True, "RadioButton1", "CD-Standard", 2, 121.5F, 121.5F)
            Assert.Equal(2, seite(2).rahmenAnzahl)
            Assert.True(prg.inch)
        Finally
            prg.inch = False
        End Try
    End Sub

    Private Shared Sub Hülle(ByVal zoll As Boolean, ByVal art As String, ByVal key As String, ByVal seiten As Integer, ByVal breite As Single, ByVal höhe As Single)
        Dim assistent As New FrmNeueCD
        assistent.Show()
        If zoll Then assistent.RadioButtonInch.Checked = True Else assistent.RadioButtonMM.Checked = True
        CType(assistent.Controls.Find(art, True)(0), RadioButton).Checked = True
        assistent.ButtonOk.PerformClick()
        assistent.Close()
        Assert.Equal(key, dokument(1).Key)
        Assert.Equal(seiten, dokument(1).seiteAnzahl)
        Assert.Equal(breite, seite(1).breite)
        Assert.Equal(höhe, seite(1).höhe)
        Assert.Equal(1, anzeige.Seiten_id)
    End Sub

    <Fact>
    Public Sub KarteMitVorderUndRückseite()
        Programm.Variante("SF-Karte").Ausführen(AddressOf KarteMitVorderUndRückseiteImProgramm)
    End Sub

    Private Shared Sub KarteMitVorderUndRückseiteImProgramm()
        Dim assistent As New FrmNeueKarte
        assistent.Show()
        assistent.RadioButtonKlappkarteA6.Checked = True
        assistent.ButtonOk.PerformClick()
        assistent.Close()
        ' What the SF-Karte print reads: front seite(1), back seite(2) for the second pass, a
        ' landscape card turned onto the sheet.
        Assert.Equal("Klappkarte A6", dokument(1).Key)
        Assert.Equal(2, dokument(1).seiteAnzahl)
        Assert.Equal(210.0F, seite(1).breite)
        Assert.Equal(148.0F, seite(2).höhe)
        Assert.True(dokument(1).querformat)
        Assert.True(dokument(1).benutzeRückseite)
        Assert.Equal(1, anzeige.Seiten_id)
    End Sub
End Class
