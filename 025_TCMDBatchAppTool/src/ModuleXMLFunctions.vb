' Fills two combo boxes on the main form from two XML files in the application folder. Each
' retrieve function loads its file and turns every Item element into a "first child text=last
' child text" line followed by indented attribute lines. It returns these lines joined with CRLF
' under one header line. PopulateXmlControls splits that text back on CRLF, skips the header and
' acts only on key=value lines. BatchSpec entries become the batch spec version choices, and each
' sample becomes an append-function entry whose value is stored in XMLFunctions under its name.
Option Strict On
Option Explicit On

Imports System.IO
Imports System.Xml
Imports System.Xml.XPath

Module ModuleXMLFunctions
    ''' <summary>
    ''' These fields are shared by both retrieve functions, so each call replaces the document and
    ''' file path the previous call loaded. xmlNode is also their loop variable.
    ''' </summary>
    Private xmlDoc As XmlDocument
    Private xmlNode As XmlNode
    Private xmlNodeList As XmlNodeList
    Private simpleXmlFile As String = ""

    Public Function PopulateXmlControls() As String
        Dim deviceInfoStr As String
        Dim sVal As String
        Dim sKey As String
        Dim sAllStrFields() As String
        Dim j As Integer

        Try
            sVal = ""
            sKey = ""
            deviceInfoStr = ""

            ReDim sAllStrFields(-1)

            ' An empty result, from a file that is missing or fails to parse, leaves the version
            ' combo box untouched, keeping any earlier items.
            deviceInfoStr = retrieveXMLInitialize()
            If deviceInfoStr <> "" Then
                sAllStrFields = Split(deviceInfoStr, CRLF)

                FormMainPtr.ComboBoxBatchSpecVersion.Items.Clear()

                ' Starts at 1 to skip the "All Item Attributes:" header. The empty element after
                ' the final CRLF is dropped by the blank test.
                For j = 1 To sAllStrFields.GetUpperBound(0)
                    If sAllStrFields(j) <> "" Then
                        ' Attribute lines begin with three spaces, so their key part never equals
                        ' either case. Example: an Item whose children read BatchSpec and 2 gives
                        ' "BatchSpec=2", which adds "2" to the list. FILETYPE lines are recognised
                        ' but do nothing.
                        Select Case UCase(Split(sAllStrFields(j), "=")(0))
                            Case "FILETYPE"

                            Case "BATCHSPEC"
                                FormMainPtr.ComboBoxBatchSpecVersion.Items.Add( _
                                    Split(sAllStrFields(j), "=")(1))
                        End Select
                    End If
                Next
            End If

            deviceInfoStr = retrieveXMLSamples()

            ' The sample collection and its combo box are cleared even when the samples file is
            ' missing, so both end up empty in that case.
            XMLFunctions.Clear()

            FormMainPtr.ComboBoxAppendFunction.Items.Clear()

            If deviceInfoStr <> "" Then
                sAllStrFields = Split(deviceInfoStr, CRLF)

                ' Insert a blank line at the top of the list
                FormMainPtr.ComboBoxAppendFunction.Items.Add("")

                ' Starts at 1 to skip the header line, as with the initialize text.
                For j = 1 To sAllStrFields.GetUpperBound(0)
                    If sAllStrFields(j) <> "" AndAlso InStr(sAllStrFields(j), "=") > 0 Then
                        ' Lines without "=", such as attribute lines, are skipped. Only text up to
                        ' the next "=" is kept, so "A=B=C" gives key A and value B.
                        sVal = Split(sAllStrFields(j), "=")(1)
                        sKey = Split(sAllStrFields(j), "=")(0)

                        ' Collection keys are case-insensitive, so a repeated sample name is
                        ' skipped and the first one kept.
                        If Not XMLFunctions.Contains(sKey) Then
                            FormMainPtr.ComboBoxAppendFunction.Items.Add(sKey)
                            XMLFunctions.Add(sVal, sKey)
                        End If
                    End If
                Next
            End If

            ' Clearing the text leaves no item shown as chosen. The function returns an empty
            ' string on every path.
            FormMainPtr.ComboBoxAppendFunction.Text = ""
            PopulateXmlControls = ""
        Catch PopulateXmlControls_ex As Exception
            Dim arg As String = ""
            ErrorHandler(PopulateXmlControls_ex, arg, Nothing, Nothing)
            PopulateXmlControls = ""
        End Try
    End Function

    Public Function retrieveXMLInitialize() As String
        Try
            ' Only a RunAs of exactly "RADIOCOMM" (a case-sensitive comparison) looks in the
            ' Applications subfolder. Any other value, Nothing included, uses the application
            ' folder itself.
            If RunAs = "RADIOCOMM" Then
                simpleXmlFile = TCMD_Batch_Application_ToolAppPath & "\Applications\BatchTool_Initialize.xml"
            Else
                simpleXmlFile = TCMD_Batch_Application_ToolAppPath & "\BatchTool_Initialize.xml"
            End If
            xmlDoc = New XmlDocument()
            ' With no resolver, external entities or DTDs that the file references are not
            ' fetched.
            xmlDoc.XmlResolver = Nothing
            Try
                ' Any load failure, malformed XML included, is reported as a missing file and
                ' yields an empty result.
                xmlDoc.Load(simpleXmlFile)
            Catch e As Exception
                PrintStatus("'BatchTool_Initialize.xml' file missing from Application directory.", 0)
                Return ""
            End Try


            ' NewLine is set so each WriteLine ends with exactly the CRLF that PopulateXmlControls
            ' splits on.
            Dim writer As New StringWriter() With {.NewLine = vbCrLf} ' read back split on CRLF

            With writer
                '  Get a collection of XmlNode objects and print 
                '  the attributes of each.

                xmlNodeList = xmlDoc.SelectNodes("//Item")

                If Not xmlNodeList Is Nothing Then

                    .WriteLine("All Item Attributes:")

                    For Each xmlNode In xmlNodeList

                        ' An Item with no child nodes makes FirstChild Nothing, and the resulting
                        ' exception reaches the outer catch, so the whole result becomes empty.
                        ' With a single child, FirstChild and LastChild are the same node, giving
                        ' "x=x".
                        .WriteLine("{0}={1}", xmlNode.FirstChild.InnerText, xmlNode.LastChild.InnerText)

                        For Each xmlAttribute As XmlAttribute In xmlNode.Attributes
                            .WriteLine("   {0}: {1}", xmlAttribute.Name, xmlAttribute.Value)
                        Next xmlAttribute

                    Next xmlNode

                End If

                ' ToString still returns the text after Close, because closing a StringWriter
                ' keeps its buffer.
                writer.Close()
                retrieveXMLInitialize = writer.ToString
            End With

        Catch retrieveXMLInitialize_ex As Exception
            Dim arg As String = ""
            ErrorHandler(retrieveXMLInitialize_ex, arg, Nothing, Nothing)
            retrieveXMLInitialize = ""
        End Try
    End Function

    Public Function retrieveXMLSamples() As String
        Dim sLine As String
        Dim sAllLines() As String
        Dim i As Integer
        Try
            If RunAs = "RADIOCOMM" Then
                simpleXmlFile = TCMD_Batch_Application_ToolAppPath & "\Applications\BatchTool_Samples.xml"
            Else
                simpleXmlFile = TCMD_Batch_Application_ToolAppPath & "\BatchTool_Samples.xml"
            End If
            xmlDoc = New XmlDocument()
            xmlDoc.XmlResolver = Nothing
            Try
                xmlDoc.Load(simpleXmlFile)
            Catch e As Exception
                PrintStatus("'BatchTool_Samples.xml' file missing from Application directory.", 0)
                Return ""
            End Try

            Dim writer As New StringWriter() With {.NewLine = vbCrLf} ' read back split on CRLF

            ReDim sAllLines(-1)
            sLine = ""

            With writer
                '  Get a collection of XmlNode objects and print 
                '  the attributes of each.

                xmlNodeList = xmlDoc.SelectNodes("//Item")

                If Not xmlNodeList Is Nothing Then

                    .WriteLine("All Item Attributes:")

                    For Each xmlNode In xmlNodeList

                        sLine = ""
                        ' The last child's text is split on CRLF. Each piece is trimmed, blank
                        ' pieces are dropped and the rest are joined with commas. Example: pieces
                        ' "  A", "" and " B " build "A,B,", and Mid then strips the final comma to
                        ' give "A,B".
                        sAllLines = Split(xmlNode.LastChild.InnerText, CRLF)
                        For i = 0 To sAllLines.GetUpperBound(0)
                            If Trim(sAllLines(i)) <> "" Then
                                sLine = sLine & Trim(sAllLines(i)) & ","
                            End If
                        Next
                        ' If every line was blank, sLine is empty and the value is written empty.
                        .WriteLine("{0}={1}", xmlNode.FirstChild.InnerText, If(sLine = "", "", Mid(sLine, 1, Len(sLine) - 1)))

                        For Each xmlAttribute As XmlAttribute In xmlNode.Attributes
                            .WriteLine("   {0}: {1}", xmlAttribute.Name, xmlAttribute.Value)
                        Next xmlAttribute

                    Next xmlNode

                End If

                writer.Close()
                retrieveXMLSamples = writer.ToString

            End With

        Catch retrieveXMLSamples_ex As Exception
            Dim arg As String = ""
            ErrorHandler(retrieveXMLSamples_ex, arg, Nothing, Nothing)
            retrieveXMLSamples = ""
        End Try
    End Function

End Module
