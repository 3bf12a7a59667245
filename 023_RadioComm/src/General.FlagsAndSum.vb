' Checks a web page for a newer RadioComm release and fills the updates form with the result, and
' also sums an array. CheckForProgramFlags downloads the page, finds the first line carrying a
' release file name, and turns both that version and RCVersion into comparable integers. It then
' writes labels on FormRCUpdatesPtr and sets RCUpdatesAvailable. Any failure along that path falls
' into the inner Catch, which shows a "not available" message instead.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Net
Imports Microsoft.VisualBasic.ControlChars
Imports System.Data.SqlClient

Partial Module General

    ''' <summary>
    ''' Module-level counter used by sum's loop; CheckForProgramFlags declares its own local x,
    ''' which hides this one.
    ''' </summary>
    Private x As Short

    Public Sub CheckForProgramFlags()

        Try

            Dim objWebRequest As WebRequest
            Dim objResponse As WebResponse
            Dim sr As StreamReader
            Dim ReadStream As Stream
            Dim Content As String

            Dim found As Integer
            Dim ending As Integer
            Dim CurrentAvailableVersion As String = "0.0.0"
            Dim internet As Boolean = False

            ' Before a fixed cutoff date the intranet addresses are used, and after it the
            ' extranet ones; the same flag picks the download link further down.
            If DateTime.Now > New DateTime(2010, 10, 1) Then
                internet = True
            End If

            Try
                If internet = False Then
                    objWebRequest = WebRequest.Create("http://tools.intranet.example/go/PTEGToolFlags")
                Else
                    objWebRequest = WebRequest.Create("http://tools.extranet.example/go/PTEGToolFlags")
                End If
                ' A five-second timeout keeps an unreachable server from stalling the caller; the
                ' timeout exception lands in the inner Catch.
                objWebRequest.Timeout = 5000
                objResponse = objWebRequest.GetResponse()
                Try
                    ReadStream = objResponse.GetResponseStream()
                    Dim encode As System.Text.Encoding = _
                        System.Text.Encoding.GetEncoding("utf-8")
                    sr = New StreamReader(ReadStream, encode)
                    Content = sr.ReadToEnd()
                Finally
                    If Not sr Is Nothing Then sr.Dispose()
                    If Not objResponse Is Nothing Then objResponse.Close()
                End Try
                Dim splitcontent() As String = Split(Content, vbCrLf)
                Dim x As Integer
                For x = 0 To UBound(splitcontent)
                    ' The "> 1" test skips lines where the marker is the very first character, so
                    ' only a marker inside a line, such as within a link, is taken.
                    If InStr(1, splitcontent(x), "RadioCommRelease_") > 1 Then
                        ' Encoded dots are decoded first so ".txt" and the version parts can be
                        ' found, e.g. "RadioCommRelease_5%2E6%2E1.txt" becomes
                        ' "RadioCommRelease_5.6.1.txt".
                        splitcontent(x) = splitcontent(x).Replace("%2E", ".")
                        found = InStr(1, splitcontent(x), "RadioCommRelease_")
                        ending = InStr(found, splitcontent(x), ".txt")
                        ' 17 is the length of "RadioCommRelease_", so Mid takes the text between
                        ' the marker and ".txt", giving "5.6.1". If no line matches, the version
                        ' stays "0.0.0", which can never be newer.
                        CurrentAvailableVersion = Mid(splitcontent(x), found + 17, ending - found - 17)
                        Exit For
                    End If
                Next
                'convert current operating release to a numerical value to compare with the current version
                splitcontent = Split(RCVersion, ".")
                ' Pads minor to two digits and build to three, so "5.6.1" becomes "5"+"06"+"001" =
                ' 506001. A version with fewer than three parts or non-numeric text throws and
                ' shows the "not available" message.
                Dim CurrentOperationVersion As Integer = CInt((splitcontent(0) + splitcontent(1).PadLeft(2, "0"c) + splitcontent(2).PadLeft(3, "0"c)))
                'convert current available release to a numerical value to compare with the installed version
                splitcontent = Split(CurrentAvailableVersion, ".")
                Dim CurrentAvailableVersionNumber As Integer = CInt((splitcontent(0) + splitcontent(1).PadLeft(2, "0"c) + splitcontent(2).PadLeft(3, "0"c)))

                If CurrentAvailableVersionNumber > CurrentOperationVersion Then
                    FormRCUpdatesPtr.lblRCUpdatesHeader.Text = "RadioComm update is available for download."
                    FormRCUpdatesPtr.lblRCCurrentVersion.Text = "Current RadioComm Version: " & RCVersion
                    FormRCUpdatesPtr.lblRCAvailableVersion.Text = "Available RadioComm Version: " & CurrentAvailableVersion
                    ' The download link depends on the build edition as well as on the
                    ' intranet/extranet choice.
                    If Compile = CompileType.FullVersion Then
                        If internet = False Then
                            FormRCUpdatesPtr.lblRCUpdateLink.Text = "http://tools.intranet.example/go/349608314"
                        Else
                            FormRCUpdatesPtr.lblRCUpdateLink.Text = "http://tools.extranet.example/go/349608314"
                        End If
                    ElseIf Compile = CompileType.ServiceEdition Then
                        If internet = False Then
                            FormRCUpdatesPtr.lblRCUpdateLink.Text = "http://tools.intranet.example/go/110399508"
                        Else
                            FormRCUpdatesPtr.lblRCUpdateLink.Text = "http://tools.extranet.example/go/110399508"
                        End If
                    Else
                        If internet = False Then
                            FormRCUpdatesPtr.lblRCUpdateLink.Text = "http://tools.intranet.example/go/122352372"
                        Else
                            FormRCUpdatesPtr.lblRCUpdateLink.Text = "http://tools.extranet.example/go/122352372"
                        End If
                    End If
                    RCUpdatesAvailable = True
                Else
                    FormRCUpdatesPtr.lblRCUpdatesHeader.Text = "Latest version currently being run.  No update is required at this time."
                    FormRCUpdatesPtr.lblRCCurrentVersion.Visible = False
                    FormRCUpdatesPtr.lblRCAvailableVersion.Visible = False
                    FormRCUpdatesPtr.lblRCUpdateLink.Visible = False
                    RCUpdatesAvailable = False
                End If
            Catch
                FormRCUpdatesPtr.lblRCUpdatesHeader.Text = "Information not available on RadioComm Updates."
                FormRCUpdatesPtr.lblRCCurrentVersion.Visible = False
                FormRCUpdatesPtr.lblRCAvailableVersion.Visible = False
                FormRCUpdatesPtr.lblRCUpdateLink.Visible = False
                RCUpdatesAvailable = False
            End Try

        Catch exp As Exception
            ErrorHandler(exp, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Adds arry(1) through arry(UBound), skipping index 0; late binding under Option Strict Off
    ''' allows any array. An empty array returns 0, and after an error the partial total so far is
    ''' returned.
    ''' </summary>
    Public Function sum(ByRef arry As Object) As Integer
        Try
            sum = 0

            For x = 1 To UBound(arry)
                sum += arry(x)
            Next

        Catch exp As Exception
            ErrorHandler(exp, "", Nothing, Nothing)
        End Try
    End Function

End Module
