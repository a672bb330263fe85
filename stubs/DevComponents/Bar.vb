' Stands in for DevComponents DotNetBar's Bar and its items (ButtonItem, LabelItem,
' ControlContainerItem): the Bar shows its items on a ToolStrip that fills it.
Namespace DevComponents.DotNetBar
    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)
        Friend Changed As Action

        Public Sub AddRange(items As BaseItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public MustInherit Class BaseItem
        Inherits System.ComponentModel.Component

        Private mText As String = ""
        Private mVisible As Boolean = True
        Protected mItem As ToolStripItem

        Public Property Name As String = ""

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = value
                If mItem IsNot Nothing Then mItem.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value
                If mItem IsNot Nothing Then mItem.Visible = value
            End Set
        End Property

        ' The ToolStrip item showing this item, made once on first use.
        Friend Function GetItem(inMenu As Boolean) As ToolStripItem
            If mItem Is Nothing Then
                mItem = CreateItem(inMenu)
                If mItem Is Nothing Then Return Nothing
                mItem.Name = Name
                If TypeOf Me IsNot ControlContainerItem Then mItem.Text = mText
                mItem.Visible = mVisible
            End If
            Return mItem
        End Function

        Protected MustOverride Function CreateItem(inMenu As Boolean) As ToolStripItem
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Private mImage As Image
        Private mTip As String = ""
        Private mBold As Boolean
        Private mStyle As eButtonStyle

        Public Event Click As EventHandler

        Public ReadOnly Property SubItems As New SubItemsCollection

        Public Sub New()
            SubItems.Changed = AddressOf FillSubItems
        End Sub

        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(value As Image)
                mImage = value
                Apply()
            End Set
        End Property

        Public WriteOnly Property Icon As Icon
            Set(value As Icon)
                Image = If(value Is Nothing, Nothing, value.ToBitmap())
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return mTip
            End Get
            Set(value As String)
                mTip = value
                Apply()
            End Set
        End Property

        Public Property FontBold As Boolean
            Get
                Return mBold
            End Get
            Set(value As Boolean)
                mBold = value
                Apply()
            End Set
        End Property

        Public Property ButtonStyle As eButtonStyle
            Get
                Return mStyle
            End Get
            Set(value As eButtonStyle)
                mStyle = value
                Apply()
            End Set
        End Property

        Protected Overrides Function CreateItem(inMenu As Boolean) As ToolStripItem
            If inMenu Then
                mItem = New ToolStripMenuItem()
            ElseIf SubItems.Count > 0 Then
                mItem = New ToolStripDropDownButton()
            Else
                mItem = New ToolStripButton()
            End If
            AddHandler mItem.Click, Sub(s, e) RaiseEvent Click(Me, e)
            Apply()
            FillSubItems()
            Return mItem
        End Function

        Private Sub Apply()
            If mItem Is Nothing Then Return
            mItem.Image = mImage
            mItem.ToolTipText = mTip
            If mBold Then mItem.Font = New Font(mItem.Font, FontStyle.Bold)
            If mImage Is Nothing Then
                mItem.DisplayStyle = ToolStripItemDisplayStyle.Text
            ElseIf mStyle = eButtonStyle.ImageAndText Then
                mItem.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Else
                mItem.DisplayStyle = ToolStripItemDisplayStyle.Image
            End If
        End Sub

        Private Sub FillSubItems()
            Dim dd = TryCast(mItem, ToolStripDropDownItem)
            If dd Is Nothing Then Return
            For Each s In SubItems
                Dim t = s.GetItem(True)
                If t IsNot Nothing AndAlso Not dd.DropDownItems.Contains(t) Then dd.DropDownItems.Add(t)
            Next
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
        Public Property ItemAlignment As eItemAlignment

        Protected Overrides Function CreateItem(inMenu As Boolean) As ToolStripItem
            Return New ToolStripLabel() With {.Alignment = If(ItemAlignment = eItemAlignment.Far, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)}
        End Function
    End Class

    Public Class ControlContainerItem
        Inherits BaseItem
        Public Property Control As Control
        ''' <summary>
        ''' AllowItemResize and MenuVisibility are only stored here. The hosted item keeps the
        ''' control's width from when it was created, whereas DotNetBar's ControlContainerItem can
        ''' resize the control and hide it in menus.
        ''' </summary>
        Public Property AllowItemResize As Boolean = True
        Public Property MenuVisibility As eMenuVisibility

        Protected Overrides Function CreateItem(inMenu As Boolean) As ToolStripItem
            If Control Is Nothing Then Return Nothing
            Return New Host(Control) With {.AutoSize = False, .Size = Control.Size}
        End Function

        ' Mono's ToolStrip lays a hosted control out at its preferred size (4 pixels wide for a text
        ' box); the item keeps the control's own width, as the designer set it.
        Private Class Host
            Inherits ToolStripControlHost

            Public Sub New(c As Control)
                MyBase.New(c)
            End Sub

            Public Overrides Function GetPreferredSize(constrainingSize As Size) As Size
                Return New Size(Control.Width, MyBase.GetPreferredSize(constrainingSize).Height)
            End Function
        End Class
    End Class

    Public Class Bar
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly mStrip As New ToolStrip() With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .RenderMode = ToolStripRenderMode.System}

        Public ReadOnly Property Items As New SubItemsCollection
        ''' <summary>
        ''' AntiAlias, DockSide, Stretch, Style and both paddings are only stored, and nothing in
        ''' this stub reads them. The bar keeps the fixed look of its system-rendered ToolStrip,
        ''' whereas DotNetBar's Bar uses these properties to dock, stretch, style and pad itself.
        ''' </summary>
        Public Property AntiAlias As Boolean
        Public Property DockSide As eDockSide
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer

        Public Sub New()
            Controls.Add(mStrip)
            Items.Changed = AddressOf FillStrip
            ' The control colour unless the designer sets one (a transparent parent's would paint the strip black).
            BackColor = SystemColors.Control
        End Sub

        Private Sub FillStrip()
            If Not IsHandleCreated Then Return
            For Each i In Items
                Dim t = i.GetItem(False)
                If t IsNot Nothing AndAlso Not mStrip.Items.Contains(t) Then mStrip.Items.Add(t)
            Next
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            FillStrip()
            ' Controls placed on the bar outside any item stay where they were put, above the strip.
            mStrip.SendToBack()
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            mStrip.BackColor = BackColor
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
