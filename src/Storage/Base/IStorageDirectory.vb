' Describes a storage directory by a short name and a full name.
Namespace Storage.Base
    Public Interface IStorageDirectory
        Property Name() As String
        Property FullName() As String
    End Interface
End Namespace
