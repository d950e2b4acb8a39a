' A dialog that renders a range of pages to temporary JPEG files at a chosen resolution and mails
' them as attachments, either through Outlook or through an SMTP server. Every settings field
' writes back into prg as soon as it changes, and Load fills the fields from prg, so values
' persist between openings. Sending deletes the temporary images afterwards and closes the form.
Option Explicit On 

Public Class FrmMailversand
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
        Close()
    End Sub

    Private Sub ButtonVersenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVersenden.Click
        ' Comparing with "" is true for any non-empty text. With the Outlook flag set, the server
        ' may stay empty.
        If TextBoxServer.Text > "" Or prg.MailOutlook Then
            Try
                Cursor.Current = Cursors.WaitCursor

                ' If the address has no "@" or the sender is empty, nothing is sent and no message
                ' appears; only the cursor is reset at the end.
                If InStr(TextBoxMailadresse.Text, "@") > 0 And TextBoxVon.Text > "" Then
                    Cursor.Current = Cursors.WaitCursor

                    ' The array is declared with upper bound anzLoops, so it has anzLoops+1 slots.
                    ' Pages fill slots 1 to anzLoops and slot 0 stays unset. For pages 2 to 4:
                    ' anzLoops is 3, the slots are 0..3, and pages 2, 3 and 4 go to slots 1, 2 and
                    ' 3.
                    Dim anzLoops As Int32 = NumericUpDownSideTo.Value - NumericUpDownSideFrom.Value + 1
                    Dim Attachment((anzLoops)) As String

                    Dim tmpFile As String
                    Dim img As Bitmap
                    Dim g As Graphics
                    Dim index As Int32
                    For index = NumericUpDownSideFrom.Value To NumericUpDownSideTo.Value
                        ' Any old file with this name is deleted first, so each page is saved to a
                        ' fresh file.
                        tmpFile = IO.Path.Combine(sf.PfadTemp, "TmpSF" & index & ".jpg")
                        If System.IO.File.Exists(tmpFile) Then
                            System.IO.File.Delete(tmpFile)
                        End If

                        ' The two 96 factors cancel, so each side is the MMinZoll value times
                        ' DpiMail. For example, a value of 8 at 150 DPI gives 1200 pixels.
                        img = New Bitmap(CInt(sf.MMinZoll(seite(index).breite) * 96 * (prg.DpiMail / 96)), CInt(sf.MMinZoll(seite(index).höhe) * 96 * (prg.DpiMail / 96)), System.Drawing.Imaging.PixelFormat.Format24bppRgb)
                        g = Graphics.FromImage(img)
                        g.Clear(Color.White)
                        g.PageUnit = GraphicsUnit.Millimeter
                        g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
                        g.SmoothingMode = Drawing.Drawing2D.SmoothingMode.HighQuality

                        ' This uses the same DpiMail/96 factor as the bitmap size, so drawing in
                        ' millimetres fills the enlarged bitmap.
                        g.ScaleTransform(prg.DpiMail / 96, prg.DpiMail / 96)

                        ' The flag is raised only for this paint call and cleared right after it.
                        prg.drucken = True
                        seite(index).paint(g)
                        prg.drucken = False

                        img.Save(tmpFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                        g.Dispose()
                        img.Dispose()

                        ' Subtracting the start page and adding 1 maps the first page to slot 1.
                        Attachment(index - CInt(NumericUpDownSideFrom.Value) + 1) = tmpFile
                    Next

                    If prg.MailOutlook Then
                        Call ClassSFTool.MailSendenOutlook(TextBoxVon.Text, TextBoxMailadresse.Text, TextBoxBetreff.Text, TextBoxText.Text, Attachment)
                    Else
                        Call ClassSFTool.MailSenden(TextBoxVon.Text, TextBoxMailadresse.Text, TextBoxBetreff.Text, TextBoxText.Text, Attachment, TextBoxServer.Text, TextBoxBenutzer.Text, TextBoxPasswort.Text)
                    End If

                    Cursor.Current = Cursors.Default
                    ' The loop starts at 0. File.Exists returns False for the unset slot, so that
                    ' slot is skipped.
                    For i As Int32 = 0 To Attachment.GetUpperBound(0)
                        If System.IO.File.Exists(Attachment(i)) Then
                            System.IO.File.Delete(Attachment(i))
                        End If
                    Next
                    Close()
                End If
            Catch ex As Exception
                sf.MSG(sprache.GetString("Fehlermeldung"), "001 " + "Fehler beim Versenden der Mail: " + ex.Message, ClassSFTool.MyMessageBox.Ok)
                sf.fehlerLog("Mail 001 " + ex.Message)
            End Try
        Else
            sf.MSG(sprache.GetString("Hinweise"), sprache.GetString("Bitte tragen Sie die Daten des SMTP-Servers (z.B. smtp.web.de) ein..."), ClassSFTool.MyMessageBox.Ok)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub FrmMailversand_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxBenutzer.Text = prg.MailBenutzer
        TextBoxMailadresse.Text = prg.MailAdresse
        TextBoxPasswort.Text = prg.MailPasswort
        TextBoxServer.Text = prg.MailServer
        TextBoxVon.Text = prg.MailVon

        If prg.MailOutlook Then
            CheckBoxOutlook.Checked = True
            TextBoxPasswort.Enabled = False
            TextBoxServer.Enabled = False
            TextBoxBenutzer.Enabled = False
        End If
        ' The resolution is clamped to at least 10 before it is shown in the control.
        prg.DpiMail = Math.Max(10, prg.DpiMail)
        NumericUpDownDPI.Value = prg.DpiMail
        NumericUpDownSideTo.Value = dokument(1).seiteAnzahl
    End Sub

    Private Sub TextBoxMailadresse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMailadresse.TextChanged
        prg.MailAdresse = TextBoxMailadresse.Text
    End Sub

    Private Sub TextBoxServer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxServer.TextChanged
        prg.MailServer = TextBoxServer.Text
    End Sub

    Private Sub TextBoxBenutzer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBenutzer.TextChanged
        prg.MailBenutzer = TextBoxBenutzer.Text
    End Sub

    Private Sub TextBoxPasswort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPasswort.TextChanged
        prg.MailPasswort = TextBoxPasswort.Text
    End Sub

    Private Sub TextBoxVon_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVon.TextChanged
        prg.MailVon = TextBoxVon.Text
    End Sub

    ''' <summary>
    ''' This also runs when Load sets Checked. It stores the same value again and keeps the server
    ''' fields disabled.
    ''' </summary>
    Private Sub CheckBoxOutlook_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOutlook.CheckedChanged
        prg.MailOutlook = CheckBoxOutlook.Checked
        If prg.MailOutlook Then
            TextBoxPasswort.Enabled = False
            TextBoxServer.Enabled = False
            TextBoxBenutzer.Enabled = False
        Else
            TextBoxPasswort.Enabled = True
            TextBoxServer.Enabled = True
            TextBoxBenutzer.Enabled = True
        End If
    End Sub

    Private Sub NumericUpDownDPI_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownDPI.ValueChanged
        ' Only a value the user enters while the control has focus is stored. The value set in
        ' Load is not written back here.
        If NumericUpDownDPI.Focused Then
            prg.DpiMail = NumericUpDownDPI.Value
        End If
    End Sub

    ''' <summary>
    ''' This stores the final value when the user leaves the control, even if it changed without
    ''' focus.
    ''' </summary>
    Private Sub NumericUpDownDPI_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownDPI.LostFocus
        prg.DpiMail = NumericUpDownDPI.Value
    End Sub

End Class
