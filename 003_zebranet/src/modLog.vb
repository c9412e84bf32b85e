' Keeps the latest 200 log messages in memory and writes them under prgPth\traceLog. iniLog must
' run first, once prgPth is set: it prepares the folder, deletes logs more than 14 days old and
' names the current log from the time and the machine name. Each outLog call adds one message and
' rewrites the whole named file.
Imports Microsoft.VisualBasic.Compatibility

Module modLog
    Dim logLin(199) As String
    Dim lngLin As Integer

    Public prgNam As String,
            prgPth As String,
            logNam As String,
            pcNam As String

    '跟踪取得信息的Log记录文件设置
    Public Sub iniLog(ByRef mcnNam As String)
        '********************************************************
        '设置：
        '   将 Log 文件生成在程序所在目录下的子目录 tracelog 中；
        '   保留最近的 14 日内的 Log 文件，多余的文件自动删除。
        '   生成的 Log 文件名称为 日期_计算机名 (*.log)
        '********************************************************

        Dim strFil As String
        Dim wkArg As String

        'Log 文件存放目录的设定
        On Error Resume Next
        If Dir(prgPth & "\traceLog", FileAttribute.Directory) = "" Then
            ChDir(prgPth)
            MkDir("traceLog")
        End If

        '将多余的 Log 文件删除掉
        strFil = Dir(prgPth & "\traceLog\*.log")
        While strFil <> ""
            wkArg = Left(strFil, 8)
            ' The first eight characters of each name are compared as text with the date 14 days
            ' back in the same eight-digit form; for such dates, text order is date order.
            If wkArg < VB6.Format(System.DateTime.FromOADate(Today.ToOADate - 14), "YYYYMMDD") Then
                Kill(prgPth & "\traceLog\" & strFil)
                If Err.Number Then
                    Err.Clear()
                End If
            End If
            strFil = Dir()
        End While

        '当前日志文件名称格式 (*.log)：YYYYMMDDHHMMSS_pcnNam
        On Error GoTo errHandle
        pcNam = mcnNam
        logNam = VB6.Format(Now, "yyyymmddhhmmss") & "_" & pcNam

        Dim i As Integer
        For i = LBound(logLin) To UBound(logLin)
            logLin(i) = ""
        Next i
        lngLin = 0

        Exit Sub

errHandle:
        MsgBox(Err.Description, MsgBoxStyle.Critical, My.Application.Info.Title)
    End Sub


    '输出日志记录
    Public Sub outLog(ByRef strLogNam As String, ByRef strMsg As String)
        '参数：
        '   strLogNam :     日志文件名称
        '   strMsg :        希望记入日志的信息

        Dim i As Integer
        Dim intNum As Short
        On Error GoTo errH

        ' Once all 200 slots are full, entries shift down one place and the loop leaves i at 199,
        ' so the new message takes the last slot. Example: the 201st message drops the first and
        ' lands in slot 199.
        If lngLin > UBound(logLin) Then
            For i = LBound(logLin) To (UBound(logLin) - 1)
                logLin(i) = logLin(i + 1)
            Next i
            logLin(i) = ""
            logLin(i) = strMsg
        Else
            logLin(lngLin) = strMsg
            lngLin = lngLin + 1
        End If

        '将新的日志信息写入文件
        intNum = CShort(FreeFile())
        ' Output mode truncates the file, so it always holds prgNam followed by all 200 slots,
        ' with unused ones as blank lines.
        FileOpen(intNum, prgPth & "\traceLog\" & strLogNam & ".log", OpenMode.Output)
        PrintLine(intNum, prgNam)
        For i = LBound(logLin) To UBound(logLin)
            PrintLine(intNum, logLin(i))
        Next i

closeFile:
        FileClose(intNum)
        Exit Sub

errH:
        Resume closeFile
    End Sub
End Module
