Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' The pages of a new card sent by e-mail from FrmMailversand (menu E-Mail), through an SMTP
''' server and through the Outlook stand-in (stubs/Outlook), and what the dialog does when the
''' recipient or the server is missing or the server cannot be reached.
''' The SMTP server is Debian's aiosmtpd on 127.0.0.1:25: System.Web.Mail takes the server's name
''' from the dialog, and the program lets no other port be set.
''' </summary>
Public Class MailTests
    ' Texts of the message boxes shown, in the program's domain.
    Private Shared meldungen As New List(Of String)

    <Fact>
    Public Sub SeitenGehenPerSmtpMitAnhangAnDenServer()
        Dim p = NeueKarte()
        Dim empfangen As New Text.StringBuilder
        Dim server = SmtpServerStarten(empfangen)
        Try
            p.Anstoßen(AddressOf MailDialogÖffnen)
            p.Ausführen(AddressOf PerSmtpAbschicken)
            p.Ausführen(AddressOf MeldungSchließen)
            p.Warten(AddressOf DialogGeschlossen)
        Finally
            server.Kill()
            server.WaitForExit()
        End Try
        Dim mail = empfangen.ToString()
        p.Ausführen(AddressOf VersandGemeldetUndAnhängeGelöscht)
        Assert.Contains("From: <absender@example.org>", mail)
        Assert.Contains("To: <empfaenger@example.org>", mail)
        Assert.Contains("Subject: Unsere Karte", mail)
        Assert.Contains("Hallo Welt", mail)
        Assert.Contains("filename=""TmpSF2.jpg""", mail)
        ' The first page as the program drew it: Klappkarte A5 (297 x 210 mm) at 300 dpi.
        Dim anhang = mail.Substring(mail.IndexOf("filename=""TmpSF1.jpg"""))
        anhang = anhang.Substring(anhang.IndexOf(vbLf & vbLf) + 2)
        anhang = anhang.Substring(0, anhang.IndexOf("--"))
        Using bild = New Bitmap(New MemoryStream(Convert.FromBase64String(anhang)))
            Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, bild.RawFormat.Guid)
            Assert.Equal(New Size(3508, 2480), bild.Size)
        End Using
    End Sub

    <Fact>
    Public Sub SeitenGehenÜberOutlook()
        Dim ordner = Path.Combine(Path.GetTempPath(), "outlook-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ordner)
        Environment.SetEnvironmentVariable("OUTLOOK_STUB_ORDNER", ordner)
        Dim p = NeueKarte()
        p.Anstoßen(AddressOf MailDialogÖffnen)
        p.Ausführen(AddressOf PerOutlookAbschicken)
        ' Outlook sends without a message box; one shown here would be "no connection".
        p.Ausführen(AddressOf KeineMeldung)
        Dim nachricht = File.ReadAllLines(Directory.GetFiles(ordner).Single())
        Assert.Equal({"An: empfaenger@example.org", "Betreff: Unsere Karte", "Anhang: TmpSF1.jpg", "Anhang: TmpSF2.jpg", "", "Hallo Welt"}, nachricht)
    End Sub

    <Fact>
    Public Sub OhneEmpfängerOderServerGehtNichtsHinaus()
        Dim p = NeueKarte()
        p.Anstoßen(AddressOf MailDialogÖffnen)
        ' A recipient without "@": nothing is sent, no message, the dialog stays open.
        p.Ausführen(AddressOf OhneAtAbschicken)
        p.Ausführen(AddressOf DialogOffenOhneMeldung)
        ' No server and no Outlook: the dialog asks for the SMTP server.
        p.Ausführen(AddressOf OhneServerAbschicken)
        p.Ausführen(AddressOf MeldungSchließen)
        ' Nothing listens on the server's port: the failure is shown and logged, the dialog closes.
        p.Ausführen(AddressOf AnNiemandenAbschicken)
        p.Ausführen(AddressOf MeldungSchließen)
        p.Warten(AddressOf DialogGeschlossen)
        p.Ausführen(AddressOf FehlerGemeldet)
    End Sub

    ''' <summary>
    ''' The running SF-Karte with a new Klappkarte A5 (front and back page) made through its wizard.
    ''' </summary>
    Private Shared Function NeueKarte() As Programm
        Dim p = Programm.Variante("SF-Karte")
        p.Anstoßen(AddressOf NeuKlicken)
        p.Ausführen(AddressOf NichtSpeichern)
        p.Titel("FrmNeueKarte")
        p.Ausführen(AddressOf KarteAnlegen)
        Return p
    End Function

    ''' <summary>
    ''' Starts aiosmtpd, which prints each message it receives; its output goes into empfangen.
    ''' </summary>
    Private Shared Function SmtpServerStarten(ByVal empfangen As Text.StringBuilder) As Process
        Dim start As New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:25") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim server = Process.Start(start)
        AddHandler server.OutputDataReceived, Sub(sender, e) empfangen.Append(e.Data).Append(vbLf)
        server.BeginOutputReadLine()
        Dim bis = Date.Now.AddSeconds(20)
        Do
            Try
                Using New TcpClient("127.0.0.1", 25)
                End Using
                Return server
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Loop While Date.Now < bis And Not server.HasExited
        If Not server.HasExited Then server.Kill()
        Throw New TimeoutException("aiosmtpd lauscht nicht auf 127.0.0.1:25")
    End Function

    ' From here on: inside the program, on its UI thread.

    Private Shared Function Offen(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible)
    End Function

    Private Shared Sub NeuKlicken()
        formmain.MenuItemNeu.PerformClick()
    End Sub

    ''' <summary>
    ''' Answers "Sollen die Daten gespeichert werden?" with Nein, if a document was open.
    ''' </summary>
    Private Shared Sub NichtSpeichern()
        Dim frage = Offen(Of FrmMsg)()
        If frage IsNot Nothing Then frage.ButtonNein.PerformClick()
    End Sub

    Private Shared Sub KarteAnlegen()
        Offen(Of FrmNeueKarte)().ButtonOk.PerformClick()
        meldungen.Clear()
        ' The folder for the page images (sf.PfadTemp), as a desktop home has it.
        Directory.CreateDirectory(sf.PfadTemp)
    End Sub

    Private Shared Sub MailDialogÖffnen()
        formmain.MenuItemEmail.PerformClick()
    End Sub

    ''' <summary>
    ''' Fills the open dialog and posts the click on Versenden, which ends in a message box.
    ''' </summary>
    Private Shared Sub Abschicken(ByVal outlook As Boolean, ByVal server As String, ByVal empfänger As String)
        Dim f = Offen(Of FrmMailversand)()
        f.CheckBoxOutlook.Checked = outlook
        f.TextBoxServer.Text = server
        f.TextBoxBenutzer.Text = ""
        f.TextBoxPasswort.Text = ""
        f.TextBoxVon.Text = "absender@example.org"
        f.TextBoxMailadresse.Text = empfänger
        f.TextBoxBetreff.Text = "Unsere Karte"
        f.TextBoxText.Text = "Hallo Welt"
        f.BeginInvoke(New MethodInvoker(AddressOf f.ButtonVersenden.PerformClick))
    End Sub

    Private Shared Sub PerSmtpAbschicken()
        Abschicken(False, "127.0.0.1", "empfaenger@example.org")
    End Sub

    Private Shared Sub PerOutlookAbschicken()
        Abschicken(True, "", "empfaenger@example.org")
    End Sub

    Private Shared Sub OhneAtAbschicken()
        Abschicken(False, "127.0.0.1", "empfaenger.example.org")
    End Sub

    Private Shared Sub OhneServerAbschicken()
        Abschicken(False, "", "empfaenger@example.org")
    End Sub

    Private Shared Sub AnNiemandenAbschicken()
        Abschicken(False, "127.0.0.1", "empfaenger@example.org")
    End Sub

    ''' <summary>
    ''' Runs inside the message box that the send shows: keeps its text and closes it.
    ''' </summary>
    Private Shared Sub MeldungSchließen()
        Dim meldung = Offen(Of FrmMsg)()
        Assert.NotNull(meldung)
        meldungen.Add(meldung.TextBox1.Text)
        meldung.Close()
    End Sub

    Private Shared Sub KeineMeldung()
        Assert.Null(Offen(Of FrmMsg)())
    End Sub

    Private Shared Sub DialogOffenOhneMeldung()
        KeineMeldung()
        Assert.NotNull(Offen(Of FrmMailversand)())
    End Sub

    ''' <summary>
    ''' The send has ended: after its message box the dialog logs, deletes the attachments and closes.
    ''' </summary>
    Private Shared Function DialogGeschlossen() As Boolean
        Return Offen(Of FrmMailversand)() Is Nothing
    End Function

    Private Shared Sub VersandGemeldetUndAnhängeGelöscht()
        Assert.Equal({sprache.GetString("Die E-Mail wurde erfolgreich versandt!")}, meldungen)
        Assert.False(File.Exists(Path.Combine(sf.PfadTemp, "TmpSF1.jpg")))
        Assert.False(File.Exists(Path.Combine(sf.PfadTemp, "TmpSF2.jpg")))
    End Sub

    Private Shared Sub FehlerGemeldet()
        Assert.Equal({sprache.GetString("Bitte tragen Sie die Daten des SMTP-Servers (z.B. smtp.web.de) ein..."),
                      sprache.GetString("Fehler beim Mailverand! Mögliche Ursachen: keine Onlineverbindung; falscher Servername; falscher Benutzername; falsches Passwort!")}, meldungen)
        Assert.StartsWith("Mailversand 003 ", File.ReadAllLines(Path.Combine(sf.PfadProgramm, "Fehler.log")).Last())
    End Sub
End Class
