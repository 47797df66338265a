''' <summary>
''' Checks that an error message, including Nothing, reaches an event handler in the order raised,
''' and that the sync helper starts with empty folder strings and no item collection. The class
''' implements Outlook.Items so it can assign itself as that collection and confirm the helper keeps
''' the same reference.
''' </summary>
Public Class JobTests
    Implements Outlook.Items

    Private Event SyncError As EventHandler(Of GarneVel.AOOutlookErrArgs)

    <Fact>
    Public Sub ErrorMessageTravelsToHandler()
        Dim got As New List(Of String)
        AddHandler SyncError, Sub(sender, e) got.Add(e.message)
        RaiseEvent SyncError(Me, New GarneVel.AOOutlookErrArgs("lost"))
        RaiseEvent SyncError(Me, New GarneVel.AOOutlookErrArgs(Nothing))
        Assert.Equal({"lost", Nothing}, got)
    End Sub

    <Fact>
    Public Sub HelperHoldsFoldersAndItems()
        Dim helper As New GarneVel.clsEmailSyncHelper()
        Assert.Equal("", helper.BaseFolder)
        Assert.Equal("", helper.EmailParentFolder)
        Assert.Null(helper.EamilCollection)
        helper.BaseFolder = "Sync"
        helper.EmailParentFolder = "Inbox"
        helper.EamilCollection = Me
        Assert.Equal({"Sync", "Inbox"}, {helper.BaseFolder, helper.EmailParentFolder})
        Assert.Same(Me, helper.EamilCollection)
    End Sub
End Class
