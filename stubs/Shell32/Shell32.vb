' Stand-in for Shell32 (COM Shell.Application): a zip's items copied into a folder, extracted with System.IO.Compression.
Imports System.IO
Imports System.IO.Compression

''' <summary>The shell: a folder or a zip file by its path.</summary>
Public Class Shell
    Public Function [NameSpace](ByVal vDir As Object) As Folder
        Return New Folder(CStr(vDir))
    End Function
End Class

''' <summary>A folder, or a zip file seen as a folder.</summary>
Public Class Folder
    Friend str_path As String

    Friend Sub New(ByVal a_path As String)
        str_path = a_path
    End Sub

    Public Function Items() As FolderItems
        Return New FolderItems(str_path)
    End Function

    ''' <summary>Extracts every entry of the zip the items come from into this folder, overwriting (the options are not read).</summary>
    Public Sub CopyHere(ByVal vItem As Object, Optional ByVal vOptions As Object = Nothing)
        Using zip As ZipArchive = ZipFile.OpenRead(CType(vItem, FolderItems).str_path)
            For Each entry As ZipArchiveEntry In zip.Entries
                Dim str_dst As String = Path.Combine(str_path, entry.FullName)
                If entry.Name = "" Then
                    Directory.CreateDirectory(str_dst)
                Else
                    Directory.CreateDirectory(Path.GetDirectoryName(str_dst))
                    entry.ExtractToFile(str_dst, True)
                End If
            Next
        End Using
    End Sub
End Class

''' <summary>The items of a folder or zip: kept as the path they come from.</summary>
Public Class FolderItems
    Friend str_path As String

    Friend Sub New(ByVal a_path As String)
        str_path = a_path
    End Sub
End Class
