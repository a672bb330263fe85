''' <summary>
''' Journal des pièces (ventes, achats, consommations, ORs…) : la forme et la logique de ListeORs ;
''' TYPEEFFET donne le type d'opération, TypeEffet_box le type de pièce.
''' </summary>
Public Class ListeAchats
End Class
