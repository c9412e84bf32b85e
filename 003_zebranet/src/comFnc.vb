' Exposes logging, database access, ini-file and machine-name helpers as one COM-creatable class,
' each method delegating to a module function and then logging the outcome. Every log line carries
' prgNam, and the ini path is built from prgPth and prgNam, so appNam and appPth should be set
' before logging or ini calls. The query methods share one pattern: call modDbs, build a message
' holding the SQL and any error, then write it according to dbLogMod. Connection methods log each
' attempt whatever dbLogMod holds.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility

''' <summary>
''' The ProgId lets COM callers create this class by that name.
''' </summary>
<System.Runtime.InteropServices.ProgId("comFnc_NET.comFnc")> Public Class comFnc

    'tProgNameの値を設定する
    Public WriteOnly Property appNam() As String
        Set(ByVal Value As String)
            ' Stored name becomes the second field of every log line and the base name of the ini
            ' file.
            prgNam = Value
        End Set
    End Property

    'ログのパスを設定する
    Public WriteOnly Property appPth() As String
        Set(ByVal Value As String)
            ' Joined to the ini file name with a backslash, so give the directory without a
            ' trailing one.
            prgPth = Value
        End Set
    End Property



    'DB

    'recSet.limitに渡すアクセサ
    Public Property lsLimit() As Boolean
        Get
            ' The flag is only stored and returned here; no method in this class reads it.
            lsLimit = bolLimit
        End Get
        Set(ByVal Value As Boolean)
            bolLimit = Value
        End Set
    End Property


    ''' <summary>
    ''' Chooses how execSQL, getRecSet, getMyRecSet, getDataReader and getDatAdp write their result
    ''' logs.
    ''' </summary>
    Public WriteOnly Property dbLogMode() As eDbLogOutMode
        Set(ByVal Value As eDbLogOutMode)
            dbLogMod = Value
        End Set
    End Property
    ''' <summary>
    ''' Nomal logs success to the normal log and failure to both logs, errOnly logs only failures,
    ''' allStop writes nothing.
    ''' </summary>
    Public Enum eDbLogOutMode
        Nomal = 0
        errOnly = 1
        allStop = 2
    End Enum


    '######################################################
    ' LOG
    '######################################################

    'ログオープン
    Public Sub iniLog()
        ' The log is opened using this machine's name from modApi.getCpuNam.
        modLog.iniLog(modApi.getCpuNam)
    End Sub

    'ログ書き込み通常
    Public Sub wrtLog(ByRef strFncNam As String, ByRef strMsg As String)
        Dim logMsg As String
        Dim fncNam As String

        ' Line breaks become spaces so one message always stays on one log line.
        logMsg = Replace(strMsg, vbNewLine, " ")
        ' Pads or cuts the name to exactly 30 characters; "execSQL@ZebraDll_Net" has 20, so it
        ' gets 10 trailing spaces.
        fncNam = Left(strFncNam & Space(30), 30)

        ' Fields are timestamp, program name, function and message, joined by commas; the message
        ' itself may contain commas.
        outLog(modLog.logNam, VB6.Format(Now, "yyyymmdd hhmmss") & "," & prgNam & "," & fncNam & "," & logMsg)
    End Sub
    'ログ書き込みエラー
    Public Sub wrtErrLog(ByRef strFncNam As String, ByRef strMsg As String)

        ' The error goes to the normal log first, then to a separate error log.
        wrtLog(strFncNam, strMsg)
        'エラーログも取る

        Dim tmpErrLogNam As String
        Dim tmpFncNam As String
        Dim tmpErrMsg As String

        ' Width is 20 here, not 30, so "conectACCDB@ZebraDll_Net" (24 characters) is cut to its
        ' first 20.
        tmpFncNam = Left(strFncNam & Space(20), 20)
        tmpErrMsg = Replace(strMsg, vbNewLine, " ")
        ' The error log name comes from a timestamp to the second plus pcNam, so errors in the
        ' same second share one name.
        tmpErrLogNam = VB6.Format(Now, "yyyymmddhhmmss") & "_" & pcNam & "_ERR"

        outLog(tmpErrLogNam, VB6.Format(Now, "yyyymmdd hhmmss") & "," & prgNam & "," & tmpFncNam & "," & tmpErrMsg)
    End Sub

    '######################################################
    ' DB
    '######################################################

	'DB接続メソッド
    Public Function conectMDB(ByVal strPWD As String, _
            ByVal strDBN As String, _
            ByRef adoCon As OleDbConnection, _
            ByRef errMsg As String, _
            ByRef errNmb As Integer) As Boolean
        Dim res As Boolean

        ' errMsg and errNmb are filled by modDbs and passed back to the caller through ByRef.
        res = modDbs.conectMDB(strPWD, strDBN, adoCon, errMsg, errNmb)
        ' The attempt is logged whether it worked or not; only a failure adds the error log with
        ' number and message.
        wrtLog("conectMdb@ZebraDll_Net", strDBN & "接続")
        If res = False Then
            wrtErrLog("conectMdb@ZebraDll_Net", strDBN & " 接続失敗　" & errNmb & ":" & errMsg)
        End If

        conectMDB = res
    End Function

    'DB接続メソッド
    Public Function conectACCDB(ByVal strPWD As String, _
            ByVal strDBN As String, _
            ByRef adoCon As OleDbConnection, _
            ByRef errMsg As String, _
            ByRef errNmb As Integer) As Boolean
        Dim res As Boolean

        ' Same pattern as conectMDB, for an Access accdb file.
        res = modDbs.conectACCDB(strPWD, strDBN, adoCon, errMsg, errNmb)
        wrtLog("conectACCDB@ZebraDll_Net", strDBN & "接続")
        If res = False Then
            wrtErrLog("conectACCDB@ZebraDll_Net", strDBN & " 接続失敗　" & errNmb & ":" & errMsg)
        End If

        conectACCDB = res
    End Function

    'DB接続メソッド MySqlサーバー用
    Public Function conectMySQL(ByVal strSVR As String, _
        ByVal strDBN As String, _
        ByVal strUID As String, _
        ByVal strPWD As String, _
        ByRef adoCon As MySqlConnection, _
        ByRef errMsg As String, _
        ByRef errNmb As Integer) As Boolean
        Dim res As Boolean

        ' Server, user and password go straight to modDbs; only the database name reaches the log.
        res = modDbs.conectMySQL(strSVR, strDBN, strUID, strPWD, adoCon, errMsg, errNmb)
        wrtLog("conectMySQL@ZebraDll_Net", strDBN & "接続")
        If res = False Then
            wrtErrLog("conectMySQL@ZebraDll_Net", strDBN & " 接続失敗　" & errNmb & ":" & errMsg)
        End If

        conectMySQL = res
    End Function

    'DB接続メソッド MSSQL
    Public Function conectMsSQL(ByVal strSVR As String, _
        ByVal strDBN As String, _
        ByVal strUID As String, _
        ByVal strPWD As String, _
        ByRef adoCon As SqlConnection, _
        ByRef errMsg As String, _
        ByRef errNmb As Integer) As Boolean
        Dim res As Boolean

        ' Same pattern for SQL Server; the password never appears in the log.
        res = modDbs.conectMsSQL(strSVR, strDBN, strUID, strPWD, adoCon, errMsg, errNmb)
        wrtLog("conectMsSQL@ZebraDll_Net", strDBN & "接続")
        If res = False Then
            wrtErrLog("conectMsSQL@ZebraDll_Net", strDBN & " 接続失敗　" & errNmb & ":" & errMsg)
        End If

        conectMsSQL = res
    End Function

    '更新系発行関数
    '自動判断はせず
    Public Function execSQL(ByRef acDB As OleDbCommand, _
            ByVal lpSQL As String, _
            ByRef errMsg As String, _
            ByRef errNmb As Integer) As Integer
        Dim rtn As Integer
        Dim tmpLog As String

        ' A return of -1 means failure; any other value counts as success and is returned
        ' unchanged.
        rtn = modDbs.execSQL(acDB, lpSQL, errMsg, errNmb)
        tmpLog = ""

        '結果フォーマットログ
        If rtn <> -1 Then
            tmpLog = tmpLog & "SQL発行。"
            ' The whole SQL text is logged, so long statements make long log lines.
            tmpLog = tmpLog & lpSQL
        Else
            tmpLog = tmpLog & "SQL発行エラー。"
            tmpLog = tmpLog & errNmb & ":"
            tmpLog = tmpLog & errMsg & " "
            tmpLog = tmpLog & lpSQL
        End If

        '通常ログ
        Select Case dbLogMod
            Case eDbLogOutMode.Nomal
                If rtn <> -1 Then
                    wrtLog("execSQL@ZebraDll_Net", tmpLog)
                Else
                    wrtErrLog("execSQL@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.errOnly
                If rtn = -1 Then
                    wrtErrLog("execSQL@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.allStop
                'ログを吐き出さない

        End Select

        execSQL = rtn
    End Function

	Public Function getRecSet(ByRef acDB As OleDbConnection, _
            ByVal lpSQL As String, _
            ByRef ADORS As OleDbDataReader, _
            ByRef errMsg As String, _
            ByRef errNmb As Integer) As Boolean
        Dim res As Boolean
        Dim tmpLog As String

        ' ADORS is filled by modDbs; success is the Boolean result, not whether the reader has
        ' rows.
        res = modDbs.getRecSet(acDB, lpSQL, ADORS, errMsg, errNmb)
        tmpLog = ""

        '結果フォーマットログ
        If res = True Then
            tmpLog = tmpLog & "RecSet作成。"
            tmpLog = tmpLog & lpSQL
        Else
            tmpLog = tmpLog & "RecSet作成エラー。"
            tmpLog = tmpLog & errNmb & ":"
            tmpLog = tmpLog & errMsg & " "
            tmpLog = tmpLog & lpSQL
        End If

        '通常ログ
        Select Case dbLogMod
            Case eDbLogOutMode.Nomal
                If res = True Then
                    wrtLog("getRecSet@ZebraDll_Net", tmpLog)
                Else
                    wrtErrLog("getRecSet@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.errOnly
                If res = False Then
                    wrtErrLog("getRecSet@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.allStop
                'ログを吐き出さない

        End Select

        getRecSet = res
    End Function

	'MySql用 セット
    Public Function getMyRecSet(ByRef acDB As MySqlConnection, _
                ByVal lpSQL As String, _
                ByRef ADORS As MySqlDataReader, _
                ByRef errMsg As String, _
                ByRef errNmb As Integer) As Boolean
        Dim res As Boolean
        Dim tmpLog As String

        ' MySQL version of getRecSet; the log text and function name differ.
        res = modDbs.getMyRecSet(acDB, lpSQL, ADORS, errMsg, errNmb)
        tmpLog = ""

        '結果フォーマットログ
        If res = True Then
            tmpLog = tmpLog & "getMyRecSet作成。"
            tmpLog = tmpLog & lpSQL
        Else
            tmpLog = tmpLog & "getMyRecSet作成エラー。"
            tmpLog = tmpLog & errNmb & ":"
            tmpLog = tmpLog & errMsg & " "
            tmpLog = tmpLog & lpSQL
        End If

        '通常ログ
        Select Case dbLogMod
            Case eDbLogOutMode.Nomal
                If res = True Then
                    wrtLog("getMyRecSet@ZebraDll_Net", tmpLog)
                Else
                    wrtErrLog("getMyRecSet@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.errOnly
                If res = False Then
                    wrtErrLog("getMyRecSet@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.allStop
                'ログを吐き出さない

        End Select

        getMyRecSet = res
    End Function

    'ＭｓＳql用 セット
    Public Function getDataReader(ByRef acDB As SqlConnection, _
            ByVal lpSQL As String, _
            ByRef ADORS As SqlDataReader, _
            ByRef errMsg As String, _
            ByRef errNmb As Integer) As Boolean
        Dim res As Boolean
        Dim tmpLog As String

        ' SQL Server version of getRecSet, returning an SqlDataReader through ADORS.
        res = modDbs.getDataReader(acDB, lpSQL, ADORS, errMsg, errNmb)
        tmpLog = ""

        '結果フォーマットログ
        If res = True Then
            tmpLog = tmpLog & "getDataReader作成。"
            tmpLog = tmpLog & lpSQL
        Else
            tmpLog = tmpLog & "getDataReader作成エラー。"
            tmpLog = tmpLog & errNmb & ":"
            tmpLog = tmpLog & errMsg & " "
            tmpLog = tmpLog & lpSQL
        End If

        '通常ログ
        Select Case dbLogMod
            Case eDbLogOutMode.Nomal
                If res = True Then
                    wrtLog("getDataReader@ZebraDll_Net", tmpLog)
                Else
                    wrtErrLog("getDataReader@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.errOnly
                If res = False Then
                    wrtErrLog("getDataReader@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.allStop
                'ログを吐き出さない

        End Select

        getDataReader = res
    End Function

    ' DataAdapter作成
    ' ADO直
    Public Function getDatAdp(ByRef acDB As OleDbConnection, _
            ByVal lpSQL As String, _
            ByRef ADODA As OleDbDataAdapter, _
            ByRef errMsg As String, _
            ByRef errNmb As Integer) As Boolean
        Dim res As Boolean
        Dim tmpLog As String

        ' ADODA is created by modDbs from the connection and SQL.
        res = modDbs.getDatAdp(acDB, lpSQL, ADODA, errMsg, errNmb)
        tmpLog = ""

        '結果フォーマットログ
        If res = True Then
            tmpLog = tmpLog & "getDatAdp作成。"
            tmpLog = tmpLog & lpSQL
        Else
            tmpLog = tmpLog & "getDatAdp作成エラー。"
            tmpLog = tmpLog & errNmb & ":"
            tmpLog = tmpLog & errMsg & " "
            tmpLog = tmpLog & lpSQL
        End If

        '通常ログ
        Select Case dbLogMod
            Case eDbLogOutMode.Nomal
                If res = True Then
                    wrtLog("getDatAdp@ZebraDll_Net", tmpLog)
                Else
                    wrtErrLog("getDatAdp@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.errOnly
                If res = False Then
                    wrtErrLog("getDatAdp@ZebraDll_Net", tmpLog)
                End If

            Case eDbLogOutMode.allStop
                'ログを吐き出さない

        End Select

        getDatAdp = res
    End Function

    '######################################################
    ' iniファイル
    '######################################################

	'Ini読み込み
    Public Function getIniVal(ByRef strSct As String, _
            ByRef strKey As String) As String

        ' With prgPth "C:\app" and prgNam "tool" the file is "C:\app\tool.ini"; an empty string is
        ' passed as the default value.
        getIniVal = modIni.getIniVal(strSct, strKey, "", prgPth & "\" & prgNam & ".ini")
    End Function

	'Ini書き込み
    Public Function setIniVal(ByRef strSct As String, _
            ByRef strKey As String, _
            ByRef strVal As String) As Integer

        ' Writes to the same file getIniVal reads and returns modIni's integer result unchanged.
        setIniVal = modIni.setIniVal(strSct, strKey, strVal, prgPth & "\" & prgNam & ".ini")
    End Function

    '######################################################
    ' API
    '######################################################

    'コンピュータ名取得
    Public Function getMchNam() As String

        ' Same name that iniLog uses to open the log.
        getMchNam = modApi.getCpuNam
    End Function


End Class
