Imports System.Xml.Serialization
Imports System.Math
Imports System.Object
Imports System.Security.Cryptography
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

#End Region

End Class
