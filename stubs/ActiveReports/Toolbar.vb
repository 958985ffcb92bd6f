' Stand-in for the ActiveReports 3 report renderer, which can't be had: the viewer's toolbar and its tools.
Imports System.Windows.Forms

Namespace DataDynamics.ActiveReports.Toolbar
    Public Class ViewerToolbar
        Inherits ToolStrip

        ' The default tools, in this order; an empty caption is a separator.
        Private Shared ReadOnly DefaultTools As String() = {
            "開く", "印刷設定", "印刷", "", "", "ページ枠", "検索", "",
            "単一ページ", "複数ページ", "連続ページ", "", "縮小", "拡大", "ズーム", "",
            "前ページ", "次ページ", "ページ番号", "", "エクスポート", "Excel", "Word", "PDF"}

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Tools = New ToolCollection(Items)
            For Each caption As String In DefaultTools
                Items.Add(New Tool With {.Caption = caption, .ToolTip = caption, .Id = Items.Count + 1, .Enabled = caption <> ""})
            Next
        End Sub

        Public ReadOnly Property Tools As ToolCollection

        Friend Event ToolClick(ByVal tool As Tool)

        Friend Sub OnToolClick(ByVal tool As Tool)
            RaiseEvent ToolClick(tool)
        End Sub
    End Class

    Public Class ToolCollection
        Private ReadOnly _items As ToolStripItemCollection

        Friend Sub New(ByVal items As ToolStripItemCollection)
            _items = items
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Tool
            Get
                Return CType(_items(index), Tool)
            End Get
        End Property

        Public Sub Insert(ByVal index As Integer, ByVal tool As Tool)
            _items.Insert(index, tool)
        End Sub

        Public Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub
    End Class

    Public Class Tool
        Inherits ToolStripButton

        Public Property Id As Integer

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Dim bar = TryCast(Owner, ViewerToolbar)
            If bar IsNot Nothing Then bar.OnToolClick(Me)
        End Sub

        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return ToolTipText
            End Get
            Set(ByVal value As String)
                ToolTipText = value
            End Set
        End Property
    End Class

    Public Class Button
        Inherits Tool

        Public Shadows Property ImageIndex As Integer
        Public Property ButtonStyle As ButtonStyle
    End Class

    Public Enum ButtonStyle
        ToolbarButtonButton
        DropDown
    End Enum

    Public Class ToolClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal tool As Tool)
            Me.Tool = tool
        End Sub

        Public ReadOnly Property Tool As Tool
    End Class
End Namespace
