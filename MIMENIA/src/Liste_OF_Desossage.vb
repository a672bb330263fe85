''' <summary>
''' Journal ouvert en instance par défaut depuis le menu : même forme que ListeAchats.
''' </summary>
Public Class Liste_OF_Desossage
End Class
