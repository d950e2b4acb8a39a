Option Explicit On 

Imports Microsoft.Win32
Imports System
Imports System.Xml.XPath
Imports System.Security
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Runtime.Serialization.Formatters.Binary


Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
