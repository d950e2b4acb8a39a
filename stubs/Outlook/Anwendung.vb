' A plain stand-in for the Outlook host: only the members that ClassSFTool.MailSendenOutlook
' calls. CreateObject("Outlook.Application") finds it by its ProgId when the dll lies beside the
' program. Send writes each message (recipient, subject, attachment names, body) as a text file
' into the folder that the environment variable OUTLOOK_STUB_ORDNER names.
Imports System.Runtime.InteropServices

<ProgId("Outlook.Application")>
Public Class Anwendung
    Public Function CreateItem(ByVal art As Integer) As Nachricht
        Return New Nachricht
    End Function

    Public Function GetNameSpace(ByVal art As String) As Namensraum
        Return New Namensraum
    End Function
End Class

Public Class Namensraum
    ' The caller only keeps the folder.
    Public Function GetDefaultFolder(ByVal art As Integer) As Object
        Return New Object
    End Function
End Class

Public Class Liste
    Public ReadOnly Einträge As New Collections.Generic.List(Of String)
    Public Sub Add(ByVal eintrag As String)
        Einträge.Add(eintrag)
    End Sub
End Class

Public Class Nachricht
    Public ReadOnly Recipients As New Liste
    Public ReadOnly Attachments As New Liste
    Public Subject As String
    Public Body As String
    Public ReadReceiptRequested As Boolean

    Public Sub Send()
        Dim zeilen As New Collections.Generic.List(Of String)
        zeilen.Add("An: " & String.Join("; ", Recipients.Einträge))
        zeilen.Add("Betreff: " & Subject)
        For Each anhang In Attachments.Einträge
            zeilen.Add("Anhang: " & Path.GetFileName(anhang))
        Next
        zeilen.Add("")
        zeilen.Add(Body)
        Dim ordner = Environment.GetEnvironmentVariable("OUTLOOK_STUB_ORDNER")
        File.WriteAllLines(Path.Combine(ordner, "Nachricht-" & Guid.NewGuid().ToString("N") & ".txt"), zeilen)
    End Sub
End Class
