Module modIni
    ''' <summary>
    ''' The ANSI entry points convert strings through the system code page. The strings the API
    ''' only reads are marked LPStr, so that they go in without being copied back afterwards.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpApplicationName As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpApplicationName As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpString As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer

    ''============================引数 ====>>> メソッド規則 =========================
    ''In:  ByVal strSct As String      'セクション
    ''     ByVal strKey As String      'キー
    ''     ByVal defVal As String      'デフォルト値
    ''Out: ByVal getStr As String      .Ini より取得される値
    ''============================================================================
    Function getIniVal(ByRef strSct As String, ByRef strKey As String, ByRef defVal As String, ByRef iniNam As String) As String
        Dim lngChr As Integer
        Dim getStr As String

        On Error GoTo errH

        ' The buffer is 256 characters, so at most 255 characters of a value come back plus the
        ' terminator. Longer values are cut.
        getStr = New String(Chr(0), 256)
        lngChr = GetPrivateProfileString(strSct, strKey, defVal, getStr, 256, iniNam)
        ' The API returns the number of characters copied, not counting the terminator. It is 0
        ' when the value, or the default it fell back to, is empty.
        If lngChr = 0 Then
            Return defVal
        Else
            ' This strips the unused null padding at the end of the buffer.
            Return Replace(getStr, vbNullChar, "")
        End If
errH:
        Return defVal
    End Function

    ''============================引数 ====>>> メソッド規則 =========================
    ''In:  ByVal strSct As String   セクション
    ''     ByVal strKey As String   キー
    ''     ByVal strVal As String   値
    ''============================================================================
    Function setIniVal(ByRef strSct As String, ByRef strKey As String, ByRef strVal As String, ByRef iniNam As String) As Integer
        On Error GoTo errH

        ' Nonzero means written and 0 means the API failed. -1 only comes from a .NET runtime
        ' error.
        setIniVal = WritePrivateProfileString(strSct, strKey, strVal, iniNam)
        Exit Function
errH:
        setIniVal = -1
    End Function
End Module
