' Ends running processes of the installed product, then removes its startup value and browser-menu
' registry subtree and runs a hidden close command. cleanRunningProcesses runs these steps in
' order, and killProcess records each attempt in EndedProcesses. Each step catches its own errors,
' so a failure does not stop the later steps.
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic

Imports System.Diagnostics

Imports Microsoft.Win32
'注册表操作..
Public Class SelvavioClearning_v2010J
    ''' <summary>
    ''' Replaced on every cleanRunningProcesses call. It gets one entry for each matching process
    ''' that Kill was tried on, whether the kill worked or failed.
    ''' </summary>
    Friend EndedProcesses As List(Of EndedProcess)
    Public Sub cleanRunningProcesses()
        EndedProcesses = New List(Of EndedProcess)()

        '关闭进程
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
            ' The name is lowercased but compared with vbBinaryCompare, so a constant can only
            ' match if it is written in lowercase.
            Dim processName As String = AllProcess(i).ProcessName.ToLower()

            ' For this name, the process is ended only if its executable path matches too. If
            ' reading MainModule throws, for example on access denied, canKill stays False and the
            ' process keeps running.
            If StrComp(processName, SelvavioClear_shortcut, vbBinaryCompare) = 0 Then
                Try
                    Dim ProcessPath As String = AllProcess(i).MainModule.FileName.ToLower()
                    If StrComp(ProcessPath, iBrownie_ShortcutPath_Current, vbBinaryCompare) = 0 Then
                        canKill = True
                    End If
                Catch ex As Exception

                End Try
            ElseIf StrComp(processName, SelvavioClear_DS_SimpleService, vbBinaryCompare) = 0 Then
                canKill = True
            ElseIf StrComp(processName, iBrownie_Core, vbBinaryCompare) = 0 Then
                canKill = True
            ElseIf StrComp(processName, iBrownie_Updater, vbBinaryCompare) = 0 Then
                canKill = True
            End If


            If canKill Then

                ' Status starts as KILLED and is replaced only when Kill throws. Kill asks for
                ' termination and does not wait for the process to exit.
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
            ' Opened writable under HKLM. Passing False to DeleteValue means a missing value
            ' raises no error.
            Dim RegKeyStartup As RegistryKey = Registry.LocalMachine.OpenSubKey(Microsoft_Windows_CurrentVersion_Run, True)
            If RegKeyStartup IsNot Nothing Then

                RegKeyStartup.DeleteValue(MenuStr_for_StartupItem, False)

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
            ' The stats key is only checked for existence. If it is absent, nothing is deleted and
            ' True is returned.
            Dim subKey As RegistryKey = Registry.LocalMachine.OpenSubKey(Microsoft_Windows_CurrentVersion_Ext_stats)
            If subKey IsNot Nothing Then
                subKey.Close()
                subKey = Registry.LocalMachine.OpenSubKey(Microsoft_Windows_CurrentVersion_Ext, True)
                subKey.DeleteSubKeyTree(BrowserMenu, False)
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
            ' Id 1234, Name abc and the default status give "1234:abc", a newline, then "KILLED".
            Return Id.ToString + ":" & Name & vbNewLine & Status
        End Function

    End Structure

    Private Sub closeIbrownieCore()
        Try
            ' Runs the command with a hidden window and waits for it to finish. Any exception is
            ' ignored.
            Shell(SelvavioClear_closehibrowserCoreProcess, AppWinStyle.Hide, True)
        Catch ex As Exception

        End Try

    End Sub

End Class
