' Opens the cash drawer by sending a raw escape sequence to the configured ticket printer.
Imports DevComponents.DotNetBar.Controls
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar.Rendering

Partial Public Class POSFormbis2
    Inherits System.Windows.Forms.Form

    Public Sub OpenCashdrawer()

        Dim strCombinedCashDrawerString2 As String = Chr(27) & "p0@@"

        ' The printer name comes from the first row returned for the TICKETPRINTER parameter.
        Dim IMPRIMANTE As String = Parametre.GetByDESIGPAR("TICKETPRINTER")(0)("VALPAR_STRING")
        mdlprint.RawPrinter.PrintRaw(IMPRIMANTE, strCombinedCashDrawerString2)

    End Sub

End Class
