''' <summary>
''' Shared constants that name the application and give its version and contact details for the
''' window title and About dialog, plus a shell-launch import.
''' </summary>
Module Module1
    Public Const APP_NAME As String = "ASCII及中文转UTF8工具"
    Public Const APP_VER As String = "1.0.0"
    Public Const APP_LAST_BUILD As String = "2026-08-01"
    Public Const APP_MANUFACTOR As String = "作者：ASCIIUTF8 开发者"
    Public Const APP_Contact_Info As String = "联系：asciiutf8@example.com"
    Public Const APP_Website As String = "http://www.example.com/"

    ''' <summary>
    ''' The alias selects ShellExecuteA, so VB strings are marshalled as ANSI text.
    ''' </summary>
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As IntPtr, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As IntPtr
End Module
