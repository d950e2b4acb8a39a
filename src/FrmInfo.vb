''' <summary>
''' Shows the localized program name and version when the form loads, and adds the invoice number
''' and user registration only when the invoice number is non-empty; OK closes the form.
''' </summary>
Public Class FrmInfo

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

    Private Sub FrmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = sprache.GetString(sf.ProgrammName) & "  " & sf.ProgrammVersion
        If prg.rechnungsnummer > "" Then Label3.Text = prg.rechnungsnummer & vbNewLine & prg.userRegistrierung
    End Sub
End Class
