' Stand-in for the J# runtime library vjslib: only the java.io / java.util.zip members that
' UncompressFile (RadioComm General.CommonFunctions.vb, 021_MFlash ModuleGeneral.vb) calls, handing on to
' System.IO and System.IO.Compression.
Namespace java.io

    Public Class FileInputStream
        Friend ReadOnly BaseStream As Stream
        Public Sub New(ByVal name As String)
            BaseStream = New FileStream(name, FileMode.Open, FileAccess.Read)
        End Sub
        Public Sub close()
            BaseStream.Dispose()
        End Sub
    End Class

    Public Class FileOutputStream
        Private ReadOnly BaseStream As Stream
        Public Sub New(ByVal name As String)
            BaseStream = New FileStream(name, FileMode.Create, FileAccess.Write)
        End Sub
        Public Sub write(ByVal b As SByte(), ByVal off As Integer, ByVal len As Integer)
            BaseStream.Write(CType(CType(b, Array), Byte()), off, len)
        End Sub
        Public Sub close()
            BaseStream.Dispose()
        End Sub
    End Class

End Namespace

Namespace java.util.zip

    Public Class ZipEntry
        Private ReadOnly Name As String
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public Function getName() As String
            Return Name
        End Function
        Public Function isDirectory() As Boolean
            Return Name.EndsWith("/")
        End Function
    End Class

    ''' <summary>Reads the entries of a zip archive one after another, as J#'s ZipInputStream.</summary>
    Public Class ZipInputStream
        Private ReadOnly Archive As System.IO.Compression.ZipArchive
        Private NextIndex As Integer
        Private Current As Stream
        Public Sub New(ByVal input As java.io.FileInputStream)
            Archive = New System.IO.Compression.ZipArchive(input.BaseStream, System.IO.Compression.ZipArchiveMode.Read, True)
        End Sub
        ''' <summary>The next entry, or Nothing after the last one.</summary>
        Public Function getNextEntry() As ZipEntry
            If Current IsNot Nothing Then Current.Dispose()
            Current = Nothing
            If NextIndex >= Archive.Entries.Count Then Return Nothing
            Dim Entry As System.IO.Compression.ZipArchiveEntry = Archive.Entries(NextIndex)
            NextIndex += 1
            Current = Entry.Open()
            Return New ZipEntry(Entry.FullName)
        End Function
        ''' <summary>Bytes of the current entry read into b; -1 at its end.</summary>
        Public Function read(ByVal b As SByte()) As Integer
            If Current Is Nothing Then Return -1
            Dim n As Integer = Current.Read(CType(CType(b, Array), Byte()), 0, b.Length)
            Return If(n = 0, -1, n)
        End Function
        Public Sub close()
            If Current IsNot Nothing Then Current.Dispose()
            Archive.Dispose()
        End Sub
    End Class

End Namespace
