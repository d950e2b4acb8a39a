''' <summary>
''' Start form that shows the translated program name, version and a contact text, offers mail and
''' web links, and closes through any of three buttons or, when sf.vollversion is set, through a
''' timer. Closing it, by whatever route, runs the Closed handler, which picks a data file and
''' passes it to daten.laden.
''' </summary>
Public Class FrmStart

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub FrmStart_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

    End Sub

    Private Sub FrmStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label1.Text = sprache.GetString(sf.ProgrammName) + " " + sf.ProgrammVersion
        Me.Label2.Text = "(C) Max Beispiel 2005" + vbCrLf + "Musterweg 1" + vbCrLf + "D-12345 Musterstadt"
        ' Only with sf.vollversion does the timer start; otherwise the form stays until a button
        ' closes it.
        If sf.vollversion Then Me.TimerClose.Enabled = True
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The empty Catch ignores any failure to start the mail handler, so the form stays usable.
        Try
            Process.Start("mailto:info@software.example")
        Catch
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Process.Start("http://www.software.example")
        Catch
        End Try
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub TimerClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        ' Checks the flag again, so the form closes on the first tick.
        If sf.vollversion Then Me.Close()
    End Sub

    Private Sub FrmStart_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim argumente() As String
        ' Index 0 holds the program's own path, so index 1 is the first user argument.
        argumente = System.Environment.GetCommandLineArgs
        Dim pfadprogramm As String
        If argumente.Length > 1 Then pfadprogramm = argumente(1)
        ' With an argument given but no such file, nothing is loaded: the other two sources are
        ' not tried.
        If argumente.Length > 1 Then
            Dim fidatei As System.IO.FileInfo
            fidatei = New System.IO.FileInfo(pfadprogramm)
            If fidatei.Exists Then
                daten.laden(argumente(1))
            End If
        ElseIf sf.FileStandard > "" Then
            If System.IO.File.Exists(sf.FileStandard) Then
                daten.laden(sf.FileStandard)
            End If
        Else
            ' For example, "C:\Docs" and "abc" give "C:\Docs\default.abc".
            If System.IO.File.Exists(sf.PfadEigeneDateien & "\default." & sf.ProgrammExtension) Then
                daten.laden(sf.PfadEigeneDateien & "\default." & sf.ProgrammExtension)
            End If
        End If
    End Sub

End Class
