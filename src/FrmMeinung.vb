''' <summary>
''' Asks for feedback when the program ends. "Meinung senden" writes the mail as the menu
''' Hilfe > Meinung does; the check box sets sf.MeinungSendenNichtAnzeigen, which config.xml keeps.
''' </summary>
Public Class FrmMeinung
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelTitel As System.Windows.Forms.Label
    Friend WithEvents LabelText As System.Windows.Forms.Label
    Friend WithEvents CheckBoxNichtAnzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSenden As System.Windows.Forms.Button
    Friend WithEvents ButtonSchließen As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LabelTitel = New System.Windows.Forms.Label
        Me.LabelText = New System.Windows.Forms.Label
        Me.CheckBoxNichtAnzeigen = New System.Windows.Forms.CheckBox
        Me.ButtonSenden = New System.Windows.Forms.Button
        Me.ButtonSchließen = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.LabelTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTitel.Location = New System.Drawing.Point(24, 24)
        Me.LabelTitel.Size = New System.Drawing.Size(448, 32)
        Me.LabelTitel.Text = "Ihre Meinung ist uns wichtig"
        Me.LabelText.Location = New System.Drawing.Point(24, 64)
        Me.LabelText.Size = New System.Drawing.Size(448, 48)
        Me.LabelText.Text = "Was gefällt Ihnen, was fehlt Ihnen? Schreiben Sie uns Ihre Meinung oder Ihren Verbesserungsvorschlag."
        Me.CheckBoxNichtAnzeigen.Location = New System.Drawing.Point(24, 120)
        Me.CheckBoxNichtAnzeigen.Size = New System.Drawing.Size(448, 24)
        Me.CheckBoxNichtAnzeigen.Text = "Diesen Hinweis nicht mehr anzeigen"
        Me.ButtonSenden.Location = New System.Drawing.Point(312, 160)
        Me.ButtonSenden.Size = New System.Drawing.Size(160, 24)
        Me.ButtonSenden.TabIndex = 0
        Me.ButtonSenden.Text = "Meinung senden"
        Me.ButtonSchließen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonSchließen.Location = New System.Drawing.Point(24, 160)
        Me.ButtonSchließen.Size = New System.Drawing.Size(120, 24)
        Me.ButtonSchließen.TabIndex = 1
        Me.ButtonSchließen.Text = "Schließen"
        Me.AcceptButton = Me.ButtonSenden
        Me.CancelButton = Me.ButtonSchließen
        Me.BackColor = System.Drawing.Color.FromArgb(214, 223, 247)
        Me.ClientSize = New System.Drawing.Size(496, 208)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelTitel, Me.LabelText, Me.CheckBoxNichtAnzeigen, Me.ButtonSenden, Me.ButtonSchließen})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMeinung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Meinung"
        Me.ResumeLayout(False)
    End Sub

    Private Sub FrmMeinung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The check box starts from the stored flag, so a box ticked earlier still shows ticked.
        CheckBoxNichtAnzeigen.Checked = sf.MeinungSendenNichtAnzeigen
    End Sub

    Private Sub ButtonSenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSenden.Click
        ' PerformClick runs the main menu item's own Click handler, so the mail is written there
        ' and not in this form.
        formmain.MenuItemMeinung.PerformClick()
        Me.Close()
    End Sub

    Private Sub FrmMeinung_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Closed runs after Senden (through Me.Close), after Schließen and after the window's
        ' close box alike, so every way out stores the check box state.
        sf.MeinungSendenNichtAnzeigen = CheckBoxNichtAnzeigen.Checked
    End Sub
End Class
