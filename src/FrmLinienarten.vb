Public Class FrmLinienarten

    Private Sub FrmLinienarten_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim stift As New Pen(Color.Black)
        stift.Width = 3
        For i As Integer = 0 To 4
            ' Integers 0 to 4 map to Solid, Dash, Dot, DashDot and DashDotDot.
            stift.DashStyle = i
            e.Graphics.DrawLine(stift, 10, 20 * i + 10, Me.Width - 10, 20 * i + 10)
        Next
        stift.Dispose()
    End Sub

    Private Sub FrmLinienarten_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Rows are 20 pixels apart, matching Paint, so a click at Y 47 gives 2, DashDot.
        Dim b As Integer = Math.Min(e.Y \ 20, 4)
        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
                If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                    ' The undo step is added before the style changes, one per selected frame.
                    prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
                    formen(formen(0).getIndex(rahmen(i).id)).rahmenLinienart = b
                ElseIf rahmen(i).typ = ClassRahmen.MyRahmentyp.Schrift Then
                    prg.undoAdd(ClassProgramm.MyUndotyp.Schriftänderung, rahmen(i).id, 0, 0)
                    schrift(schrift(0).getIndex(rahmen(i).id)).rahmenLinienart = b
                End If
                rahmen(i).rahmenEinschalten()
            End If
        Next
        Me.Close()
    End Sub

    Private Sub FrmLinienarten_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        ' Moving the pointer off the picker closes it without any change.
        Me.Close()
    End Sub

    Private Sub FrmLinienarten_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

End Class
