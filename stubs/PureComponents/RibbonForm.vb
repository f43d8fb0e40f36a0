' Stand-in for the PureComponents ActionSet library (a commercial ribbon control set that no
' registry serves): only the members that JaldaVia calls, written from those calls.
Imports PureComponents.ActionSet.Items

Namespace ActionSet.RibbonUI

    Public Enum RibbonBackground
        [Default]
        Form
        FormBackgroundColorful
    End Enum

    Public Class RibbonMenuItemEventArgs
        Inherits EventArgs

        Public Sub New(ByVal menuItem As RibbonMenuItem)
            Me.MenuItem = menuItem
        End Sub

        Public ReadOnly Property MenuItem As RibbonMenuItem
    End Class

    ''' <summary>A collection that tells its owner of each item added.</summary>
    Public Class RibbonCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly added As Action(Of T)

        Friend Sub New(ByVal added As Action(Of T))
            Me.added = added
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            added(item)
        End Sub
    End Class

    ''' <summary>
    ''' The frame of a borderless window: a caption with the icon and Text, and the ClientContainer
    ''' under it.
    ''' </summary>
    Public Class RibbonForm
        Inherits Control
        Implements ISupportInitialize

        Protected Const CaptionHeight As Integer = 26
        Private ReadOnly caption As New Label
        Private _clientContainer As Control

        Public Sub New()
            ' No layout before a derived frame has made its parts.
            SuspendLayout()
            caption.TextAlign = ContentAlignment.MiddleCenter
            caption.ImageAlign = ContentAlignment.MiddleLeft
            caption.BackColor = SystemColors.ActiveCaption
            caption.ForeColor = SystemColors.ActiveCaptionText
            Controls.Add(caption)
            BackColor = SystemColors.Control
            ResumeLayout(False)
        End Sub

        Public Property ShowButtonBar As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
        Public Property ShowMinimizeButton As Boolean = True
        Public Property ShowResizeHandler As Boolean = True
        Public Property FormBackground As RibbonBackground

        Public Property Icon As Image
            Get
                Return caption.Image
            End Get
            Set(ByVal value As Image)
                caption.Image = value
            End Set
        End Property

        Public Property ClientContainer As Control
            Get
                Return _clientContainer
            End Get
            Set(ByVal value As Control)
                _clientContainer = value
                PerformLayout()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            caption.Text = Text
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>Lays out what stands between the caption and the client area; returns its height.</summary>
        Protected Overridable Function LayoutTop(ByVal top As Integer) As Integer
            Return 0
        End Function

        ''' <summary>Lays out what stands under the client area; returns its height.</summary>
        Protected Overridable Function LayoutBottom() As Integer
            Return 0
        End Function

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            caption.SetBounds(0, 0, Width, CaptionHeight)
            Dim top As Integer = CaptionHeight + LayoutTop(CaptionHeight)
            Dim bottom As Integer = Height - LayoutBottom()
            If _clientContainer IsNot Nothing Then
                _clientContainer.SetBounds(0, top, Width, Math.Max(0, bottom - top))
            End If
            MyBase.OnLayout(levent)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

End Namespace
