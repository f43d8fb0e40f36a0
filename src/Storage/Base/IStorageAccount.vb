' Describes a storage account by a short name and a full name.
Namespace Storage.Base
    Public Interface IStorageAccount
        Property Name() As String
        Property FullName() As String
    End Interface
End Namespace
