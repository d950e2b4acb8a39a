Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region 
End Class
