Imports System.Drawing.Printing
Imports System.Web
Imports Microsoft.Win32

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form
End Class
