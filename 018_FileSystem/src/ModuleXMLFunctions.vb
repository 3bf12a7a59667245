' Loads product models and test command opcodes from two XML files in the tool application path
' into the product selection combo box, ModelsArray and TestCommandOpcodes. Each retrieve function
' turns its file into CRLF-separated text that starts with a header line, and PopulateXmlControls
' splits that text back apart. Both retrieve functions share the module's path, document,
' node-list and node fields and overwrite them on every call. Load and parse failures go to
' PrintStatus or ErrorHandler and come back as empty strings, which the caller treats as no data.
Option Explicit On

Imports System.IO
Imports System.Xml

Module ModuleXMLFunctions
    '** Used to read values from a simple XML file **
    Private simpleXmlFile As String = ""
    Private xmlDoc As XmlDocument
    Private xmlNode As XmlNode
    Private xmlNodeList As XmlNodeList

    ''' <summary>
    ''' Rebuilds the model list and the opcode table from scratch. It returns an empty string both
    ''' on success and after a caught exception.
    ''' </summary>
    Public Function PopulateXmlControls() As String
        Dim strItemKey As String = ""
        Dim strItemName As String = ""

        Try
            Dim strItems() As String = {}
            Dim strBuffer As String = ""
            Dim strTmp() As String = {}
            Dim intIdx As Integer
            Dim intItems As Short

            ' Cleared first so that a missing or unreadable models file leaves no stale models.
            ModelsArray = Nothing
            strBuffer = retrieveXMLInitialize()
            If strBuffer <> "" Then
                strTmp = Split(strBuffer, vbCrLf)
                FormProductSelectionPtr.ComboBoxProductSelection.Items.Clear()

                ' Starts at 1 to skip the header line. The empty piece after the final CRLF fails
                ' the check below, so ReDim only runs for real item lines.
                For intIdx = 1 To strTmp.GetUpperBound(0)
                    If strTmp(intIdx) <> "" Then
                        ReDim Preserve ModelsArray(intIdx - 1)
                        strItems = Split(strTmp(intIdx), "|")
                        ' Starts at 1 to skip the leading Model= segment. For
                        ' Model=X|Name=X|PreOption=P this visits Name=X and PreOption=P, matched
                        ' case-insensitively through UCase.
                        For intItems = 1 To strItems.GetUpperBound(0)
                            ' Only the text between the first and second equals signs is kept. A
                            ' segment with no equals sign throws on index 1 and ends in the catch.
                            strItemKey = Split(strItems(intItems), "=")(1)
                            strItemName = UCase(Split(strItems(intItems), "=")(0))
                            Select Case strItemName
                                Case "NAME"
                                    FormProductSelectionPtr.ComboBoxProductSelection.Items.Add(strItemKey)
                                    ModelsArray(intIdx - 1).ModelName = strItemKey
                                Case "PREOPTION"
                                    ModelsArray(intIdx - 1).ModelPreOption = strItemKey
                                Case "EXTRABYTES"
                                    ModelsArray(intIdx - 1).ModelExtraBytes = strItemKey
                            End Select
                        Next
                    End If
                Next intIdx
            End If

            strBuffer = retrieveXMLTestCommandOpcodes()
            TestCommandOpcodes.Clear()
            If strBuffer <> "" Then
                strTmp = Split(strBuffer, vbCrLf)
                For intIdx = 1 To strTmp.GetUpperBound(0)
                    ' Indented lines list an Item's XML attributes and carry no opcodes.
                    If strTmp(intIdx) <> "" AndAlso Not strTmp(intIdx).StartsWith("   ") Then
                        ' For the line Read=A1,B2 this gives the key OPCODE=A1,B2 and the name
                        ' Read.
                        strItemKey = String.Format("OPCODE={0}", Split(strTmp(intIdx), "=")(1))
                        strItemName = Split(strTmp(intIdx), "=")(0)
                        TestCommandOpcodes.Add(strItemKey, strItemName)
                    End If
                Next intIdx
            End If

            Return ""
        Catch Ex As Exception
            Dim strMessage As String

            strMessage = ""
            ' Reports the last key and name reached, so a failing entry can be located. The
            ' character passed as argument 0 separates them.
            strMessage = String.Format("Item= {1}{0}Key= {2}", ChrW(219), strItemKey, strItemName)
            ErrorHandler(Ex, strMessage, Nothing, Nothing)
            Return ""
        End Try
    End Function

    ' *************************************************
    '  Name: retrieveXMLInitialize
    '  Abstract: Reads values from XML file
    ' *************************************************
    Public Function retrieveXMLInitialize() As String
        Dim strReturnString As String
        Dim strMessage As String

        Try
            Dim oWriter As StringWriter
            Dim xmlItem As XmlElement

            strReturnString = ""
            If RunAs = "STANDALONE" Then
                simpleXmlFile = FileSystem_Application_ToolAppPath & "\FileSystem_Models.xml"
            Else
                simpleXmlFile = FileSystem_Application_ToolAppPath & "\FileSystem_Models.xml"
            End If
            xmlDoc = New XmlDocument()
            ' With no resolver, loading does not fetch external resources such as DTDs.
            xmlDoc.XmlResolver = Nothing
            Try
                xmlDoc.Load(simpleXmlFile)
            Catch LoadEx As Exception
                ' The empty return makes PopulateXmlControls skip the model loop, leaving
                ' ModelsArray as Nothing and the combo box unchanged.
                PrintStatus("'FileSystem_Models.xml' file missing from Application directory.", 0)
                Return ""
            End Try
            oWriter = New StringWriter() With {.NewLine = vbCrLf} ' the readers split on vbCrLf
            With oWriter
                ' //Item matches Item elements at any depth in the document.
                xmlNodeList = xmlDoc.SelectNodes("//Item")
                If xmlNodeList IsNot Nothing Then
                    .WriteLine("All Item Attributes:")
                    For Each xmlNode In xmlNodeList

                        ' The first child's text opens the line as the Model= segment. The loop
                        ' below then writes every child, the first one included, as a |Name=Text
                        ' pair. A comment or text child fails the cast to XmlElement and ends in
                        ' the catch.
                        strReturnString = String.Format("Model={0}", xmlNode.FirstChild.InnerText)
                        For Each xmlItem In xmlNode
                            strReturnString &= String.Format("|{0}={1}", xmlItem.Name, xmlItem.InnerText)
                        Next
                        .WriteLine(strReturnString)
                    Next
                End If
            End With
            ' StringWriter keeps its buffer after Close, so ToString still returns the written
            ' text.
            oWriter.Close()

            Return oWriter.ToString()
        Catch Ex As Exception
            strMessage = ""
            ErrorHandler(Ex, strMessage, Nothing, Nothing)
            Return ""
        End Try
    End Function

    ' *************************************************
    '  Name: retrieveXMLTestCommandOpcodes
    '  Abstract: Reads values from XML file
    ' *************************************************
    Public Function retrieveXMLTestCommandOpcodes() As String
        Dim strReturnString As String
        Dim strMessage As String

        Try
            Dim oWriter As StringWriter
            Dim xmlItem As XmlAttribute
            Dim strOpcodeList() As String = {}
            Dim strOpcode As String = ""
            Dim intIdx As Integer

            If RunAs = "STANDALONE" Then
                simpleXmlFile = FileSystem_Application_ToolAppPath & "\TestCommands.xml"
            Else
                simpleXmlFile = FileSystem_Application_ToolAppPath & "\TestCommands.xml"
            End If
            xmlDoc = New XmlDocument()
            xmlDoc.XmlResolver = Nothing
            Try
                xmlDoc.Load(simpleXmlFile)
            Catch LoadEx As Exception
                PrintStatus("'TestCommands.xml' file missing from Application directory.", 0)
                Return ""
            End Try
            oWriter = New StringWriter() With {.NewLine = vbCrLf} ' the readers split on vbCrLf
            With oWriter
                xmlNodeList = xmlDoc.SelectNodes("//Item")
                If xmlNodeList IsNot Nothing Then
                    .WriteLine("All Item Attributes:")
                    For Each xmlNode In xmlNodeList
                        strOpcode = ""
                        ' Each non-blank line of the last child's text is trimmed and followed by
                        ' a comma. The lines A1 and B2 become A1,B2, once Mid drops the final
                        ' comma.
                        strOpcodeList = Split(xmlNode.LastChild.InnerText, vbCrLf)
                        For intIdx = 0 To strOpcodeList.GetUpperBound(0)
                            If Trim(strOpcodeList(intIdx)) <> "" Then
                                strOpcode &= Trim(strOpcodeList(intIdx)) & ","
                            End If
                        Next
                        ' If no non-blank line was found, Mid is given a length of -1 and throws,
                        ' so the whole result becomes an empty string.
                        .WriteLine("{0}={1}", xmlNode.FirstChild.InnerText, Mid(strOpcode, 1, Len(strOpcode) - 1))
                        For Each xmlItem In xmlNode.Attributes
                            ' PopulateXmlControls relies on this three-space indent to skip the
                            ' attribute lines.
                            .WriteLine("   {0}: {1}", xmlItem.Name, xmlItem.Value)
                        Next
                    Next
                End If
            End With
            oWriter.Close()

            Return oWriter.ToString()
        Catch Ex As Exception
            strMessage = ""
            ErrorHandler(Ex, strMessage, Nothing, Nothing)
            Return ""
        End Try
    End Function
End Module
