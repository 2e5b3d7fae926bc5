Imports Xunit

' Runs under Xvfb with the sign-in stand-in of stubs/, as the README's test command starts it.
Public Class UninstallFormTests

    <Fact>
    Public Sub RightPasswordUninstallsAndListsTheEndedProcesses()
        Dim names() As String = {iBrownie_Core, iBrownie_CoreK}
        Dim started() As Process = names.Select(Function(name) StartProcess(OtherFolder, name)).ToArray()
        Try
            SignInOnTheForm("uninstall-me")

            For i As Integer = 0 To names.Length - 1
                Assert.True(started(i).WaitForExit(5000))
                Assert.Contains(started(i).Id & ":" & names(i) & vbNewLine & "KILLED", MainForm.txtMessages.Text)
            Next
            Assert.EndsWith("The uninstall is finished." & vbNewLine, MainForm.txtMessages.Text)
        Finally
            EndAll(started)
        End Try
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndEndsNothing()
        Dim core As Process = StartProcess(OtherFolder, iBrownie_Core)
        Try
            SignInOnTheForm("not-the-password")

            Assert.False(core.WaitForExit(500))
            Assert.EndsWith("Sign-in refused: nothing was uninstalled." & vbNewLine, MainForm.txtMessages.Text)
        Finally
            EndAll({core})
        End Try
    End Sub

    Private Sub SignInOnTheForm(ByVal password As String)
        MainForm.Show()
        MainForm.txtEmail.Text = "user@example.com"
        MainForm.txtPassword.Text = password
        MainForm.btnUninstall.PerformClick()
    End Sub

End Class
