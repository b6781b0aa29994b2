' Declares a Windows Forms dialog: its private state fields, its container of components and its
' controls, which include labels, check boxes, text boxes, buttons, a list box, a picture box, an
' image list, a tooltip, a background worker and two timers. Construction builds the controls
' through InitializeComponent, and Dispose releases the component container before the base form.
' The Friend fields can be set by any code in the same assembly, and the private counters and
' flags start at zero and False for each new instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fProperties
    Inherits System.Windows.Forms.Form

    Dim changed As Boolean
    ''' <summary>
    ''' Friend, so code in the same assembly can assign this and the next two fields directly on the
    ''' form instance.
    ''' </summary>
    Friend mode As Integer
    Friend path As String
    ''' <summary>
    ''' Created with each instance, so this field is not Nothing unless it is reassigned.
    ''' </summary>
    Friend multi As New System.Collections.Specialized.StringCollection

    ''' <summary>
    ''' Long gives a 64-bit range, so totals above Integer.MaxValue (2,147,483,647) still fit in
    ''' these three counters.
    ''' </summary>
    Dim totsize As Long = 0
    Dim files As Long = 0
    Dim folders As Long = 0
    Dim accessed As Boolean = False

    Dim ended As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field below stays
    ''' Nothing until it is assigned there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's Dispose run even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone; the Nothing check covers a container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls, and assigning a new
    ''' control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents FoldText As System.Windows.Forms.Label
    Friend WithEvents FoldAccesed As System.Windows.Forms.Label
    Friend WithEvents FoldCreated As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents FoldModified As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents FoldSystem As System.Windows.Forms.CheckBox
    Friend WithEvents FoldHid As System.Windows.Forms.CheckBox
    Friend WithEvents FoldReadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents FileSystem As System.Windows.Forms.CheckBox
    Friend WithEvents FileHiddn As System.Windows.Forms.CheckBox
    Friend WithEvents FileReadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents FileModifd As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents FileAccesed As System.Windows.Forms.Label
    Friend WithEvents FileCreated As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FilePath As System.Windows.Forms.TextBox
    Friend WithEvents FileType As System.Windows.Forms.Label
    Friend WithEvents FileSize As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ManySystem As System.Windows.Forms.CheckBox
    Friend WithEvents ManyHiddn As System.Windows.Forms.CheckBox
    Friend WithEvents ManyReadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents ManyPath As System.Windows.Forms.TextBox
    Friend WithEvents ManyContent As System.Windows.Forms.Label
    Friend WithEvents ManySize As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents ManyText As System.Windows.Forms.Label
    Friend WithEvents lSize As System.Windows.Forms.TextBox
    Friend WithEvents bSize As System.Windows.Forms.Button
    Friend WithEvents bHardGetInfo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bFloppyGetinfo As System.Windows.Forms.Button
    Friend WithEvents bCDGetIndo As System.Windows.Forms.Button
    Friend WithEvents bFolderGetInfo As System.Windows.Forms.Button
    ''' <summary>
    ''' A BackgroundWorker raises DoWork on a thread-pool thread, so controls must not be touched
    ''' from that handler; when the worker is started from the UI thread, progress and completion
    ''' events return to the UI thread.
    ''' </summary>
    Friend WithEvents BackgroundSize As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can update controls
    ''' directly.
    ''' </summary>
    Friend WithEvents tmrSize As System.Windows.Forms.Timer
    Friend WithEvents bFileGetInfo As System.Windows.Forms.Button
    Friend WithEvents FilePic As System.Windows.Forms.PictureBox
    Friend WithEvents FileText As System.Windows.Forms.Label
    Friend WithEvents bManyGetinfo As System.Windows.Forms.Button
    Friend WithEvents ManyList As System.Windows.Forms.ListBox
    Friend WithEvents tmrPop As System.Windows.Forms.Timer
    Friend WithEvents MyImages As System.Windows.Forms.ImageList
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
