' Lets the user pick a shape type from a grid of thumbnails and apply it to the selected shape
' frames. The load handler sizes the window to the grid, the paint handler draws each path of
' prg.path in a 40-pixel cell, four per row, marking the current type of Formen(ClassForm.index)
' in green, and the mouse handler maps a click back to the same cell number. Paint and mouse-down
' share this numbering, so changing the cell size or row width in one needs the same change in the
' other.
Partial Public Class FrmEinstForm

    Private Sub FrmEinstForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Integer division counts full rows of four, e.g. 24 paths give 6 rows and a height of 40
        ' + 240 = 280.
        Me.Height = 40 + 40 * (prg.countPath \ 4)
    End Sub

    Private Sub PictureBoxFormen_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFormen.Paint

        Dim hlgb As New Drawing2D.LinearGradientBrush(PictureBoxFormen.DisplayRectangle, Design.OptionenColor1, Design.OptionenColor2, Drawing2D.LinearGradientMode.ForwardDiagonal)
        e.Graphics.FillRectangle(hlgb, PictureBoxFormen.DisplayRectangle)
        Dim cB As System.Drawing.SolidBrush
        Dim cP As System.Drawing.Pen
        Dim color1, color2 As System.Drawing.Color
        Dim matrix As New System.Drawing.Drawing2D.Matrix
        cB = New System.Drawing.SolidBrush(System.Drawing.Color.LightGray)
        cP = New System.Drawing.Pen(System.Drawing.Color.LightGray)
        cP.Width = 3
        Dim size As Integer = 40
        Dim gp As Drawing2D.GraphicsPath
        Dim r As New RectangleF
        r.X = 0
        r.Y = 0
        r.Width = size
        r.Height = size
        Dim brush As Drawing2D.LinearGradientBrush
        Dim pen As Pen
        For nr As Integer = 1 To prg.countPath
            If Formen(ClassForm.index).formtyp = nr Then
                color1 = Color.LightGreen
                color2 = Color.DarkGreen
            Else
                color1 = Color.Yellow
                color2 = Color.Red
            End If
            brush = New Drawing2D.LinearGradientBrush(r, color1, color2, Drawing2D.LinearGradientMode.Vertical)
            pen = New Pen(System.Drawing.Color.Black)
            pen.Width = 2
            pen.Brush = brush

            ' Transform changes the path it is called on, so a clone is transformed and disposed,
            ' leaving the shared path in prg.path untouched.
            gp = prg.path(nr).Clone

            matrix.Reset()
            matrix.Translate(r.X + 4, r.Y + 4)
            ' Scales by (40 - 14) / 100 = 0.26, so 100 path units become 26 pixels inside the
            ' 40-pixel cell.
            matrix.Scale((size - 14) / 100, (size - 14) / 100)
            gp.Transform(matrix)
            e.Graphics.FillPath(cB, gp)
            e.Graphics.DrawPath(cP, gp)
            gp.Dispose()

            gp = prg.path(nr).Clone
            matrix.Reset()
            ' Drawn 2 pixels up-left of the gray copy, which then shows as a shadow.
            matrix.Translate(r.X + 2, r.Y + 2)
            matrix.Scale((size - 14) / 100, (size - 14) / 100)
            gp.Transform(matrix)
            ' Types 1 to 20 are drawn as outlines only, matching the mouse handler, which hides
            ' the fill for those types.
            If nr > 20 Then
                e.Graphics.FillPath(brush, gp)
            End If
            e.Graphics.DrawPath(pen, gp)

            brush.Dispose()
            pen.Dispose()
            gp.Dispose()
            r.X = r.X + size
            ' X runs 0, 40, 80, 120, and the next step to 160 starts a new row.
            If r.X > 150 Then
                r.X = 0
                r.Y = r.Y + size
            End If
        Next
        matrix.Dispose()
        cP.Dispose()
        cB.Dispose()
        hlgb.Dispose()
    End Sub

    Private Sub PictureBoxFormen_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxFormen.MouseDown
      Dim selected As Integer
      ' A click at (90, 50) gives 2 + 1 + 1 * 4 = 7, the first cell's row-two neighbour at X 80;
      ' outside the grid selected stays 0 and nothing is applied.
      If e.X < 160 And e.X > 0 And e.Y > 0 Then selected = e.X \ 40 + 1 + (e.Y \ 40) * 4
      If selected > 0 And selected <= prg.countPath Then
         For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).selektiert Then
               ' An undo entry is added for every selected frame, before the type check, whatever
               ' its type.
               prg.undoAdd(ClassProgramm.MyUndotyp.Formenänderung, rahmen(i).id, 0, 0)
               If rahmen(i).typ = ClassRahmen.MyRahmentyp.Form Then
                  formen(formen(0).getIndex(rahmen(i).id)).formtyp = selected
                  If selected < 21 Then
                     formen(formen(0).getIndex(rahmen(i).id)).füllungSichtbar = False
                     formen(formen(0).getIndex(rahmen(i).id)).rahmenSichtbar = True
                  End If
               End If
            End If
         Next
      End If
      anzeige.paint()
      rahmen(0).optionen()
      PictureBoxFormen.Invalidate()
    End Sub

    Private Sub PictureBoxFormen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFormen.Click

    End Sub
End Class
