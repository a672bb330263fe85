Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.Keyboard
Imports System.Drawing.Printing

Partial Public Class POSFormbis2
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

#End Region


End Class
