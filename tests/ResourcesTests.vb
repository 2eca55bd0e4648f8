''' <summary>
''' Checks that each embedded resource accessor returns its expected value: four strings, six
''' 16-by-16 images, and a byte array equal to ExplorerFrame.dll.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub ReadsEachEntryOfTheEmbeddedResx()
        Assert.Equal("_7ExplorerFrameChanger", My.Resources._7ExplorerFrameChanger)
        Assert.Equal("_BACKUP", My.Resources.backup)
        Assert.Equal("_EDIT", My.Resources.edit)
        Assert.Equal("_RESTORE", My.Resources.Restore)
        For Each image As System.Drawing.Image In {My.Resources._7ExplorerFrameICON, My.Resources.clean, My.Resources.document_properties, My.Resources.Open, My.Resources.pignon}
            Assert.Equal(New System.Drawing.Size(16, 16), image.Size)
        Next
        Assert.Equal(New System.Drawing.Size(16, 16), My.Resources._7ExplorerFrameICON1.Size)
        ' The expected bytes are read from ExplorerFrame.dll in the application base directory, so
        ' the test fails if that file is absent there.
        Dim stub As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "ExplorerFrame.dll")
        Assert.Equal(System.IO.File.ReadAllBytes(stub), My.Resources.ExplorerFrame)
    End Sub
End Class
