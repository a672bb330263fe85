Imports System.Security.Cryptography

Namespace Encryption
    ''' <summary>
    ''' Symmetric encryption of a Data with a key Data. The key bytes are padded with zeros (or cut)
    ''' to the nearest key size the algorithm takes.
    ''' </summary>
    Friend Class Symmetric
        Public Enum Provider
            Rijndael
        End Enum

        Private ReadOnly Algo As SymmetricAlgorithm

        Public Sub New(ByVal p As Provider, Optional ByVal useDefaultInitializationVector As Boolean = True)
            Algo = New RijndaelManaged()
            ' The IV is a new array of BlockSize \ 8 bytes, which is 16 for Rijndael's 128-bit
            ' default block. Encrypt and Decrypt both read Algo.IV, so they agree within one
            ' instance.
            If useDefaultInitializationVector Then Algo.IV = New Byte(Algo.BlockSize \ 8 - 1) {}
        End Sub

        Private Function Cle(ByVal key As Data) As Byte()
            Dim b As Byte() = If(key.Bytes, New Byte() {})
            ' Sizes follow the byte count: up to 16 gives 16, 17 to 24 gives 24, and more gives
            ' 32. ReDim Preserve pads with zero bytes or truncates, so a 20-byte key becomes 24
            ' and a 40-byte key is cut to 32.
            Dim n As Integer = 16
            If b.Length > 16 Then n = 24
            If b.Length > 24 Then n = 32
            ReDim Preserve b(n - 1)
            Return b
        End Function

        Public Function Encrypt(ByVal d As Data, ByVal key As Data) As Data
            Using t As ICryptoTransform = Algo.CreateEncryptor(Cle(key), Algo.IV)
                ' The whole input is transformed in one call with default PKCS7 padding, so 5
                ' input bytes give 16.
                Return New Data(t.TransformFinalBlock(d.Bytes, 0, d.Bytes.Length))
            End Using
        End Function

        Public Function Decrypt(ByVal d As Data, ByVal key As Data) As Data
            Using t As ICryptoTransform = Algo.CreateDecryptor(Cle(key), Algo.IV)
                ' Decrypt needs the same key after Cle and the same IV. A mismatch usually fails
                ' on the padding check.
                Return New Data(t.TransformFinalBlock(d.Bytes, 0, d.Bytes.Length))
            End Using
        End Function
    End Class
End Namespace
