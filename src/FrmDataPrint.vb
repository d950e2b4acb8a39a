''' <summary>
''' Picks the records to print. DataGrid1 shows the print view that FrmDruck hands in; on closing
''' the first column (the Id) of every selected row is put into prg.datenSelektiert.
''' </summary>
Public Class FrmDataPrint
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelHinweis As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents ButtonOk As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LabelHinweis = New System.Windows.Forms.Label
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.ButtonOk = New System.Windows.Forms.Button
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.LabelHinweis.Location = New System.Drawing.Point(8, 8)
        Me.LabelHinweis.Size = New System.Drawing.Size(576, 32)
        Me.LabelHinweis.Text = "Wählen Sie die Datensätze, die gedruckt werden sollen: Klick auf den Zeilenkopf, " & _
            "mit Strg oder Umschalt weitere Zeilen."
        Me.DataGrid1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or _
            System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.Location = New System.Drawing.Point(8, 48)
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(576, 320)
        Me.DataGrid1.TabIndex = 0
        Me.ButtonOk.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Location = New System.Drawing.Point(464, 376)
        Me.ButtonOk.Size = New System.Drawing.Size(120, 24)
        Me.ButtonOk.TabIndex = 1
        Me.ButtonOk.Text = "OK"
        Me.AcceptButton = Me.ButtonOk
        Me.ClientSize = New System.Drawing.Size(592, 408)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelHinweis, Me.DataGrid1, Me.ButtonOk})
        Me.MinimizeBox = False
        Me.Name = "FrmDataPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Datensätze wählen"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Private Sub FrmDataPrint_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Row i of the grid is row i of this view in its current order, so the grid's selection
        ' index and the view index match.
        Dim ansicht As DataView = CType(DataGrid1.DataSource, DataView)
        Dim i As Integer
        ' Closed runs however the window is closed, and clearing first means a close with nothing
        ' selected leaves the list empty.
        prg.datenSelektiert.Clear()
        For i = 0 To ansicht.Count - 1
            ' ansicht(i) is the row's DataRowView, and (0) reads its first column.
            If DataGrid1.IsSelected(i) Then prg.datenSelektiert.Add(ansicht(i)(0))
        Next
    End Sub
End Class
