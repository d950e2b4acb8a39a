Partial Class FrmEinstRahmen
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CheckBoxLinie As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxLinienart As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxFärbungsart As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxFarbverlauf8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFarbverlauf7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFarbverlauf6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxFarbverlauf5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFarbverlauf4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFarbverlauf3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFarbverlauf2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFarbverlauf1 As System.Windows.Forms.PictureBox
    Friend WithEvents NumericUpDownFormRahmenStärke As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxFüllmuster As System.Windows.Forms.GroupBox
    Friend WithEvents PanelFüllmuster As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxFüllmuster As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxFarbwahl As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRahmenColorMehr As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRahmenFarbe2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRahmenFarbe1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxBildmuster As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxRahmenStretch As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRahmenTansparenz As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxRahmenBilddatei As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TrackBarBildmusterHelligkeit As System.Windows.Forms.TrackBar
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelBildmuster As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxBildmuster As System.Windows.Forms.PictureBox
End Class
