''' <summary>
''' Dialog for starting a new cover project: the user picks a CD or DVD case format and a unit
''' (millimetres or inches), and OK rebuilds the global document list around one document sized for
''' that format. The unit radio buttons read and write the shared prg.inch flag. ButtonOk_Click
''' resets dokument, seite, rahmen and schrift in a fixed order. It then sets the display object
''' anzeige to screen pixels per millimetre and the first page before calling init and paint. Each
''' format button also swaps the preview picture.
''' </summary>
Public Class FrmNeueCD

  Public Sub New()
    MyBase.New()
    'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Setting Checked here raises the matching CheckedChanged handler, which writes the same value
  ''' back to prg.inch.
  ''' </summary>
  Private Sub FrmNeueCD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    If prg.inch = True Then
      Me.RadioButtonInch.Checked = True
    Else
      Me.RadioButtonMM.Checked = True
    End If
  End Sub

  ''' <summary>
  ''' The handler acts only when its button becomes checked, so the event for the button being
  ''' unchecked cannot overwrite prg.inch.
  ''' </summary>
  Private Sub RadioButtonMM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMM.CheckedChanged
    If Me.RadioButtonMM.Checked = True Then prg.inch = False
  End Sub

  Private Sub RadioButtonInch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonInch.CheckedChanged
    If Me.RadioButtonInch.Checked = True Then prg.inch = True
  End Sub

  Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
    Me.Close()
  End Sub

  Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
    Dim setting As New System.Drawing.Printing.PrinterSettings
    Dim g As System.Drawing.Graphics
    Dim b, i, y As Integer
    formmain.PanelSetiensteuerung.Visible = True
    sf.FileSelect = ""
    formmain.StatusBarPanel1.Text = "Dokument: "
    ' b ends as the largest of the four default printer margins.
    b = setting.DefaultPageSettings.Margins.Left
    b = System.Math.Max(b, setting.DefaultPageSettings.Margins.Right)
    b = System.Math.Max(b, setting.DefaultPageSettings.Margins.Top)
    b = System.Math.Max(b, setting.DefaultPageSettings.Margins.Bottom)

    ' The list is cleared and exactly one document is added. Setting index to 1 makes it current,
    ' which is why the With block addresses it as dokument(1).
    dokument(0).clear()
    dokument(0).add()
    ClassDokument.index = 1

    prg.menüleisenteEnable()
    With dokument(1)
        .randlinks = 0
        .randoben = 0
        .randrechts = 0
        .randunten = 0
        ' If no format button is checked, no pages are added, but seiteIndex is still set to 1.
        If RadioButton1.Checked = True Then
          .breite = 121.5! : anzeige.Breite = 121.5!
          .höhe = 121.5! : anzeige.Höhe = 121.5!
          .Key = "CD-Standard"
          .addSeite("cover")
          seite(1).breite = 121.5! : seite(1).höhe = 121.5!
          .addSeite("inlay")
          seite(2).breite = 150 : seite(2).höhe = 117.5!
          ' The inlay gets two 6-wide text frames as spines, inset 3 at top and bottom. With
          ' height 117.5, each is 111.5 high. The left one sits at x 0 and is rotated 270. The
          ' right one sits at x 150 - 6 = 144 and is rotated 90. addRahmen returns an id that
          ' getIndex maps to a position in rahmen and schrift.
          i = seite(2).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          schrift(schrift(0).getIndex(i)).drehung90 = 270
          rahmen(rahmen(0).getIndex(i)).x = 0
          rahmen(rahmen(0).getIndex(i)).y = 3
          rahmen(rahmen(0).getIndex(i)).höhe = seite(2).höhe - 6
          rahmen(rahmen(0).getIndex(i)).breite = 6
          y = seite(2).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
          schrift(schrift(0).getIndex(y)).drehung90 = 90
          rahmen(rahmen(0).getIndex(y)).x = seite(2).breite - 6
          rahmen(rahmen(0).getIndex(y)).y = 3
          rahmen(rahmen(0).getIndex(y)).höhe = seite(2).höhe - 6
          rahmen(rahmen(0).getIndex(y)).breite = 6
        ElseIf RadioButton5.Checked = True Then
          .breite = 121.5! : anzeige.Breite = 121.5!
          .höhe = 121.5! : anzeige.Höhe = 121.5!
          .Key = "CD-Slim"
          .addSeite("cover")
          seite(1).breite = 121.5! : seite(1).höhe = 121.5!
          .addSeite("inlay")
          seite(2).breite = 121.5! : seite(2).höhe = 121.5!
        ElseIf RadioButton2.Checked = True Then
          .breite = 124 : anzeige.Breite = 124
          .höhe = 124 : anzeige.Höhe = 124
          .Key = "CD-Papierbox"
          .addSeite("Vorderseite")
          .addSeite("Rückseite")
        ElseIf RadioButton3.Checked = True Then
          .breite = 273 : anzeige.Breite = 273
          .höhe = 185 : anzeige.Höhe = 185
          .Key = "DVD-Box"
          .addSeite("DVD-Box")
          .querformat = True
        ElseIf RadioButton4.Checked = True Then
          .breite = 268 : anzeige.Breite = 268
          .höhe = 185 : anzeige.Höhe = 185
          .Key = "DVD-Slim"
          .addSeite("DVD-Slim")
          .querformat = True
        End If
        .seiteIndex = 1
    End With
    ' Dividing dots per inch by 25.4 gives pixels per millimetre. For example, 96 dpi gives about
    ' 3.78.
    g = Me.CreateGraphics()
    anzeige.x_mm = g.DpiX / 25.4!
    anzeige.y_mm = g.DpiY / 25.4!
    g.Dispose()
    ' With zoom 1, the box shows "Zoom 100%".
    anzeige.Zoom = 1 : formmain.TextBoxZoom.Text = "Zoom " & anzeige.Zoom * 100 & "%"
    anzeige.Seiten_id = dokument(1).seiteIndex
    ' These overwrite the sizes set in the branches with the size of the first page; both must be
    ' set before init and paint.
    anzeige.Breite = seite(dokument(1).seiteIndex).breite
    anzeige.Höhe = seite(dokument(1).seiteIndex).höhe
    anzeige.init()
    anzeige.paint()
    ' The left option panel is shown and its second button is selected.
    tab.optionenLinks()
    tab.selectButtonLinks(2)
  End Sub

  ''' <summary>
  ''' The preview path is built from the program folder. Image.FromFile throws if the file is
  ''' missing or unreadable.
  ''' </summary>
  Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
    If RadioButton3.Checked = True Then
      PictureBoxPreview.Image = Image.FromFile(sf.PfadProgramm & "/Daten/VorschauDVD.jpg")
    End If
  End Sub

  Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
    If RadioButton2.Checked = True Then
      PictureBoxPreview.Image = Image.FromFile(sf.PfadProgramm & "/Daten/VorschauPapier.jpg")
    End If
  End Sub

  Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
    If RadioButton1.Checked = True Then
      PictureBoxPreview.Image = Image.FromFile(sf.PfadProgramm & "/Daten/VorschauCD.jpg")
    End If
  End Sub

  ''' <summary>
  ''' This uses the same DVD preview image as RadioButton3.
  ''' </summary>
  Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
    If RadioButton4.Checked = True Then
      PictureBoxPreview.Image = Image.FromFile(sf.PfadProgramm & "/Daten/VorschauDVD.jpg")
    End If
  End Sub

  Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
    If RadioButton5.Checked = True Then
      PictureBoxPreview.Image = Image.FromFile(sf.PfadProgramm & "/Daten/VorschauCDSlim.jpg")
    End If
  End Sub

End Class
