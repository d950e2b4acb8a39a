Partial Class FrmEinstKalenderRahmen
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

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

    Friend WithEvents GroupBoxFrames As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxDatumSo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDatumSa As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDatumMo As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTermin As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDatum As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxKalender As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxKalender As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxMonat As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxMonat As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxHintergrund As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxHintergrund As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarZahlWochentag As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarMonat As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarKalender As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarDateWeekday As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxTerminSo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTerminSa As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTerminMo As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxTag As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxTagSo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTagSa As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTagMo As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxPicture As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxPicture As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxTitle As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxTitle As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarPicture As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarTitle As System.Windows.Forms.TrackBar

End Class
