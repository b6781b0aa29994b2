' Declares the main form's state fields, calls InitializeComponent when constructed, and on
' disposal releases its component list before handing off to the base form's cleanup.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

#Region "Variable-List"
    ''' <summary>
    ''' accepted and item are Friend, so other code in the same assembly can read and set them,
    ''' while the Dim fields stay private to this form.
    ''' </summary>
    Friend accepted As Boolean = False
    Friend item As String = ""
    Dim passed As Integer = 0
    Dim tot As Integer = 0
    Dim thumb As Boolean = False
    Dim backspace As Boolean = True
    Dim entered As Boolean = False
    Dim selectedItem As String = "Computer"
    Dim MultiSelected As Boolean = False
    Dim itemOwn As Integer = 0
    Dim pasteTrue As Boolean = False
    Dim selectedIndx As Integer = 0
    Dim accessed As Boolean = False
    Dim ended As Boolean = False
    ''' <summary>
    ''' The bitmap is read from the project resources each time a form instance is created.
    ''' </summary>
    Dim dragimg As Bitmap = My.Resources.Back_copy
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, or components is Nothing, only the base class cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
