''' <summary>
''' xUnit tests check that each keyword resource, split on single spaces, holds a known keyword of
''' its language, and that five string settings reset to empty and survive a save and reload.
''' </summary>
Public Class MyTests

    <Fact>
    Public Sub KeywordListsHoldKeywordsOfTheirLanguage()
        ' Each check needs one space-separated entry to match exactly, case included.
        Assert.Contains("class", My.Resources.keywordColored.KeywordCSharp.Split(" "c))
        Assert.Contains("SELECT", My.Resources.keywordColored.KeywordSQL.Split(" "c))
        Assert.Contains("Dim", My.Resources.keywordColored.KeywordVB.Split(" "c))
    End Sub

    <Fact>
    Public Sub SettingsResetToEmptyAndComeBackAfterSaveAndReload()
        My.Settings.Reset()
        For Each value In {My.Settings.SqlServer, My.Settings.SqlLogin, My.Settings.SqlPwd, My.Settings.SqlDB, My.Settings.AccessPath}
            Assert.Equal("", value)
        Next

        My.Settings.SqlServer = "server"
        My.Settings.SqlLogin = "login"
        My.Settings.SqlPwd = "pwd"
        My.Settings.SqlDB = "db"
        My.Settings.AccessPath = "path.mdb"
        My.Settings.Save()
        ' Reload rereads the stored values, so the next assertion shows that Save persisted them.
        My.Settings.Reload()

        Assert.Equal({"server", "login", "pwd", "db", "path.mdb"},
                     {My.Settings.SqlServer, My.Settings.SqlLogin, My.Settings.SqlPwd, My.Settings.SqlDB, My.Settings.AccessPath})
        ' Resetting again leaves no test values behind.
        My.Settings.Reset()
    End Sub
End Class
