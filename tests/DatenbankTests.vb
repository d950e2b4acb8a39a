Imports System.IO
Imports System.Xml.Linq

''' <summary>
''' The address database dialog FrmDatabase on prg.dataset's table "Adressen", whose records
''' the card's data frames and the left panel show: typed into the grid, saved as .DBAdr, cleared,
''' loaded, exported as XML, imported from text files and documents through FrmDateImport. The
''' file dialogs are answered as a user does (name typed, Open/Save clicked).
''' </summary>
Public Class DatenbankTests
    Private Shared db As FrmDatabase
    Private Shared ordner As String
    Private Shared datei As String
    Private Shared vorher As String()

    ''' <summary>
    ''' The running SF-Visitenkarte with a new document through the wizard's OK (one empty record)
    ''' and the database dialog opened over it from the main menu. What a failed test left open is
    ''' closed first.
    ''' </summary>
    Private Shared Function NeuesDokument() As Programm
        Dim p = Programm.Variante("SF-Visitenkarte")
        p.Ausführen(AddressOf DialogeSchließen)
        Danach(p, AddressOf DokumentAnlegen)
        Menü(p, AddressOf DatenbankKlicken, "FrmDatabase", AddressOf DialogMerken)
        Return p
    End Function

    Private Shared Sub DialogeSchließen()
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).Reverse().ToArray()
            f.Close()
        Next
        db = Nothing
    End Sub

    Private Shared Sub DokumentAnlegen()
        Dim neu As New FrmNeueVisitenkarte
        neu.Show()
        neu.ButtonOk.PerformClick()
        neu.Close()
        ordner = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "DatenbankTests")
        If Directory.Exists(ordner) Then Directory.Delete(ordner, True)
        Directory.CreateDirectory(ordner)
    End Sub

    Private Shared Sub DatenbankKlicken()
        formmain.MenuItemDatabaseEdit.PerformClick()
    End Sub

    Private Shared Sub DialogMerken()
        db = CType(Application.OpenForms.Cast(Of Form).Last(Function(f) TypeOf f Is FrmDatabase), FrmDatabase)
    End Sub

    Private Shared Sub DialogSchließen()
        db.Close()
        db = Nothing
    End Sub

    ''' <summary>
    ''' Types into a grid cell as the keyboard does: the cell becomes current, its edit box gets
    ''' the characters. A row number one past the last record is the grid's new-row line.
    ''' </summary>
    Private Shared Sub Tippen(ByVal zeile As Integer, ByVal spalte As Integer, ByVal text As String)
        db.DataGridDatabase.CurrentCell = New DataGridCell(zeile, spalte)
        Dim feld = db.DataGridDatabase.Controls.OfType(Of DataGridTextBox).First(Function(f) f.Visible)
        For Each c In text
            feld.WindowTarget.OnMessage(Message.Create(feld.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero))
        Next
    End Sub

    ''' <summary>
    ''' Two records typed into the grid; the second one in its new-row line, taken when the cursor
    ''' leaves it.
    ''' </summary>
    Private Shared Sub ZweiAdressenTippen()
        Tippen(0, 2, "Müller & Söhne")
        Tippen(0, 5, "Groß")
        Tippen(1, 2, "Bäckerei <Süß>")
        Tippen(1, 11, "Köln")
        Tippen(1, 32, "Zeile ""eins""")
        db.DataGridDatabase.CurrentCell = New DataGridCell(0, 1)
        vorher = Zeilen()
        Assert.Equal(2, vorher.Length)
    End Sub

    ''' <summary>
    ''' The records without their Id, one string per record.
    ''' </summary>
    Private Shared Function Zeilen() As String()
        Return prg.dataset.Tables(0).Rows.Cast(Of DataRow).Select(Function(z) String.Join("|", z.ItemArray.Skip(1))).ToArray()
    End Function

    ''' <summary>
    ''' Answers the open or save dialog shown by a menu item with the file name in datei.
    ''' </summary>
    Private Shared Sub DateiWählen()
        Dim d = Application.OpenForms.Cast(Of Form).Last(Function(f) f.GetType().Name = "DialogForm")
        d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = datei
        CType(d.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks a menu item of the dialog once the commands before it have ended, and answers the
    ''' dialog it opens.
    ''' </summary>
    Private Shared Sub Menü(ByVal p As Programm, ByVal klick As CrossAppDomainDelegate, ByVal dialog As String, ByVal antwort As CrossAppDomainDelegate)
        Danach(p, klick, False)
        p.Titel(dialog)
        p.Ausführen(antwort)
    End Sub

    ''' <summary>
    ''' Runs aktion once no dialog over the database dialog is open and none of its menu handlers
    ''' runs any more (an action posted at once may run inside the loop of a dialog that has just
    ''' closed, before the handler that showed it ends).
    ''' </summary>
    Private Shared Sub Danach(ByVal p As Programm, ByVal aktion As CrossAppDomainDelegate, Optional ByVal warten As Boolean = True)
        For i = 1 To 100
            Try
                p.Ausführen(AddressOf OhneDialog)
                Exit For
            Catch ex As Exception When ex.Message.Contains("Dialog offen")
                Threading.Thread.Sleep(100)
            End Try
        Next
        If warten Then p.Ausführen(aktion) Else p.Anstoßen(aktion)
    End Sub

    Private Shared Sub OhneDialog()
        Dim handlerLäuft = New StackTrace().GetFrames().Any(Function(f) f.GetMethod().DeclaringType Is GetType(FrmDatabase))
        If handlerLäuft Or Application.OpenForms.Cast(Of Form).Any(Function(f) f.Modal And f IsNot db) Then Throw New InvalidOperationException("Dialog offen")
    End Sub

    Private Shared Sub SpeichernKlicken()
        db.MenuItemSave.PerformClick()
    End Sub

    Private Shared Sub LeerenKlicken()
        db.MenuItemClear.PerformClick()
    End Sub

    Private Shared Sub LadenKlicken()
        db.MenuItemLoad.PerformClick()
    End Sub

    Private Shared Sub ExportKlicken()
        db.MenuItemExport.PerformClick()
    End Sub

    Private Shared Sub ImportKlicken()
        db.MenuItemImport.PerformClick()
    End Sub

    Private Shared Sub SpaltennamenKlicken()
        db.MenuItemDataCaptionEdit.PerformClick()
    End Sub

    Private Shared Sub JaKlicken()
        CType(Application.OpenForms.Cast(Of Form).Last(Function(f) TypeOf f Is FrmMsg), FrmMsg).ButtonJa.PerformClick()
    End Sub

    Private Shared Function ImportGeladen() As Boolean
        Dim f = Application.OpenForms.OfType(Of FrmDateImport).LastOrDefault()
        Return f IsNot Nothing AndAlso f.ButtonOk.Enabled
    End Function

    Private Shared Function Import() As FrmDateImport
        Return CType(Application.OpenForms.Cast(Of Form).Last(Function(f) TypeOf f Is FrmDateImport), FrmDateImport)
    End Function

    <Fact>
    Public Sub AdressenGespeichertGeleertUndGeladen()
        Dim p = NeuesDokument()
        p.Ausführen(AddressOf AdressenEingeben)
        Menü(p, AddressOf SpeichernKlicken, "DialogForm", AddressOf DateiWählen)
        Menü(p, AddressOf LeerenKlicken, "FrmMsg", AddressOf JaKlicken)
        Danach(p, AddressOf IstLeer)
        Menü(p, AddressOf LadenKlicken, "DialogForm", AddressOf DateiWählen)
        Danach(p, AddressOf SindGeladen)
        Danach(p, AddressOf FelderZeigenSie)
    End Sub

    Private Shared Sub AdressenEingeben()
        ZweiAdressenTippen()
        datei = Path.Combine(ordner, "Adressen.DBAdr")
    End Sub

    Private Shared Sub IstLeer()
        Assert.Empty(prg.dataset.Tables(0).Rows)
    End Sub

    Private Shared Sub SindGeladen()
        Assert.Equal(vorher, Zeilen())
        DialogSchließen()
    End Sub

    Private Shared Sub FelderZeigenSie()
        ' The left panel's fields show the loaded records.
        formmain.ButtonDataPos1.PerformClick()
        Assert.Equal("Müller & Söhne", formmain.TextBoxData2.Text)
        formmain.ButtonDataVor.PerformClick()
        Assert.Equal("Köln", formmain.TextBoxData11.Text)
    End Sub

    <Fact>
    Public Sub ExportIstXmlMitAllenAdressen()
        Dim p = NeuesDokument()
        p.Ausführen(AddressOf ExportVorbereiten)
        Menü(p, AddressOf ExportKlicken, "DialogForm", AddressOf DateiWählen)
        Danach(p, AddressOf ExportPrüfen)
    End Sub

    Private Shared Sub ExportVorbereiten()
        ZweiAdressenTippen()
        datei = Path.Combine(ordner, "Adressen.xml")
    End Sub

    Private Shared Sub ExportPrüfen()
        ' One element per record, one child per column, named after the column (spaces encoded).
        Dim adressen = XDocument.Load(datei).Root.Elements("Adressen").ToArray()
        Assert.Equal(2, adressen.Length)
        Dim spalten = prg.dataset.Tables(0).Columns.Cast(Of DataColumn).Select(Function(s) s.ColumnName).ToArray()
        Assert.Contains("Telefon geschäftlich", spalten)
        For Each a In adressen
            Assert.Equal(spalten, a.Elements().Select(Function(e) Xml.XmlConvert.DecodeName(e.Name.LocalName)).ToArray())
        Next
        Assert.Equal(vorher, adressen.Select(Function(a) String.Join("|", a.Elements().Skip(1).Select(Function(e) e.Value))).ToArray())
        DialogSchließen()
    End Sub

    ''' <summary>
    ''' Text files: a line is a record, tab-separated, commas are text. File column n goes to table
    ''' column n + 1 (the Id is not imported); columns beyond the table are dropped. A header line
    ''' names the columns to map and is not imported; the user maps a column by clicking a table
    ''' column, or "Kein Import".
    ''' </summary>
    <Fact>
    Public Sub TextdateiMitUndOhneKopfzeile()
        Dim p = NeuesDokument()
        p.Ausführen(AddressOf TextdateienSchreiben)
        Menü(p, AddressOf ImportKlicken, "DialogForm", AddressOf DateiWählen)
        p.Warten(AddressOf ImportGeladen)
        p.Ausführen(AddressOf LeereDateiZuordnen)
        Menü(p, AddressOf ImportKlicken, "DialogForm", AddressOf DateiWählen)
        p.Warten(AddressOf ImportGeladen)
        p.Ausführen(AddressOf OhneKopfzeileImportieren)
        Menü(p, AddressOf ImportKlicken, "DialogForm", AddressOf DateiWählen)
        p.Warten(AddressOf ImportGeladen)
        p.Ausführen(AddressOf MitKopfzeileImportieren)
        Danach(p, AddressOf MitKopfzeileImportiert)
    End Sub

    Private Shared Sub TextdateienSchreiben()
        ' Without header: a first line of 40 columns (more than the table has), then a short one.
        Dim lang = String.Join(vbTab, Enumerable.Range(1, 40).Select(Function(i) "k" & i))
        File.WriteAllText(Path.Combine(ordner, "ohne Kopf.txt"), lang & vbCrLf & "Kunde" & vbTab & "Meier, Schulz & Co" & vbTab & "Frau" & vbCrLf)
        File.WriteAllText(Path.Combine(ordner, "mit Kopf.txt"), "Name" & vbTab & "Stadt" & vbTab & "Notiz" & vbLf & "Weiß" & vbTab & "Görlitz" & vbTab & "x" & vbLf)
        File.WriteAllText(Path.Combine(ordner, "leer.txt"), "")
        datei = Path.Combine(ordner, "leer.txt")
    End Sub

    Private Shared Sub LeereDateiZuordnen()
        ' A file without records: a click into the table columns maps nothing.
        Dim f = Import()
        Assert.Empty(f.ListBoxImport.Items)
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.ListBoxDatabase, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        f.ButtonAbbruch.PerformClick()
        datei = Path.Combine(ordner, "ohne Kopf.txt")
    End Sub

    Private Shared Sub OhneKopfzeileImportieren()
        Dim f = Import()
        Assert.Equal(40, f.ListBoxImport.Items.Count)
        f.ListBoxImport.SelectedIndex = 0
        Assert.Equal("Kategorie", f.ListBoxDatabase.SelectedItem)
        f.ListBoxImport.SelectedIndex = 35
        Assert.Equal(0, f.ListBoxDatabase.SelectedIndex)
        f.ButtonOk.PerformClick()
        Dim z = prg.dataset.Tables(0).Rows
        Assert.Equal(3, z.Count)
        Assert.Equal("k1", z(1)("Kategorie"))
        Assert.Equal("k32", z(1)(32))
        Assert.Equal({"Kunde", "Meier, Schulz & Co", "Frau"}, {z(2)(1), z(2)(2), z(2)(3)})
        datei = Path.Combine(ordner, "mit Kopf.txt")
    End Sub

    Private Shared Sub MitKopfzeileImportieren()
        Dim f = Import()
        Assert.Equal({"Name", "Stadt", "Notiz"}, f.ListBoxImport.Items.Cast(Of String).ToArray())
        f.CheckBoxCaption.Checked = True
        Zuordnen(f, 0, "Nachname")
        Zuordnen(f, 1, "Ort")
        Zuordnen(f, 2, f.ListBoxDatabase.Items(0))
        f.ButtonOk.PerformClick()
    End Sub

    Private Shared Sub MitKopfzeileImportiert()
        Dim z = prg.dataset.Tables(0).Rows
        Assert.Equal(4, z.Count)
        Assert.Equal("Weiß||Görlitz", z(3)("Nachname") & "|" & z(3)("Kategorie") & "|" & z(3)("Ort"))
        Assert.DoesNotContain("x", z(3).ItemArray.Skip(1).Cast(Of String))
        DialogSchließen()
    End Sub

    ''' <summary>
    ''' Picks a file column, then clicks the table column it goes to.
    ''' </summary>
    Private Shared Sub Zuordnen(ByVal f As FrmDateImport, ByVal dateiSpalte As Integer, ByVal tabellenSpalte As String)
        f.ListBoxImport.SelectedIndex = dateiSpalte
        Dim liste = f.ListBoxDatabase
        liste.TopIndex = liste.Items.IndexOf(tabellenSpalte)
        Dim r = liste.GetItemRectangle(liste.TopIndex)
        Dim punkt = New IntPtr((r.Y + 2) << 16 Or (r.X + 2))
        liste.WindowTarget.OnMessage(Message.Create(liste.Handle, &H201, New IntPtr(1), punkt))
        liste.WindowTarget.OnMessage(Message.Create(liste.Handle, &H202, IntPtr.Zero, punkt))
        Assert.Equal(tabellenSpalte, f.ListBoxDatabase.SelectedItem)
    End Sub

    ''' <summary>
    ''' The records of a business card document (.sfv) saved by the program come into the
    ''' database: every column, the Id left to the table.
    ''' </summary>
    <Fact>
    Public Sub DatensätzeEinesDokumentsImportiert()
        Dim p = NeuesDokument()
        p.Ausführen(AddressOf DokumentSpeichern)
        Menü(p, AddressOf LeerenKlicken, "FrmMsg", AddressOf JaKlicken)
        Menü(p, AddressOf ImportKlicken, "DialogForm", AddressOf DateiWählen)
        p.Warten(AddressOf ImportGeladen)
        p.Ausführen(AddressOf DokumentImportieren)
        Danach(p, AddressOf DokumentImportiert)
    End Sub

    Private Shared Sub DokumentSpeichern()
        ' Saved the way File > Save saves a document.
        ZweiAdressenTippen()
        datei = Path.Combine(ordner, "Karten.sfv")
        daten.speichern(datei)
    End Sub

    Private Shared Sub DokumentImportieren()
        Dim f = Import()
        Assert.Equal(34, f.ListBoxImport.Items.Count)
        f.ListBoxImport.SelectedIndex = 0
        Assert.Equal(0, f.ListBoxDatabase.SelectedIndex)
        f.ButtonOk.PerformClick()
    End Sub

    Private Shared Sub DokumentImportiert()
        Assert.Equal(vorher, Zeilen())
        DialogSchließen()
    End Sub

    ''' <summary>
    ''' The record picked in the grid is the one the card's data frames show (prg.dataIndex, a row
    ''' of the table also when the grid is sorted; the new-row line picks none). A column caption
    ''' renamed through the dialog's own menu shows in the grid and the left panel.
    ''' </summary>
    <Fact>
    Public Sub GewählteZeileUndUmbenannteSpalten()
        Dim p = NeuesDokument()
        p.Ausführen(AddressOf ZeileWählen)
        Menü(p, AddressOf SpaltennamenKlicken, "FrmOptionen", AddressOf Umbenennen)
        Danach(p, AddressOf UmbenanntImRaster)
        Danach(p, AddressOf UmbenanntImFeld)
    End Sub

    Private Shared Sub ZeileWählen()
        ZweiAdressenTippen()
        ' Sorted by Firma (as a click on its header does), "Bäckerei" (table row 1) comes first.
        db.DataViewDatabase.Sort = "Firma"
        db.DataGridDatabase.CurrentCell = New DataGridCell(1, 2)
        Assert.Equal(0, prg.dataIndex)
        db.DataGridDatabase.CurrentCell = New DataGridCell(0, 2)
        Assert.Equal(1, prg.dataIndex)
        ' The new-row line is no record yet: the card keeps showing the last one picked.
        db.DataGridDatabase.CurrentCell = New DataGridCell(2, 2)
        Assert.Equal(1, prg.dataIndex)
        db.DataGridDatabase.CurrentCell = New DataGridCell(0, 2)
        db.DataViewDatabase.Sort = ""
    End Sub

    Private Shared Sub Umbenennen()
        Dim o = CType(Application.OpenForms.Cast(Of Form).Last(Function(f) TypeOf f Is FrmOptionen), FrmOptionen)
        o.TabControl1.SelectedTab = o.TabPageDatabase
        o.ListBoxCaption.SelectedIndex = 2
        o.TextBoxCaption.Focus()
        o.TextBoxCaption.Text = "Unternehmen"
        o.ButtonOk.Focus()
        o.ButtonOk.PerformClick()
    End Sub

    Private Shared Sub UmbenanntImRaster()
        ' The grid's columns are the view's properties; the next new document names them anew.
        Dim liste = CType(db.DataGridDatabase.BindingContext(db.DataViewDatabase), CurrencyManager)
        Assert.Equal("Unternehmen", liste.GetItemProperties()(2).Name)
        DialogSchließen()
    End Sub

    Private Shared Sub UmbenanntImFeld()
        Assert.Equal("Unternehmen", formmain.LabelData2.Text)
        formmain.ButtonDataPos1.PerformClick()
        Assert.Equal("Müller & Söhne", formmain.TextBoxData2.Text)
    End Sub
End Class
