' Fills the settings form's numbering grid from Numerotation.GetList, then relabels and hides
' columns for display.
Partial Public Class ParametresForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Actualiser()

        ' The edits below look up columns by name, so they must run after this binding and rely on
        ' it producing columns named prefix, sufix, type and champs.
        NumerotationDataGridViewX.DataSource = Numerotation.GetList()

        NumerotationDataGridViewX.Columns("prefix").HeaderText = "Prefix"
        NumerotationDataGridViewX.Columns("sufix").HeaderText = "Sufix"
        ' The type column stays bound but hidden, so its data remains in the grid without being
        ' shown.
        NumerotationDataGridViewX.Columns("type").Visible = False
        NumerotationDataGridViewX.Columns("champs").HeaderText = "Operation"
    End Sub

End Class

#Region "Définitions"
#End Region
#Region "Restitution du dictionnaire des infos à imprimer"
#End Region
#Region "Infos Logiques"
#End Region
#Region "Instructions"
#End Region
#Region "CheckStates"
#End Region
#Region "Méthodes"
#End Region
#Region "Evènements"
#End Region
#Region "Routines"
#End Region
#Region "Taux Tva"

#End Region
#Region "Marges"
#End Region
#Region "Police"
#End Region
#Region "Docs"
#End Region
#Region "Parametres Généraux"
#End Region
#Region "Styles de Documents"
#End Region
#Region "Ajout d'une information à imprimer"
#End Region
#Region "ParametresImpression"
#End Region
#Region "FAV"
#End Region
#Region "ConditionPaiement"
#End Region
