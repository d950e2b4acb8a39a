Imports System.IO
Imports System.Threading

''' <summary>
''' Printing through FrmDruck as the user does it (menu Drucken, options set, Drucken, the
''' print dialog answered with OK) to the CUPS-PDF printer that .ci/run sets up; the pages are read
''' back from the PDF files with pdfinfo and pdftoppm. Coloured squares on the pages show which
''' page, card or record landed where.
''' </summary>
Public Class DruckTests
    Implements IDisposable

    ' The PDF files that were already there when the print began.
    Private Shared vorher As HashSet(Of String)
    ' The program of the running test.
    Private Shared laufend As Programm

    ''' <summary>
    ''' The variant with its new document wizard open.
    ''' </summary>
    Private Shared Function Starten(ByVal variante As String) As Programm
        laufend = Programm.Variante(variante)
        laufend.Anstoßen(AddressOf NeuKlicken)
        Return laufend
    End Function

    ''' <summary>
    ''' Closes what a failed test left open, so the next test finds no dialog of this one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        laufend.Ausführen(AddressOf DialogeSchließen)
    End Sub

    Private Shared Sub DialogeSchließen()
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(d) d IsNot formmain).Reverse().ToArray()
            f.Close()
        Next
    End Sub

#Region " Ablauf "
    ''' <summary>
    ''' Opens FrmDruck from the menu, lets einstellen set its controls and press Drucken, picks the
    ''' records with auswählen if FrmDataPrint comes, answers the print dialog with OK and waits
    ''' (on the test's thread, while the program prints) for the PDF of the first job.
    ''' </summary>
    Private Shared Sub Drucken(ByVal p As Programm, ByVal einstellen As CrossAppDomainDelegate, Optional ByVal auswählen As CrossAppDomainDelegate = Nothing)
        PdfsMerken()
        p.Anstoßen(AddressOf DruckdialogÖffnen)
        p.Titel("FrmDruck")
        p.Anstoßen(einstellen)
        If auswählen IsNot Nothing Then
            p.Titel("FrmDataPrint")
            p.Ausführen(auswählen)
        End If
        p.Titel("DialogForm")
        p.Ausführen(AddressOf DialogBestätigen)
        NeuePdfs(1)
    End Sub

    Private Shared Sub DruckdialogÖffnen()
        formmain.MenuItemDrucken.PerformClick()
    End Sub

    ''' <summary>
    ''' New document; one left open by another test is not saved (the question gets Nein).
    ''' </summary>
    Private Shared Sub NeuKlicken()
        If ClassDokument.count > 0 Then formmain.BeginInvoke(New MethodInvoker(AddressOf NichtSpeichern))
        formmain.ButtonNeu.PerformClick()
    End Sub

    Private Shared Sub NichtSpeichern()
        Dim frage = Application.OpenForms.OfType(Of FrmMsg).FirstOrDefault(Function(f) f.Visible)
        If frage Is Nothing Then
            formmain.BeginInvoke(New MethodInvoker(AddressOf NichtSpeichern))
        Else
            frage.ButtonNein.PerformClick()
        End If
    End Sub

    Private Shared Function Offen(ByVal klasse As String) As Form
        Return Application.OpenForms.Cast(Of Form).Last(Function(f) f.GetType().Name = klasse)
    End Function

    Private Shared Function Druck() As FrmDruck
        Return CType(Offen("FrmDruck"), FrmDruck)
    End Function

    Private Shared Sub DialogBestätigen()
        CType(Offen("DialogForm").AcceptButton, Button).PerformClick()
    End Sub

    Private Shared Sub MeldungBestätigen()
        CType(Offen("FrmMsg"), FrmMsg).ButtonOk.PerformClick()
    End Sub

    ''' <summary>
    ''' A value typed into a spinner is taken when the spinner loses the focus.
    ''' </summary>
    Private Shared Sub Eintippen(ByVal feld As NumericUpDown, ByVal wert As Decimal)
        feld.Focus()
        feld.Value = wert
        feld.FindForm().SelectNextControl(feld, True, True, True, True)
    End Sub
#End Region

#Region " PDF "
    ''' <summary>
    ''' CUPS-PDF writes into PDF/ of the printing user's home from the password file.
    ''' </summary>
    Private Shared Function PdfOrdner() As String
        Dim zeile = File.ReadAllLines("/etc/passwd").First(Function(z) z.StartsWith(Environment.UserName & ":"))
        Return Path.Combine(zeile.Split(":"c)(5), "PDF")
    End Function

    Private Shared Sub PdfsMerken()
        vorher = New HashSet(Of String)(If(Directory.Exists(PdfOrdner()), Directory.GetFiles(PdfOrdner()), {}))
    End Sub

    Private Shared Function Befehl(ByVal programm As String, ByVal argumente As String) As String
        Dim info As New ProcessStartInfo(programm, argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using pr = Process.Start(info)
            Dim aus = pr.StandardOutput.ReadToEnd()
            pr.WaitForExit()
            If pr.ExitCode <> 0 Then Throw New IOException(programm & " " & argumente)
            Return aus
        End Using
    End Function

    ''' <summary>
    ''' Waits for the next anzahl print jobs to land as whole PDF files.
    ''' </summary>
    Private Shared Sub NeuePdfs(ByVal anzahl As Integer)
        Dim bis = Date.Now.AddSeconds(60)
        Do
            Dim neu = If(Directory.Exists(PdfOrdner()), Directory.GetFiles(PdfOrdner()), {}).Where(Function(d) Not vorher.Contains(d)).ToArray()
            If neu.Length >= anzahl AndAlso neu.All(Function(d) PdfFertig(d)) Then
                Assert.Equal(anzahl, neu.Length)
                vorher.UnionWith(neu)
                Return
            End If
            Thread.Sleep(200)
        Loop While Date.Now < bis
        Throw New TimeoutException(anzahl & " PDF-Dateien erscheinen nicht in " & PdfOrdner())
    End Sub

    ''' <summary>
    ''' The newest anzahl PDF files, oldest first (the jobs NeuePdfs waited for).
    ''' </summary>
    Private Shared Function LetztePdfs(ByVal anzahl As Integer) As String()
        Return Directory.GetFiles(PdfOrdner()).OrderBy(Function(d) File.GetLastWriteTime(d)).ThenBy(Function(d) d.Length).ThenBy(Function(d) d).Skip(Directory.GetFiles(PdfOrdner()).Length - anzahl).ToArray()
    End Function

    Private Shared Function PdfFertig(ByVal datei As String) As Boolean
        Try
            Befehl("pdfinfo", """" & datei & """")
            Return True
        Catch ex As IOException
            Return False
        End Try
    End Function

    Private Shared Function Seitenzahl(ByVal datei As String) As Integer
        Return CInt(Befehl("pdfinfo", """" & datei & """").Split({vbLf}, StringSplitOptions.None).First(Function(z) z.StartsWith("Pages:")).Substring(6))
    End Function

    ''' <summary>
    ''' Page seite as a picture at 4 pixels per mm, as the paper lies in the printer (the PDF's own
    ''' turn for the viewer, which ghostscript picks from the text direction, is taken back).
    ''' </summary>
    Private Shared Function Seitenbild(ByVal datei As String, ByVal seite As Integer) As Bitmap
        Dim ziel = Path.Combine(Path.GetTempPath(), "DruckTests-Seite")
        Befehl("pdftoppm", String.Format("-r 101.6 -f {0} -l {0} -singlefile -png ""{1}"" ""{2}""", seite, datei, ziel))
        Dim info = Befehl("pdfinfo", String.Format("-f {0} -l {0} ""{1}""", seite, datei))
        Dim drehung = CInt(info.Split({vbLf}, StringSplitOptions.None).First(Function(z) z.Contains(" rot:")).Split(":"c)(1))
        Dim bild As Bitmap
        Using geladen As New Bitmap(ziel & ".png")
            bild = New Bitmap(geladen)
        End Using
        bild.RotateFlip(CType(((360 - drehung) \ 90) Mod 4, RotateFlipType))
        Return bild
    End Function

    ''' <summary>
    ''' The colour at x, y mm as one letter: r(ot), g(rün), b(lau), h(ellgrau), w(eiß), or ? for any other.
    ''' </summary>
    Private Shared Function Farbe(ByVal bild As Bitmap, ByVal x As Single, ByVal y As Single) As Char
        Dim c = bild.GetPixel(CInt(4 * x), CInt(4 * y))
        If c.R > 240 And c.G > 240 And c.B > 240 Then Return "w"c
        If c.R > 200 And c.G < 80 And c.B < 80 Then Return "r"c
        If c.R < 80 And c.G > 150 And c.B < 80 Then Return "g"c
        If c.R < 80 And c.G < 80 And c.B > 200 Then Return "b"c
        If Math.Abs(c.R - 211) < 20 And c.R = c.G And c.G = c.B Then Return "h"c
        Return "?"c
    End Function

    ''' <summary>
    ''' Whether there is dark ink (text) in the rectangle at x, y mm, breite × höhe mm.
    ''' </summary>
    Private Shared Function Tinte(ByVal bild As Bitmap, ByVal x As Single, ByVal y As Single, ByVal breite As Single, ByVal höhe As Single) As Boolean
        Dim punkte = 0
        For px = CInt(4 * x) To CInt(4 * (x + breite))
            For py = CInt(4 * y) To CInt(4 * (y + höhe))
                Dim c = bild.GetPixel(px, py)
                If c.R < 100 And c.G < 100 And c.B < 100 Then punkte += 1
            Next
        Next
        Return punkte > 20
    End Function
#End Region

#Region " Dokumente "
    ''' <summary>
    ''' A filled square frame on page seitenNr at x, y mm, 20 mm wide.
    ''' </summary>
    Private Shared Function Quadrat(ByVal seitenNr As Integer, ByVal x As Single, ByVal y As Single, ByVal farbe As Color) As ClassForm
        Dim id = seite(seitenNr).addRahmen(ClassRahmen.MyRahmentyp.Form)
        With rahmen(rahmen(0).getIndex(id))
            .x = x : .y = y : .breite = 20 : .höhe = 20
        End With
        formen(formen(0).getIndex(id)).füllungColor1 = farbe
        Return formen(formen(0).getIndex(id))
    End Function
