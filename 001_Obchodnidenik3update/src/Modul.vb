''' <summary>
''' Wraps the kernel32 private-profile functions so INI files can be written and read by section and
''' key. ReadIni passes a 1024-character buffer and keeps only as many characters as the call
''' reports copied.
''' </summary>
Module Modul
    Private Declare Unicode Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringW" (ByVal lpApplicationName As String, _
       ByVal lpKeyName As String, _
       ByVal lpString As String, _
       ByVal lpFileName As String) As Integer

    Private Declare Unicode Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringW" (ByVal lpApplicationName As String, _
       ByVal lpKeyName As String, _
       ByVal lpDefault As String, _
       ByVal lpReturnedString As String, _
       ByVal nSize As Integer, _
       ByVal lpFileName As String) _
    As Integer
    Sub writeIni(ByVal iniFileName As String, ByVal Section As String, ByVal ParamName As String, ByVal ParamVal As String)
        WritePrivateProfileString(Section, ParamName, ParamVal,
                                  iniFileName)
    End Sub
    Function ReadIni(ByVal IniFileName As String,
           ByVal Section As String, ByVal ParamName As String,
           ByVal ParamDefault As String) As String
        ' The buffer is 1024 characters long, so values longer than the buffer come back
        ' truncated.
        Dim ParamVal As String
        Dim Result As Long
        ParamVal = Space$(1024)
        Result = GetPrivateProfileString(Section, ParamName,
            ParamDefault, ParamVal, Len(ParamVal), IniFileName)
        ReadIni = Left(ParamVal, Result)
    End Function
End Module
