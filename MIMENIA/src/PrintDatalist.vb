' Holds an ordered list of PrintData entries, each either a text line with its font and optional
' column layout or an image, and each tagged with an integer Id. The Add overloads build an entry,
' append it and return it. Item reads an entry by position, and IndexOf finds the position of an
' Id. The shared AddItemToDataList overloads wrap Add and hand back the same list, so calls can be
' chained.
Imports System.Drawing.Printing


Public Class PrintDatalist
    Inherits System.Collections.CollectionBase

    ''' <summary>
    ''' ColumnWidth, CAlign and iLeft go to PrintData unchanged, and the new entry is returned as
    ''' well as stored.
    ''' </summary>
    Public Function Add(ByVal Id As Integer, ByVal StringValue As String, ByVal Fnt As System.Drawing.Font, Optional ByVal ColumnWidth() As Integer = Nothing, Optional ByVal CAlign() As StringFormat = Nothing, Optional ByVal iLeft As Integer = 0) As PrintData

        Dim pData = New PrintData(Id, StringValue, Fnt, ColumnWidth, CAlign, iLeft)

        InnerList.Add(pData)

        Return pData

    End Function

    Public Function Add(ByVal Id As Integer, ByVal img As System.Drawing.Image) As PrintData

        Dim pData = New PrintData(Id, img)

        InnerList.Add(pData)

        Return pData

    End Function

    Public Function Add(ByVal Id As Integer, ByVal img As System.Drawing.Image, ByVal Width As Integer, ByVal Height As Integer) As PrintData

        Dim pData = New PrintData(Id, img, Width, Height)

        InnerList.Add(pData)

        Return pData

    End Function


    Default Public ReadOnly Property Item(ByVal Index As Integer) As PrintData
        Get

            ' Checks the range here so that a bad index raises IndexOutOfRangeException rather
            ' than the exception the inner list would raise.
            If Index > InnerList.Count - 1 OrElse Index < 0 Then

                Throw New System.IndexOutOfRangeException("Index out of Range")

            End If

            Return CType(InnerList.Item(Index), PrintData)

        End Get
    End Property

    ''' <summary>
    ''' Scans in order and returns the first position whose Id matches, or -1 when none does. Add
    ''' never checks Ids for uniqueness, so a later entry with a duplicate Id is never found here.
    ''' </summary>
    Function IndexOf(ByVal Id As Integer) As Integer

        Dim pData As PrintData

        Dim Intidx As Integer = -1

        For i As Integer = 0 To InnerList.Count - 1

            pData = CType(InnerList.Item(i), PrintData)

            If pData.Id = Id Then

                Intidx = i

                Exit For

            End If

        Next

        Return Intidx

    End Function

    ''' <summary>
    ''' Returns the list that was passed in, typed as Object because no return type is declared. The
    ''' ByRef reference itself is never reassigned.
    ''' </summary>
    Public Shared Function AddItemToDataList(ByRef PrintDatalist As PrintDatalist, ByVal Id As Integer, ByVal StringValue As String, ByVal Fnt As System.Drawing.Font, Optional ByVal ColumnWidth() As Integer = Nothing, Optional ByVal CFormat() As StringFormat = Nothing, Optional ByVal iLeft As Integer = 0)

        PrintDatalist.Add(Id, StringValue, Fnt, ColumnWidth, CFormat, iLeft)

        Return PrintDatalist

    End Function

    Public Shared Function AddItemToDataList(ByRef PrintDatalist As PrintDatalist, ByVal Id As Integer, ByVal Img As System.Drawing.Image)

        PrintDatalist.Add(Id, Img)

        Return PrintDatalist

    End Function

    Public Shared Function AddItemToDataList(ByRef PrintDatalist As PrintDatalist, ByVal Id As Integer, ByVal Img As System.Drawing.Image, ByVal Width As Integer, ByVal Height As Integer)

        PrintDatalist.Add(Id, Img, Width, Height)

        Return PrintDatalist

    End Function
End Class
