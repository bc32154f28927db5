Imports ZALVORIO.My.Resources

Public Class ResourcesTests
    <Fact>
    Public Sub PlaceholdersLoad()
        ' Each property read loads the embedded resource; UpdaterIH must exist but be empty.
        Assert.NotNull(Resources.iconOK)
        Assert.NotNull(Resources.layoutPCB_ver4)
        Assert.Empty(Resources.UpdaterIH)
    End Sub
End Class
