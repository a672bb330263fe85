''' <summary>
''' One entry of a PrintDatalist: a text line (font, column widths, alignments, left margin) or an
''' image (with an optional size).
''' </summary>
Public Class PrintData
    Public Id As Integer
    Public StringValue As String
    Public Fnt As System.Drawing.Font
    Public ColumnWidth() As Integer
    Public CAlign() As StringFormat
    Public iLeft As Integer
    Public Img As System.Drawing.Image
    Public Width As Integer
    Public Height As Integer

    Public Sub New(ByVal Id As Integer, ByVal StringValue As String, ByVal Fnt As System.Drawing.Font, ByVal ColumnWidth() As Integer, ByVal CAlign() As StringFormat, ByVal iLeft As Integer)
        Me.Id = Id
        Me.StringValue = StringValue
        Me.Fnt = Fnt
        Me.ColumnWidth = ColumnWidth
        Me.CAlign = CAlign
        Me.iLeft = iLeft
    End Sub

    Public Sub New(ByVal Id As Integer, ByVal Img As System.Drawing.Image)
        Me.Id = Id
        Me.Img = Img
    End Sub

    Public Sub New(ByVal Id As Integer, ByVal Img As System.Drawing.Image, ByVal Width As Integer, ByVal Height As Integer)
        Me.New(Id, Img)
        Me.Width = Width
        Me.Height = Height
    End Sub
End Class
