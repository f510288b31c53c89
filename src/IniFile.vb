' Reads and writes string values in an INI-format file through the kernel32 ANSI profile
' functions; the file path is set once in the constructor and passed on every call, and no other
' state is kept.
Imports System.Text
Imports System.Runtime.InteropServices


Public Class IniFile

    ''' <summary>
    ''' Copies at most nSize characters, including the terminating null, into lpReturnedString and
    ''' returns the count copied.
    ''' </summary>
    Private Declare Ansi Function GetPrivateProfileString Lib "kernel32.dll" Alias "GetPrivateProfileStringA" ( _
                ByVal lpApplicationName As String, _
                ByVal lpKeyName As String, _
                ByVal lpDefault As String, _
                ByVal lpReturnedString As StringBuilder, _
                ByVal nSize As Integer, _
                ByVal lpFileName As String _
                ) As Integer

    Private Declare Ansi Function WritePrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" ( _
                ByVal lpApplicationName As String, _
                ByVal lpKeyName As String, _
                ByVal lpString As String, _
                ByVal lpFileName As String _
                ) As Int32


    '===============================================
    ' IniFile Class
    '===============================================

    Public Property Path As String

    Public Sub New(ByVal IniPath As String)
        _Path = IniPath
    End Sub

    Public Function ReadValue(ByVal section As String, _
                              ByVal key As String) _
                              As String
        ' the 255-char buffer is limited.
        Dim retval As New StringBuilder(255)

        ' A missing section or key yields the empty default; a value longer than 254 characters
        ' comes back truncated, since one slot holds the null.
        GetPrivateProfileString(section, key, "", retval, 255, Path)

        Return retval.ToString
    End Function


    Public Sub WriteValue(ByVal section As String, _
                          ByVal key As String, _
                          ByVal value As String)
        WritePrivateProfileString(section, key, value, Path)
    End Sub

End Class
