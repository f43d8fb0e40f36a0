Namespace UI.TabViews
''' <summary>
''' The welcome view: what the program does.
''' </summary>
Public Class Welcome

End Class
End Namespace
