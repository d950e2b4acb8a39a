' Keeps the shared card-layout settings on prg in step with this form's numeric boxes and redraws
' PictureBoxPreview after each change. Each box's ValueChanged handler writes to prg only while
' that box has focus, so only user edits pass through it. Most handlers scale the box value by
' prg.InchWert before storing it. Choosing an entry in ComboBoxEtiketten fills all the boxes from
' the prg.etiketten table, then writes the values to prg directly.
Partial Public Class FrmNeueVisitenkarte
    Inherits System.Windows.Forms.Form

    Private Sub NumericUpDownWidht_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownWidht.ValueChanged
        ' The focus test keeps programmatic Value changes from reaching prg here, such as the
        ' assignments made while the combo box holds focus.
        If NumericUpDownWidht.Focused = True Then
            ' The box value is multiplied by prg.InchWert before it is stored, so the value on prg
            ' is in a different unit from the box.
            prg.KarteBreite = NumericUpDownWidht.Value * prg.InchWert
            PictureBoxPreview.Refresh()
        End If
    End Sub

    Private Sub NumericUpDownHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHeight.ValueChanged
        If NumericUpDownHeight.Focused = True Then
            prg.KarteHöhe = NumericUpDownHeight.Value * prg.InchWert
            PictureBoxPreview.Refresh()
        End If
    End Sub

    Private Sub NumericUpDownCountY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCountY.ValueChanged
        If NumericUpDownCountY.Focused = True Then
            ' The count is stored unscaled, since it is a number of cards rather than a length.
            prg.karteAnzahlY = NumericUpDownCountY.Value
            PictureBoxPreview.Refresh()
        End If
    End Sub

    Private Sub NumericUpDownLeftBound_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLeftBound.ValueChanged
        If NumericUpDownLeftBound.Focused = True Then
            prg.KarteRandLinks = NumericUpDownLeftBound.Value * prg.InchWert
            PictureBoxPreview.Refresh()
        End If
    End Sub

    Private Sub NumericUpDownTopbound_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTopbound.ValueChanged
        If NumericUpDownTopbound.Focused = True Then
            prg.KarteRandOben = NumericUpDownTopbound.Value * prg.InchWert
            PictureBoxPreview.Refresh()
        End If
    End Sub

    Private Sub NumericUpDownSpaceX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSpaceX.ValueChanged
        If NumericUpDownSpaceX.Focused = True Then
            prg.KarteAbstandX = NumericUpDownSpaceX.Value * prg.InchWert
            PictureBoxPreview.Refresh()
        End If
    End Sub

    Private Sub NumericUpDownSpaceY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSpaceY.ValueChanged
        If NumericUpDownSpaceY.Focused = True Then
            prg.KarteAbstandY = NumericUpDownSpaceY.Value * prg.InchWert
            PictureBoxPreview.Refresh()
        End If
    End Sub

    Private Sub ComboBoxEtiketten_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEtiketten.SelectedIndexChanged
        ' Index 0 is skipped, so choosing the first entry leaves the boxes and prg unchanged.
        If ComboBoxEtiketten.SelectedIndex > 0 Then
            ' Table lengths are divided by 10 for display, so an entry of 850 shows as 85. Setting
            ' Value outside the box's Minimum and Maximum raises ArgumentOutOfRangeException.
            NumericUpDownWidht.Value = prg.etiketten(ComboBoxEtiketten.SelectedIndex, 1) / 10
            NumericUpDownHeight.Value = prg.etiketten(ComboBoxEtiketten.SelectedIndex, 2) / 10
            NumericUpDownCountX.Value = prg.etiketten(ComboBoxEtiketten.SelectedIndex, 3)
            NumericUpDownCountY.Value = prg.etiketten(ComboBoxEtiketten.SelectedIndex, 4)
            NumericUpDownSpaceX.Value = prg.etiketten(ComboBoxEtiketten.SelectedIndex, 5) / 10
            NumericUpDownSpaceY.Value = prg.etiketten(ComboBoxEtiketten.SelectedIndex, 6) / 10
            NumericUpDownLeftBound.Value = prg.etiketten(ComboBoxEtiketten.SelectedIndex, 7) / 10
            NumericUpDownTopbound.Value = prg.etiketten(ComboBoxEtiketten.SelectedIndex, 8) / 10
            ' Column 9 turns the round checkbox on only for the exact string "1".
            If prg.etiketten(ComboBoxEtiketten.SelectedIndex, 9) = "1" Then
                CheckBoxRound.Checked = True
            Else
                CheckBoxRound.Checked = False
            End If

            ' These fields take the box values as they are, without the prg.InchWert scaling the
            ' focused handlers apply. The focus checks blocked the handlers during the assignments
            ' above, so this is where prg gets updated.
            prg.KarteBreite = NumericUpDownWidht.Value
            prg.KarteHöhe = NumericUpDownHeight.Value
            prg.karteAnzahlX = NumericUpDownCountX.Value
            prg.karteAnzahlY = NumericUpDownCountY.Value
            prg.KarteAbstandX = NumericUpDownSpaceX.Value
            prg.KarteAbstandY = NumericUpDownSpaceY.Value
            prg.KarteRandLinks = NumericUpDownLeftBound.Value
            prg.KarteRandOben = NumericUpDownTopbound.Value

            PictureBoxPreview.Refresh()
        End If
    End Sub
End Class
