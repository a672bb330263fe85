Namespace Encryption
    ''' <summary>
    ''' Bytes handed to Symmetric, set and read as text (UTF-8) or as hex.
    ''' </summary>
    Friend Class Data
        ''' <summary>
        ''' Bytes is the only store. Text, Hex and ToHex all read or replace it, so setting one view
        ''' overwrites the other.
        ''' </summary>
        Public Bytes As Byte()

        Public Sub New()
        End Sub

        Public Sub New(ByVal Texte As String)
            Text = Texte
        End Sub

        Public Sub New(ByVal b As Byte())
            Bytes = b
        End Sub

        Public Property Text As String
            Get
                ' A Data built with the empty constructor has no bytes and reads as "" here
                ' instead of throwing.
                Return If(Bytes Is Nothing, "", System.Text.Encoding.UTF8.GetString(Bytes))
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing throws, because UTF8.GetBytes rejects a null string.
                Bytes = System.Text.Encoding.UTF8.GetBytes(value)
            End Set
        End Property

        Public WriteOnly Property Hex As String
            Set(ByVal value As String)
                Bytes = Utils.FromHex(value)
            End Set
        End Property

        Public Function ToHex() As String
            Return Utils.ToHex(Bytes)
        End Function
    End Class
End Namespace
