''' <summary>
''' Controls are declared in the designer partial; the rate editor only accepts 0 to 100.
''' </summary>
Public Class PromotionLigneProduitForm

End Class
