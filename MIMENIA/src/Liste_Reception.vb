''' <summary>
''' Journal ouvert en instance par défaut depuis le menu : même forme que ListeAchats.
''' </summary>
Public Class Liste_Reception
End Class
