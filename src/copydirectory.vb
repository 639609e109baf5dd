' Declares an empty class; its imports bring directory services and file-system helpers into
' scope.
Imports System.DirectoryServices
Imports Microsoft.VisualBasic.FileIO.FileSystem
Class copydirectory

End Class
