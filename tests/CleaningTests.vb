Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class CleaningTests

    <Fact>
    Public Sub CleaningJEndsItsProcessesAndRemovesItsRegistryEntries()
        Dim started() As Process = {StartProcess(UninstallerFolder, SelvavioClear_shortcut), StartProcess(OtherFolder, SelvavioClear_DS_SimpleService),
                                    StartProcess(OtherFolder, iBrownie_Core), StartProcess(OtherFolder, iBrownie_Updater)}
        AddRegistryEntries(MenuStr_for_StartupItem, BrowserMenu)
        Try
            Dim cleaning As New SelvavioClearning_v2010J()
            cleaning.cleanRunningProcesses()

            For Each p As Process In started
                Assert.True(p.WaitForExit(5000))
                Assert.Contains(cleaning.EndedProcesses, Function(entry) entry.Id = p.Id AndAlso entry.Status = "KILLED")
            Next
            Assert.False(StartupValueExists(MenuStr_for_StartupItem))
            Assert.False(BrowserMenuExists(BrowserMenu))
        Finally
            EndAll(started)
        End Try
    End Sub

    <Fact>
    Public Sub CleaningKEndsItsProcessesAndRemovesItsRegistryEntries()
        Dim started() As Process = {StartProcess(Path.Combine(UninstallerFolder, "ibrowniek"), SelvavioClear_shortcut), StartProcess(OtherFolder, iBrownie_CoreK),
                                    StartProcess(OtherFolder, iBrownie_Backup), StartProcess(OtherFolder, iBrownie_Updater)}
        AddRegistryEntries(MenuStr_for_StartupItemK, BrowserMenuK)
        Try
            Dim cleaning As New SelvavioClearning_v2010K()
            cleaning.cleanRunningProcesses()

            For Each p As Process In started
                Assert.True(p.WaitForExit(5000))
                Assert.Contains(cleaning.EndedProcesses, Function(entry) entry.Id = p.Id AndAlso entry.Status = "KILLED")
            Next
            Assert.False(StartupValueExists(MenuStr_for_StartupItemK))
            Assert.False(BrowserMenuExists(BrowserMenuK))
        Finally
            EndAll(started)
        End Try
    End Sub

    <Fact>
    Public Sub ShortcutProgramAtAnotherPathIsLeftRunning()
        Dim elsewhere As Process = StartProcess(OtherFolder, SelvavioClear_shortcut)
        Try
            Dim cleaning As New SelvavioClearning_v2010J()
            cleaning.cleanRunningProcesses()

            Assert.False(elsewhere.WaitForExit(500))
            Assert.DoesNotContain(cleaning.EndedProcesses, Function(entry) entry.Id = elsewhere.Id)
        Finally
            EndAll({elsewhere})
        End Try
    End Sub

    <Fact>
    Public Sub AlreadyRemovedBrowserMenuKeyIsNoErrorOnARepeatedRun()
        Dim core As Process = StartProcess(OtherFolder, iBrownie_Core)
        AddRegistryEntries(MenuStr_for_StartupItem, BrowserMenu)
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree(Microsoft_Windows_CurrentVersion_Ext & "\" & BrowserMenu)
        Dim messagesBefore As String = MainForm.txtMessages.Text
        Try
            Dim cleaning As New SelvavioClearning_v2010J()
            cleaning.cleanRunningProcesses()

            Assert.Equal(messagesBefore, MainForm.txtMessages.Text)
            Assert.True(core.WaitForExit(5000))
            Assert.False(StartupValueExists(MenuStr_for_StartupItem))
            Dim deleteBrowserMenuRegValue As MethodInfo = GetType(SelvavioClearning_v2010J).GetMethod("deleteBrowserMenuRegValue", BindingFlags.NonPublic Or BindingFlags.Instance)
            Assert.True(CBool(deleteBrowserMenuRegValue.Invoke(cleaning, Nothing)))
        Finally
            EndAll({core})
        End Try
    End Sub

End Class
