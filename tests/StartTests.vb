''' <summary>
''' Each variant starts as its user starts it (shareware start screen answered with
''' "Weiter"), shows its main window, and its new-document wizard opens from the start panel.
''' </summary>
Public Class StartTests
    <Theory>
    <InlineData("SF-Kalender", "FrmNeuerKalender")>
    <InlineData("SF-Visitenkarte", "FrmNeueVisitenkarte")>
    <InlineData("SF-Etikett", "FrmNeueVisitenkarte")>
    <InlineData("SF-CDHülle", "FrmNeueCD")>
    <InlineData("SF-Karte", "FrmNeueKarte")>
    Public Sub VarianteStartetMitIhremAssistenten(ByVal variante As String, ByVal assistent As String)
        Dim p = Programm.Variante(variante)
        Assert.Equal(variante & " 3.0 - Shareware", p.Titel("FrmMain"))
        p.Anstoßen(AddressOf NeuKlicken)
        Assert.NotEmpty(p.Titel(assistent))
        p.Schließen(assistent)
    End Sub

    Private Shared Sub NeuKlicken()
        formmain.ButtonNeu.PerformClick()
    End Sub
End Class
