''' <summary>
''' Second step of the German order: the order itself, through the same shop page as FrmOrder3.
''' </summary>
Public Class FrmOrder2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelTitel As System.Windows.Forms.Label
    Friend WithEvents RadioButtonShareIt As System.Windows.Forms.RadioButton
    Friend WithEvents LabelText As System.Windows.Forms.Label
    Friend WithEvents ButtonOrder As System.Windows.Forms.Button
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LabelTitel = New System.Windows.Forms.Label
        Me.RadioButtonShareIt = New System.Windows.Forms.RadioButton
        Me.LabelText = New System.Windows.Forms.Label
        Me.ButtonOrder = New System.Windows.Forms.Button
        Me.ButtonAbbruch = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.LabelTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTitel.Location = New System.Drawing.Point(24, 24)
        Me.LabelTitel.Size = New System.Drawing.Size(448, 32)
        Me.LabelTitel.Text = "Freischaltcode bestellen"
        Me.RadioButtonShareIt.Checked = True
        Me.RadioButtonShareIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButtonShareIt.Location = New System.Drawing.Point(40, 80)
        Me.RadioButtonShareIt.Size = New System.Drawing.Size(432, 24)
        Me.RadioButtonShareIt.Text = "Freischaltcode über share-it bestellen"
        Me.LabelText.Location = New System.Drawing.Point(56, 112)
        Me.LabelText.Size = New System.Drawing.Size(416, 40)
        Me.LabelText.Text = "Sie können den Freischaltcode mit verschiedenen Zahlungsarten bestellen (Kreditkarte, Überweisung, Lastschrift)."
        Me.ButtonOrder.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOrder.Location = New System.Drawing.Point(240, 176)
        Me.ButtonOrder.Size = New System.Drawing.Size(232, 24)
        Me.ButtonOrder.TabIndex = 0
        Me.ButtonOrder.Text = "Online bestellen über www.shareit.com"
        Me.ButtonAbbruch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAbbruch.Location = New System.Drawing.Point(24, 176)
        Me.ButtonAbbruch.Size = New System.Drawing.Size(120, 24)
        Me.ButtonAbbruch.TabIndex = 1
        Me.ButtonAbbruch.Text = "Abbrechen"
        Me.AcceptButton = Me.ButtonOrder
        Me.CancelButton = Me.ButtonAbbruch
        Me.BackColor = System.Drawing.Color.FromArgb(214, 223, 247)
        Me.ClientSize = New System.Drawing.Size(496, 224)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelTitel, Me.RadioButtonShareIt, Me.LabelText, Me.ButtonOrder, Me.ButtonAbbruch})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmOrder2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bestellen"
        Me.ResumeLayout(False)
    End Sub

    Private Sub ButtonOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOrder.Click
        ' The order itself is done by FrmOrder3.bestellen. ButtonOrder's DialogResult is OK, so
        ' this dialog closes with OK once that call returns.
        FrmOrder3.bestellen()
    End Sub
End Class
