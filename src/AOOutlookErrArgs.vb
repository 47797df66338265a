' Event argument that carries one text message, set when it is constructed.
Imports System.Windows.Forms
Imports System.Windows.Forms.Design

Public Class AOOutlookErrArgs
    Inherits System.EventArgs
    Public message As String

    Sub New(ByVal msg As String)
        message = msg
    End Sub


End Class
