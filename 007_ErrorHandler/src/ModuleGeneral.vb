''' <summary>
''' Parses the pipe-separated name=value strings that every setter receives, and expands short
''' recipient names into a semicolon-separated mail list. Both helpers report their own failures
''' through the shared ErrorHandlerPtr and then return an empty string, so
''' ClassErrorHandler.Initialize must have run first.
''' </summary>
Module ModuleGeneral
    ''' <summary>
    ''' Returns the trimmed text after the first "=" of the first token whose name matches field,
    ''' ignoring case and surrounding spaces, or an empty string when nothing matches. For
    ''' "|AppName=Tool|AppVersion=2.1" and field "appversion", the leading pipe is dropped, the
    ''' tokens are "AppName=Tool" and "AppVersion=2.1", and "2.1" is returned. Text after a second
    ''' "=" is dropped.
    ''' </summary>
    Public Function GetTokenValue(ByVal cString As String, ByVal field As String, Optional ByVal Delimiter As String = "|") As String
        Try
            '==============================================================================
            ' Name   : getTokenValue
            ' Inputs : cString - String containing the removed field.
            '        : field - field whose data is needed.
            '        : Delimiter - default to PIPE
            ' Output : value
            ' Action : This function returns the data of the passed field
            '        : from cString
            '==============================================================================
            ' if the first character is the delimeter, remove it before processing further
            Dim i As Integer
            Dim tokens() As String
            Dim subTokens() As String

            If (Left(cString, 1) = Delimiter) Then
                cString = Mid(cString, 2)
            End If
            tokens = Split(cString, Delimiter)
            For i = 0 To UBound(tokens)
                subTokens = Split(tokens(i), "=")
                If Trim(UCase(subTokens(0))) = Trim(UCase(field)) Then
                    ' A matching token with no "=" has no second element, so this throws and the
                    ' Catch returns an empty string.
                    GetTokenValue = Trim(subTokens(1))
                    Exit Function
                End If
            Next i
            GetTokenValue = ""
        Catch ex As Exception
            ErrorHandlerPtr.ErrorHandler(ex, False)
            GetTokenValue = ""
        End Try
    End Function
    ''' <summary>
    ''' Input "ops,qa@host" gives "ops" with a fixed company domain appended, then "qa@host"
    ''' unchanged, each followed by ";", and the last ";" is cut. An entry counts as a full address
    ''' when it contains "@" anywhere. Entries are not trimmed.
    ''' </summary>
    Public Function BuildRecipientList(ByVal RecipientList As String) As String
        Try
            Dim LastPos As Int16
            Dim strArray() As String
            Dim AStr As String

            If RecipientList <> "" Then
                BuildRecipientList = ""

                strArray = Split(RecipientList, ",")
                For Each AStr In strArray
                    If System.Text.RegularExpressions.Regex.IsMatch(AStr, "@") = True Then
                        BuildRecipientList += String.Format("{0};", AStr)
                    Else
                        BuildRecipientList += String.Format("{0}@corp.example;", AStr)
                    End If
                Next

                ' Never zero here, because each entry adds at least ";".
                LastPos = Len(BuildRecipientList)

                If Mid(BuildRecipientList, LastPos, 1) = ";" Then
                    BuildRecipientList = Mid(BuildRecipientList, 1, LastPos - 1)
                End If
            Else
                BuildRecipientList = ""
            End If
        Catch ex As Exception
            ErrorHandlerPtr.ErrorHandler(ex, False)
            BuildRecipientList = ""
        End Try
    End Function
End Module
