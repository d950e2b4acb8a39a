' Shows the first table of the shared prg.dataset, an address table, in a grid bound through a
' DataView, and keeps prg.dataIndex on the selected record. Menu handlers load and save the whole
' dataset as XML, clear the table after confirmation, and open FrmOptionen. For import, the
' handler stores the chosen text file's path in prg.importFile and opens FrmDateImport. Errors in
' the file handlers are caught and passed to sf.MSG with the exception message, so the form stays
' open. Every close sets prg.änderungVorhanden to True, whether or not anything was edited.
Imports System.Data.OleDb
Imports System.IO.File
Imports System.IO
Imports ClassSFTool

''' <summary>
''' Management aller Eigenen Adressen
''' </summary>
Partial Public Class FrmDatabase
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The view is bound to table 0 on every load, so each opening of the form shows whatever the
    ''' dataset holds at that moment.
    ''' </summary>
    Private Sub FrmDatabase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' DataVIewSetting
        DataViewDatabase.Table = prg.dataset.Tables(0)
        DataGridDatabase.Update()
    End Sub

    Private Sub FrmDatabase_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        prg.änderungVorhanden = True
    End Sub

    Private Sub MenuItemLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemLoad.Click
        ' Name Format und Pfad definieren
        Try
            OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien
            OpenFileDialog1.Filter = "SF-DB Adr (*.DBAdr)|*.DBAdr"      'Anzeigefilter
            OpenFileDialog1.FilterIndex = 1
            OpenFileDialog1.RestoreDirectory = True
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.DefaultExt = "*.DBAdr"

            ' The file is read only if the dialog was confirmed and the chosen path still exists.
            If OpenFileDialog1.ShowDialog() = DialogResult.OK And File.Exists(OpenFileDialog1.FileName) Then
                ' The copy is taken before clearing, so a failed ReadXml can put the previous rows
                ' back instead of leaving a partly read or empty table.
                Dim sicherung As System.Data.DataTable = prg.dataset.Tables(0).Copy()
                Try
                    prg.dataset.Tables(0).Clear()
                    prg.dataset.ReadXml(OpenFileDialog1.FileName)
                Catch
                    prg.dataset.Tables(0).Clear()
                    prg.dataset.Tables(0).Merge(sicherung)
                    Throw
                End Try
            End If
        Catch ex As Exception
            sf.MSG(sprache.GetString("Fehlermeldung"), ex.Message, ClassSFTool.MyMessageBox.Ok)
        End Try
        ' Runs after every load attempt, including cancel and error, so the index returns to 0
        ' even when the table is unchanged.
        prg.dataIndex = 0
    End Sub

    Private Sub MenuItemSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSave.Click
        Try
            SaveFileDialog1.InitialDirectory = sf.PfadEigeneDateien
            SaveFileDialog1.Filter = "SF-DB Adr (*.DBAdr)|*.DBAdr"      'Anzeigefilter
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.RestoreDirectory = True
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.DefaultExt = "*.DBAdr"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ' Writes the whole dataset, not only table 0, to the chosen file, replacing an
                ' existing file of that name.
                prg.dataset.WriteXml(SaveFileDialog1.FileName)
            End If
        Catch ex As Exception
            sf.MSG(sprache.GetString("Fehlermeldung"), ex.Message, ClassSFTool.MyMessageBox.Ok)
        End Try
    End Sub

    Private Sub MenuItemImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemImport.Click
        Try
            OpenFileDialog1.InitialDirectory = sf.PfadEigeneDateien
            OpenFileDialog1.Filter = "Textfile (TAB-Trennung) (*.txt)|*.txt|Etikett (*.sfe)|*.sfe|Visitenkarte (*.sfv)|*.sfv"      'Anzeigefilter
            OpenFileDialog1.FilterIndex = 1
            OpenFileDialog1.RestoreDirectory = True
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.DefaultExt = "*.txt|*.sfe|*.sfv|*.sfb"

            If OpenFileDialog1.ShowDialog() = DialogResult.OK And File.Exists(OpenFileDialog1.FileName) Then
                ' File number 1 stays open for input while the import form runs, and the Finally
                ' closes it even if that form throws, so the number is free for the next import.
                FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
                Try
                    ' The import form receives the path only through prg.importFile, so it must be
                    ' set before ShowDialog.
                    prg.importFile = OpenFileDialog1.FileName
                    Dim FrmImp As FrmDateImport = New FrmDateImport
                    FrmImp.ShowDialog()
                    FrmImp.Dispose()
                Finally
                    FileClose(1)
                End Try
            End If
        Catch ex As Exception
            sf.MSG(sprache.GetString("Fehlermeldung"), ex.Message, ClassSFTool.MyMessageBox.Ok)
        End Try
    End Sub

    Private Sub MenuItemExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExport.Click
        Try
            SaveFileDialog1.InitialDirectory = sf.PfadEigeneDateien
            SaveFileDialog1.Filter = "XML (*.xml)|*.xml"      'Anzeigefilter
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.RestoreDirectory = True
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.DefaultExt = "*.xml"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ' Makes the same WriteXml call as Save; only the dialog filter and default
                ' extension differ.
                prg.dataset.WriteXml(SaveFileDialog1.FileName)
            End If
        Catch ex As Exception
            sf.MSG(sprache.GetString("Fehlermeldung"), ex.Message, ClassSFTool.MyMessageBox.Ok)
        End Try
    End Sub

    Private Sub MenuItemClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemClear.Click
        Dim temp As String

        temp = sf.MSG("", sprache.GetString("Datenbank löschen?"), ClassSFTool.MyMessageBox.Frage)
        ' Clears only when sf.MSG returns exactly "ja"; any other answer leaves the rows
        ' untouched.
        If temp = "ja" Then
            prg.dataset.Tables(0).Clear()
        End If
    End Sub

    Private Sub MenuItemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExit.Click
        Close()
    End Sub

    ''' <summary>
    ''' For example, with three records sorted by name, grid row 0 may hold table row 2, and IndexOf
    ''' through the view's Row maps it back to 2.
    ''' </summary>
    Private Sub DataGridDatabase_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridDatabase.CurrentCellChanged
        ' The row number is the position in the grid's view (sorted, or the new-row line after the
        ' last record); dataIndex is the record's row in the table, so the new-row line keeps it.
        If DataGridDatabase.CurrentCell.RowNumber < prg.dataset.Tables(0).Rows.Count Then prg.dataIndex = prg.dataset.Tables(0).Rows.IndexOf(DataViewDatabase(DataGridDatabase.CurrentCell.RowNumber).Row)
    End Sub

    Private Sub MenuItemDataCaptionEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDataCaptionEdit.Click
        ' ShowDialog does not dispose a form when it closes, so the options form is disposed
        ' explicitly afterwards.
        Dim FrmOpt As FrmOptionen = New FrmOptionen()
        FrmOpt.ShowDialog()
        FrmOpt.Dispose()
    End Sub
End Class
