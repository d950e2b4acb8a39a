Imports System.Drawing
Imports System.Drawing.Imaging
Imports Microsoft.Win32
Imports System.Text
Imports System.Threading

Public Class ClassSFTool

    Public Enum MyMessageBox
        Frage = 0
        Input = 1
        Ok = 2
        FrageAbbruch = 3
        InputAbbruch = 4
    End Enum

    Public i1, i2 As Integer
    Public i3 As Single
    Public s1, s2, s3, s4, s5, s6, s7, s8, s9, s10, s11, s12, s13, s14 As String
    Public bool1, bool2, bool3, bool4, bool5, bool6, bool7

    Public Property ProgrammWort() As Integer
        Get
            Return i1
        End Get
        Set(ByVal Value As Integer)
            i1 = Value
        End Set
    End Property

    Public Property TrialTage() As Integer
        Get
            Return i2
        End Get
        Set(ByVal Value As Integer)
            i2 = Value
        End Set
    End Property

    Public Property preis() As Single
        Get
            Return i3
        End Get
        Set(ByVal Value As Single)
            i3 = Value
        End Set
    End Property

    Public Property ProgrammName() As String
        Get
            Return s1
        End Get
        Set(ByVal Value As String)
            s1 = Value
        End Set
    End Property

    Public Property ProgrammVersion() As String
        Get
            Return s2
        End Get
        Set(ByVal Value As String)
            s2 = Value
        End Set
    End Property

    Public Property ProgrammExtension() As String
        Get
            Return s3
        End Get
        Set(ByVal Value As String)
            s3 = Value
        End Set
    End Property

    Public Property PfadProgramm() As String
        Get
            Return s4
        End Get
        Set(ByVal Value As String)
            s4 = Value
        End Set
    End Property

    Public Property PfadEigeneDateien() As String
        Get
            Return s5
        End Get
        Set(ByVal Value As String)
            s5 = Value
        End Set
    End Property

    Public Property PfadEigeneBilder() As String
        Get
            Return s6
        End Get
        Set(ByVal Value As String)
            s6 = Value
        End Set
    End Property

    Public Property PfadTemp() As String
        Get
            Return s7
        End Get
        Set(ByVal Value As String)
            s7 = Value
        End Set
    End Property

    Public Property PfadCurrent() As String
        Get
            Return s8
        End Get
        Set(ByVal Value As String)
            s8 = Value
        End Set
    End Property

    Public Property PfadDaten() As String
        Get
            Return s9
        End Get
        Set(ByVal Value As String)
            s9 = Value
            If System.IO.Directory.Exists(s9) = False Then
                System.IO.Directory.CreateDirectory(s9)
            End If
        End Set
    End Property

    Public Property PfadDatenBackup() As String
        Get
            Return s10
        End Get
        Set(ByVal Value As String)
            s10 = Value
            If System.IO.Directory.Exists(s10) = False Then
                System.IO.Directory.CreateDirectory(s10)
            End If
        End Set
    End Property

    Public Property ProgrammRegKey() As String
        Get
            Return s11
        End Get
        Set(ByVal Value As String)
            s11 = Value
        End Set
    End Property

    Public Property FileSelect() As String
        Get
            Return s12
        End Get
        Set(ByVal Value As String)
            s12 = Value
        End Set
    End Property

    ' The default file opened at the start: the one config.xml keeps as prg.DateiDefault.
    Public Property FileStandard() As String
        Get
            Return prg.DateiDefault
        End Get
        Set(ByVal Value As String)
            prg.DateiDefault = Value
        End Set
    End Property

    Public Property trial() As Boolean
        Get
            Return bool1
        End Get
        Set(ByVal Value As Boolean)
            bool1 = Value
        End Set
    End Property

    Public Property trialVorbei() As Boolean
        Get
            Return bool2
        End Get
        Set(ByVal Value As Boolean)
            bool2 = Value
        End Set
    End Property

    Public Property vollversion() As Boolean
        Get
            Return bool3
        End Get
        Set(ByVal Value As Boolean)
            bool3 = Value
        End Set
    End Property

    Public Property MeinungSendenNichtAnzeigen() As Boolean
        Get
            Return bool4
        End Get
        Set(ByVal Value As Boolean)
            bool4 = Value
        End Set
    End Property

    Public Property deutsch() As Boolean
        Get
            Return bool5
        End Get
        Set(ByVal Value As Boolean)
            bool5 = Value
        End Set
    End Property

    Public Property englisch() As Boolean
        Get
            Return bool6
        End Get
        Set(ByVal Value As Boolean)
            bool6 = Value
        End Set
    End Property

    Public Property test() As Boolean
        Get
            Return bool7
        End Get
        Set(ByVal value As Boolean)
            bool7 = value
        End Set
    End Property

    Public Function MSG(ByVal titel As String, ByVal frage As String, ByVal art As MyMessageBox) As String
        Dim x As New FrmMsg
        With x
            .TextTitel.Text = titel
            .TextBox1.Text = frage
            If art = MyMessageBox.Frage Then
                .ButtonJa.Visible = True
                .ButtonNein.Visible = True
                .ButtonOk.Visible = False
                .ButtonAbbruch.Visible = False
                .TextBoxEingabe.Visible = False
            ElseIf art = MyMessageBox.Input Then
                .TextBoxEingabe.Visible = True
                .ButtonJa.Visible = False
                .ButtonNein.Visible = False
                .ButtonOk.Visible = True
                .ButtonAbbruch.Visible = False
                .TextBoxEingabe.Focus()
            ElseIf art = MyMessageBox.Ok Then
                .ButtonJa.Visible = False
                .ButtonNein.Visible = False
                .ButtonOk.Visible = True
                .TextBoxEingabe.Visible = False
                .ButtonAbbruch.Visible = False
            ElseIf art = MyMessageBox.FrageAbbruch Then
                .ButtonJa.Visible = True
                .ButtonNein.Visible = True
                .ButtonOk.Visible = False
                .TextBoxEingabe.Visible = False
                .ButtonAbbruch.Visible = True
            ElseIf art = MyMessageBox.InputAbbruch Then
                .TextBoxEingabe.Visible = True
                .ButtonJa.Visible = False
                .ButtonNein.Visible = False
                .ButtonOk.Visible = True
                .ButtonAbbruch.Visible = True
                .TextBoxEingabe.Focus()
            End If
            .ShowDialog()
        End With
        Dim eingabe As String = x.TextBoxEingabe.Text
        x.Dispose()
        Return eingabe
    End Function

    Public Sub Init()
        PfadCurrent = CurDir()
        PfadEigeneDateien = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        PfadTemp = IO.Path.GetTempPath()
        PfadProgramm = Application.StartupPath
        PfadDaten = Application.StartupPath & "\Daten"
        PfadEigeneBilder = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
        If Left(Thread.CurrentThread.CurrentUICulture.ToString, 2) = "de" Then deutsch = True
        If Left(Thread.CurrentThread.CurrentUICulture.ToString, 2) = "en" Then englisch = True

        'Vollversion prüfen
        Dim s1, s2, s3, s4 As String
        Try
            If IO.File.Exists(ModInit.sf.PfadProgramm & "\sf.ein") = True Then
                FileOpen(1, ModInit.sf.PfadProgramm & "\sf.ein", OpenMode.Input)
                Input(1, s1)
                If s1 = ModInit.sf.ProgrammName Then
                    Input(1, s1)
                    Input(1, s2)
                    Input(1, s3)
                    Input(1, s4)
                    If Lizenz(s2, s3, s4) Then
                        vollversion = True
                        prg.rechnungsnummer = s2
                        prg.userRegistrierung = s4
                    End If
                End If
                FileClose(1)
            End If
        Catch ex As Exception
            ModInit.sf.MSG(sprache.GetString("Fehlermeldung"), ex.Message, MyMessageBox.Ok)
        End Try
    End Sub

    Public Function RecToRecF(ByVal rec As Rectangle) As RectangleF
        RecToRecF.X = rec.X
        RecToRecF.Y = rec.Y
        RecToRecF.Width = rec.Width
        RecToRecF.Height = rec.Height
    End Function

    Public Function GetSpeicherMB() As Integer
        Using pc As New PerformanceCounter()
            pc.CategoryName = "Memory"
            pc.CounterName = "Available MBytes"

            Return pc.NextValue()
        End Using
    End Function

    Public Function ZollinMM(ByVal zoll As Single) As Single
        ZollinMM = zoll * 25.4
    End Function

    Public Function MMinZoll(ByVal mm As Single) As Single
        MMinZoll = mm / 25.4
    End Function

    ''' <summary>
    ''' A text as a path in millimetres. libgdiplus lays a path's glyphs out on whole units of the
    ''' path, which misshapes letters a few millimetres high and gives them the wrong size, so the
    ''' text is built at 100 times its size and scaled back. A layout of zero size sets no limit.
    ''' </summary>
    Public Function textPfad(ByVal s As String, ByVal familie As FontFamily, ByVal stil As Integer, ByVal emSize As Single, ByVal layout As RectangleF, ByVal format As StringFormat) As Drawing2D.GraphicsPath
        textPfad = New Drawing2D.GraphicsPath
        textPfad.AddString(s, familie, stil, emSize * 100, New RectangleF(layout.X * 100, layout.Y * 100, layout.Width * 100, layout.Height * 100), format)
        textPfad.Transform(New Drawing2D.Matrix(0.01, 0, 0, 0.01, 0, 0))
    End Function

    ''' <summary>
    ''' Fills a text path. Where the world transform does not scale (100 % on the screen and on
    ''' paper), libgdiplus also strokes a fill's edge with a line one device unit wide, one pixel
    ''' on the screen and one point on paper, which makes small text bold; so a solid brush fills
    ''' a copy at twice the size under a transform scaled by 0.5. The factor stays small because
    ''' libgdiplus keeps a turned or cut-out clip as a mask in world units, and a mask over its
    ''' size limit draws nothing. Other brushes are laid out by the transform and fill the path
    ''' as it is.
    ''' </summary>
    Public Sub textFüllen(ByVal gr As Graphics, ByVal pinsel As Brush, ByVal pfad As Drawing2D.GraphicsPath)
        If TypeOf pinsel Is SolidBrush Then
            Dim zustand As Drawing2D.GraphicsState = gr.Save()
            Dim groß As Drawing2D.GraphicsPath = pfad.Clone
            groß.Transform(New Drawing2D.Matrix(2, 0, 0, 2, 0, 0))
            gr.ScaleTransform(0.5, 0.5)
            gr.FillPath(pinsel, groß)
            gr.Restore(zustand)
        Else
            gr.FillPath(pinsel, pfad)
        End If
    End Sub

    Public Function recEinpassen(ByVal rec As RectangleF, ByVal size As Size) As RectangleF
        Dim verhältnis As Single = size.Width / size.Height
        If size.Width > rec.Width Then
            size.Width = rec.Width
            size.Height = size.Width / verhältnis
        End If
        If size.Height > rec.Height Then
            size.Height = rec.Height
            size.Width = size.Height * verhältnis
        End If
        rec.X = rec.X + (rec.Width - size.Width) / 2
        rec.Y = rec.Y + (rec.Height - size.Height) / 2
        rec.Width = size.Width
        rec.Height = size.Height
        Return rec
    End Function

    Public Function FarbeHeller(ByVal farbe As Color, ByVal stärke As Integer) As Color
        Dim farbRot, farbGrün, farbBlau As Integer
        farbRot = farbe.R + stärke
        If farbRot > 255 Then
            farbRot = 255
        End If
        If farbRot < 0 Then farbRot = 0
        farbGrün = farbe.G + stärke
        If farbGrün > 255 Then
            farbGrün = 255
        End If
        If farbGrün < 0 Then farbGrün = 0
        farbBlau = farbe.B + stärke
        If farbBlau > 255 Then
            farbBlau = 255
        End If
        If farbBlau < 0 Then farbBlau = 0
        FarbeHeller = Color.FromArgb(farbRot, farbGrün, farbBlau)
    End Function

    Public Function RegistrySet(ByVal RegSub As String, ByVal RegKey As String, ByVal RegValue As String) As Boolean
        Dim reg As RegistryKey = Registry.CurrentUser
        reg = reg.OpenSubKey(RegSub, True)
        If reg Is Nothing Then
            reg = Registry.CurrentUser.CreateSubKey(RegSub)
        End If
        If Not reg Is Nothing Then
            reg.SetValue(RegKey, RegValue)
        Else
            Return False
        End If
        reg.Close()
        Return True
    End Function

    Public Function RegistryDelete(ByVal RegSub As String, ByVal RegKey As String, ByVal RegValue As String) As Boolean
        Dim reg As RegistryKey = Registry.CurrentUser
        reg = reg.OpenSubKey(RegSub, True)
        If reg Is Nothing Then
            Return False
        Else
            If Not reg Is Nothing Then
                Try
                    reg.DeleteValue(RegKey, RegValue)
                Catch
                    Return False
                Finally
                    reg.Close()
                End Try
            End If
        End If
        Return True
    End Function

    Public Function TrialOk() As Integer
        Dim i1, i2, i3, i4 As Integer
        Dim s1, s2, s3 As String
        Dim d1, d2, datumHeute, datumLetzter As Date

        'trialbeginn suchen
        s1 = GetSetting(ProgrammRegKey, "Settings", ProgrammWort, "")
        If GetSetting(ProgrammRegKey, "Settings", ProgrammWort, "") = "" Then
            s1 = Today
            For i1 = 1 To Len(s1)
                Mid(s1, i1, 1) = Chr(Asc(Mid(s1, i1, 1)) + i1 + 16)
                s3 = Chr(Asc(Mid(s1, i1, 1)) + 1)
            Next
            SaveSetting(ProgrammRegKey, "Settings", ProgrammWort, s1)
            RegistrySet("Software\" & ProgrammName, "Trial", Today)
            FileOpen(8, PfadProgramm & "\info.rtf", OpenMode.Output)
            WriteLine(8, s1)
            FileClose(8)
        End If
        s1 = GetSetting(ProgrammRegKey, "Settings", ProgrammWort, "")
        For i1 = 1 To Len(s1)
            Mid(s1, i1, 1) = Chr(Asc(Mid(s1, i1, 1)) - i1 - 16)
        Next
        d1 = s1
        If IO.File.Exists(PfadProgramm & "\info.rtf") Then
            FileOpen(8, PfadProgramm & "\info.rtf", OpenMode.Input)
            Input(8, s1)
            FileClose(8)
            For i1 = 1 To Len(s1)
                Mid(s1, i1, 1) = Chr(Asc(Mid(s1, i1, 1)) - i1 - 16)
            Next
            If s1 < d1 Then d1 = s1
        End If
        datumLetzter = DateAdd("d", 30, d1)
        'StartDatum setzen
        If d1 > Now Then Return 0
        'trialtage suchen
        Return 31 - Now.Subtract(d1).TotalDays
    End Function

    Public Shared Sub MailSendenOutlook(ByVal von As String, ByVal nach As String, ByVal Betreff As String, ByVal Text As String, ByVal anhang() As String)
        Try
            Dim obj, ns, omail, inbox 'Outlook Objekte
            Dim i As Integer
            'E-Mail erzstellen
            obj = CreateObject("Outlook.Application")
            With obj.CreateItem(0)
                .Recipients.Add(nach) 'E-Mail-Adresse des Empfängers
                .Subject = Betreff 'Betreff des Entwurfs
                .Body = Text 'Text des Nachrichtenrumpfs
                .ReadReceiptRequested = False
                If anhang.GetUpperBound(0) >= 0 Then
                    For i = 0 To anhang.GetUpperBound(0)
                        If IO.File.Exists(anhang(i)) Then .Attachments.Add(anhang(i))
                    Next
                End If
                .Send()
            End With
            obj = Nothing
            'in den Eingangsordner übertragen
            obj = CreateObject("Outlook.Application")
            ns = obj.GetNameSpace("MAPI")
            omail = obj.createitem(0)
            inbox = ns.GetDefaultFolder(6)
        Catch
            ModInit.sf.MSG(sprache.GetString("Fehlermeldung"), sprache.GetString("Keine Verbindung zu Outlook möglich!"), MyMessageBox.Ok)
        End Try
    End Sub

    Public Shared Sub MailSendenOutlook(ByVal von As String, ByVal nach As String, ByVal Betreff As String, ByVal Text As String)
        Try
            Dim obj, ns, omail, inbox  'Outlook Objekte
            'E-Mail erzstellen
            obj = CreateObject("Outlook.Application")
            With obj.CreateItem(0)
                .Recipients.Add(nach) 'E-Mail-Adresse des Empfängers
                .Subject = Betreff 'Betreff des Entwurfs
                .Body = Text 'Text des Nachrichtenrumpfs
                .ReadReceiptRequested = False
                .Send()
            End With
            obj = Nothing
            'in den Eingangsordner übertragen
            obj = CreateObject("Outlook.Application")
            ns = obj.GetNameSpace("MAPI")
            omail = obj.createitem(0)
            inbox = ns.GetDefaultFolder(6)
        Catch
            ModInit.sf.MSG(sprache.GetString("Fehlermeldung"), sprache.GetString("Keine Verbindung zu Outlook möglich!"), MyMessageBox.Ok)
        End Try
    End Sub

    Public Shared Sub MailSenden(ByVal von As String, ByVal nach As String, ByVal Betreff As String, ByVal Text As String, ByVal anhang() As String, ByVal server As String, ByVal benutzer As String, ByVal passwort As String)
        Try
            Dim mail As System.Web.Mail.MailMessage
            mail = New System.Web.Mail.MailMessage()
            System.Web.Mail.SmtpMail.SmtpServer = server
            With mail
                .From = von
                .To = nach
                .Subject = Betreff
                .BodyFormat = System.Web.Mail.MailFormat.Text
                .BodyEncoding = System.Text.Encoding.Default
                .Body = Text
                For i As Integer = 0 To anhang.GetUpperBound(0)
                    If IO.File.Exists(anhang(i)) Then .Attachments.Add(New System.Web.Mail.MailAttachment(anhang(i)))
                Next
                If benutzer > "" And passwort > "" Then
                    .Fields.Add("http://schemas.microsoft.com/cdo/configuration/smtpauthenticate", "1")
                    .Fields.Add("http://schemas.microsoft.com/cdo/configuration/sendusername", benutzer)
                    .Fields.Add("http://schemas.microsoft.com/cdo/configuration/sendpassword", passwort)
                End If
            End With
            Try
                System.Web.Mail.SmtpMail.Send(mail)
                ModInit.sf.MSG(sprache.GetString("Mailversand"), sprache.GetString("Die E-Mail wurde erfolgreich versandt!"), MyMessageBox.Ok)
            Catch ex As Exception
                ModInit.sf.MSG(sprache.GetString("Mailversand"), sprache.GetString("Fehler beim Mailverand! Mögliche Ursachen: keine Onlineverbindung; falscher Servername; falscher Benutzername; falsches Passwort!"), MyMessageBox.Ok)
                ModInit.sf.fehlerLog("Mailversand 003 " & ex.Message)
            End Try
        Catch ex As Exception
            ModInit.sf.MSG(sprache.GetString("Mailversand"), sprache.GetString("Fehler beim Mailverand! Mögliche Ursachen: keine Onlineverbindung; falscher Servername; falscher Benutzername; falsches Passwort!"), MyMessageBox.Ok)
            ModInit.sf.fehlerLog("Mailversand 002 " & ex.Message)
        End Try
    End Sub

    Public Shared Sub MailSendenEasy(ByVal nach As String, ByVal Betreff As String, ByVal Text As String)
        Try
            Dim strhtml As String
            strhtml = "mailto:" & nach & "?" & "subject=" & Uri.EscapeDataString(Betreff) & "&" & "body=" & Uri.EscapeDataString(Text)
            Process.Start(strhtml)
        Catch
        End Try
    End Sub

    Public Sub fehlerLog(ByVal text As String)
        text = Today.ToString & " " & Now.TimeOfDay.ToString & vbCr & vbLf & text
        FileOpen(9, PfadProgramm & "\Fehler.log", OpenMode.Append)
        WriteLine(9, text)
        FileClose(9)
    End Sub

    Public Function Lizenz(ByVal ReNr As String, ByVal Key As String, ByVal Code As String) As Boolean
        Dim value As Byte()
        Dim crypto As System.Security.Cryptography.MACTripleDES
        Dim text As Byte() = System.Text.Encoding.UTF8.GetBytes("SF" & ReNr & "Fehlermeldung: ")
        Dim hash As Byte()
        Dim s As String
        Dim VersionLizenz As String = Left(ModInit.sf.ProgrammVersion, InStr(ModInit.sf.ProgrammVersion, ".") - 1)
        If Len(VersionLizenz) < 2 Then VersionLizenz = "0" & VersionLizenz

        s = ReNr & Code & ModInit.sf.ProgrammName & VersionLizenz & "omkh"
        value = System.Text.Encoding.UTF8.GetBytes(s)
        crypto = New System.Security.Cryptography.MACTripleDES(text)
        hash = crypto.ComputeHash(value)

        If Key = BitConverter.ToString(hash).Replace("-", "") Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function nachkommaGleichNull(ByVal zahl As Single) As Boolean
        Dim singleNachkomma As Single
        singleNachkomma = zahl - Int(zahl)
        If singleNachkomma = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function bildVerkleinern(ByVal image As Bitmap, ByVal rec As RectangleF) As Bitmap
        Dim neueHöhe As Single
        Dim verhältnis As Single = image.Width / image.Height
        rec.Width = rec.Width * ModInit.anzeige.Zoom
        rec.Height = rec.Height * ModInit.anzeige.Zoom
        rec.Height = sf.MMinZoll(rec.Height) * ModInit.anzeige.Graphics.DpiY
        rec.Width = sf.MMinZoll(rec.Width) * ModInit.anzeige.Graphics.DpiX
        neueHöhe = rec.Width / verhältnis
        If neueHöhe > rec.Height Then
            Dim bild As Bitmap = New Bitmap(rec.Width, rec.Width / verhältnis, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
            Using grafik As Graphics = Graphics.FromImage(bild)
                grafik.DrawImage(image, 0, 0, bild.Width, bild.Height)
            End Using
            Return bild
        Else
            Dim bild As Bitmap = New Bitmap(rec.Height * verhältnis, rec.Height, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
            Using grafik As Graphics = Graphics.FromImage(bild)
                grafik.DrawImage(image, 0, 0, bild.Width, bild.Height)
            End Using
            Return bild
        End If
    End Function

    ''' <summary>
    ''' Before an outline (any pen) or a fill with a gradient, path gradient or picture brush, the
    ''' graphics changes from PageUnit Millimeter to the unit libgdiplus lays these out in, with the
    ''' millimetres turned into that unit by the transform and the clip set again in the same world
    ''' units: under PageUnit Millimeter, libgdiplus takes a pen's width and these brushes in device
    ''' units (a 1 mm border is 1 px wide, a 40 mm gradient repeats every 40 px). The device unit is
    ''' the pixel, except on its printer surface (the one without bounds), which counts in points
    ''' whatever DpiX says. A pen with a hatch brush keeps PageUnit Millimeter and gets its width
    ''' in device units instead, as libgdiplus scales a hatch by the transform: so the hatch of a
    ''' border has the spacing of the same hatch as a fill. With umriss, the outline of a pen with
    ''' PenAlignment.Inset, which libgdiplus ignores (it strokes centred on the outline): a closed
    ''' umriss that the clip holds whole clips a stroke of twice the width, with dashes of half the
    ''' length, so the stroke lies inside it at its width; any other stays centred within the clip.
    ''' On a picture, a pen under one pixel gets one pixel, the least libgdiplus draws, so its
    ''' inner half always holds a pixel's centre. On paper, a pen under one point without smoothing
    ''' stays centred, as libgdiplus snaps such a clip to whole points; it prints at 1 point, the
    ''' least there. Give the returned state to Restore after the drawing.
    ''' </summary>
    Public Function pinselInPixeln(ByVal gr As Graphics, ByVal pinsel As Object, Optional ByVal umriss As Drawing2D.GraphicsPath = Nothing) As Drawing2D.GraphicsState
        Dim zustand As Drawing2D.GraphicsState = gr.Save()
        Dim papier As Boolean = gr.VisibleClipBounds.IsEmpty
        If gr.PageUnit = GraphicsUnit.Millimeter And (TypeOf pinsel Is Pen Or TypeOf pinsel Is Drawing2D.LinearGradientBrush Or TypeOf pinsel Is Drawing2D.PathGradientBrush Or TypeOf pinsel Is TextureBrush) Then
            Dim bereich As Region = gr.Clip
            If TypeOf pinsel Is Pen AndAlso pinsel.PenType = Drawing2D.PenType.HatchFill Then
                pinsel.Width *= If(papier, 72, gr.DpiX) / 25.4
            ElseIf papier Then
                gr.PageUnit = GraphicsUnit.Point
                gr.ScaleTransform(72 / 25.4, 72 / 25.4, Drawing2D.MatrixOrder.Append)
            Else
                gr.PageUnit = GraphicsUnit.Pixel
                gr.ScaleTransform(gr.DpiX / 25.4, gr.DpiY / 25.4, Drawing2D.MatrixOrder.Append)
            End If
            gr.Clip = bereich
        End If
        Dim innen As Boolean = umriss IsNot Nothing AndAlso umriss.PointCount > 0 AndAlso (umriss.PathTypes(umriss.PointCount - 1) And Drawing2D.PathPointType.CloseSubpath) <> 0
        If innen Then
            ' Only where the clip holds the whole outline: libgdiplus keeps a path alone as a
            ' smooth clip, but turns its intersection with another region into a mask of whole
            ' world units (millimetre steps).
            Dim außerhalb As New Region(umriss.GetBounds())
            außerhalb.Exclude(gr.Clip)
            innen = außerhalb.IsEmpty(gr)
        End If
        If innen Then
            Dim breite() As PointF = {New PointF(pinsel.Width, 0)}
            If pinsel.PenType <> Drawing2D.PenType.HatchFill Then gr.Transform.TransformVectors(breite)
            Dim pixel As Double = Math.Sqrt(breite(0).X ^ 2 + breite(0).Y ^ 2)
            If pixel < 1 And papier Then
                innen = gr.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias Or gr.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            ElseIf pixel < 1 Then
                pinsel.Width /= pixel
            End If
        End If
        If innen Then
            gr.SetClip(umriss, Drawing2D.CombineMode.Replace)
            pinsel.Width *= 2
            If pinsel.DashStyle <> Drawing2D.DashStyle.Solid Then pinsel.DashPattern = Array.ConvertAll(Of Single, Single)(pinsel.DashPattern, Function(länge) länge / 2)
        End If
        Return zustand
    End Function

    ''' <summary>
    ''' A picture brush of the whole image with the attributes (gamma, transparent colour, alpha)
    ''' applied: Mono's TextureBrush ignores the ImageAttributes it is given, Graphics.DrawImage
    ''' honours them, so the image is drawn through them once into a new bitmap. It is drawn from a
    ''' 32-bit copy, as libgdiplus keys no colour out of a picture without alpha.
    ''' </summary>
    Public Function bildPinsel(ByVal image As Image, ByVal attribute As ImageAttributes) As TextureBrush
        Using quelle As New Bitmap(image), bild As New Bitmap(image.Width, image.Height)
            Using grafik As Graphics = Graphics.FromImage(bild)
                grafik.DrawImage(quelle, New Rectangle(0, 0, bild.Width, bild.Height), 0, 0, image.Width, image.Height, GraphicsUnit.Pixel, attribute)
            End Using
            Return New TextureBrush(bild)
        End Using
    End Function

    Public Function rundeAuf(ByVal zahl As Single) As Integer
        Dim zahlInNeuerAuflösung As Integer
        zahlInNeuerAuflösung = zahl
        If zahl > zahlInNeuerAuflösung Then zahlInNeuerAuflösung += 1
        Return zahlInNeuerAuflösung
    End Function

    Public Function pixelInMillimeter(ByVal pixel As Single, ByVal dpi As Single) As Double
        Return pixel / dpi * 25.4
    End Function

    Public Function stringSave(ByVal text As String) As String
        If text <> "" Then
            If InStr(text, Chr(34)) > 0 Then
                text = Replace(text, Chr(34), Chr(250), 1)
            ElseIf InStr(text, Chr(250)) > 0 Then
                text = Replace(text, Chr(250), Chr(34), 1)
            End If
        End If
        Return text
    End Function
End Class
