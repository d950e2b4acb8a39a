''' <summary>
''' A click on the spin buttons of a number field gives the field the focus before the value
''' changes, as Windows does; Mono leaves it unfocused, and the ValueChanged handlers apply only the
''' value of a focused field.
''' </summary>
Public Class ClassZahlenfeldFokus
    Implements IMessageFilter

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        Const WM_LBUTTONDOWN As Integer = &H201
        If m.Msg = WM_LBUTTONDOWN Then
            Dim knopf As Control = Control.FromHandle(m.HWnd)
            If Not IsNothing(knopf) AndAlso TypeOf knopf.Parent Is NumericUpDown AndAlso Not knopf.Parent.Focused Then
                For Each feld As Control In knopf.Parent.Controls
                    If TypeOf feld Is TextBox Then feld.Focus()
                Next
            End If
        End If
        Return False
    End Function
End Class
