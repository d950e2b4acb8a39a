''' <summary>
''' Activation dialog that takes a number, a key and a registration text, checks them, and on
''' success switches the program to full version. Button1_Click splits the key: its first two
''' characters must match the program's major version, and its last 16 go to sf.Lizenz with the
''' number and registration. If the license is accepted, the entries are saved to sf.ein in the
''' program folder, prg and sf are updated, and the order and activate menu items in the main form
''' are hidden. Key handlers limit what can be typed and move focus from box to box once each field
''' reaches its length.
''' </summary>
Public Class FrmFreischalten

    Private Sub FrmFreischalten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the part before the first dot is shown, so a version of "3.12" displays as "3".
        Label1.Text = sprache.GetString(sf.ProgrammName) & "  " & Strings.Left(sf.ProgrammVersion, InStr(sf.ProgrammVersion, ".") - 1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim num, key, reg, akt As String

        num = TextBox1.Text
        key = TextBox2.Text
        ' For an 18-character entry such as "03" plus 16 characters, akt is "03" and key is the
        ' remaining 16.
        akt = Strings.Left(key, 2)
        key = Strings.Right(key, 16)
        reg = TextBox3.Text
        Try
            ' Val returns 0 when the text starts with a non-digit or is all zeros, so such numbers
            ' are rejected.
            If Len(num) < 7 Or Val(num) = 0 Then
                sf.MSG(sprache.GetString("Hinweis"), sprache.GetString("Die Eingabe der Nummer ist zu kurz!"), ClassSFTool.MyMessageBox.Ok)
                Exit Sub
            End If
            If Len(key) < 16 Then
                sf.MSG(sprache.GetString("Hinweis"), sprache.GetString("Die Eingabe des Keys ist zu kurz!"), ClassSFTool.MyMessageBox.Ok)
                Exit Sub
            End If
            ' A non-numeric prefix makes CInt throw, which the Catch reports. "03" matches version
            ' "3.x".
            If CInt(akt) <> Strings.Left(sf.ProgrammVersion, InStr(sf.ProgrammVersion, ".") - 1) Then
                sf.MSG(sprache.GetString("Hinweis"), sprache.GetString("Falsche Version") & " " & Str(CInt(akt)), ClassSFTool.MyMessageBox.Ok)
                Exit Sub
            End If

            If sf.Lizenz(num, key, reg) Then
                ' Line order in the file: name, version, number, key, registration, computer name,
                ' four placeholders, date.
                FileOpen(1, sf.PfadProgramm & "\sf.ein", OpenMode.Output)
                WriteLine(1, sf.ProgrammName)
                WriteLine(1, sf.ProgrammVersion)
                WriteLine(1, num)
                WriteLine(1, key)
                WriteLine(1, reg)
                WriteLine(1, System.Windows.Forms.SystemInformation.ComputerName)
                WriteLine(1, "reserve")
                WriteLine(1, "reserve")
                WriteLine(1, "reserve")
                WriteLine(1, "reserve")
                WriteLine(1, Today)
                FileClose(1)
                ' In-memory state changes only after the file has been written and closed.
                prg.rechnungsnummer = num
                prg.userRegistrierung = reg
                sf.vollversion = True
                sf.MSG(sprache.GetString("Hinweis"), sprache.GetString("Freischalten ok"), ClassSFTool.MyMessageBox.Ok)
                formmain.MenuItemBestellen.Visible = False
                formmain.MenuItemFreischalten.Visible = False
                Me.Close()
            Else
                sf.MSG(sprache.GetString("Hinweis"), sprache.GetString("Überprüfen Sie die Eingaben!"), ClassSFTool.MyMessageBox.Ok)
            End If
        Catch ex As Exception
            sf.MSG("Fehler", ex.Message, ClassSFTool.MyMessageBox.Ok)
        End Try
    End Sub

    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Jumps to the key box at 7 digits, the minimum length checked on submit.
        If Len(TextBox1.Text) = 7 Then TextBox2.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        sf.MSG(sprache.GetString("Hinweis"), sprache.GetString("Wenn der Freischaltecode nicht funktioniert..."), ClassSFTool.MyMessageBox.Ok)
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Control characters such as Backspace stay allowed alongside digits.
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim lenkey As Integer
        Dim i As Integer
        lenkey = Len(TextBox2.Text)
        For i = 1 To lenkey
            ' Letters are uppercased in place. The caret is then moved back to the end, because
            ' rewriting Text resets it.
            If Char.IsLower(Mid(TextBox2.Text, i, 1)) Then
                Mid(TextBox2.Text, i, 1) = UCase(Mid(TextBox2.Text, i, 1))
            End If
        Next
        TextBox2.SelectionStart = Len(TextBox2.Text)
        ' 18 is the 2 version characters plus the 16 key characters.
        If Len(TextBox2.Text) = 18 Then TextBox3.Focus()
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If Char.IsNumber(e.KeyChar) Or Char.IsLetter(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
