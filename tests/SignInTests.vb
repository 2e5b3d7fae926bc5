Imports Xunit

' Needs the sign-in stand-in of stubs/ with its accounts.txt, reached through http_proxy.
Public Class SignInTests

    <Fact>
    Public Sub SignInAnswersTheAccountsKeyOnlyForItsPassword()
        Assert.Equal(4711UL, New SelvavioProxyForUnInstall().loginUninstall("user@example.com", "uninstall-me"))
        Assert.Equal(0UL, New SelvavioProxyForUnInstall().loginUninstall("user@example.com", "not-the-password"))
    End Sub

End Class
