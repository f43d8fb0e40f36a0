' Describes a storage file whose name, full name, creation time and length are settable, while
' directory name and extension are read-only.
Namespace Storage.Base
    Public Interface IStorageFile
        Property Name() As String
        Property FullName() As String
        Property CreationTime() As Date
        Property Length() As Long
        ReadOnly Property DirectoryName() As String
        ReadOnly Property Extension() As String
    End Interface
End Namespace
