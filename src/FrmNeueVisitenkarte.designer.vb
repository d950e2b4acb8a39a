Partial Class FrmNeueVisitenkarte
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents PictureBoxPreview As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RadioButtonMM As RadioButton
    Friend WithEvents RadioButtonInch As RadioButton
    Friend WithEvents ButtonAbbruch As Button
    Friend WithEvents ButtonOk As Button
    Friend WithEvents NumericUpDownWidht As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBoxSize As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericUpDownTopbound As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents NumericUpDownLeftBound As NumericUpDown
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents NumericUpDownCountY As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents NumericUpDownCountX As NumericUpDown
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents NumericUpDownSpaceY As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents NumericUpDownSpaceX As NumericUpDown
    Friend WithEvents NumericUpDownHeight As NumericUpDown
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents ComboBoxEtiketten As ComboBox
    Friend WithEvents GroupBoxEtiketten As GroupBox
    Friend WithEvents CheckBoxImage As CheckBox
    Friend WithEvents CheckBoxMemo As CheckBox
    Friend WithEvents CheckBoxRound As CheckBox
End Class
