Imports braneDor.ModMain

Public Class StartTests
    <Fact>
    Public Sub DefaultStorageIsCreatedUnderMyVideosWhenNoneIsSet()
        DeleteSetting("braneDor")
        Dim expected = Environment.GetFolderPath(Environment.SpecialFolder.MyVideos) & "\braneDor Movies"
        Dim got = braneDor.My.MyProject.Application.GetDefaultStorage()
        Assert.Equal(expected, got)
        Assert.True(Directory.Exists(got & "\CONVERTED_MEDIA"))
        Assert.Equal(expected, GetSetting("braneDor", "DefaultStorage", "value"))
    End Sub

    <Fact>
    Public Sub AStorageFolderThatIsGoneIsChosenAgain()
        Dim chosen = Path.Combine(Path.GetTempPath(), "storage-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(chosen)
        SaveSetting("braneDor", "DefaultStorage", "value", chosen & "\gone")
        Desktop = chosen
        Using d As New Dialogs()
            Assert.Equal(chosen & "\braneDor Movies", braneDor.My.MyProject.Application.GetDefaultStorage())
            Assert.Contains(d.Texts, Function(t) t.StartsWith("Your downloaded or recorded media will be stored at"))
        End Using
        Assert.True(Directory.Exists(chosen & "/braneDor Movies/CONVERTED_MEDIA"))
    End Sub
End Class