#End Region

#Region " SF-Visitenkarte "
    ' Three address records; each has "MMMMM" in its own column (Extra 1 to 3), which a text frame
    ' of its own shows at y = 5, 20 or 35 mm on the card, so the ink tells which record a card is
    ' printed for.
    Private Shared ReadOnly namen() As String = {"Cäsar", "Anton", "Berta"}

    <Fact>
    Public Sub KartenbogenMitDatensätzen()
        Dim p = Starten("SF-Visitenkarte")
        p.Titel("FrmNeueVisitenkarte")
        p.Ausführen(AddressOf KartenbogenAnlegen)
        ' All records one card each from field 3 on: fields 3, 4, 5 in table order.
        Drucken(p, AddressOf AlleAbFeldDrei)
        p.Ausführen(AddressOf AlleAbFeldDreiPrüfen)
        ' From the last field on: the next sheet goes on with the second record.
        Drucken(p, AddressOf AlleAbFeldZehn)
        p.Ausführen(AddressOf AlleAbFeldZehnPrüfen)
        ' Records 2 to 3, six copies each: twelve cards, ten on the first sheet.
        Drucken(p, AddressOf ZweiBisDreiSechsmal)
        p.Ausführen(AddressOf ZweiBisDreiSechsmalPrüfen)
        ' Only Berta, as a whole sheet.
        Drucken(p, AddressOf BertaGanzerBogen)
        p.Ausführen(AddressOf BertaGanzerBogenPrüfen)
        ' Sorted by surname, two records picked in FrmDataPrint, and a back side: its pass comes
        ' after the message to turn the sheets.
        Drucken(p, AddressOf GewählteSortiertMitRückseite, AddressOf ErstenUndLetztenWählen)
        p.Titel("FrmMsg")
        p.Ausführen(AddressOf MeldungBestätigen)
        NeuePdfs(1)
        p.Ausführen(AddressOf GewählteSortiertMitRückseitePrüfen)
    End Sub

    Private Shared Sub KartenbogenAnlegen()
        CType(Offen("FrmNeueVisitenkarte"), FrmNeueVisitenkarte).ButtonOk.PerformClick()
        For i = 0 To 2
            Dim id = seite(1).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
            With rahmen(rahmen(0).getIndex(id))
                .x = 5 : .y = 5 + 15 * i : .breite = 45 : .höhe = 12
            End With
            With schrift(schrift(0).getIndex(id))
                .fontName = "Arial" : .Size = 20 : .Bold = True
                .dataBind = 23 + i
            End With
        Next
        With prg.dataset.Tables(0)
            .Rows.Clear()
            For i = 0 To 2
                Dim zeile = .NewRow()
                zeile(5) = namen(i)
                zeile(22 + i) = "MMMMM"
                .Rows.Add(zeile)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Per field of the sheet, row by row, the record printed there: a, b, c (table order) or -.
    ''' </summary>
    Private Shared Function Felder(ByVal bild As Bitmap) As String
        Dim s = ""
        With dokument(1)
            For y = 0 To .KarteAnzahlY - 1
                For x = 0 To .KarteAnzahlX - 1
                    Dim links = .KarteRandlins + x * (seite(1).breite + .KarteAbstandX)
                    Dim oben = .KarteRandoben + y * (seite(1).höhe + .KarteAbstandY)
                    Dim feld = "-"
                    For i = 0 To 2
                        If Tinte(bild, links + 6, oben + 7 + 15 * i, 20, 4) Then feld = "abc"(i)
                    Next
                    s &= feld
                Next
            Next
        End With
        Return s
    End Function

    Private Shared Sub AlleAbFeldDrei()
        AlleAbFeld(3)
    End Sub

    ''' <summary>
    ''' All records one card each, the first on field feld of the sheet.
    ''' </summary>
    Private Shared Sub AlleAbFeld(ByVal feld As Integer)
        With Druck()
            .RadioButtonCard.Checked = True
            .NumericUpDownAnzahl.Value = 1
            .NumericUpDownFirstCard.Value = feld
            .RadioButtonDataAll.Checked = True
            .ButtonDrucken.PerformClick()
        End With
    End Sub

    Private Shared Sub AlleAbFeldDreiPrüfen()
        Dim pdf = LetztePdfs(1).Single()
        Assert.Equal(1, Seitenzahl(pdf))
        Assert.Equal("--abc-----", Felder(Seitenbild(pdf, 1)))
    End Sub

    Private Shared Sub AlleAbFeldZehn()
        AlleAbFeld(10)
    End Sub

    Private Shared Sub AlleAbFeldZehnPrüfen()
        Dim pdf = LetztePdfs(1).Single()
        Assert.Equal("---------a", Felder(Seitenbild(pdf, 1)))
        Assert.Equal("bc--------", Felder(Seitenbild(pdf, 2)))
    End Sub

    Private Shared Sub ZweiBisDreiSechsmal()
        With Druck()
            .RadioButtonCard.Checked = True
            .NumericUpDownAnzahl.Value = 6
            .RadioButtonDataFromTo.Checked = True
            .NumericUpDownDataTo.Value = 3
            .NumericUpDownDataFrom.Value = 2
            .ButtonDrucken.PerformClick()
        End With
    End Sub

    Private Shared Sub ZweiBisDreiSechsmalPrüfen()
        Dim pdf = LetztePdfs(1).Single()
        Assert.Equal(2, Seitenzahl(pdf))
        Assert.Equal("bbbbbbcccc", Felder(Seitenbild(pdf, 1)))
        Assert.Equal("cc--------", Felder(Seitenbild(pdf, 2)))
    End Sub

    Private Shared Sub BertaGanzerBogen()
        With Druck()
            .RadioButtonSide.Checked = True
            .NumericUpDownAnzahl.Value = 1
            .RadioButtonDataFilter.Checked = True
            .ComboBoxFilter.SelectedIndex = .ComboBoxFilter.FindStringExact(prg.dataset.Tables(0).Columns(5).ColumnName)
            .TextBoxFilterString.Text = "Berta"
            .ButtonDrucken.PerformClick()
        End With
    End Sub

    Private Shared Sub BertaGanzerBogenPrüfen()
        Dim pdf = LetztePdfs(1).Single()
        Assert.Equal(1, Seitenzahl(pdf))
        Assert.Equal("cccccccccc", Felder(Seitenbild(pdf, 1)))
    End Sub

    Private Shared Sub GewählteSortiertMitRückseite()
        Quadrat(2, 55, 10, Color.Red)
        With Druck()
            .RadioButtonCard.Checked = True
            .NumericUpDownAnzahl.Value = 1
            .ComboBoxSort.SelectedIndex = .ComboBoxSort.FindStringExact(prg.dataset.Tables(0).Columns(5).ColumnName)
            .RadioButtonDataId.Checked = True
            .ButtonDrucken.PerformClick()
        End With
    End Sub

    Private Shared Sub ErstenUndLetztenWählen()
        With CType(Offen("FrmDataPrint"), FrmDataPrint)
            ' The grid shows the records sorted: Anton, Berta, Cäsar.
            .DataGrid1.Select(0)
            .DataGrid1.Select(2)
            .ButtonOk.PerformClick()
        End With
    End Sub

    Private Shared Sub GewählteSortiertMitRückseitePrüfen()
        Dim pdf = LetztePdfs(2)
        Assert.Equal("ba--------", Felder(Seitenbild(pdf(0), 1)))
        Dim rückseite = Seitenbild(pdf(1), 1)
        With dokument(1)
            Assert.Equal("r"c, Farbe(rückseite, .KarteRandlins + 65, .KarteRandoben + 20))
            Assert.Equal("r"c, Farbe(rückseite, .KarteRandlins + seite(1).breite + .KarteAbstandX + 65, .KarteRandoben + 20))
            Assert.Equal("w"c, Farbe(rückseite, .KarteRandlins + 65, .KarteRandoben + seite(1).höhe + .KarteAbstandY + 20))
        End With
    End Sub
