''' <summary>
''' Opens connections to Access (through Jet or ACE), MySQL and SQL Server and runs SQL on them,
''' reporting failures through the ByRef errMsg and errNmb rather than through exceptions. Each
''' connect function builds a connection string from its arguments, opens the connection into its
''' ByRef argument and returns True. The other helpers then run SQL on an open connection or command
''' and hand back a row count, a reader or a data adapter. Two module flags are shared: every
''' connect resets dbLogMod to Nomal, and bolLimit, when set, makes each reader and adapter helper
''' insert top 100 into its query.
''' </summary>
Module modDbs
    ''' <summary>
    ''' Set to Nomal by each connect function before it opens its connection.
    ''' </summary>
    Public dbLogMod As comFnc.eDbLogOutMode
    ''' <summary>
    ''' When True, getRecSet, getMyRecSet, getDataReader and getDatAdp insert top 100 after the
    ''' first select or distinct of their query.
    ''' </summary>
    Public bolLimit As Boolean

    '----->连接Access数据库 1
    Public Function conectMDB(ByVal strPWD As String, ByVal strDBN As String,
                              ByRef adoCon As OleDb.OleDbConnection,
                              Optional ByRef errMsg As String = "", Optional ByRef errNmb As Integer = 0) As Boolean

        ' Any failure goes to errH, which copies Err.Description and Err.Number out and returns
        ' False; after a failed Open, adoCon holds the new connection object, unopened.
        On Error GoTo errH

        dbLogMod = comFnc.eDbLogOutMode.Nomal

        ' Cleared first, so on success the caller reads an empty message and 0.
        errMsg = ""
        errNmb = 0

        Dim lpCon As String = ""
        lpCon = lpCon & "Provider=Microsoft.Jet.OLEDB.4.0;"
        ' Example: strDBN "data.mdb" and strPWD "pw" give "Provider=Microsoft.Jet.OLEDB.4.0;Data
        ' Source=data.mdb;Jet OLEDB:Database Password=pw;".
        lpCon = lpCon & "Data Source=" & strDBN & ";"
        lpCon = lpCon & "Jet OLEDB:Database Password=" & strPWD & ";"

        adoCon = New OleDb.OleDbConnection(lpCon)
        ' Open raises on a wrong path, password or server, which sends control to errH.
        adoCon.Open()

        Return True

errH:
        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

        Return False
    End Function

    '----->连接Access数据库 2
    Public Function conectACCDB(ByVal strPWD As String, ByVal strDBN As String,
                                ByRef adoCon As OleDb.OleDbConnection,
                                Optional ByRef errMsg As String = "", Optional ByRef errNmb As Integer = 0) As Boolean

        ' The same steps as conectMDB, only with the ACE 12.0 provider; the password keyword stays
        ' the Jet OLEDB one.
        On Error GoTo errH

        dbLogMod = comFnc.eDbLogOutMode.Nomal

        errMsg = ""
        errNmb = 0

        Dim lpCon As String = ""
        lpCon = lpCon & "Provider=Microsoft.ACE.OLEDB.12.0;"
        lpCon = lpCon & "Data Source=" & strDBN & ";"
        lpCon = lpCon & "Jet OLEDB:Database Password=" & strPWD & ";"

        adoCon = New OleDb.OleDbConnection(lpCon)
        adoCon.Open()

        Return True

errH:
        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

        Return False
    End Function

    '----->连接MySQL数据库
    Public Function conectMySQL(ByVal strSVR As String, ByVal strDBN As String,
                                ByVal strUID As String, ByVal strPWD As String,
                                ByRef adoCon As MySql.Data.MySqlClient.MySqlConnection,
                                Optional ByRef errMsg As String = "", Optional ByRef errNmb As Integer = 0) As Boolean

        On Error GoTo errH

        dbLogMod = comFnc.eDbLogOutMode.Nomal

        errMsg = ""
        errNmb = 0

        Dim lpCon As String = ""
        ' Example: server "db1", database "app", user "u" and password "p" give
        ' "SERVER=db1;Database=app;uid=u;pwd=p".
        lpCon = lpCon & "SERVER=" & strSVR & ";"
        lpCon = lpCon & "Database=" & strDBN & ";"
        lpCon = lpCon & "uid=" & strUID & ";"
        lpCon = lpCon & "pwd=" & strPWD

        adoCon = New MySql.Data.MySqlClient.MySqlConnection(lpCon)
        adoCon.Open()

        Return True

