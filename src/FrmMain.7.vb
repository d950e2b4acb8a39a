Imports System.Xml.XPath
Imports System.IO.File
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Net.Mail
Imports System.Net.Mime.MediaTypeNames
Imports System.Diagnostics.PerformanceCounter
Imports System.Object
Imports System.Security.Principal
Imports System.ServiceProcess
Imports System.Management
Imports System.Net.NetworkInformation

Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

#End Region
End Class
