Partial Class FrmEinstColor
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

    Friend WithEvents GroupBoxFüllungBildmuster As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxImageCenter As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxDatabindingImage As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxDatabindingImage As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxStretch As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxBilddatei As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabelFüllungMusterdatei As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxFüllungBildmuster As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBarFüllungBildmusterhelligkeit As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBoxFüllung As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxFüllungFärbung As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxFüllungFarbverlauf8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbverlauf7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbverlauf6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbverlauf5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbverlauf4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbverlauf3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbverlauf2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbverlauf1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxFüllungFüllmuster As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxFüllungFüllmuster As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxFüllungFarbwahl As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonFüllungFarbemehr As System.Windows.Forms.Button
    Friend WithEvents PictureBoxFüllungFarbwahl As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbe2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFüllungFarbe1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelGrafikerweiterungladne As System.Windows.Forms.LinkLabel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Private components As System.ComponentModel.IContainer
End Class