errH:
        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

        Return False
    End Function

    '----->连接MsSQL数据库
    Public Function conectMsSQL(ByVal strSVR As String, ByVal strDBN As String,
                                ByVal strUID As String, ByVal strPWD As String,
                                ByRef adoCon As Data.SqlClient.SqlConnection,
                                Optional ByRef errMsg As String = "", Optional ByRef errNmb As Integer = 0) As Boolean

        Dim lpCon As String = String.Empty

        On Error GoTo errH

        dbLogMod = comFnc.eDbLogOutMode.Nomal

        errMsg = ""
        errNmb = 0

        ' Each key is written with spaces before its "="; the values are joined as given, with no
        ' quoting.
        lpCon = lpCon & "Server           =" & strSVR & ";"
        lpCon = lpCon & "Initial Catalog  =" & strDBN & ";"
        lpCon = lpCon & "User ID          =" & strUID & ";"
        lpCon = lpCon & "Password         =" & strPWD
        adoCon = New Data.SqlClient.SqlConnection(lpCon)
        adoCon.Open()

        Return True

errH:
        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

        Return False
    End Function

    '=================================================
    '            存取数据库 （数据定义语言、更新类函数）
    '=================================================
    '执行sql（返回）
    Public Function execSQL(ByRef acDB As OleDb.OleDbCommand, ByVal lpSQL As String,
                            Optional ByRef errMsg As String = "", Optional ByRef errNmb As Integer = 0) As Integer

        ' Runs a statement on an already prepared command and returns ExecuteNonQuery's row count,
        ' or -1 after an error. ExecuteNonQuery itself returns -1 for statements other than
        ' INSERT, UPDATE and DELETE, so errNmb, not the result, tells a failure apart.
        Dim lngRow As Integer

        On Error GoTo errH

        errMsg = ""
        errNmb = 0
        ' Only the text is replaced; the command's connection, transaction and parameters stay as
        ' the caller set them.
        acDB.CommandText = lpSQL
        lngRow = acDB.ExecuteNonQuery()

        Return lngRow

errH:
        lngRow = -1

        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

        Return lngRow
    End Function

    '=================================================
    '         查询数据库 （记录集检索函数）
    '=================================================
    'In:lpSQL...Sql Select
    'Out:ADORS...ADO记录集
    '得到只读记录集
    Public Function getRecSet(ByRef acDB As OleDb.OleDbConnection, ByVal lpSQL As String,
                              ByRef ADORS As OleDb.OleDbDataReader,
                              ByRef errMsg As String, ByRef errNmb As Integer) As Boolean

        ' On success, ADORS is an open reader on acDB that the caller owns and must close.
        On Error GoTo errH

        errMsg = ""
        errNmb = 0

        ' The rewrite is plain, case-insensitive text replacement of the first match only. If
        ' "distinct" directly follows the first "select" it wins over "select". For example,
        ' "SELECT DISTINCT a FROM t" becomes "SELECT distinct top 100 a FROM t", and "Select a
        ' From t" becomes "select top 100 a From t".
        If bolLimit Then
            ' InStr gives the 1-based position of the first "select", or 0 when it is absent,
            ' which skips the rewrite.
            If InStr(1, lpSQL, "select", CompareMethod.Text) Then
                ' Mid from that position plus 6 skips the six letters of "select", so the check
                ' sees the word that follows it.
                If Mid(lpSQL, InStr(1, lpSQL, "select", CompareMethod.Text) + 6).TrimStart().StartsWith("distinct", StringComparison.OrdinalIgnoreCase) Then
                    lpSQL = Replace(lpSQL, "distinct", "distinct top 100", 1, 1, CompareMethod.Text)
                Else
                    lpSQL = Replace(lpSQL, "select", "select top 100", 1, 1, CompareMethod.Text)
                End If
            End If
        End If

        Dim dc As OleDb.OleDbCommand
        dc = acDB.CreateCommand
        dc.CommandText = lpSQL
        ' The reader is created only after the rewrite, so the text executed is the limited one.
        ADORS = dc.ExecuteReader()

        Return True

