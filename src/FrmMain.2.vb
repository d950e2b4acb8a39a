#Region "Imports"

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.Win32
#End Region

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every WithEvents field stays Nothing until InitializeComponent has run, so code touching a
    ''' control belongs after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Dies ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Hinzufügungen nach dem Aufruf von InitializeComponent() durchführen

    End Sub

    'Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose(True) comes from an explicit Dispose call. From the finalizer, disposing is
        ' False and the contained components must not be touched.
        If disposing Then
            ' The components container can be Nothing when the form holds no non-visual
            ' components, so it is checked before disposing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the form's own handle and child controls are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
