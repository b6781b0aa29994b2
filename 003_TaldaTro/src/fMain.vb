' Declares the fields of one part of the partial Windows Forms class fMain: a navigation panel
' with buttons and an editable combo box, a menu strip with its items and separators, two split
' containers, three flow layout panels, two group boxes, a tab control and four tab page fields,
' and two timers. Each control field is declared WithEvents, so event handlers anywhere in the
' class can attach to it with Handles clauses. Private fields after the region hold per-form state
' that the class's methods share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' IContainer that can own non-control components such as Timer instances, so that disposing
    ''' the container also disposes everything added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because of WithEvents, assigning a new control to this field or any later one detaches the
    ''' Handles-bound handlers from the old instance and attaches them to the new one, so each
    ''' access goes through a generated property rather than a plain field.
    ''' </summary>
    Friend WithEvents PanelNavi As System.Windows.Forms.Panel
    Friend WithEvents bAddFavo As System.Windows.Forms.Button
    Friend WithEvents BForward As System.Windows.Forms.Button
    Friend WithEvents BRefresh As System.Windows.Forms.Button
    Friend WithEvents cmbAdd As System.Windows.Forms.ComboBox
    Friend WithEvents BCom As System.Windows.Forms.Button
    Friend WithEvents bGo As System.Windows.Forms.Button
    Friend WithEvents BDoc As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BBack As System.Windows.Forms.Button
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitMain As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelHidden As System.Windows.Forms.Panel
    Friend WithEvents bDrives As System.Windows.Forms.Button
    Friend WithEvents lSize As System.Windows.Forms.TextBox
    Friend WithEvents bSize As System.Windows.Forms.Button
    ''' <summary>
    ''' FlowLayoutPanel places its children one after another and wraps them, so controls added at
    ''' run time need no explicit coordinates.
    ''' </summary>
    Friend WithEvents PanelHard As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SplitDrives As System.Windows.Forms.SplitContainer
    Friend WithEvents grHard As System.Windows.Forms.GroupBox
    Friend WithEvents grRem As System.Windows.Forms.GroupBox
    Friend WithEvents PanelRem As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tabC As System.Windows.Forms.TabControl
    Friend WithEvents tabPageFavo As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRecent As System.Windows.Forms.TabPage
    Friend WithEvents TabPageOptions As System.Windows.Forms.TabPage
    Friend WithEvents PanelFolder As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ManageFavouritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageRecentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPageControlP As System.Windows.Forms.TabPage
    Friend WithEvents PanelControlItems As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents bProgramFeatures As System.Windows.Forms.Button
    Friend WithEvents ControlPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderAppearanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Windows.Forms.Timer raises Tick on the UI thread, so Tick handlers for this timer and
    ''' tmrGetInfo can touch the controls above directly without Invoke.
    ''' </summary>
    Friend WithEvents tmrPop As System.Windows.Forms.Timer
    Friend WithEvents tmrGetInfo As System.Windows.Forms.Timer
    Friend WithEvents bControlPanel As System.Windows.Forms.Button
    Friend WithEvents TipsAndLessonsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TipsAndLessonsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatsNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region 

    ''' <summary>
    ''' An Image holds unmanaged GDI+ resources, so the previous instance has to be disposed before
    ''' this field is overwritten, or it stays alive until finalization.
    ''' </summary>
    Private img As System.Drawing.Image
    Private itemNo As Integer
    Private mousex As Integer
    Private mousey As Integer
    ''' <summary>
    ''' Held as a String rather than a number, so any arithmetic with totsize needs an explicit
    ''' conversion first.
    ''' </summary>
    Private sizeitem As String
    ''' <summary>
    ''' Long is 64-bit, so the total can pass Integer's limit of 2,147,483,647; for example,
    ''' 3,221,225,472 fits here but would overflow an Integer.
    ''' </summary>
    Private totsize As Long
    ''' <summary>
    ''' Declared without WithEvents, so its events cannot be bound with Handles clauses and need
    ''' AddHandler instead.
    ''' </summary>
    Private dtvwDirectory As DirectoryTreeView
End Class
