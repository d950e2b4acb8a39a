' Partial half of a Windows Forms print dialog: it declares the dialog's controls, public fields
' for copy counts, page positions and mark flags, and the disposal of its component container. The
' form offers a printer choice, preview and print buttons, a copy count, X/Y size and position
' inputs, cut and fold mark check boxes, card layout and data range options, and two separate
' print documents. The constructor must run InitializeComponent before any control field is used.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class FrmDruck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' P/Invoke binding to GDI's GetDeviceCaps, which returns one capability value of the device
    ''' context in hdc, chosen by nIndex.
    ''' </summary>
    Private Declare Function GetDeviceCaps Lib "gdi32.dll" ( _
            ByVal hdc As IntPtr, ByVal nIndex As Integer) As Integer

    ''' <summary>
    ''' Public so other code can read and set the run state; the Integers start at 0 and the
    ''' Booleans at False until assigned.
    ''' </summary>
    Public durchlauf As Integer
    Public nochzudrucken As Integer
    Public gesamtDruckAnzahl As Integer
    Public Kopien As Integer
    Public seiteDrucken As Integer
    Public seiteDruckEnde As Integer
    Public kopiengedruckt As Integer
    Public vorschau As Boolean
    Public posterStück2 As Boolean
    Public schnittmarken As Boolean
    Public knickmarken As Boolean
    Public seitenwechsel As Boolean
    ''' <summary>
    ''' Can stay Nothing, which is why Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are released only on an explicit Dispose call, not from the finalizer
        ' path.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs in both cases so the base form always frees its window handle.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Friend WithEvents FrmDrucken As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownX As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPosy As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownPosx As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxDruckerwahl As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonDruckvorschau As System.Windows.Forms.Button
    Friend WithEvents ButtonDrucken As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownAnzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxSchnittmarkten As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxKnickmarken As System.Windows.Forms.CheckBox
    Friend WithEvents Labelmm2 As System.Windows.Forms.Label
    Friend WithEvents Labelmm1 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxKarte As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonKarteAufEineSeite As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKarteAufRückseite As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Each print document raises its own PrintPage events, so the two print paths are handled
    ''' separately.
    ''' </summary>
    Friend WithEvents PrintDocumentJustification As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocumentKarte As System.Drawing.Printing.PrintDocument
    Friend WithEvents GroupBoxDatabase As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSort As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonSide As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCard As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonDataAll As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDownDataTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButtonDataFromTo As System.Windows.Forms.RadioButton
End Class
