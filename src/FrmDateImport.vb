''' <summary>
''' Reads records from file number 1, which must already be open, and appends them as new rows to
''' the first table of prg.dataset. Load collects one tab-joined string per record in list and lists
''' the table's columns after a no-import entry. It also fills bind with a default mapping from each
''' field position to a table column, where 0 means the field is skipped. Selecting a field in
''' ListBoxImport shows its column, and a click in ListBoxDatabase rebinds it. ButtonOk_Click then
''' consumes list from the front, building one row per record.
''' </summary>
Public Class FrmDateImport
    ''' <summary>
    ''' The index is a field position in a record and the value an index into ListBoxDatabase, which
    ''' equals the table column index; 0 selects no import. Entries that are never set stay 0, so
    ''' fields past the first record's field count are skipped.
    ''' </summary>
    Private bind(1000) As Integer
    Private s As String
    Private i As Integer
    Private strings() As String
    ''' <summary>
    ''' Holds one string per record with its fields joined by tabs; records from .SF files also end
    ''' with a trailing tab.
    ''' </summary>
    Private list As New ArrayList

    Private Sub FrmDateImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim j, k As Integer
        Dim f As System.IO.FileInfo
        Dim Extension As String
        Dim temp As String
        ListBoxDatabase.Items.Add(sprache.GetString("Kein Import"))

        ' Starts at 1 so that ListBoxDatabase index j equals column index j, leaving index 0 for
        ' the no-import entry; column 0 is never offered.
        For j = 1 To prg.dataset.Tables(0).Columns.Count - 1
            ListBoxDatabase.Items.Add(prg.dataset.Tables(0).Columns(j).ColumnName)
        Next

        Label1.Visible = True
        ' Lets the label paint before the read blocks the UI thread.
        Application.DoEvents()
        Cursor.Current = Cursors.WaitCursor
        f = New System.IO.FileInfo(prg.importFile)
        Extension = UCase(f.Extension)
        Select Case Extension
            Case ".TXT"
                ' A text file record is one whole line, expected to hold tab-separated fields. Any
                ' extension not handled here leaves list empty.
                Do While Not EOF(1)
                    s = LineInput(1)
                    list.Add(s)
                Loop
            Case ".SFE", ".SFV", ".SFB"
                Try
                    Input(1, s)
                    ' Files starting with this header use the older layout; anything else is
                    ' scanned for the Adressendatenbank marker instead.
                    If s = "SF Datenfile" Then
                        Input(1, s)
                        Input(1, s)
                        ' The third field holds the format version, which decides below how many
                        ' fields are skipped and how many lines make one record.
                        Dim version As Object = CInt(s)
                        Do While s <> "Linie"
                            Input(1, s)
                        Loop
                        ' This is the count of Linie entries, each 17 fields long and skipped.
                        Input(1, i)
                        If i > 0 Then
                            For j = 1 To i
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                                Input(1, s)
                            Next
                        End If
                        ' One field and then a counted list of fields are read, and all are
                        ' skipped.
                        Input(1, s)
                        Input(1, i)
                        For j = 1 To i
                            Input(1, s)
                        Next
                        ' Versions above 700 carry 27 more header fields.
                        If version > 700 Then
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                            Input(1, s)
                        End If
                        ' This is the record count; above version 799 each record spans 30 lines,
                        ' otherwise 20, and each line is read whole as one field.
                        Input(1, i)
                        For j = 1 To i
                            If version > 799 Then
                                temp = ""
                                For k = 1 To 30
                                    s = LineInput(1)
                                    temp += s
                                    temp += vbTab
                                Next
                                list.Add(temp)
                            Else
                                temp = ""
                                For k = 1 To 20
                                    s = LineInput(1)
                                    temp += s
                                    temp += vbTab
                                Next
                                list.Add(temp)
                            End If
                        Next
                    Else
                        ' A document of this version (ClassDaten.speichern): after
                        ' "Adressendatenbank" come the column count, the row count and the cells
                        ' row by row, Id first, each record ending with a tab like those above.
                        Do While s <> "Adressendatenbank"
                            Input(1, s)
                        Loop
                        Dim spalten As Integer
                        Input(1, spalten)
                        Input(1, i)
                        For j = 1 To i
                            temp = ""
                            For k = 1 To spalten
                                Input(1, s)
                                temp += sf.stringSave(s) & vbTab
                            Next
                            list.Add(temp)
                        Next
                    End If
                Catch ex As Exception
                    ' Records read before the failure stay in list and can still be imported.
                    sf.MSG(sprache.GetString("Fehlermeldung"), ex.Message, ClassSFTool.MyMessageBox.Ok)
                End Try
        End Select

        ListBoxImport.Enabled = True
        ListBoxDatabase.Enabled = True
        If list.Count > 0 Then
            s = CStr(list(0))
            ' The first record's fields label the file columns; a trailing tab adds one empty
            ' entry at the end, so 20 fields give 21 entries.
            strings = s.Split(vbTab)
            Dim i9 As Integer
            For i9 = 0 To strings.GetUpperBound(0)
                ListBoxImport.Items.Add(strings(i9))
                ' By default file column n goes to table column n; a text file has no Id column, so
                ' its column n goes to table column n + 1. Columns beyond the table are not imported.
                bind(i9) = If(Extension = ".TXT", i9 + 1, i9)
                ' With a table of 5 columns ListBoxDatabase has 5 items, so text-file fields 0 to
                ' 3 go to columns 1 to 4 and fields 4 and up get 0.
                If bind(i9) >= ListBoxDatabase.Items.Count Then bind(i9) = 0
            Next
            If ListBoxImport.Items.Count > 0 Then
                ' Raises ListBoxImport_SelectedIndexChanged, which shows field 0's mapping.
                ListBoxImport.SelectedIndex = 0
            End If
        End If
        ButtonOk.Enabled = True
        Cursor.Current = Cursors.Default
        Label1.Visible = False
    End Sub

    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
        ' Leaves the table unchanged; the records read in Load are discarded with the form.
        Me.Close()
    End Sub

    Private Sub ListBoxImport_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxImport.SelectedIndexChanged
        ' Shows the column the selected field is bound to, with index 0 being the no-import entry.
        ListBoxDatabase.SelectedIndex = bind(ListBoxImport.SelectedIndex)
    End Sub

    Private Sub ListBoxDatabase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxDatabase.SelectedIndexChanged
    End Sub

    Private Sub ListBoxDatabase_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBoxDatabase.MouseUp
        ' MouseUp is used because the programmatic selection set in
        ' ListBoxImport_SelectedIndexChanged does not raise it, so only user clicks change the
        ' mapping.
        ' Without a file column to map (no records read) there is nothing to bind.
        If ListBoxImport.SelectedIndex >= 0 Then bind(ListBoxImport.SelectedIndex) = ListBoxDatabase.SelectedIndex
        ButtonOk.Enabled = True
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        If list.Count > 0 Then
            Cursor.Current = Cursors.WaitCursor
            Label1.Visible = True
            Application.DoEvents()
            Cursor.Current = Cursors.WaitCursor
            ' When checked, the first record is treated as a caption line and not imported.
            If CheckBoxCaption.Checked Then
                list.RemoveAt(0)
            End If
            While list.Count > 0
                s = CStr(list(0))
                strings = s.Split(vbTab)
                Dim i9 As Integer
                Dim row As DataRow
                row = prg.dataset.Tables(0).NewRow
                For i9 = 0 To strings.GetUpperBound(0)
                    ' Fields bound to 0 are left unset in the new row.
                    If bind(i9) > 0 Then
                        row(bind(i9)) = strings(i9)
                    End If
                Next
                prg.dataset.Tables(0).Rows.Add(row)
                ' Shows how many records remain, counting the current one.
                Label1.Text = CStr(list.Count)
                Application.DoEvents()
                ' Records are consumed, so after this loop list is empty and a further import has
                ' nothing to add.
                list.RemoveAt(0)
            End While
        End If
        ' The form closes even when no records were read.
        Me.Close()
    End Sub
End Class
