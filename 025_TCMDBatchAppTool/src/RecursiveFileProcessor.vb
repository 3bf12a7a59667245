''' <summary>
''' Lists the files of a PC folder and of all its subfolders: full paths, "\"-separated as the list
''' splits them, into PCFilesArray and byte sizes into PCFilesSize, for PopulateFileListView.
''' </summary>
Public Class RecursiveFileProcessor
    Public Shared Sub ProcessDirectory(ByVal TargetDirectory As String)
        PCFilesArray.Clear()
        PCFilesSize.Clear()
        For Each FileName As String In System.IO.Directory.GetFiles(TargetDirectory, "*", System.IO.SearchOption.AllDirectories)
            PCFilesArray.Add(Replace(FileName, "/", "\"))
            PCFilesSize.Add(CStr(New System.IO.FileInfo(FileName).Length))
        Next
    End Sub
End Class