#End Region

#Region " SF-Kalender "
    <Fact>
    Public Sub KalenderSeitenbereichUndRückseiten()
        Dim p = Starten("SF-Kalender")
        p.Titel("FrmNeuerKalender")
        p.Ausführen(AddressOf VierSeitenAnlegen)
        ' Pages 2 to 3 chosen in the print dialog: one job with those two pages.
        PdfsMerken()
        p.Anstoßen(AddressOf DruckdialogÖffnen)
        p.Titel("FrmDruck")
        p.Anstoßen(AddressOf DruckenKlicken)
        p.Titel("DialogForm")
        p.Ausführen(AddressOf SeitenZweiBisDreiWählen)
        NeuePdfs(1)
        p.Ausführen(AddressOf SeitenZweiBisDreiPrüfen)
        ' With back sides on a printer without duplex the sheets are turned by hand: page 1, then
        ' its back 2 and the next front 3, then 4, with the message to turn them in between.
        Drucken(p, AddressOf MitRückseitenDrucken)
        For Each seiten In {2, 1}
            p.Titel("FrmMsg")
            p.Ausführen(AddressOf MeldungBestätigen)
            NeuePdfs(1)
        Next
        p.Ausführen(AddressOf MitRückseitenPrüfen)
    End Sub

    Private Shared Sub VierSeitenAnlegen()
        With CType(Offen("FrmNeuerKalender"), FrmNeuerKalender)
            .RadioButtonOwn.Checked = True
            .ButtonOk.PerformClick()
        End With
        For i = 2 To 4
            formmain.MenuItemNeueSeite.PerformClick()
        Next
        For i = 1 To 4
            Quadrat(i, 10, 40 * i, Color.Red)
        Next
        ' Below the first square (and the demo print's line) a horizontal gradient from red to blue, and a picture of four
        ' quadrants (red, green over blue, white) stretched over its frame.
        With Quadrat(1, 60, 100, Color.Red)
            .füllungFarbart = 2 : .füllungColor2 = Color.Blue
        End With
        Dim viertel = Path.Combine(Path.GetTempPath(), "DruckTests-Viertel.png")
        Using b As New Bitmap(40, 40), g = Graphics.FromImage(b)
            g.Clear(Color.White)
            g.FillRectangle(Brushes.Red, 0, 0, 20, 20)
            g.FillRectangle(Brushes.Lime, 20, 0, 20, 20)
            g.FillRectangle(Brushes.Blue, 0, 20, 20, 20)
            b.Save(viertel, Imaging.ImageFormat.Png)
        End Using
        With Quadrat(1, 100, 100, Color.Red)
            .füllungFarbart = 7 : .füllungBildmuster = 0 : .füllungBildmusterFile = viertel : .stretch = True
        End With
    End Sub

    ''' <summary>
    ''' The pages of a PDF by the page of the calendar each shows (where its square is).
    ''' </summary>
    Private Shared Function Kalenderseiten(ByVal pdf As String) As String
        Dim s = ""
        For n = 1 To Seitenzahl(pdf)
            Dim bild = Seitenbild(pdf, n)
            For i = 1 To 4
                If Farbe(bild, 20, 40 * i + 10) = "r"c Then s &= i
            Next
        Next
        Return s
    End Function

    Private Shared Sub DruckenKlicken()
        Druck().ButtonDrucken.PerformClick()
    End Sub

    Private Shared Sub SeitenZweiBisDreiWählen()
        Dim dialog = Offen("DialogForm")
        Dim alle = New List(Of Control)
        Dim sammeln As Action(Of Control) = Sub(c)
                                               alle.Add(c)
                                               For Each k As Control In c.Controls : sammeln(k) : Next
                                           End Sub
        sammeln(dialog)
        CType(alle.First(Function(c) c.Text = "Pa&ges"), RadioButton).Checked = True
        Dim vonBis = alle.OfType(Of TextBox).Where(Function(t) t.Parent Is alle.First(Function(c) c.Text = "Pa&ges").Parent).OrderBy(Function(t) t.Left).ToArray()
        vonBis(0).Text = "2"
        vonBis(1).Text = "3"
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    Private Shared Sub SeitenZweiBisDreiPrüfen()
        Assert.Equal("23", Kalenderseiten(LetztePdfs(1).Single()))
    End Sub

    Private Shared Sub MitRückseitenDrucken()
        formmain.CheckBoxUseBackside.Checked = True
        Druck().ButtonDrucken.PerformClick()
    End Sub

    Private Shared Sub MitRückseitenPrüfen()
        Assert.Equal({"1", "23", "4"}, LetztePdfs(3).Select(Function(d) Kalenderseiten(d)).ToArray())
        ' On paper as on the screen: the gradient runs once from red to blue across its frame (red
        ' falls, blue rises), the picture's quadrants lie in their places.
        Dim bild = Seitenbild(LetztePdfs(3)(0), 1)
        Dim punkte = Enumerable.Range(4 * 61, 4 * 18).Select(Function(x) bild.GetPixel(x, 4 * 110)).ToArray()
        Assert.True(punkte.First().R > 200 And punkte.First().B < 60 And punkte.Last().R < 60 And punkte.Last().B > 200, String.Join(" ", punkte.Select(Function(c) c.R & "/" & c.B)))
        For i = 1 To punkte.Length - 1
            Assert.True(punkte(i).R <= punkte(i - 1).R + 8 And punkte(i).B >= punkte(i - 1).B - 8, String.Join(" ", punkte.Select(Function(c) c.R & "/" & c.B)))
        Next
        Assert.Equal("rgbw", String.Concat(Farbe(bild, 105, 105), Farbe(bild, 115, 105), Farbe(bild, 105, 115), Farbe(bild, 115, 115)))
    End Sub
#End Region

#Region " SF-Karte "
    <Fact>
    Public Sub KarteMitKalibrierungVorderseiteUndRückseite()
        Dim p = Starten("SF-Karte")
        p.Titel("FrmNeueKarte")
        p.Ausführen(AddressOf PostkarteAnlegen)
        Try
            ' The calibration test print with the values typed in, then the card in the same dialog.
            PdfsMerken()
            p.Anstoßen(AddressOf DruckdialogÖffnen)
            p.Titel("FrmDruck")
            p.Anstoßen(AddressOf Justieren)
            p.Titel("DialogForm")
            p.Ausführen(AddressOf DialogBestätigen)
            NeuePdfs(1)
            p.Ausführen(AddressOf JustierdruckPrüfen)
            p.Anstoßen(AddressOf KarteDrucken)
            p.Titel("DialogForm")
            p.Ausführen(AddressOf DialogBestätigen)
            NeuePdfs(1)
            p.Titel("FrmMsg")
            p.Ausführen(AddressOf MeldungBestätigen)
            NeuePdfs(1)
            p.Ausführen(AddressOf KartePrüfen)
        Finally
            p.Ausführen(AddressOf KalibrierungZurück)
        End Try
    End Sub

    Private Shared Sub PostkarteAnlegen()
        Dim wizard = CType(Offen("FrmNeueKarte"), FrmNeueKarte)
        wizard.RadioButtonPostkarte.Checked = True
        wizard.ButtonOk.PerformClick()
        Quadrat(1, 10, 10, Color.Red)
        Quadrat(2, 10, 10, Color.Blue)
    End Sub

    Private Shared Sub Justieren()
        With Druck()
            Eintippen(.NumericUpDownPosx, 30)
            Eintippen(.NumericUpDownPosy, 5)
            .ButtonJustierdruck.PerformClick()
        End With
    End Sub

    Private Shared Sub JustierdruckPrüfen()
        ' The 10 mm grey square in the middle of the top edge, moved 30 mm right and 5 mm down.
        Dim bild = Seitenbild(LetztePdfs(1).Single(), 1)
        Assert.Equal("h"c, Farbe(bild, 105 + 30, 5 + 5))
        Assert.Equal("w"c, Farbe(bild, 105, 5 + 5))
    End Sub

    Private Shared Sub KarteDrucken()
        With Druck()
            .NumericUpDownAnzahl.Value = 2
            .ButtonDrucken.PerformClick()
        End With
    End Sub

    Private Shared Sub KartePrüfen()
        ' Two copies of the front in the first job. The landscape card is turned onto the portrait
        ' paper (x on the card runs down the sheet, y from the card's right edge at 105 mm to the
        ' left) and moved by the calibration.
        Dim pdf = LetztePdfs(2)
        Assert.Equal(2, Seitenzahl(pdf(0)))
        Dim bild = Seitenbild(pdf(0), 1)
        Assert.Equal("r"c, Farbe(bild, 30 + 105 - 20, 5 + 20))
        Assert.Equal("w"c, Farbe(bild, 105 - 20, 20))
        Assert.Contains("Demodruck - bitte bestellen Sie die Vollversion", Befehl("pdftotext", "-raw """ & pdf(0) & """ -"))
        ' The back in the second job, after the message to turn the sheets.
        Assert.Equal(2, Seitenzahl(pdf(1)))
        Assert.Equal("b"c, Farbe(Seitenbild(pdf(1), 2), 30 + 105 - 20, 5 + 20))
    End Sub

    Private Shared Sub KalibrierungZurück()
        prg.DruckKalibrierungX = 0 : prg.DruckKalibrierungY = 0
        prg.DruckProzentX = 1 : prg.DruckProzentY = 1
    End Sub
#End Region

#Region " SF-Etikett "
    <Fact>
    Public Sub EtikettenbogenMitSchnittmarken()
        Dim p = Starten("SF-Etikett")
        p.Titel("FrmNeueVisitenkarte")
        p.Ausführen(AddressOf EtikettenAnlegen)
        Drucken(p, AddressOf EtikettenbogenDrucken)
        p.Ausführen(AddressOf EtikettenbogenPrüfen)
    End Sub

    Private Shared Sub EtikettenAnlegen()
        CType(Offen("FrmNeueVisitenkarte"), FrmNeueVisitenkarte).ButtonOk.PerformClick()
        Quadrat(1, 2, 2, Color.Blue)
    End Sub

    Private Shared Sub EtikettenbogenDrucken()
        With Druck()
            .RadioButtonSide.Checked = True
            .NumericUpDownAnzahl.Value = 1
            .CheckBoxSchnittmarkten.Checked = True
            .ButtonDrucken.PerformClick()
        End With
    End Sub

    Private Shared Sub EtikettenbogenPrüfen()
        ' One whole sheet: every label has its square.
        Dim pdf = LetztePdfs(1).Single()
        Assert.Equal(1, Seitenzahl(pdf))
        Dim bild = Seitenbild(pdf, 1)
        With dokument(1)
            For y = 0 To .KarteAnzahlY - 1
                For x = 0 To .KarteAnzahlX - 1
                    Assert.Equal("b"c, Farbe(bild, .KarteRandlins + x * (seite(1).breite + .KarteAbstandX) + 12, .KarteRandoben + y * (seite(1).höhe + .KarteAbstandY) + 12))
                Next
            Next
        End With
    End Sub
#End Region

#Region " SF-CDHülle "
    <Fact>
    Public Sub PapierboxMitReiter()
        Dim p = Starten("SF-CDHülle")
        p.Titel("FrmNeueCD")
        p.Ausführen(AddressOf PapierboxAnlegen)
        Drucken(p, AddressOf PapierboxDrucken)
        p.Ausführen(AddressOf PapierboxPrüfen)
    End Sub

    Private Shared Sub PapierboxAnlegen()
        With CType(Offen("FrmNeueCD"), FrmNeueCD)
            .RadioButton2.Checked = True
            .ButtonOk.PerformClick()
        End With
        Quadrat(1, 10, 10, Color.Red)
        Quadrat(2, 10, 10, Color.Blue)
    End Sub

    Private Shared Sub PapierboxDrucken()
        With Druck()
            .CheckBoxTab.Checked = True
            Eintippen(.NumericUpDownTab, 3)
            .TextBoxTab.Text = "Jazz"
            .ButtonDrucken.PerformClick()
        End With
    End Sub

    Private Shared Sub PapierboxPrüfen()
        ' The box at 40, 30 mm: the front upright, the back turned over below it (its square in the
        ' far corner), and above the front the tab at position 3 (half a tab width per step) with
        ' its text.
        Dim bild = Seitenbild(LetztePdfs(1).Single(), 1)
        Assert.Equal("r"c, Farbe(bild, 40 + 20, 30 + 20))
        Assert.Equal("b"c, Farbe(bild, 40 + 124 - 20, 30 + 2 * 124 - 20))
        Dim reiter = 124 / 11 * 2
        Assert.True(Tinte(bild, 40 + reiter + 2, 22, reiter - 4, 5))
        Assert.False(Tinte(bild, 40 + 2, 22, reiter - 4, 5))
    End Sub

    <Fact>
    Public Sub StandardhülleMitKalibrierung()
        Dim p = Starten("SF-CDHülle")
        p.Titel("FrmNeueCD")
        p.Ausführen(AddressOf StandardhülleAnlegen)
        Try
            Drucken(p, AddressOf StandardhülleDrucken)
            p.Ausführen(AddressOf StandardhüllePrüfen)
        Finally
            p.Ausführen(AddressOf KalibrierungZurück)
        End Try
    End Sub

    Private Shared Sub StandardhülleAnlegen()
        CType(Offen("FrmNeueCD"), FrmNeueCD).ButtonOk.PerformClick()
        Quadrat(1, 20, 20, Color.Red)
        Quadrat(2, 20, 20, Color.Blue)
    End Sub

    Private Shared Sub StandardhülleDrucken()
        With Druck()
            Eintippen(.NumericUpDownPosx, 30)
            .ButtonDrucken.PerformClick()
        End With
    End Sub

    Private Shared Sub StandardhüllePrüfen()
        ' Cover (121.5 mm) centred at the top, inlay (150 mm) centred 150 mm down, both moved 30 mm
        ' right by the calibration.
        Dim bild = Seitenbild(LetztePdfs(1).Single(), 1)
        Assert.Equal("r"c, Farbe(bild, 105 - 60.75 + 30 + 30, 20 + 30))
        Assert.Equal("b"c, Farbe(bild, 105 - 75 + 30 + 30, 150 + 30))
        Assert.Equal("w"c, Farbe(bild, 105 - 75 + 30, 150 + 30))
    End Sub
#End Region

#Region " Vorschau "
    ''' <summary>
    ''' The pages the open preview dialog shows (Mono's PrintPreviewControl keeps the pages of
    ''' its PreviewPrintController in page_infos).
    ''' </summary>
    Private Shared Function Vorschauseiten() As Printing.PreviewPageInfo()
        Dim vorschau = CType(Offen("PrintPreviewDialog"), PrintPreviewDialog)
        vorschau.PrintPreviewControl.Refresh()
        Return CType(GetType(PrintPreviewControl).GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(vorschau.PrintPreviewControl), Printing.PreviewPageInfo())
    End Function

    <Fact>
    Public Sub VorschauAusMenüUndDruckdialog()
        Dim p = Starten("SF-Karte")
        p.Titel("FrmNeueKarte")
        p.Ausführen(AddressOf PostkarteAnlegen)
        ' From the menu: the front once, at its place without calibration.
        p.Anstoßen(AddressOf VorschauÖffnen)
        p.Titel("PrintPreviewDialog")
        p.Ausführen(AddressOf MenüvorschauPrüfen)
        ' From the print dialog: three copies; printed afterwards, they reach the printer.
        PdfsMerken()
        p.Anstoßen(AddressOf DruckdialogÖffnen)
        p.Titel("FrmDruck")
        p.Anstoßen(AddressOf DreiKopienVorschau)
        p.Titel("PrintPreviewDialog")
        p.Ausführen(AddressOf DruckdialogvorschauPrüfen)
        p.Warten(AddressOf VorschauBeendet)
        p.Anstoßen(AddressOf DruckenKlicken)
        p.Titel("DialogForm")
        p.Ausführen(AddressOf DialogBestätigen)
        NeuePdfs(1)
        p.Titel("FrmMsg")
        p.Ausführen(AddressOf MeldungBestätigen)
        NeuePdfs(1)
        p.Ausführen(AddressOf NachDerVorschauGedrucktPrüfen)
    End Sub

    Private Shared Sub VorschauÖffnen()
        formmain.MenuItemVorschau.PerformClick()
    End Sub

    Private Shared Sub MenüvorschauPrüfen()
        Dim seiten = Vorschauseiten()
        Assert.Equal(1, seiten.Length)
        Dim bild = CType(seiten(0).Image, Bitmap)
        Dim c = bild.GetPixel(CInt(bild.Width * 85 / 210), CInt(bild.Height * 20 / 297))
        Assert.Equal(Color.Red.ToArgb(), c.ToArgb())
        Offen("PrintPreviewDialog").Close()
    End Sub

    Private Shared Sub DreiKopienVorschau()
        With Druck()
            .NumericUpDownAnzahl.Value = 3
            .ButtonDruckvorschau.PerformClick()
        End With
    End Sub

    Private Shared Sub DruckdialogvorschauPrüfen()
        Assert.Equal(3, Vorschauseiten().Length)
        Offen("PrintPreviewDialog").Close()
    End Sub

    ''' <summary>
    ''' The preview's ShowDialog has returned and FrmDruck has set its print controller back (until
    ''' then a click on Drucken, which a user cannot make while the preview is open, prints into it).
    ''' </summary>
    Private Shared Function VorschauBeendet() As Boolean
        Return Not TypeOf Druck().PrintDocumentKarte.PrintController Is Printing.PreviewPrintController
    End Function

    Private Shared Sub NachDerVorschauGedrucktPrüfen()
        Assert.Equal({3, 3}, LetztePdfs(2).Select(Function(d) Seitenzahl(d)).ToArray())
    End Sub
#End Region

#Region " Export "
    <Fact>
    Public Sub ExportAlsJpgUndBmp()
        Dim p = Starten("SF-Karte")
        p.Titel("FrmNeueKarte")
        p.Ausführen(AddressOf PostkarteAnlegen)
        For Each datei In {"jpg", "bmp"}
            Environment.SetEnvironmentVariable("DRUCKTESTS_EXPORT", Path.Combine(Path.GetTempPath(), "DruckTests-Export." & datei))
            File.Delete(Environment.GetEnvironmentVariable("DRUCKTESTS_EXPORT"))
            p.Anstoßen(AddressOf ExportÖffnen)
            p.Titel("FrmExport")
            p.Anstoßen(AddressOf AufHundertfünfzigDpi)
            p.Titel("DialogForm")
            p.Ausführen(AddressOf DateinamenEingeben)
            ExportPrüfen()
        Next
    End Sub

    Private Shared Sub ExportÖffnen()
        formmain.MenuItemExport.PerformClick()
    End Sub

    Private Shared Sub AufHundertfünfzigDpi()
        With CType(Offen("FrmExport"), FrmExport)
            Eintippen(.NumericUpDownDPI, 150)
            .ButtonExport.PerformClick()
        End With
    End Sub

    Private Shared Sub DateinamenEingeben()
        Dim dialog = Offen("DialogForm")
        Dim alle = New List(Of Control)
        Dim sammeln As Action(Of Control) = Sub(c)
                                               alle.Add(c)
                                               For Each k As Control In c.Controls : sammeln(k) : Next
                                           End Sub
        sammeln(dialog)
        alle.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Environment.GetEnvironmentVariable("DRUCKTESTS_EXPORT")
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Reads the picture back once the program has written it: 148 × 105 mm at 150 dpi, the
    ''' front's square 10 mm in.
    ''' </summary>
    Private Shared Sub ExportPrüfen()
        Dim datei = Environment.GetEnvironmentVariable("DRUCKTESTS_EXPORT")
        Dim bis = Date.Now.AddSeconds(30)
        Do
            Try
                Using bild As New Bitmap(datei)
                    Assert.Equal(New Size(874, 620), bild.Size)
                    Dim c = bild.GetPixel(CInt(20 / 25.4 * 150), CInt(20 / 25.4 * 150))
                    Assert.True(c.R > 200 And c.G < 60 And c.B < 60, c.ToString())
                    Return
                End Using
            Catch ex As Exception When Date.Now < bis And TypeOf ex IsNot Sdk.XunitException
                Thread.Sleep(200)
            End Try
        Loop
    End Sub
#End Region
End Class
