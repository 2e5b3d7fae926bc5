Imports System.IO
Imports Microsoft.Win32
Imports Xunit

' The cleaning jobs end processes by name and share registry keys, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What an install leaves for the cleaning jobs to find: copies of /bin/sleep named as the
''' product's processes, and its registry entries under HKLM.
''' </summary>
Module Installed

    Public ReadOnly UninstallerFolder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly OtherFolder As String = Path.Combine(Path.GetTempPath(), "melsavio-tests")

    Function StartProcess(ByVal folder As String, ByVal name As String) As Process
        Directory.CreateDirectory(folder)
        Dim program As String = Path.Combine(folder, name & ".exe")
        If Not File.Exists(program) Then File.Copy("/bin/sleep", program)
        Return Process.Start(New ProcessStartInfo(program, "600") With {.UseShellExecute = False})
    End Function

    Sub EndAll(ByVal processes As IEnumerable(Of Process))
        For Each p As Process In processes
            If Not p.HasExited Then p.Kill()
        Next
    End Sub

    Sub AddRegistryEntries(ByVal startupValue As String, ByVal browserMenu As String)
        Using run As RegistryKey = Registry.LocalMachine.CreateSubKey(Microsoft_Windows_CurrentVersion_Run)
            run.SetValue(startupValue, "start-up")
        End Using
        Registry.LocalMachine.CreateSubKey(Microsoft_Windows_CurrentVersion_Ext_stats).Close()
        Registry.LocalMachine.CreateSubKey(Microsoft_Windows_CurrentVersion_Ext & "\" & browserMenu).Close()
    End Sub

    Function StartupValueExists(ByVal startupValue As String) As Boolean
        Using run As RegistryKey = Registry.LocalMachine.OpenSubKey(Microsoft_Windows_CurrentVersion_Run)
            Return run.GetValue(startupValue) IsNot Nothing
        End Using
    End Function

    Function BrowserMenuExists(ByVal browserMenu As String) As Boolean
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(Microsoft_Windows_CurrentVersion_Ext & "\" & browserMenu)
            Return key IsNot Nothing
        End Using
    End Function

    ''' <summary>The main form as the program creates it; the cleaning jobs report to it.</summary>
    ReadOnly Property MainForm As Uninstall
        Get
            Return Global.MelsaVio.My.MyProject.Forms.Uninstall
        End Get
    End Property

End Module
