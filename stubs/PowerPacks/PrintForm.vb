' Stand-in for the PowerPacks PrintForm component, which is not to be had on this machine. It holds
' only the members that fFormat's designer sets and prints nothing.
Namespace Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String
    End Class
End Namespace
