Public Class Uninstall

    Private Sub btnUninstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUninstall.Click
        Dim userKey As ULong = New SelvavioProxyForUnInstall().loginUninstall(txtEmail.Text, txtPassword.Text)
        If userKey = 0 Then
            ShowMessage("Sign-in refused: nothing was uninstalled.")
            Return
        End If

        Dim cleaningJ As New SelvavioClearning_v2010J()
        cleaningJ.cleanRunningProcesses()
        For Each ended In cleaningJ.EndedProcesses
            ShowMessage(ended.ToString())
        Next

        Dim cleaningK As New SelvavioClearning_v2010K()
        cleaningK.cleanRunningProcesses()
        For Each ended In cleaningK.EndedProcesses
            ShowMessage(ended.ToString())
        Next

        ShowMessage("The uninstall is finished.")
    End Sub

    ''' <summary>
    ''' Adds a message to the message area; called in the middle of the cleaning, so no modal box.
    ''' </summary>
    Public Sub ShowMessage(ByVal message As String)
        txtMessages.AppendText(message & vbNewLine)
    End Sub

End Class
