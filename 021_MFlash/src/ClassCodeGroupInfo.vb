''' <summary>
''' Holds one code group's number, address range and checksum as strings. CodeGroupInfo is a plain
''' Sub, not a constructor, so it is called after New to set all four.
''' </summary>
Public Class ClassCodeGroupInfo
    Public CGNumber, CGStartAddress, CGEndAddress, CGCheckSum As String


    Public Sub CodeGroupInfo(ByVal cgNum As String, ByVal saddr As String, ByVal eaddr As String, ByVal cs As String)
        CGNumber = cgNum
        CGStartAddress = saddr
        CGEndAddress = eaddr
        CGCheckSum = cs
    End Sub
End Class
