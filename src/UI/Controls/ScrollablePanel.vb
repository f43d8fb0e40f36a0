Namespace UI.Controls
''' <summary>
''' A list of controls: each one added to ControlItems stands under the one before, and the panel
''' scrolls when they don't fit.
''' </summary>
Public Class ScrollablePanel

    Public ReadOnly Property ControlItems As Control.ControlCollection
        Get
            Return Controls
        End Get
    End Property

End Class
End Namespace
