Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' The program as its user starts it: ModInit.main on a UI thread of its own, in an AppDomain
''' whose configuration file carries the variant's Programmname (as ./start writes it), the
''' shareware start screen answered with "Weiter". One variant runs at a time (ModInit.main ends
''' a second copy); asking for another one ends the running one the way a user closes it.
''' Test code runs inside that domain, on the UI thread, through Ausführen.
''' </summary>
Public Class Programm
    Inherits MarshalByRefObject

    Private Shared laufend As Programm
    Private Shared laufendName As String
    Private Shared laufendDomäne As AppDomain
    Private ui As Thread

    ''' <summary>
    ''' The running program of this variant; started on first use.
    ''' </summary>
    Public Shared Function Variante(ByVal name As String) As Programm
        If laufendName <> name OrElse Not laufend.Läuft() Then
            If laufend IsNot Nothing Then
                If laufend.Läuft() Then laufend.Beenden()
                AppDomain.Unload(laufendDomäne)
                laufend = Nothing
            Else
                ' At the end of the run the last variant is closed the same way, before Mono's
                ' shutdown aborts its UI thread into the save question, which then waits forever.
                AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() laufend.Beenden()
            End If
            ' Mono's WinForms, in a later AppDomain of the same process, loses the main window
            ' (NullReferenceException in SetMenu, disposed FrmMain) when the variant starts with the
            ' window size an earlier run wrote to config.xml; so each start gets the default size.
            Dim einstellungen = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "SF Software", name, "config.xml")
            If File.Exists(einstellungen) Then File.WriteAllText(einstellungen, Regex.Replace(File.ReadAllText(einstellungen), "<Fenster\w*>[^<]*</Fenster\w*>", ""))
            Dim ordner = Path.GetDirectoryName(GetType(Programm).Assembly.Location)
            Dim config = File.ReadAllText(Path.Combine(ordner, "CALVILIN.exe.config"))
            config = Regex.Replace(config, "key=""Programmname"" value=""[^""]*""", "key=""Programmname"" value=""" & name & """")
            Dim datei = Path.Combine(Path.GetTempPath(), name & ".config")
            File.WriteAllText(datei, config)
            laufendDomäne = AppDomain.CreateDomain(name, Nothing, New AppDomainSetup With {.ApplicationBase = ordner, .ConfigurationFile = datei})
            laufend = CType(laufendDomäne.CreateInstanceAndUnwrap(GetType(Programm).Assembly.FullName, GetType(Programm).FullName), Programm)
            laufendName = name
            laufend.Starten()
        End If
        Return laufend
    End Function

    Public Function Läuft() As Boolean
        Return ui.IsAlive
    End Function

    Public Sub Starten()
        ui = New Thread(AddressOf ModInit.main)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Dim start = CType(Fenster("FrmStart"), FrmStart)
        ' FrmStart is shown from FrmMain's Load, where the main window already counts as visible;
        ' it is ready (and may be closed) only once Load has ended and it is shown.
        Dim gezeigt As Boolean
        start.Invoke(New MethodInvoker(Sub() AddHandler formmain.Shown, Sub() gezeigt = True))
        start.Invoke(New MethodInvoker(AddressOf start.Button3.PerformClick))
        Dim bis = Date.Now.AddSeconds(30)
        Do Until gezeigt
            If Date.Now > bis Then Throw New TimeoutException("FrmMain erscheint nicht")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>
    ''' Closes the main window as the user does and answers what it asks: not saving, no opinion.
    ''' </summary>
    Public Sub Beenden()
        formmain.BeginInvoke(New MethodInvoker(AddressOf formmain.Close))
        Dim bis = Date.Now.AddSeconds(30)
        While ui.IsAlive And Date.Now < bis
            Dim frage = Offen("FrmMsg")
            If frage IsNot Nothing Then frage.BeginInvoke(New MethodInvoker(AddressOf CType(frage, FrmMsg).ButtonNein.PerformClick))
            Dim meinung = Offen("FrmMeinung")
            If meinung IsNot Nothing Then meinung.BeginInvoke(New MethodInvoker(AddressOf CType(meinung, FrmMeinung).ButtonSchließen.PerformClick))
            Thread.Sleep(100)
        End While
    End Sub

    ''' <summary>
    ''' Waits until the program has ended (its main window closed and ModInit.main returned).
    ''' </summary>
    Public Function Beendet() As Boolean
        Return ui.Join(30000)
    End Function

    ''' <summary>
    ''' Runs aktion on the program's UI thread and gives back its failure, if any, as a plain
    ''' exception (assertion exceptions cannot cross the domain).
    ''' </summary>
    Public Sub Ausführen(ByVal aktion As CrossAppDomainDelegate)
        Dim fehler As String = Nothing
        formmain.Invoke(New MethodInvoker(Sub()
                                              Try
                                                  aktion()
                                              Catch ex As Exception
                                                  fehler = ex.ToString()
                                              End Try
                                          End Sub))
        If fehler IsNot Nothing Then Throw New Exception(fehler)
    End Sub

    ''' <summary>
    ''' Waits until bedingung, asked on the UI thread, holds (a dialog whose Load lets messages
    ''' through with DoEvents is shown before its Load has ended).
    ''' </summary>
    Public Sub Warten(ByVal bedingung As Func(Of Boolean))
        Dim bis = Date.Now.AddSeconds(30)
        Do Until CBool(formmain.Invoke(bedingung))
            If Date.Now > bis Then Throw New TimeoutException(bedingung.Method.Name)
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>
    ''' Starts aktion on the UI thread without waiting, for commands that open a modal dialog.
    ''' </summary>
    Public Sub Anstoßen(ByVal aktion As CrossAppDomainDelegate)
        formmain.BeginInvoke(New MethodInvoker(Sub() aktion()))
    End Sub

    ''' <summary>
    ''' Waits until a window of that class is shown and gives it back.
    ''' </summary>
    Public Shared Function Fenster(ByVal klasse As String) As Form
        Dim bis = Date.Now.AddSeconds(30)
        Do
            Dim f = Offen(klasse)
            If f IsNot Nothing Then Return f
            Thread.Sleep(100)
        Loop While Date.Now < bis
        Throw New TimeoutException(klasse & " erscheint nicht")
    End Function

    ''' <summary>
    ''' Waits until a file dialog (Mono's DialogForm) is shown and has drawn the thumbnails of the
    ''' pictures in its folder, as a user does before answering it. Mono draws them on a thread
    ''' that waits for the UI thread while it holds a lock that closing the dialog takes, so a
    ''' dialog answered at once can deadlock.
    ''' </summary>
    Public Sub Dateidialog()
        Titel("DialogForm")
        Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' The title of the shown window of that class (waits for it), for tests outside the domain.
    ''' </summary>
    Public Function Titel(ByVal klasse As String) As String
        Dim f = Fenster(klasse)
        Return CStr(f.Invoke(New Func(Of String)(Function() f.Text)))
    End Function

    Public Sub Schließen(ByVal klasse As String)
        Dim f = Fenster(klasse)
        f.Invoke(New MethodInvoker(AddressOf f.Close))
    End Sub

    Private Shared Function Offen(ByVal klasse As String) As Form
        Try
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                If f.GetType().Name = klasse And f.Visible Then Return f
            Next
        Catch ex As InvalidOperationException
            ' The UI thread opened or closed a window meanwhile; the callers ask again.
        End Try
        Return Nothing
    End Function
End Class
