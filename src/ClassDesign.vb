''' <summary>
''' Colours and handle sizes of the program's own look: frame handles, tab buttons, titles,
''' option panels and text boxes. ModInit.main sets every value.
''' </summary>
Public Class ClassDesign
    Public Ziehpunkt_farbe As Color
    Public Ziehpunkt_größe As Single
    Public Ziehrahmen_breite As Single
    Public Ziehrahmen_farbe As Color
    Public OptionenColor1 As Color
    Public OptionenColor2 As Color
    Public ColorTabButtonSchriftSelect1 As Color
    Public ColorTabButtonSchriftSelect2 As Color
    Public ColorTabButtonNotSchriftSelect1 As Color
    Public ColorTabButtonNotSchriftSelect2 As Color
    Public ColorTabButtonSelect As Color
    Public ColorTabButtonSelect2 As Color
    Public ColorTabButtonNotSelect1 As Color
    Public ColorTabButtonNotSelect2 As Color
    Public ColorTitel1 As Color
    Public ColorTitel2 As Color
    Public ColorTitelText As Color
    Public ColorTitelSchatten As Color
    Public ColorTextbox As Color
End Class