errH:
        ' Errors from the rewrite, CreateCommand or ExecuteReader land here; ADORS is then not set
        ' by this call.
        getRecSet = False

        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

    End Function

    '=================================================
    '         查询数据库（记录集检索函数）
    '=================================================
    'In:lpSQL...Sql Select
    'Out:ADORS...ADO记录集
    '得到MySQL只读记录集
    Public Function getMyRecSet(ByRef acDB As MySql.Data.MySqlClient.MySqlConnection, ByVal lpSQL As String,
                            ByRef ADORS As MySql.Data.MySqlClient.MySqlDataReader,
                            ByRef errMsg As String, ByRef errNmb As Integer) As Boolean

        ' MySQL counterpart of getRecSet: the same rewrite and the same error reporting, returning
        ' a MySqlDataReader the caller must close.
        On Error GoTo errH

        errMsg = ""
        errNmb = 0

        If bolLimit Then
            If InStr(1, lpSQL, "select", CompareMethod.Text) Then
                If Mid(lpSQL, InStr(1, lpSQL, "select", CompareMethod.Text) + 6).TrimStart().StartsWith("distinct", StringComparison.OrdinalIgnoreCase) Then
                    lpSQL = Replace(lpSQL, "distinct", "distinct top 100", 1, 1, CompareMethod.Text)
                Else
                    lpSQL = Replace(lpSQL, "select", "select top 100", 1, 1, CompareMethod.Text)
                End If
            End If
        End If

        Dim dc As MySql.Data.MySqlClient.MySqlCommand
        dc = acDB.CreateCommand
        dc.CommandText = lpSQL
        ADORS = dc.ExecuteReader()

        Return True

errH:
        getMyRecSet = False

        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

    End Function

    '得到SqlDataReader读取器
    Public Function getDataReader(ByRef acDB As Data.SqlClient.SqlConnection, ByVal lpSQL As String,
                              ByRef ADORS As Data.SqlClient.SqlDataReader,
                              ByRef errMsg As String, ByRef errNmb As Integer) As Boolean
        '******注意：显示数据用全部记录。******

        On Error GoTo errH

        ' SQL Server counterpart of getRecSet, with the same rewrite under bolLimit and a
        ' SqlDataReader the caller must close.
        errMsg = ""
        errNmb = 0

        If bolLimit Then
            If InStr(1, lpSQL, "select", CompareMethod.Text) Then
                If Mid(lpSQL, InStr(1, lpSQL, "select", CompareMethod.Text) + 6).TrimStart().StartsWith("distinct", StringComparison.OrdinalIgnoreCase) Then
                    lpSQL = Replace(lpSQL, "distinct", "distinct top 100", 1, 1, CompareMethod.Text)
                Else
                    lpSQL = Replace(lpSQL, "select", "select top 100", 1, 1, CompareMethod.Text)
                End If
            End If
        End If

        Dim dc As Data.SqlClient.SqlCommand
        dc = acDB.CreateCommand
        dc.CommandText = lpSQL
        ADORS = dc.ExecuteReader()

        Return True

errH:
        getDataReader = False

        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

    End Function

    '=================================================
    '         查询数据库（批量更新函数）
    '=================================================
    '批量更新 1
    Public Function getDatAdp(ByRef acDB As OleDb.OleDbConnection, ByVal lpSQL As String,
                              ByRef ADODA As OleDb.OleDbDataAdapter,
                              ByRef errMsg As String, ByRef errNmb As Integer) As Boolean

        'Out: ADODA...ADO DataAdapter

        On Error GoTo errH

        ' Builds a data adapter for the query without running it; the SQL is sent only when the
        ' caller fills from the adapter, so an error in it shows up then, not here.
        errMsg = ""
        errNmb = 0

        If bolLimit Then
            If InStr(1, lpSQL, "select", CompareMethod.Text) Then
                If Mid(lpSQL, InStr(1, lpSQL, "select", CompareMethod.Text) + 6).TrimStart().StartsWith("distinct", StringComparison.OrdinalIgnoreCase) Then
                    lpSQL = Replace(lpSQL, "distinct", "distinct top 100", 1, 1, CompareMethod.Text)
                Else
                    lpSQL = Replace(lpSQL, "select", "select top 100", 1, 1, CompareMethod.Text)
                End If
            End If
        End If

        ADODA = New OleDb.OleDbDataAdapter(lpSQL, acDB)

        Return True

errH:
        getDatAdp = False

        If Not IsNothing(errMsg) Then errMsg = Err.Description
        If Not IsNothing(errNmb) Then errNmb = Err.Number

    End Function

End Module
