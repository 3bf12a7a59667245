' Holds the fields of a Windows Forms file-explorer window that shows a phone side and a PC side,
' each with a tree view and a list view, along with its main menu, context menus, status bar
' panels and a small amount of cut, copy and drag state. The constructor builds every control
' through InitializeComponent before the form is used. Dispose releases the shared components
' container only during an explicit dispose, then always defers to the base form. Controls are
' declared WithEvents, so any handler with a Handles clause on them is attached when
' InitializeComponent assigns the control.
Partial Public Class FormFSE
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Starts as True for every new form, because VB runs field initializers right after MyBase.New
    ''' and before InitializeComponent.
    ''' </summary>
    Dim Phone_Click As Boolean = True
    ' Copied file name
    Private CopiedFileName As String
    ' Cut file name
    Private CutFileName As String
    ' Contextmenu for drag and drop
    Private DragDropContextMenu As New ContextMenu

    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The numbers in these names only label the menu items; declaration order has no effect on the
    ''' order in which the items appear in a menu.
    ''' </summary>
    Friend WithEvents MenuCmdTimeout1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdTimeout3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdTimeout5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdTimeout15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdTimeout20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdTimeout30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdTimeoutUser As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdTimeout10 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Holds MouseButtons.None, the zero value, until something assigns it.
    ''' </summary>
    Private MouseButton As MouseButtons

    Public Sub New()
        ' Runs the base Form constructor before InitializeComponent, so every control is created
        ' on a fully set-up form.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from the finalizer, and then managed objects such
        ' as the container must not be touched.
        If disposing Then
            ' components stays Nothing when no component was ever registered in it, so the check
            ' stops a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs in both cases so that the form's own window handle and resources are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MnuDirectoryTree As System.Windows.Forms.MenuItem
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MnuRefresh As System.Windows.Forms.MenuItem
    Friend WithEvents MnuCollapseAll As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenuFSE As System.Windows.Forms.MainMenu
    Friend WithEvents StatusBarBaudRate As System.Windows.Forms.StatusBarPanel
    Friend WithEvents MenuItemSettings As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBarCommMode As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarUSB As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarCOMPort As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' The phone and PC sides each pair a TreeView for folders with a ListView for the contents of
    ''' the selected folder.
    ''' </summary>
    Friend WithEvents ListViewPhone As System.Windows.Forms.ListView
    Friend WithEvents MenuItemSeperator4 As System.Windows.Forms.MenuItem
    Friend WithEvents TreeViewPhone As System.Windows.Forms.TreeView
    Friend WithEvents ListViewPC As System.Windows.Forms.ListView
    Friend WithEvents TreeViewPC As System.Windows.Forms.TreeView
    Friend WithEvents ImageListSmall As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonReadFiles As System.Windows.Forms.Button
    Friend WithEvents ImageListLarge As System.Windows.Forms.ImageList
    Friend WithEvents MenuItemViews As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTiles As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIcons As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemList As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDetails As System.Windows.Forms.MenuItem
    Friend WithEvents LabelPhoneFolders As System.Windows.Forms.Label
    Friend WithEvents LabelSystemFolders As System.Windows.Forms.Label
    Friend WithEvents ImageListTree As System.Windows.Forms.ImageList
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents TextBoxPhoneDirectory As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPCDirectory As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuTreeView As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItemLV_Explore As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Items marked LV belong to the list-view context menus, and items marked TV belong to
    ''' ContextMenuTreeView.
    ''' </summary>
    Friend WithEvents MenuItemLV_Cut As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLV_Copy As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLV_Delete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLV_Rename As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTV_Cut As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTV_Copy As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTV_Delete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTV_Rename As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTV_Paste As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenuListViewPaste As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItemLV_Tiles As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLV_Icons As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLV_List As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLV_Details As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAboutFSE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTV_Expand As System.Windows.Forms.MenuItem
    Friend WithEvents ContextMenuListView As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' MenuItemLVPaste and MenuItemLV_Paste are two distinct fields, so handlers must name the
    ''' exact one they mean.
    ''' </summary>
    Friend WithEvents MenuItemLVPaste As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLV_Paste As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The spelling "Collaspe" is the declared name; renaming it means updating every reference and
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents MenuItemTV_Collaspe As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons that share a parent container and have AutoCheck on uncheck each other
    ''' automatically, so at most one of these three is checked.
    ''' </summary>
    Friend WithEvents RadioButtonP2k As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonQC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonP2k_QC_Compare As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ContextMenuDragDrop As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' Copy here, move here and cancel are the choices offered when a drop uses
    ''' ContextMenuDragDrop.
    ''' </summary>
    Friend WithEvents MenuItemCopyHere As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMoveHere As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancel As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A list-view context menu entry that is kept apart from the cut, copy and paste items.
    ''' </summary>
    Friend WithEvents MenuItemLVChecksum As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
#End Region

End Class
