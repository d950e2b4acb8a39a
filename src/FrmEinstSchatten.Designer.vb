Partial Class FrmEinstSchatten
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBoxSchattenFarbe2 As System.Windows.Forms.PictureBox

    Friend WithEvents PictureBoxSchattenFarbverlauf5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchatten8 As System.Windows.Forms.PictureBox

    Friend WithEvents PictureBoxSchattenFarbverlauf4 As System.Windows.Forms.PictureBox

    Friend WithEvents PictureBoxSchattenFarbwahl As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchattenFarbverlauf6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchatten4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchatten2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchattenFarbverlauf3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchattenFarbverlauf7 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonSchattenMehr As System.Windows.Forms.Button
    Friend WithEvents GroupBoxSchattenFarbwahl As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxSchattenFarbverlauf2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchattenFarbverlauf8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchattenFarbe1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxSchattenBildmuster As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSchattenStretch As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxSchattenFärbungsart As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxSchattenFarbverlauf1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxSchattenTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxSchattenBilddatei As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownSchatten As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarSchattenGamme As System.Windows.Forms.TrackBar
    Friend WithEvents LinkLabelSchattenBilddatei As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxSchatten As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxSchattenBildmuster As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxSchattenrichtung As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxSchattenFüllmuster As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxSchattenverlauf As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxSchattenFüllmuster As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxSchatten1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxSchatten5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchatten6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchatten7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSchatten3 As System.Windows.Forms.PictureBox

End Class
