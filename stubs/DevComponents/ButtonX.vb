' Stands in for DevComponents DotNetBar's ButtonX: a Button that also clicks on its Shortcuts keys,
' caught through its form's KeyDown (the form's KeyPreview is turned on).
Namespace DevComponents.DotNetBar
    Public Class ButtonX
        Inherits Button

        Private mForm As Form
        Private mImage As Image
        Private mFixed As Size
        Private mTip As ToolTip

        Public ReadOnly Property Shortcuts As New List(Of eShortcut)
        ''' <summary>
        ''' ColorTable, Style, Symbol and SymbolSize are only stored here. The button keeps the
        ''' standard Button look and draws no symbol, unlike DotNetBar's ButtonX, which colours
        ''' itself from these settings and draws the symbol glyph.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single

        Public Shadows Property Image As Image
            Get
                Return mImage
            End Get
            Set(value As Image)
                mImage = value
                ShowImage()
            End Set
        End Property

        ' The image is drawn at this size when set.
        Public Property ImageFixedSize As Size
            Get
                Return mFixed
            End Get
            Set(value As Size)
                mFixed = value
                ShowImage()
            End Set
        End Property

        Public Property ImagePosition As eImagePosition
            Get
                Return If(TextImageRelation = TextImageRelation.ImageAboveText, eImagePosition.Top, eImagePosition.Left)
            End Get
            Set(value As eImagePosition)
                TextImageRelation = If(value = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
            End Set
        End Property

        Public Property TextAlignment As eButtonTextAlignment
            Get
                Return If(TextAlign = ContentAlignment.MiddleLeft, eButtonTextAlignment.Left, eButtonTextAlignment.Center)
            End Get
            Set(value As eButtonTextAlignment)
                TextAlign = If(value = eButtonTextAlignment.Left, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return If(mTip Is Nothing, "", mTip.GetToolTip(Me))
            End Get
            Set(value As String)
                If mTip Is Nothing Then mTip = New ToolTip()
                mTip.SetToolTip(Me, value)
            End Set
        End Property

        Private Sub ShowImage()
            If mImage IsNot Nothing AndAlso Not mFixed.IsEmpty AndAlso mImage.Size <> mFixed Then
                MyBase.Image = New Bitmap(mImage, mFixed)
            Else
                MyBase.Image = mImage
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim f = FindForm()
            If Shortcuts.Count = 0 OrElse f Is Nothing OrElse f Is mForm Then Return
            If mForm IsNot Nothing Then RemoveHandler mForm.KeyDown, AddressOf Form_KeyDown
            mForm = f
            f.KeyPreview = True
            AddHandler f.KeyDown, AddressOf Form_KeyDown
        End Sub

        Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs)
            If e.Handled OrElse Not Shortcuts.Contains(CType(e.KeyData, eShortcut)) OrElse Not CanSelect Then Return
            e.Handled = True
            e.SuppressKeyPress = True
            PerformClick()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                If mForm IsNot Nothing Then RemoveHandler mForm.KeyDown, AddressOf Form_KeyDown
                If mTip IsNot Nothing Then mTip.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
