Imports System.Threading.Thread
Imports System.IO.DirectoryInfo
Imports System.Drawing
Imports System.Drawing.Text
Imports Microsoft.Win32
Imports System.Environment
Imports S = System.Environment
Imports System.Text.Encoding


Partial Public Class fMain
    Inherits System.Windows.Forms.Form

#Region " Variables "

#End Region

End Class
