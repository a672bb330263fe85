''' <summary>
''' The promotion header dialog opened by ListePromotionsForm (Tag 0 new, 1 edit through LoadForm):
''' PromotionLigneProduitForm holds its layout (ID, Titre, DATEDEBUT, DATEFIN, TAUX_REMISE) and its save.
''' </summary>
Public Class PromotionForm
    Inherits PromotionLigneProduitForm

    Public Sub New()
        MyBase.New()
        Me.Text = "Promotion"
    End Sub
End Class
