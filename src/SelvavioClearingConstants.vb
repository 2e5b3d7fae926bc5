Imports System.IO

''' <summary>
''' Names that SelvavioClearning_v2010J and SelvavioClearning_v2010K look for: the product's
''' processes, its registry entries under HKLM and the commands that close its core.
''' </summary>
Module SelvavioClearingConstants

    ' Process names as Process.ProcessName gives them, lowered and without extension.
    Public Const SelvavioClear_shortcut As String = "ibshortcut"
    Public Const SelvavioClear_DS_SimpleService As String = "dssimpleservice"
    Public Const iBrownie_Core As String = "ibcore"
    Public Const iBrownie_CoreK As String = "ibcorek"
    Public Const iBrownie_Backup As String = "ibbackup"
    Public Const iBrownie_Updater As String = "ibupdater"

    ' The shortcut program of each install, lowered as MainModule.FileName is before the compare:
    ' J's beside the uninstaller, K's in a subfolder of its own.
    Public ReadOnly iBrownie_ShortcutPath_Current As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, SelvavioClear_shortcut & ".exe").ToLower()
    Public ReadOnly iBrownie_ShortcutPath_CurrentK As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ibrowniek", SelvavioClear_shortcut & ".exe").ToLower()

    Public Const Microsoft_Windows_CurrentVersion_Run As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
    Public Const MenuStr_for_StartupItem As String = "iBrownie"
    Public Const MenuStr_for_StartupItemK As String = "iBrownieK"

    Public Const Microsoft_Windows_CurrentVersion_Ext As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Ext"
    Public Const Microsoft_Windows_CurrentVersion_Ext_stats As String = Microsoft_Windows_CurrentVersion_Ext & "\Stats"
    Public Const BrowserMenu As String = "iBrownieMenu"
    Public Const BrowserMenuK As String = "iBrownieMenuK"

    Public Const SelvavioClear_closehibrowserCoreProcess As String = "taskkill /f /im " & iBrownie_Core & ".exe"
    Public Const SelvavioClear_closehibrowserCoreProcessK As String = "taskkill /f /im " & iBrownie_CoreK & ".exe"

End Module
