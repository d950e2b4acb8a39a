''' <summary>
''' First step of the German order: what the full version brings and what it costs (sf.preis).
''' "Weiter" closes with DialogResult.Yes, and the caller then opens FrmOrder2.
''' </summary>
Public Class FrmOrder1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelTitel As System.Windows.Forms.Label
    Friend WithEvents LabelText As System.Windows.Forms.Label
    Friend WithEvents LabelPreis As System.Windows.Forms.Label
    Friend WithEvents ButtonWeiter As System.Windows.Forms.Button
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LabelTitel = New System.Windows.Forms.Label
        Me.LabelText = New System.Windows.Forms.Label
        Me.LabelPreis = New System.Windows.Forms.Label
        Me.ButtonWeiter = New System.Windows.Forms.Button
        Me.ButtonAbbruch = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.LabelTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTitel.Location = New System.Drawing.Point(24, 24)
        Me.LabelTitel.Size = New System.Drawing.Size(448, 32)
        Me.LabelTitel.Text = "Vollversion bestellen"
        Me.LabelText.Location = New System.Drawing.Point(24, 64)
        Me.LabelText.Size = New System.Drawing.Size(448, 64)
        Me.LabelText.Text = "Die Vollversion druckt ohne Shareware-Hinweis und startet ohne Startfenster. " & _
            "Nach der Bestellung erhalten Sie Ihren Freischaltcode per E-Mail und geben ihn unter Hilfe > Freischalten ein."
        Me.LabelPreis.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPreis.Location = New System.Drawing.Point(24, 136)
        Me.LabelPreis.Size = New System.Drawing.Size(448, 24)
        Me.ButtonWeiter.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.ButtonWeiter.Location = New System.Drawing.Point(352, 184)
        Me.ButtonWeiter.Size = New System.Drawing.Size(120, 24)
        Me.ButtonWeiter.TabIndex = 0
        Me.ButtonWeiter.Text = "Weiter >"
        Me.ButtonAbbruch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAbbruch.Location = New System.Drawing.Point(24, 184)
        Me.ButtonAbbruch.Size = New System.Drawing.Size(120, 24)
        Me.ButtonAbbruch.TabIndex = 1
        Me.ButtonAbbruch.Text = "Abbrechen"
        Me.AcceptButton = Me.ButtonWeiter
        Me.CancelButton = Me.ButtonAbbruch
        Me.BackColor = System.Drawing.Color.FromArgb(214, 223, 247)
        Me.ClientSize = New System.Drawing.Size(496, 232)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelTitel, Me.LabelText, Me.LabelPreis, Me.ButtonWeiter, Me.ButtonAbbruch})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmOrder1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bestellen"
        Me.ResumeLayout(False)
    End Sub

    Private Sub FrmOrder1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The format "0.00" always gives two decimals, so a price of 19.9 shows as "19.90". The
        ' program name is looked up through sprache.GetString before it is joined.
        LabelPreis.Text = sprache.GetString(sf.ProgrammName) & " Vollversion: " & Format(sf.preis, "0.00") & " Euro"
    End Sub
End Class
