Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Imports System.IO.Ports
Imports System.Windows.Forms

Public Class ConsommationForm

    ''' <summary>
    ''' Controls exist only after InitializeComponent, so code using them follows it.
    ''' </summary>
    Public Sub New()

        ' Appel requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub

End Class
