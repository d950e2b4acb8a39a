''' <summary>
''' Dialog where the export DPI is set: loading it raises prg.DpiExport to at least 10 and shows it,
''' then edits to the spinner store the value back and refresh the pixel-size label; both buttons
''' only close the form.
''' </summary>
Public Class FrmExport
    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
        Me.Close()
    End Sub


    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Me.Close()
    End Sub

    Private Sub FrmExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Raises any stored value below 10 to 10 before it reaches the spinner.
        prg.DpiExport = Math.Max(10, prg.DpiExport)
        NumericUpDownDPI.Value = prg.DpiExport
    End Sub

    Private Sub NumericUpDownDPI_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownDPI.ValueChanged
        ' Only user edits are stored; the value set during Load just refreshes the label.
        If NumericUpDownDPI.Focused Then
            prg.DpiExport = NumericUpDownDPI.Value
        End If
        ' The 96 cancels out, so each side is converted page size times DPI, e.g. 2 × 150 = 300
        ' pixels.
        LabelBildgröße.Text = CInt(sf.MMinZoll(seite(ClassSeite.index).breite) * 96 * (prg.DpiExport / 96)) & " * " & CInt(sf.MMinZoll(seite(ClassSeite.index).höhe) * 96 * (prg.DpiExport / 96)) & " Pixel"
    End Sub

    Private Sub NumericUpDownDPI_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownDPI.LostFocus
        ' Stores the value again when focus leaves the spinner.
        prg.DpiExport = NumericUpDownDPI.Value
        LabelBildgröße.Text = CInt(sf.MMinZoll(seite(ClassSeite.index).breite) * 96 * (prg.DpiExport / 96)) & " * " & CInt(sf.MMinZoll(seite(ClassSeite.index).höhe) * 96 * (prg.DpiExport / 96)) & " Pixel"
    End Sub
End Class
