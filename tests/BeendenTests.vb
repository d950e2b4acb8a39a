''' <summary>
''' Closing the main window asks whether to save, then for an opinion; the settings go to
''' config.xml and come back at the next start.
''' </summary>
Public Class BeendenTests
    <Fact>
    Public Sub BeendenFragtUndBehältDieEinstellungen()
        Dim p = Programm.Variante("SF-Karte")
        p.Ausführen(AddressOf KarteMitText)
        ' Abbrechen keeps the window open and asks for no opinion.
        p.Anstoßen(AddressOf Schließen)
        p.Titel("FrmMsg")
        p.Ausführen(AddressOf Abbrechen)
        p.Ausführen(AddressOf BleibtOffen)
        p.Anstoßen(AddressOf Schließen)
        Assert.Equal("", p.Titel("FrmMsg"))
        p.Anstoßen(AddressOf NichtSpeichern)
        Assert.Equal("Meinung", p.Titel("FrmMeinung"))
        p.Anstoßen(AddressOf MeinungNichtMehrZeigen)
        Assert.True(p.Beendet())
        ' Started again, the program has read config.xml.
        Programm.Variante("SF-Karte").Ausführen(AddressOf MeinungBleibtAus)
    End Sub

    Private Shared Sub KarteMitText()
        Dim neu As New FrmNeueKarte
        neu.Show()
        neu.ButtonOk.PerformClick()
        seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
    End Sub

    Private Shared Sub Schließen()
        formmain.Close()
    End Sub

    Private Shared Sub Abbrechen()
        CType(Application.OpenForms("FrmMsg"), FrmMsg).ButtonAbbruch.PerformClick()
    End Sub

    Private Shared Sub BleibtOffen()
        Assert.True(formmain.Visible)
        Assert.Null(Application.OpenForms("FrmMeinung"))
    End Sub

    Private Shared Sub NichtSpeichern()
        CType(Application.OpenForms("FrmMsg"), FrmMsg).ButtonNein.PerformClick()
    End Sub

    Private Shared Sub MeinungNichtMehrZeigen()
        Dim meinung = CType(Application.OpenForms("FrmMeinung"), FrmMeinung)
        meinung.CheckBoxNichtAnzeigen.Checked = True
        meinung.ButtonSchließen.PerformClick()
    End Sub

    Private Shared Sub MeinungBleibtAus()
        Assert.True(sf.MeinungSendenNichtAnzeigen)
    End Sub
End Class
