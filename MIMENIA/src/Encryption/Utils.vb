' Converts byte arrays to uppercase hex text and back; FromHex reports any parse failure as a
' FormatException that includes the input text.
Namespace Encryption
Friend Class Utils
    Friend Shared Function ToHex(ba As Byte()) As String
        ' Null and empty input both give an empty string, while FromHex gives Nothing for empty
        ' text.
        If ba Is Nothing OrElse ba.Length = 0 Then
            Return ""
        End If
        Dim sb As New System.Text.StringBuilder
        For Each be As Byte In ba
            ' X2 pads each byte to two uppercase digits, so 10 becomes "0A" and the output is
            ' twice the array length.
            sb.Append(String.Format("{0:X2}", be))
        Next
        Return sb.ToString()
    End Function

    Friend Shared Function FromHex(hexEncoded As String) As Byte()
        If hexEncoded Is Nothing OrElse hexEncoded.Length = 0 Then
            Return Nothing
        End If
        Try
            Dim len As Integer = Convert.ToInt32(hexEncoded.Length / 2)
            Dim ba As Byte() = New Byte(len - 1) {}
            For i As Integer = 0 To len - 1
                ' An 8-character input gives 4 bytes, each parsed in base 16 from characters 2i
                ' and 2i+1.
                ba(i) = Convert.ToByte(hexEncoded.Substring(i * 2, 2), 16)
            Next
            Return ba
        Catch ex As Exception
            Throw New FormatException("The provided string does not appear to be Hex encoded:" +
                Environment.NewLine + hexEncoded + Environment.NewLine, ex)
        End Try
    End Function
End Class
End Namespace
