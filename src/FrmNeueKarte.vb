''' <summary>
''' New-document wizard of SF-Karte: a folding card or a postcard, each with a front and a back
''' page, made the way FrmNeueCD makes the covers. All sizes are in mm.
''' </summary>
Public Class FrmNeueKarte
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBoxFormat As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonKlappkarteA5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKlappkarteA6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPostkarte As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.GroupBoxFormat = New System.Windows.Forms.GroupBox
        Me.RadioButtonKlappkarteA5 = New System.Windows.Forms.RadioButton
        Me.RadioButtonKlappkarteA6 = New System.Windows.Forms.RadioButton
        Me.RadioButtonPostkarte = New System.Windows.Forms.RadioButton
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.ButtonAbbruch = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.GroupBoxFormat.Location = New System.Drawing.Point(16, 16)
        Me.GroupBoxFormat.Size = New System.Drawing.Size(360, 120)
        Me.GroupBoxFormat.Text = "Kartenformat"
        Me.GroupBoxFormat.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButtonKlappkarteA5, Me.RadioButtonKlappkarteA6, Me.RadioButtonPostkarte})
        Me.RadioButtonKlappkarteA5.Checked = True
        Me.RadioButtonKlappkarteA5.Location = New System.Drawing.Point(16, 24)
        Me.RadioButtonKlappkarteA5.Size = New System.Drawing.Size(330, 24)
        Me.RadioButtonKlappkarteA5.Text = "Klappkarte A5 (A4 quer, 297 x 210 mm)"
        Me.RadioButtonKlappkarteA6.Location = New System.Drawing.Point(16, 54)
        Me.RadioButtonKlappkarteA6.Size = New System.Drawing.Size(330, 24)
        Me.RadioButtonKlappkarteA6.Text = "Klappkarte A6 (A5 quer, 210 x 148 mm)"
        Me.RadioButtonPostkarte.Location = New System.Drawing.Point(16, 84)
        Me.RadioButtonPostkarte.Size = New System.Drawing.Size(330, 24)
        Me.RadioButtonPostkarte.Text = "Postkarte A6 (148 x 105 mm)"
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Location = New System.Drawing.Point(256, 152)
        Me.ButtonOk.Size = New System.Drawing.Size(120, 24)
        Me.ButtonOk.TabIndex = 0
        Me.ButtonOk.Text = "OK"
        Me.ButtonAbbruch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAbbruch.Location = New System.Drawing.Point(16, 152)
        Me.ButtonAbbruch.Size = New System.Drawing.Size(120, 24)
        Me.ButtonAbbruch.TabIndex = 1
        Me.ButtonAbbruch.Text = "Abbrechen"
        Me.AcceptButton = Me.ButtonOk
        Me.CancelButton = Me.ButtonAbbruch
        Me.BackColor = System.Drawing.Color.FromArgb(214, 223, 247)
        Me.ClientSize = New System.Drawing.Size(392, 192)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBoxFormat, Me.ButtonOk, Me.ButtonAbbruch})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmNeueKarte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Neue Karte"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' ButtonOk has DialogResult OK, so the dialog closes once this handler returns.
    ''' </summary>
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Dim g As System.Drawing.Graphics
        formmain.PanelSetiensteuerung.Visible = True
        sf.FileSelect = ""
        formmain.StatusBarPanel1.Text = "Dokument: "

        ' Emptying the list through entry 0 and adding one document leaves the new card as
        ' dokument(1), which the With block and the display code below address by that number.
        dokument(0).clear()
        dokument(0).add()
        ClassDokument.index = 1

        prg.menüleisenteEnable()
        With dokument(1)
            ' Every card keeps a 5 mm margin on each side, whatever format is chosen.
            .randlinks = 5 : .randoben = 5 : .randrechts = 5 : .randunten = 5
            ' The three radio buttons share one group box, so exactly one is checked; with A6
            ' checked the card is 210 x 148 mm under the key "Klappkarte A6", and the Else branch
            ' is the postcard.
            If RadioButtonKlappkarteA5.Checked Then
                .breite = 297 : .höhe = 210 : .Key = "Klappkarte A5"
            ElseIf RadioButtonKlappkarteA6.Checked Then
                .breite = 210 : .höhe = 148 : .Key = "Klappkarte A6"
            Else
                .breite = 148 : .höhe = 105 : .Key = "Postkarte"
            End If
            .querformat = True
            ' The front page is printed in the first pass, the back page in the second.
            .benutzeRückseite = True
            ' The order of addSeite fixes the page numbers: the front becomes the first page and
            ' the back the second.
            .addSeite("Vorderseite")
            .addSeite("Rückseite")
            .seiteIndex = 1
        End With
        g = Me.CreateGraphics()
        ' Pixels per millimetre come from the screen's dots per inch, for example 96 / 25.4 ≈
        ' 3.78.
        anzeige.x_mm = g.DpiX / 25.4!
        anzeige.y_mm = g.DpiY / 25.4!
        ' The Graphics is needed only for its DPI values, so it is released at once.
        g.Dispose()
        ' A zoom of 1 shows as "Zoom 100%".
        anzeige.Zoom = 1 : formmain.TextBoxZoom.Text = "Zoom " & anzeige.Zoom * 100 & "%"
        anzeige.Seiten_id = dokument(1).seiteIndex
        anzeige.Breite = seite(dokument(1).seiteIndex).breite
        anzeige.Höhe = seite(dokument(1).seiteIndex).höhe
        ' The display takes the page's own size before init, and init runs before the first paint.
        anzeige.init()
        anzeige.paint()
        tab.optionenLinks()
        tab.selectButtonLinks(2)
    End Sub
End Class
