''' <summary>
''' One book of the navigator: its panel, its title label, the chapter number labels and the
''' height of the opened card.
''' </summary>
Public Class PanelCard

    Public Panel As Panel
    Public TitleLbl As Label
    Public ChpLabels As List(Of Label)
    Public MaxHeight As Integer

End Class
