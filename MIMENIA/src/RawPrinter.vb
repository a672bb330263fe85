''' <summary>
''' Impression brute (octets de commande du tiroir-caisse vers l'imprimante ticket). Faute de voie
''' .NET simple vers la file d'une imprimante, les octets sont déposés tels quels dans un fichier
''' de spool au nom de l'imprimante (dossier MIMENIA-spool du répertoire temporaire).
''' </summary>
Public Module mdlprint
    Public Class RawPrinter
        Public Shared Function PrintRaw(ByVal printerName As String, ByVal data As String) As Boolean
            Dim dossier As String = IO.Path.Combine(IO.Path.GetTempPath(), "MIMENIA-spool")
            IO.Directory.CreateDirectory(dossier)
            For Each c As Char In IO.Path.GetInvalidFileNameChars()
                printerName = printerName.Replace(c, "_"c)
            Next
            Using f As New IO.FileStream(IO.Path.Combine(dossier, printerName & ".raw"), IO.FileMode.Append)
                Dim octets As Byte() = System.Text.Encoding.GetEncoding(28591).GetBytes(data)
                f.Write(octets, 0, octets.Length)
            End Using
            Return True
        End Function
    End Class
End Module
