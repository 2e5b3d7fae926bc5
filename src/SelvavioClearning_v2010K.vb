' Stops the product's running processes, then clears its HKLM Run entry and Ext registry subtree,
' and finally runs a close command with no visible window. cleanRunningProcesses sets the order,
' starting with the kills, and collects their outcomes in EndedProcesses. Registry failures are
' shown through Uninstall.ShowMessage and make the helper return False. The caller ignores these
' results.
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic

Imports System.Diagnostics

Imports Microsoft.Win32

'注册表操作..
Public Class SelvavioClearning_v2010K

    ''' <summary>
    ''' A new list is made on each cleanRunningProcesses call, with one record per kill attempt.
    ''' </summary>
    Friend EndedProcesses As List(Of EndedProcess)
    Public Sub cleanRunningProcesses()
        EndedProcesses = New List(Of EndedProcess)

        '强制终止运行进程...
        killProcess()

        deleteStartupRegValue()

        deleteBrowserMenuRegValue()

        closeIbrownieCore()

    End Sub

    Private Sub killProcess()
        '强行结束某些进程 防止文件重命名失败
        Dim AllProcess() As Process = Process.GetProcesses(Environment.MachineName)
        For i As Integer = 0 To AllProcess.Length - 1
            Dim canKill As Boolean = False
            ' Lowercasing plus binary comparison means each constant must be lowercase to match
            ' anything.
            Dim processName As String = AllProcess(i).ProcessName.ToLower()

            ' Processes with this name are ended only if their lowercased main-module path also
            ' matches. A process whose module cannot be read is skipped.
            If StrComp(processName, SelvavioClear_shortcut, vbBinaryCompare) = 0 Then
                Try
                    Dim ProcessPath As String = AllProcess(i).MainModule.FileName.ToLower()
                    If StrComp(ProcessPath, iBrownie_ShortcutPath_CurrentK, vbBinaryCompare) = 0 Then
                        canKill = True
                    End If
                Catch ex As Exception

                End Try
            ElseIf StrComp(processName, iBrownie_CoreK, vbBinaryCompare) = 0 Then
                canKill = True
            ElseIf StrComp(processName, iBrownie_Backup, vbBinaryCompare) = 0 Then
                canKill = True
            ElseIf StrComp(processName, iBrownie_Updater, vbBinaryCompare) = 0 Then
                canKill = True
            End If

            If canKill Then

                ' Each matched process gets a record. If Kill throws, the exception message
                ' replaces the KILLED status.
                Dim endedProcess As New EndedProcess With {.Id = AllProcess(i).Id, .Name = AllProcess(i).ProcessName, .Status = "KILLED"}

                Try
                    AllProcess(i).Kill() '强行结束进程

                Catch ex As Exception
                    endedProcess.Status = "kill sysProcess failed:" + ex.Message()
                End Try

                EndedProcesses.Add(endedProcess)
            End If

        Next

    End Sub

    Private Function deleteStartupRegValue() As Boolean
        Try
            ' A missing Run key is skipped and still returns True. A missing value is tolerated
            ' because False is passed.
            Dim RegKeyStartup As RegistryKey = Registry.LocalMachine.OpenSubKey(Microsoft_Windows_CurrentVersion_Run, True)
            If RegKeyStartup IsNot Nothing Then

                RegKeyStartup.DeleteValue(MenuStr_for_StartupItemK, False)

                RegKeyStartup.Close()
            End If
        Catch ex As Exception                                           '可能存在权限不足的异常
            Uninstall.ShowMessage(ex.Message)
            Return False
        End Try

        Return True

    End Function

    Private Function deleteBrowserMenuRegValue() As Boolean

        Try
            ' The writable Ext key is opened only after the stats key is found. DeleteSubKeyTree
            ' with False does not fail if the named subtree is absent.
            Dim subKey As RegistryKey = Registry.LocalMachine.OpenSubKey(Microsoft_Windows_CurrentVersion_Ext_stats)
            If subKey IsNot Nothing Then
                subKey.Close()
                subKey = Registry.LocalMachine.OpenSubKey(Microsoft_Windows_CurrentVersion_Ext, True)
                subKey.DeleteSubKeyTree(BrowserMenuK, False)
                subKey.Close()
            End If

        Catch ex As Exception                                           '可能存在权限不足的异常
            Uninstall.ShowMessage(ex.Message)
            Return False
        End Try

        Return True

    End Function


    Friend Structure EndedProcess
        Friend Id As Integer
        Friend Name As String
        Friend Status As String

        ''' <summary>
        ''' 类型转换为字符串
        ''' </summary>
        Public Overrides Function ToString() As String
            ' For example, Id 77 with Name xyz and status KILLED gives "77:xyz", a line break,
            ' then "KILLED".
            Return Id.ToString + ":" & Name & vbNewLine & Status
        End Function

    End Structure

    Private Sub closeIbrownieCore()
        Try
            ' The process is started hidden, and the True argument blocks until it exits. Errors
            ' are swallowed.
            Shell(SelvavioClear_closehibrowserCoreProcessK, AppWinStyle.Hide, True)
        Catch ex As Exception

        End Try

    End Sub

End Class
