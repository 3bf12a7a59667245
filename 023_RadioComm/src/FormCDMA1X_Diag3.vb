' Declares a Windows Forms dialog whose controls, all held in public WithEvents fields, make up a
' memory viewer panel: a group box, three buttons, a polling text box with its label, twenty
' address text boxes and a set of data text boxes. Alongside the controls it keeps per-form
' polling state: one Boolean flag and one data string for each line numbered 1 to 20, plus a file
' name string. The constructor runs the base Form constructor and then InitializeComponent, and
' Dispose releases the components container before handing off to the base class.
Option Strict Off
Option Explicit On
Partial Public Class FormCDMA1X_Diag3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves any Handles-clause
    ''' handlers from the old control to the new one.
    ''' </summary>
    Public WithEvents frmMemoryViewer As System.Windows.Forms.GroupBox
    Public WithEvents cmdMemoryViewerPollOff As System.Windows.Forms.Button
    Public WithEvents cmdMemoryViewerPollOn As System.Windows.Forms.Button
    Public WithEvents cmdMemoryViewer As System.Windows.Forms.Button
    Public WithEvents txtMemoryViewerPolling As System.Windows.Forms.TextBox
    Public WithEvents lblMemoryViewerPolling As System.Windows.Forms.Label
    Public WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress3 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress4 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress5 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress10 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress9 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress8 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress7 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress6 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress15 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress14 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress13 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress12 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress11 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress20 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress19 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress18 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress17 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress16 As System.Windows.Forms.TextBox
    Public WithEvents txtData6 As System.Windows.Forms.TextBox
    Public WithEvents txtData5 As System.Windows.Forms.TextBox
    Public WithEvents txtData4 As System.Windows.Forms.TextBox
    Public WithEvents txtData3 As System.Windows.Forms.TextBox
    Public WithEvents txtData2 As System.Windows.Forms.TextBox
    Public WithEvents txtData1 As System.Windows.Forms.TextBox
    Public WithEvents txtData11 As System.Windows.Forms.TextBox
    Public WithEvents txtData10 As System.Windows.Forms.TextBox
    Public WithEvents txtData9 As System.Windows.Forms.TextBox
    Public WithEvents txtData8 As System.Windows.Forms.TextBox
    Public WithEvents txtData7 As System.Windows.Forms.TextBox
    Public WithEvents txtData20 As System.Windows.Forms.TextBox
    Public WithEvents txtData19 As System.Windows.Forms.TextBox
    Public WithEvents txtData18 As System.Windows.Forms.TextBox
    Public WithEvents txtData17 As System.Windows.Forms.TextBox
    Public WithEvents txtData16 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This flag has no initializer, so it starts False, the same as the explicitly initialized
    ''' flags below.
    ''' </summary>
    Dim PollingMemoryViewer As Boolean
    ''' <summary>
    ''' Each line index from 1 to 20 has its own flag, and every flag starts False.
    ''' </summary>
    Dim SavePollLine1 As Boolean = False
    Dim SavePollLine2 As Boolean = False
    Dim SavePollLine3 As Boolean = False
    Dim SavePollLine4 As Boolean = False
    Dim SavePollLine5 As Boolean = False
    Dim SavePollLine6 As Boolean = False
    Dim SavePollLine7 As Boolean = False
    Dim SavePollLine8 As Boolean = False
    Dim SavePollLine9 As Boolean = False
    Dim SavePollLine10 As Boolean = False
    Dim SavePollLine11 As Boolean = False
    Dim SavePollLine12 As Boolean = False
    Dim SavePollLine13 As Boolean = False
    Dim SavePollLine14 As Boolean = False
    Dim SavePollLine15 As Boolean = False
    Dim SavePollLine16 As Boolean = False
    Dim SavePollLine17 As Boolean = False
    Dim SavePollLine18 As Boolean = False
    Dim SavePollLine19 As Boolean = False
    Dim SavePollLine20 As Boolean = False
    ''' <summary>
    ''' This string is given an initial value, unlike the line data strings below, which start as
    ''' Nothing until code assigns them.
    ''' </summary>
    Dim PollingFileName As String = ""
    ''' <summary>
    ''' These strings start as Nothing, so calling a String method on one before it is assigned
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim Line1Data As String
    Dim Line2Data As String
    Dim Line3Data As String
    Dim Line4Data As String
    Dim Line5Data As String
    Dim Line6Data As String
    Dim Line7Data As String
    Dim Line8Data As String
    Dim Line9Data As String
    Dim Line10Data As String
    Dim Line11Data As String
    Dim Line12Data As String
    Dim Line13Data As String
    Dim Line14Data As String
    Dim Line15Data As String
    Dim Line16Data As String
    Dim Line17Data As String
    Dim Line18Data As String
    Dim Line19Data As String
    Dim Line20Data As String

    ''' <summary>
    ''' The base Form is fully constructed before InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so the container is released only
        ' then; components is Nothing-checked because it may never have been created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is released on every path, whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub
End Class
