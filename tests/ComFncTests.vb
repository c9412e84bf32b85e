Imports System.IO
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports zebra_net

Public Class ComFncTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "zebranet_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly zdll As New comFnc

    Public Sub New()
        Directory.CreateDirectory(dir)
        zdll.appPth = dir
        zdll.appNam = "sample"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' lsLimit is shared by every comFnc.
        zdll.lsLimit = False
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(dir, True)
    End Sub

    Private Function ReadLog(pattern As String) As String
        Return File.ReadAllText(Directory.GetFiles(Path.Combine(dir, "traceLog"), pattern).Single())
    End Function

    <Fact>
    Public Sub IniLogDeletesOnlyLogsOlderThan14Days()
        Dim traceLog = Path.Combine(dir, "traceLog")
        Directory.CreateDirectory(traceLog)
        Dim old = Today.AddDays(-15).ToString("yyyyMMdd") & "000000_pc.log"
        Dim kept = Today.AddDays(-14).ToString("yyyyMMdd") & "000000_pc.log"
        Dim other = Today.AddDays(-15).ToString("yyyyMMdd") & "_notes.txt"
        For Each name In {old, kept, other}
            File.WriteAllText(Path.Combine(traceLog, name), "")
        Next

        zdll.iniLog()

        Assert.False(File.Exists(Path.Combine(traceLog, old)))
        Assert.True(File.Exists(Path.Combine(traceLog, kept)))
        Assert.True(File.Exists(Path.Combine(traceLog, other)))
    End Sub

    <Fact>
    Public Sub WrtLogAndWrtErrLogWriteTheirLines()
        zdll.iniLog()
        zdll.wrtLog("job", "first" & vbNewLine & "line")
        zdll.wrtErrLog("failing", "broken")

        Dim pc = zdll.getMchNam()
        Dim log = ReadLog("??????????????_" & pc & ".log").Split({vbNewLine}, StringSplitOptions.None)
        Assert.Equal("sample", log(0))
        Assert.Matches("^\d{8} \d{6},sample,job {27},first line$", log(1))
        Assert.Matches("^\d{8} \d{6},sample,failing {23},broken$", log(2))
        Assert.Equal("", log(3))
        Dim errLog = ReadLog("??????????????_" & pc & "_ERR.log").Split({vbNewLine}, StringSplitOptions.None)
        Assert.Matches("^\d{8} \d{6},sample,failing {13},broken$", errLog(3))
    End Sub

    <Fact>
    Public Sub IniValueComesBackAndMissingKeyGivesEmpty()
        Dim zdll As Object = CreateObject("comFnc_NET.comFnc")
        zdll.appPth = dir
        zdll.appNam = "sample"

        Assert.Equal(1, zdll.setIniVal("DB", "server", "localhost"))
        Assert.Equal(1, zdll.setIniVal("LOG", "server", "other"))
        Assert.Equal(1, zdll.setIniVal("DB", "server", "db01"))
        Assert.Equal(1, zdll.setIniVal("接続", "サーバー", "東京"))

        Assert.Equal("db01", zdll.getIniVal("DB", "server"))
        Assert.Equal("東京", zdll.getIniVal("接続", "サーバー"))
        Assert.Equal("other", zdll.getIniVal("log", "SERVER"))
        Assert.Equal("", zdll.getIniVal("DB", "missing"))
        Assert.True(File.Exists(Path.Combine(dir, "sample.ini")))
        zdll.setIniVal("DB", "long", New String("x"c, 300))
        Assert.Equal(255, zdll.getIniVal("DB", "long").Length)
    End Sub

    <Fact>
    Public Sub MachineNameIsTheHostName()
        Assert.Equal(Net.Dns.GetHostName(), zdll.getMchNam())
    End Sub

    <Fact>
    Public Sub OpenApplicationWithoutExitCheckReportsTheLaunch()
        Assert.True(basJOB.OpenApplication("true", 1, False))
    End Sub

    <Fact>
    Public Sub MySqlRowsAreRead()
        Dim con As MySqlConnection = Nothing
        Dim reader As MySqlDataReader = Nothing
        Dim errMsg = "", errNmb = 0
        zdll.iniLog()

        Assert.True(zdll.conectMySQL("localhost", "zebranet", "zebra", "zebra_pw", con, errMsg, errNmb), errMsg)
        zdll.dbLogMode = comFnc.eDbLogOutMode.errOnly
        Assert.True(zdll.getMyRecSet(con, "SELECT * FROM テーブル名 ORDER BY id;", reader, errMsg, errNmb), errMsg)
        Dim rows As New DataTable
        rows.Load(reader)
        con.Close()

        Assert.Equal({"東京", "大阪"}, rows.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("名前"))))
        Dim log = ReadLog("*.log")
        Assert.Contains("zebranet接続", log)
        Assert.DoesNotContain("getMyRecSet", log)
    End Sub

    <Fact>
    Public Sub LimitRewritesTheQueryAndTheFailureIsLogged()
        Dim con As MySqlConnection = Nothing
        Dim reader As MySqlDataReader = Nothing
        Dim errMsg = "", errNmb = 0
        zdll.iniLog()
        zdll.conectMySQL("localhost", "zebranet", "zebra", "zebra_pw", con, errMsg, errNmb)
        zdll.lsLimit = True

        Assert.False(zdll.getMyRecSet(con, "Select * From テーブル名;", reader, errMsg, errNmb))
        con.Close()

        Assert.Contains("near '100 * From", errMsg)
        Assert.Contains("getMyRecSet作成エラー。" & errNmb & ":" & errMsg & " Select * From テーブル名;", ReadLog("*_ERR.log"))
    End Sub

    <Fact>
    Public Sub MySqlBadPasswordFailsWithTheErrorText()
        Dim con As MySqlConnection = Nothing
        Dim errMsg = "", errNmb = 0
        zdll.iniLog()

        Assert.False(zdll.conectMySQL("localhost", "zebranet", "zebra", "wrong", con, errMsg, errNmb))

        Assert.Contains("Access denied", errMsg)
        Assert.Contains("接続失敗　" & errNmb & ":" & errMsg, ReadLog("*_ERR.log"))
    End Sub

    <Fact>
    Public Sub SqlServerRowsAreRead()
        Dim con As SqlConnection = Nothing
        Dim reader As SqlDataReader = Nothing
        Dim errMsg = "", errNmb = 0
        zdll.iniLog()

        Assert.True(zdll.conectMsSQL("(local)", "", "sa", "", con, errMsg, errNmb), errMsg)
        Assert.True(zdll.getDataReader(con, "SELECT * FROM テーブル名 ORDER BY id;", reader, errMsg, errNmb), errMsg)
        Dim rows As New DataTable
        rows.Load(reader)
        zdll.lsLimit = True
        Assert.True(zdll.getDataReader(con, "Select * From テーブル名 ORDER BY id;", reader, errMsg, errNmb), errMsg)
        Dim limited As New DataTable
        limited.Load(reader)
        con.Close()

        Assert.Equal({"札幌", "福岡"}, rows.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("名前"))))
        Assert.True(IsDBNull(rows.Rows(0)("備考")))
        Assert.Equal({"札幌", "福岡"}, limited.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("名前"))))
        Assert.Contains("getDataReader作成。SELECT * FROM テーブル名 ORDER BY id;", ReadLog("*.log"))
    End Sub

    <Fact>
    Public Sub SqlServerBadPasswordFailsWithTheLoginError()
        Dim con As SqlConnection = Nothing
        Dim errMsg = "", errNmb = 0
        zdll.iniLog()

        Assert.False(zdll.conectMsSQL("(local)", "", "sa", "wrong", con, errMsg, errNmb))

        Assert.Contains("Access denied for user 'sa'", errMsg)
        Assert.Contains("接続失敗　" & errNmb & ":", ReadLog("*_ERR.log"))
    End Sub
End Class
