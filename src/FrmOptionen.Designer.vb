Partial Class FrmOptionen
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents TabPageDatabase As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxDataCaption As System.Windows.Forms.GroupBox
    Friend WithEvents ListBoxCaption As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxCaption As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPageHolidays As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxNeujahr As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxLand As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxHlDreiKönige As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxValentinstag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMaifeiertag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMariaHimmelfahrt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxReformationstag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAllerheiligen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxHlAbende As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1Weihnachtsfeiertag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2Weihnachtsfeiertag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSilvester As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRosenmontag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAschermittwoch As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKarfreitag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOstersonntag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOstermontag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxWeisserSonntag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxChristiHimmelfahrt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPfingstsonntag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPfingstmontag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMuttertag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFronleichnam As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBußUndBettag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOwn3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOwn2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOwn1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4Advent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3Advent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2Advent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1Advent As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxOwn1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOwn2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOwn3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxTagDerDtEinheit As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxOwn5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOwn4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxOwn5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOwn4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageAllgemein As System.Windows.Forms.TabPage
    Friend WithEvents ComboBoxSprache As System.Windows.Forms.ComboBox
End Class
