#Region "Imports"

Imports System.ComponentModel
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Data.SqlClient
Imports Microsoft.Win32

#End Region 'Imports

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code"

#Region "Toolbar Kopfzeile"

#End Region ' Toolbar Kopfzeile

#Region "Tab Kalender"

#End Region ' Tab Kalender

#End Region 'Windows Form Designer generated code

End Class
