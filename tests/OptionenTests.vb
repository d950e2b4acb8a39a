Imports System.IO
Imports System.Reflection

''' <summary>
''' The options window (Extras > Optionen) in the running SF-Kalender: holidays switched off
''' or added leave the calendar page, country presets, column captions and the language that
''' config.xml carries to the next start.
''' </summary>
Public Class OptionenTests
    ''' <summary>Opens the options through the toolbar's Optionen button, as Extras > Optionen does.</summary>
    Private Shared Function Optionen() As FrmOptionen
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(formmain.ToolBar1, New Object() {New ToolBarButtonClickEventArgs(formmain.ToolBarButtonOptionen)})
        Return Application.OpenForms.OfType(Of FrmOptionen).Last()
    End Function

    ''' <summary>
    ''' Runs aktion and then sets every holiday switch back to what it was, so the program's
    ''' defaults stay for the other tests (they would also go into config.xml at the end).
    ''' </summary>
    Private Shared Sub MitFeiertagenZurück(ByVal aktion As Action)
        Dim schalter = GetType(ClassKalender).GetProperties(BindingFlags.Public Or BindingFlags.Static).Where(Function(p) p.Name.StartsWith("feiertag") And p.GetIndexParameters().Length = 0).ToArray()
        Dim vorher = schalter.Select(Function(p) p.GetValue(Nothing)).ToArray()
        Try
            aktion()
        Finally
            For i = 0 To schalter.Length - 1
                schalter(i).SetValue(Nothing, vorher(i))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub AbgeschalteterFeiertagVerschwindetVomBlatt()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf AbgeschalteterFeiertagVerschwindetVomBlattImProgramm)
    End Sub

    Private Shared Sub AbgeschalteterFeiertagVerschwindetVomBlattImProgramm()
        MitFeiertagenZurück(
            Sub()
                ' April 2025 as in KalenderTests: Good Friday (18th) has the holiday fill.
                KalenderTests.Neu(ClassKalender.MyKalendertyp.Monat, 2025, 4)
                Dim x = CInt(12 * anzeige.x_mm)
                Assert.Equal(Color.LightGray.ToArgb, KalenderTests.Gezeichnet().GetPixel(x, KalenderTests.Zeile(18)).ToArgb)
                ' Good Friday off, an own holiday on the 17th.
                Dim fenster = Optionen()
                fenster.CheckBoxKarfreitag.Checked = False
                fenster.CheckBoxOwn1.Checked = True
                fenster.TextBoxOwn1.Text = "Betriebsausflug"
                fenster.DateTimePicker1.Value = New Date(2025, 4, 17)
                fenster.ButtonOk.PerformClick()
                Dim blatt = KalenderTests.Gezeichnet()
                Assert.Equal(Color.White.ToArgb, blatt.GetPixel(x, KalenderTests.Zeile(18)).ToArgb)
                Assert.Equal("", ClassKalender.feiertag(4, 18))
                Assert.Equal(Color.LightGray.ToArgb, blatt.GetPixel(x, KalenderTests.Zeile(17)).ToArgb)
                Assert.Equal("Betriebsausflug", ClassKalender.feiertag(4, 17))
            End Sub)
    End Sub

    <Fact>
    Public Sub LandesvorgabeSetztDieFeiertage()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf LandesvorgabeSetztDieFeiertageImProgramm)
    End Sub

    Private Shared Sub LandesvorgabeSetztDieFeiertageImProgramm()
        MitFeiertagenZurück(
            Sub()
                ClassKalender.feiertagOwn1 = True
                ' Austria: the common days, its own ones, none of the German Protestant ones; own
                ' holidays stay as they are.
                Dim fenster = Optionen()
                fenster.TabControl1.SelectedIndex = 2
                fenster.ComboBoxLand.SelectedIndex = 2
                fenster.ButtonOk.PerformClick()
                Assert.True(ClassKalender.feiertagHeiligeDreiKönige)
                Assert.True(ClassKalender.feiertagMariaHimmelfahrt)
                Assert.True(ClassKalender.feiertagFronleichnam)
                Assert.True(ClassKalender.feiertagWeihnachtsfeiertag1)
                Assert.False(ClassKalender.feiertagReformationstag)
                Assert.False(ClassKalender.feiertagBußUndBettag)
                Assert.False(ClassKalender.feiertagRosenmontag)
                Assert.True(ClassKalender.feiertagOwn1)
                ' Germany clears what Austria set.
                fenster = Optionen()
                fenster.ComboBoxLand.SelectedIndex = 1
                fenster.ButtonOk.PerformClick()
                Assert.False(ClassKalender.feiertagHeiligeDreiKönige)
                Assert.True(ClassKalender.feiertagReformationstag)
            End Sub)
    End Sub

    Private Shared fensterÜberschrift As FrmOptionen

    <Fact>
    Public Sub SpaltenüberschriftUmbenennenNichtDoppelt()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf SpaltenüberschriftUmbenennenNichtDoppeltImProgramm)
    End Sub

    ''' <summary>
    ''' Picks the column, types the name and leaves the box (Enter moves the focus to OK); a message
    ''' box that this raises is answered with OK.
    ''' </summary>
    Private Shared meldungen As Integer

    Private Shared Sub Umbenennen(ByVal fenster As FrmOptionen, ByVal spalte As Integer, ByVal name As String)
        fenster.ListBoxCaption.SelectedIndex = spalte
        fenster.TextBoxCaption.Text = name
        Dim antwort As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler antwort.Tick, Sub()
                                     For Each meldung In Application.OpenForms.OfType(Of FrmMsg).ToArray()
                                         meldung.ButtonOk.PerformClick()
                                         meldungen += 1
                                     Next
                                 End Sub
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fenster.TextBoxCaption, {EventArgs.Empty})
        antwort.Dispose()
    End Sub

    Private Shared Sub SpaltenüberschriftUmbenennenNichtDoppeltImProgramm()
        Dim fenster = Optionen()
        fenster.TabControl1.SelectedIndex = 1
        Dim vorher = prg.dataset.Tables(0).Columns(2).ColumnName
        meldungen = 0
        Umbenennen(fenster, 2, "Firma")
        Assert.Equal("Firma", prg.dataset.Tables(0).Columns(2).ColumnName)
        Assert.Equal("Firma", fenster.ListBoxCaption.Items(2))
        ' A name that another column has already is refused with a message, the box emptied.
        Umbenennen(fenster, 3, "Firma")
        Assert.Equal(1, meldungen)
        Assert.NotEqual("Firma", prg.dataset.Tables(0).Columns(3).ColumnName)
        Assert.Equal("", fenster.TextBoxCaption.Text)
        Umbenennen(fenster, 2, vorher)
        fenster.ButtonOk.PerformClick()
    End Sub

    <Fact>
    Public Sub SpracheGiltAbDemNächstenStart()
        Programm.Variante("SF-Kalender").Ausführen(AddressOf EnglischWählen)
        ' Closing the program writes config.xml; the next start reads it.
        Programm.Variante("SF-Etikett")
        Dim config = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "SF Software", "SF-Kalender", "config.xml")
        Assert.Contains("<sprachkultur>en</sprachkultur>", File.ReadAllText(config))
        Programm.Variante("SF-Kalender").Ausführen(AddressOf EnglischGiltUndZurück)
    End Sub

    Private Shared Sub EnglischWählen()
        Dim fenster = Optionen()
        fenster.ComboBoxSprache.SelectedIndex = 2
        fenster.ButtonOk.PerformClick()
        ' Nothing changes before the next start.
        Assert.True(sf.deutsch)
        Assert.False(sf.englisch)
    End Sub

    Private Shared Sub EnglischGiltUndZurück()
        Assert.Equal("en", prg.sprachKultur)
        Assert.False(sf.deutsch)
        Assert.True(sf.englisch)
        ' Back to the system language for the other tests.
        Dim fenster = Optionen()
        fenster.ComboBoxSprache.SelectedIndex = 0
        fenster.ButtonOk.PerformClick()
        Assert.Equal("", prg.sprachKultur)
    End Sub
End Class
