Public Class StartupTests

    <Fact()>
    Public Sub ProgramFolderIsTheTestOutput()
        Assert.True(Directory.Exists(DataPath("Results")))
    End Sub

End Class
