Imports System.IO

''' <summary>
''' Ordering (Hilfe > Bestellen: FrmOrder1, then FrmOrder2 and its shop link), activation in
''' FrmFreischalten, which refuses what the licence check does not accept, and the web links,
''' which open no browser here (Process.Start of an address throws under Mono).
''' </summary>
Public Class BestellTests
    ' Texts of the message boxes shown, in the program's domain.
    Private Shared meldungen As New List(Of String)

    <Fact>
    Public Sub BestellungFührtVonFrmOrder1ZuFrmOrder2()
        Dim p = Programm.Variante("SF-Karte")
        p.Anstoßen(AddressOf BestellenKlicken)
        p.Ausführen(AddressOf PreisZeigenUndWeiter)
        p.Titel("FrmOrder2")
        ' The shop link: no browser opens, the program runs on.
        p.Ausführen(AddressOf OnlineBestellen)
    End Sub

    <Fact>
    Public Sub FalscheFreischaltungWirdAbgelehnt()
        Dim p = Programm.Variante("SF-Karte")
        p.Anstoßen(AddressOf FreischaltenKlicken)
        p.Ausführen(AddressOf ZuKurzeNummerEingeben)
        p.Ausführen(AddressOf MeldungSchließen)
        p.Ausführen(AddressOf FalschenKeyEingeben)
        p.Ausführen(AddressOf MeldungSchließen)
        p.Ausführen(AddressOf NichtFreigeschaltet)
    End Sub

    <Fact>
    Public Sub WebLinksOhneBrowserBeendenNichts()
        Programm.Variante("SF-Karte").Ausführen(AddressOf WebLinksKlicken)
    End Sub

    ' From here on: inside the program, on its UI thread.

    Private Shared Function Offen(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible)
    End Function

    Private Shared Sub BestellenKlicken()
        formmain.MenuItemBestellen.PerformClick()
    End Sub

    Private Shared Sub PreisZeigenUndWeiter()
        Dim f = Offen(Of FrmOrder1)()
        Assert.Equal(sprache.GetString("SF-Karte") & " Vollversion: " & Format(sf.preis, "0.00") & " Euro", f.LabelPreis.Text)
        f.ButtonWeiter.PerformClick()
    End Sub

    Private Shared Sub OnlineBestellen()
        Offen(Of FrmOrder2)().ButtonOrder.PerformClick()
    End Sub

    Private Shared Sub FreischaltenKlicken()
        meldungen.Clear()
        formmain.MenuItemFreischalten.PerformClick()
    End Sub

    ''' <summary>
    ''' Types number, key (two digits of this version, then 16 characters) and name, and posts the
    ''' click on the check, which ends in a message box.
    ''' </summary>
    Private Shared Sub Eingeben(ByVal nummer As String)
        Dim f = Offen(Of FrmFreischalten)()
        f.TextBox1.Text = nummer
        f.TextBox2.Text = Format(CInt(Strings.Left(sf.ProgrammVersion, InStr(sf.ProgrammVersion, ".") - 1)), "00") & "ABCDEFGHJKLMNPQR"
        f.TextBox3.Text = "Erika Muster"
        f.BeginInvoke(New MethodInvoker(AddressOf f.Button1.PerformClick))
    End Sub

    Private Shared Sub ZuKurzeNummerEingeben()
        Eingeben("123456")
    End Sub

    Private Shared Sub FalschenKeyEingeben()
        Eingeben("1234567")
    End Sub

    Private Shared Sub MeldungSchließen()
        Dim meldung = Offen(Of FrmMsg)()
        Assert.NotNull(meldung)
        meldungen.Add(meldung.TextBox1.Text)
        meldung.Close()
    End Sub

    Private Shared Sub NichtFreigeschaltet()
        Assert.Equal({sprache.GetString("Die Eingabe der Nummer ist zu kurz!"), sprache.GetString("Überprüfen Sie die Eingaben!")}, meldungen)
        Assert.False(sf.vollversion)
        Assert.False(File.Exists(Path.Combine(sf.PfadProgramm, "sf.ein")))
        Assert.True(formmain.MenuItemFreischalten.Visible)
        Dim f = Offen(Of FrmFreischalten)()
        Assert.NotNull(f)
        f.Close()
    End Sub

    Private Shared Sub WebLinksKlicken()
        formmain.MenuItemHomepage.PerformClick()
        formmain.MenuItemAktualisieren.PerformClick()
        formmain.MenuItemGrafikpaket.PerformClick()
        formmain.MenuItemMeinung.PerformClick()
    End Sub
End Class
