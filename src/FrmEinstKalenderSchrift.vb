' Designer-maintained part of a Windows Forms dialog: the constructor builds the form's controls,
' Dispose releases them, and the fields hold the controls the rest of the class works with. Most
' items pair a CheckBox, a TrackBar and often a PictureBox, such as Termin, Wochentag, Zahl,
' SchriftMonat and Week, while a second set of TrackBars (CMonth, CDate, CWeekday, CTerm) stands
' alone.
Partial Public Class FrmEinstKalenderSchrift
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The base Form must be constructed before InitializeComponent adds controls to it, so
        ' this call has to stay first.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; on the finalizer path they
        ' may already be collected and must not be touched.
        If disposing Then
            ' components stays Nothing when no designer component needs disposal, so this check
            ' avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs on both paths so the form's own window handle and child controls
        ' are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class handle these controls' events through Handles clauses,
    ''' and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents PictureBoxDatumSo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDatumSa As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDatumMo As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxWochentagSo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxWochentagSa As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxWochentagMo As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTermin As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarTermin As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBoxWochentag As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZahl As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxSchriftMonat As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxSchriftMonat As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarSchriftMonat As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarZahl As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarWochentag As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBoxSchriften As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBarCMonth As System.Windows.Forms.TrackBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TrackBarCDate As System.Windows.Forms.TrackBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TrackBarCWeekday As System.Windows.Forms.TrackBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TrackBarCTerm As System.Windows.Forms.TrackBar
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxWeek As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxWeek As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarWeek As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBoxTermin As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label

#End Region

End Class
