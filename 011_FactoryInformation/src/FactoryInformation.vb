' Passes phone data to a decoder and sets shared module state first. Each parse function stores
' the token string's Command Format value in the shared CmdFormat, then returns 1 if the decoder
' produced non-empty text and 0 if it produced an empty string. ParseFactoryInfo also calls SetMA
' before decoding, which maps the MA and SubMA tokens onto the shared enum values.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Public Class FactoryInformation
    Public Shared Function ParseDefaultInfo(ByVal DataIn As String, ByRef DataOut As String, ByVal TokenString As String) As Integer
        DataOut = ""

        ' CmdFormat is shared, so this value stays in place for later calls too.
        CmdFormat = GetTokenValue(TokenString, "Command Format", "|")

        DataOut = GetDefFileInfo(DataIn, False)
        If DataOut <> "" Then
            ParseDefaultInfo = 1
        Else
            ParseDefaultInfo = 0
        End If
    End Function

    Public Shared Function ParseFactoryInfo(ByVal DataIn As String, ByRef DataOut As String, ByVal TokenString As String) As Integer
        DataOut = ""
        CmdFormat = GetTokenValue(TokenString, "Command Format", "|")

        ' Runs before GetFactoryInfo so MA and SubMA match this token string; ParseDefaultInfo
        ' never calls it and leaves them as an earlier call set them.
        SetMA(TokenString)

        DataOut = GetFactoryInfo(DataIn, False)
        If DataOut <> "" Then
            ParseFactoryInfo = 1
        Else
            ParseFactoryInfo = 0
        End If
    End Function

    Public Shared Sub SetMA(ByVal DataIn As String)
        Dim MA As String
        Dim SubMA As String


        ' Comparisons are exact, so a value that matches no branch leaves the shared MA unchanged.
        MA = GetTokenValue(DataIn, "MA", "|")

        If MA = "CDMA" Then
            ModuleGlobalVariables.MA = ModuleGlobalVariables.MAType.CDMA
        ElseIf MA = "GSM" Then
            ModuleGlobalVariables.MA = ModuleGlobalVariables.MAType.GSM
        ElseIf MA = "TDMA" Then
            ModuleGlobalVariables.MA = ModuleGlobalVariables.MAType.TDMA

        ElseIf MA = "CDMA1X" Then
            ModuleGlobalVariables.MA = ModuleGlobalVariables.MAType.CDMA1X

            ' SubMA is read only in the CDMA1X branch; an unmatched value leaves the shared SubMA
            ' as it was.
            SubMA = GetTokenValue(DataIn, "SubMA", "|")
            If SubMA = "i510x" Then
                ModuleGlobalVariables.SubMA = ModuleGlobalVariables.SubMAType.i510x
            ElseIf SubMA = "i510x_iden" Then
                ModuleGlobalVariables.SubMA = ModuleGlobalVariables.SubMAType.i510x_iden
            ElseIf SubMA = "i6050" Then
                ModuleGlobalVariables.SubMA = ModuleGlobalVariables.SubMAType.i6050
            ElseIf SubMA = "i6100" Then
                ModuleGlobalVariables.SubMA = ModuleGlobalVariables.SubMAType.i6100
            ElseIf SubMA = "i6300" Then
                ModuleGlobalVariables.SubMA = ModuleGlobalVariables.SubMAType.i6300
            ElseIf SubMA = "i6500" Then
                ModuleGlobalVariables.SubMA = ModuleGlobalVariables.SubMAType.i6500
            ElseIf SubMA = "i6x50" Then
                ModuleGlobalVariables.SubMA = ModuleGlobalVariables.SubMAType.i6x50
            End If


        ElseIf MA = "i3G" Then
            ModuleGlobalVariables.MA = ModuleGlobalVariables.MAType.i3G
        ElseIf MA = "i3GSM" Then
            ModuleGlobalVariables.MA = ModuleGlobalVariables.MAType.i3GSM
        End If

    End Sub

End Class
