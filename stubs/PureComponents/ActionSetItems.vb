' Stand-in for the PureComponents ActionSet library (a commercial ribbon control set that no
' registry serves): only the members that JaldaVia calls, written from those calls.

Namespace ActionSet.Controls

    ''' <summary>The title, text and image of a ribbon item's tip. Changes are announced so that a shown tip follows them.</summary>
    Public Class ActionScreenTip
        Private _description As String

        Public Property Active As Boolean
        Public Property Text As String
        Public Property Image As Image

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(ByVal value As String)
                _description = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Event Changed As EventHandler
    End Class

End Namespace

Namespace ActionSet.Items

    ''' <summary>An entry of the application menu or of a drop-down button.</summary>
    Public Class RibbonMenuItem
        Public Property Text As String
        Public Property Description As String
        Public Property Image As Image
    End Class

    ''' <summary>A menu entry that can hold a submenu.</summary>
    Public Class RibbonMenuTopLevelItem
        Inherits RibbonMenuItem

        Public ReadOnly Property Subitems As New List(Of RibbonMenuItem)
    End Class

    Public Class RibbonMenuSeparator
        Inherits RibbonMenuItem
    End Class

    ''' <summary>Turns menu entries into a Windows Forms menu; a click on a leaf entry is handed to onClick.</summary>
    Friend Module RibbonMenuBuilder

        Friend Function CreateMenu(ByVal items As IEnumerable(Of RibbonMenuItem), ByVal onClick As Action(Of RibbonMenuItem)) As ContextMenuStrip
            Dim menu As New ContextMenuStrip
            AddItems(menu.Items, items, onClick)
            Return menu
        End Function

        Private Sub AddItems(ByVal target As ToolStripItemCollection, ByVal items As IEnumerable(Of RibbonMenuItem), ByVal onClick As Action(Of RibbonMenuItem))
            For Each item As RibbonMenuItem In items
                If TypeOf item Is RibbonMenuSeparator Then
                    target.Add(New ToolStripSeparator)
                    Continue For
                End If
                Dim entry As New ToolStripMenuItem(item.Text, item.Image)
                entry.ToolTipText = item.Description
                Dim topLevel As RibbonMenuTopLevelItem = TryCast(item, RibbonMenuTopLevelItem)
                If topLevel IsNot Nothing AndAlso topLevel.Subitems.Count > 0 Then
                    AddItems(entry.DropDownItems, topLevel.Subitems, onClick)
                Else
                    Dim clicked As RibbonMenuItem = item
                    AddHandler entry.Click, Sub() onClick(clicked)
                End If
                target.Add(entry)
            Next
        End Sub

    End Module

End Namespace
