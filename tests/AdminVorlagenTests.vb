Imports System.IO
Imports System.Reflection

''' <summary>
''' Shift+F12 then Shift+F11 shows the hidden admin menu; it saves the selected frame as a
''' template into Vorlagen.dat beside the program, and the next start offers it in its gallery.
''' </summary>
Public Class AdminVorlagenTests
    Private Shared Sub Taste(ByVal taste As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(formmain, New Object() {New KeyEventArgs(taste)})
    End Sub

    <Fact>
    Public Sub SchriftvorlageKommtBeimNächstenStartInDieGalerie()
        Dim datei = Path.Combine(Path.GetDirectoryName(GetType(Programm).Assembly.Location), "Vorlagen.dat")
        Dim vorher = File.ReadAllBytes(datei)
        Try
            Programm.Variante("SF-Visitenkarte").Ausführen(AddressOf SchriftvorlageSpeichernImProgramm)
            ' SF-Karte starts anew and reads the file; its text gallery shows the new font.
            Programm.Variante("SF-Karte").Ausführen(AddressOf NeueSchriftvorlageImProgramm)
        Finally
            File.WriteAllBytes(datei, vorher)
        End Try
    End Sub

    Private Shared Sub SchriftvorlageSpeichernImProgramm()
        ' F11 alone does nothing; Shift+F12 and then Shift+F11 (Shift pressed anew) show the menu.
        prg.textEingabeAktiv = False
        formmain.MenuItemAdmin.Visible = False
        Taste(Keys.F11 Or Keys.Shift)
        Assert.False(formmain.MenuItemAdmin.Visible)
        Taste(Keys.ShiftKey Or Keys.Shift)
        Taste(Keys.F12 Or Keys.Shift)
        Taste(Keys.ShiftKey Or Keys.Shift)
        Taste(Keys.F11 Or Keys.Shift)
        Assert.True(formmain.MenuItemAdmin.Visible)

        Dim assistent As New FrmNeueVisitenkarte
        assistent.Show()
        assistent.ButtonOk.PerformClick()
        Dim anzahl = prg.countFonts
        ' A shape is no font template.
        Dim form = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Form)
        rahmen(0).selektiere(form)
        formmain.MenuItemAdminFontSave.PerformClick()
        Assert.Equal(anzahl, prg.countFonts)
        ' A text frame is: its font is written after the templates already there.
        Dim text = seite(ClassSeite.index).addRahmen(ClassRahmen.MyRahmentyp.Schrift)
        schrift(schrift(0).getIndex(text)).fontName = "Liberation Mono"
        schrift(schrift(0).getIndex(text)).Underline = True
        rahmen(0).selektiere(text)
        formmain.MenuItemAdminFontSave.PerformClick()
        Assert.Equal(anzahl + 1, prg.countFonts)
        Dim inhalt = File.ReadAllText(Path.Combine(sf.PfadProgramm, "Vorlagen.dat"))
        Assert.Contains("""Liberation Mono""", inhalt)
        Assert.EndsWith("""Ende""" & vbCrLf, inhalt)
    End Sub

    Private Shared Sub NeueSchriftvorlageImProgramm()
        Dim neueste = prg.Font(prg.countFonts)
        Assert.Equal("Liberation Mono", neueste.fontName)
        Assert.True(neueste.Underline)
        Assert.Equal(prg.countFonts * 48 + 3, formmain.PictureBoxFont.Image.Height)

        ' On a new card the quick text makes the text frame; the last cell gives it that font and
        ' keeps the text.
        Dim assistent As New FrmNeueKarte
        assistent.Show()
        assistent.ButtonOk.PerformClick()
        formmain.TextBoxTextKey.Text = "Herzliche Grüße"
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(formmain.PictureBoxFont, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 24, prg.countFonts * 48 - 24, 0)})
        For i As Integer = 1 To ClassRahmen.count
            If rahmen(i).key = "Text" And rahmen(i).idSeite = ClassSeite.index Then
                Assert.Equal("Liberation Mono", schrift(schrift(0).getIndex(rahmen(i).id)).fontName)
                Assert.Equal("Herzliche Grüße", schrift(schrift(0).getIndex(rahmen(i).id)).text)
                Return
            End If
        Next
        Assert.True(False, "kein Textrahmen")
    End Sub
End Class
