' Settings form whose button passes a web address to the Windows shell, which opens it in the
' user's default handler.
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System

Public Class Formsettings


    ''' <summary>
    ''' Binds the ANSI entry point, so each string is marshalled as a single-byte LPStr.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" _
       (ByVal hwnd As IntPtr, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpOperation As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpFile As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpParameters As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpDirectory As String, _
        ByVal nShowCmd As Integer) As IntPtr

    Private Sub BTNSTONE_Click(sender As Object, e As EventArgs) Handles BTNSTONE.Click
        ' A null operation selects the default verb, and show command 1 opens a normal window.
        ShellExecute(IntPtr.Zero, vbNullString, "http://www.belnovik.example/belnovik", vbNullString, vbNullString, 1)
    End Sub

End Class
