' Holds email synchronization settings: two folder path strings, exposed through properties over
' private fields, and a collection of Outlook items. The constructor starts both paths as empty
' strings rather than Nothing.
Imports Microsoft.Office.Interop

Imports GarneVel.clsSystemTables
Imports System.Data.SqlClient

Public Class clsEmailSyncHelper
    Private _BaseFolder As String
    Private _EmailParentFolder As String
    Public Property BaseFolder As String
        Get
            Return _BaseFolder
        End Get

        Set(ByVal value As String)
            _BaseFolder = value
        End Set
    End Property

    Public Property EmailParentFolder As String
        Get
            Return _EmailParentFolder
        End Get
        Set(ByVal value As String)
            _EmailParentFolder = value
        End Set
    End Property

    ''' <summary>
    ''' This public field stays Nothing until a caller assigns it.
    ''' </summary>
    Public EamilCollection As Outlook.Items

    Public Sub New()
        BaseFolder = String.Empty
        EmailParentFolder = String.Empty
    End Sub



End Class
