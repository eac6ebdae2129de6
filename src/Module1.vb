''' <summary>
''' Reads and writes string values in INI files through the kernel32 profile functions; GetINI reads
''' into a 256-character buffer and trims it at the null terminator.
''' </summary>
Module Module1
    Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Int32, ByVal lpFileName As String) As Int32
    Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Int32

    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        Dim RtnStr As String
        RtnStr = ""
        ' Pads to 256 spaces so the API has a buffer to write into; longer values are cut short.
        RtnStr = LSet(RtnStr, 256)
        GetPrivateProfileString(Section, AppName, lpDefault, RtnStr, Len(RtnStr), FileName)
        ' Keeps only the text before the first null the API writes.
        GetINI = Left(RtnStr, InStr(RtnStr, Chr(0)) - 1)
    End Function
    Public Function SaveINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long
        ' The third argument is the value written; kernel32 returns zero on failure.
        SaveINI = WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function
End Module
