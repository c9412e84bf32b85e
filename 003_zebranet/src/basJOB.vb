''' <summary>
''' Declares Win32 process and window constants, structures and API entry points, and offers two
''' ways to start another program and block until it ends. OpenApplication launches through Shell,
''' then opens the process by id and polls its exit code in a loop that pumps window messages with
''' DoEvents. Execute launches through CreateProcess, waits first for the child to go idle and then
''' for it to end, pumping no messages meanwhile, and closes both handles the call returned. The two
''' paths share no state, only the constants and declarations.
''' </summary>
Module basJOB
#Region " 定数宣言 "
    ''' <summary>
    ''' Access right that OpenApplication requests so that GetExitCodeProcess can read the exit code
    ''' of the launched process.
    ''' </summary>
    Public Const PROCESS_QUERY_INFORMATION As Int32 = &H400

    Public Const SW_HIDE As Short = 0

    Public Const SW_INVALIDATE As Integer = 2
    Public Const SW_MAX As Short = 10
    Public Const SW_MAXIMIZE As Short = 3

    Public Const SW_MINIMIZE As Short = 6
    Public Const SW_NORMAL As Short = 1
    Public Const SW_OTHERUNZOOM As Short = 4
    Public Const SW_OTHERZOOM As Short = 2
    Public Const SW_PARENTCLOSING As Short = 1
    Public Const SW_PARENTOPENING As Short = 3
    Public Const SW_RESTORE As Short = 9

    Public Const STARTF_USESHOWWINDOW As Integer = &H1
    Public Const STARTF_USESIZE As Integer = &H2
    Public Const STARTF_USEPOSITION As Integer = &H4
    Public Const STARTF_USECOUNTCHARS As Integer = &H8
    Public Const STARTF_USEFILLATTRIBUTE As Integer = &H10
    Public Const STARTF_RUNFULLSCREEN As Integer = &H20            ' ignored for non-x86 platforms
    Public Const STARTF_FORCEONFEEDBACK As Integer = &H40
    Public Const STARTF_FORCEOFFFEEDBACK As Integer = &H80
    Public Const STARTF_USESTDHANDLES As Integer = &H100
    Public Const STARTF_USEHOTKEY As Integer = &H200

    Public Const DEBUG_PROCESS As Integer = &H1
    Public Const DEBUG_ONLY_THIS_PROCESS As Integer = &H2

    Public Const CREATE_SUSPENDED As Integer = &H4
    Public Const DETACHED_PROCESS As Integer = &H8

    Public Const CREATE_NEW_CONSOLE As Integer = 16
    Public Const NORMAL_PRIORITY_CLASS As Integer = 32
    Public Const IDLE_PRIORITY_CLASS As Integer = 64
    Public Const HIGH_PRIORITY_CLASS As Integer = 128

    Public Const REALTIME_PRIORITY_CLASS As Integer = 256


    Public Const CREATE_NEW_PROCESS_GROUP As Integer = &H200
    Public Const CREATE_UNICODE_ENVIRONMENT As Integer = &H400
    Public Const CREATE_SEPARATE_WOW_VDM As Integer = &H800
    Public Const CREATE_SHARED_WOW_VDM As Integer = &H1000
    Public Const CREATE_DEFAULT_ERROR_MODE As Integer = &H4000000
    Public Const CREATE_NO_WINDOW As Integer = &H8000000

    Public Const STATUS_WAIT_0 As Int32 = &H0
    Public Const STATUS_ABANDONED_WAIT_0 As Int32 = &H80
    Public Const STATUS_TIMEOUT As Int32 = &H102

    Public Const WAIT_TIMEOUT As Integer = &H102
    Public Const WAIT_FAILED As Integer = -1

    ''' <summary>
    ''' &amp;HFFFFFFFF fits an Integer as -1; passed as a timeout, it makes the wait functions block
    ''' with no time limit, as Execute does.
    ''' </summary>
    Public Const INFINITE As Integer = &HFFFFFFFF

    ''' <summary>
    ''' Typed Decimal: WAIT_OBJECT_0 is 0 and WAIT_ABANDONED is 0 + &amp;H80 = 128; Execute compares
    ''' the wait result against the first.
    ''' </summary>
    Public Const WAIT_OBJECT_0 As Decimal = STATUS_WAIT_0
    Public Const WAIT_ABANDONED As Decimal = STATUS_WAIT_0 + STATUS_ABANDONED_WAIT_0

#End Region

#Region " 打开应用程序，并等待应用程序结束 "
    Private Declare Function OpenProcess Lib "kernel32" (ByVal dwDesiredAccess As Integer, _
                                                 ByVal bInheritHandle As Integer, _
                                                 ByVal dwProcessId As Integer) As Integer

    ''' <summary>
    ''' Returns nonzero on success; while the process is still running, lpExitCode receives
    ''' &amp;H103 rather than a real exit code.
    ''' </summary>
    Private Declare Function GetExitCodeProcess Lib "kernel32" (ByVal hProcess As Integer, _
                                                        ByRef lpExitCode As Integer) As Integer

    Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer

    Declare Function ShowWindow Lib "user32" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer

    ''' <summary>
    ''' ANSI entry point; the structures go ByRef so that the call can fill PROCESS_INFORMATION with
    ''' the new handles and ids.
    ''' </summary>
    Declare Function CreateProcess Lib "kernel32" Alias "CreateProcessA" ( _
                                                     ByVal lpApplicationName As String, _
                                                     ByVal lpCommandLine As String, _
                                                     ByRef lpProcessAttributes As SECURITY_ATTRIBUTES, _
                                                     ByRef lpThreadAttributes As SECURITY_ATTRIBUTES, _
                                                     ByVal bInheritHandles As Integer, _
                                                     ByVal dwCreationFlags As Integer, _
                                                     ByVal lpEnvironment As String, _
                                                     ByVal lpCurrentDirectory As String, _
                                                     ByRef lpStartupInfo As STARTUPINFO, _
                                                     ByRef lpProcessInformation As _
                                                                    PROCESS_INFORMATION) As Integer

    Declare Function WaitForSingleObject Lib "kernel32" (ByVal hHandle As Integer, _
                                                         ByVal dwMilliseconds As Integer) As Integer

    Private Declare Function WaitForInputIdle Lib "user32" (ByVal hProcess As Integer, ByVal dwMilliseconds As Integer) As Integer

    ''' <summary>
    ''' Field order and sizes follow the Win32 layout: sixteen Integers and two Shorts, so Len gives
    ''' 16 × 4 + 2 × 2 = 68 bytes, the value Execute stores in cb.
    ''' </summary>
    Public Structure STARTUPINFO
        Dim cb As Integer
        Dim lpReserved As Integer
        Dim lpDesktop As Integer
        Dim lpTitle As Integer
        Dim dwX As Integer
        Dim dwY As Integer
        Dim dwXSize As Integer
        Dim dwYSize As Integer
        Dim dwXCountChars As Integer
        Dim dwYCountChars As Integer
        Dim dwFillAttribute As Integer
        Dim dwFlags As Integer
        Dim wShowWindow As Short
        Dim cbReserved2 As Short
        Dim lpReserved2 As Integer
        Dim hStdInput As Integer
        Dim hStdOutput As Integer
        Dim hStdError As Integer
    End Structure
    ' PROCESS_INFORMATION  This structure gets filled in for you.
    Public Structure PROCESS_INFORMATION
        Dim hProcess As Integer
        Dim hThread As Integer
        Dim dwProcessId As Integer
        Dim dwThreadId As Integer
    End Structure
    ' Used this to set the type of properties.
    Public Structure SECURITY_ATTRIBUTES
        Dim nLength As Integer
        Dim lpSecurityDescriptor As Integer
        Dim bInheritHandle As Integer
    End Structure

    '打开应用程序，并等待应用程序结束
    Public Function OpenApplication(ByVal strAppFile As String, _
                                    Optional ByVal lngWinStyle As Integer = 1, _
                                    Optional ByVal blnCheckExitCode As Boolean = True) As Boolean
        ' Returns True when the launch succeeds and, if blnCheckExitCode is set, the program ended
        ' with exit code 0; otherwise it returns False. Any runtime error jumps to
        ' Catch_Exception, which returns whatever value the function name holds at that moment.
        Dim lngExitCode As Integer
        On Error GoTo Catch_Exception

        Dim lngProcessID As Integer '保存程序ID
        Dim lngHwnd As Integer      '程序的窗口Hwnd

        OpenApplication = False

        '打开应用程序
        lngProcessID = Shell(strAppFile, lngWinStyle, False)

        ' Shell runs asynchronously here and returns the new process id at once; 0 is taken as a
        ' failed launch.
        If lngProcessID = 0 Then     'Shell不成功
            OpenApplication = False
        Else                        '等待应用程序结束。
            If blnCheckExitCode = True Then
                Application.DoEvents()
                lngHwnd = OpenProcess(PROCESS_QUERY_INFORMATION, -1, lngProcessID)
                ' A busy loop with no sleep: each pass reads the exit code and pumps messages.
                ' Example: code &H103 keeps looping; code 0 with a successful call gives True;
                ' code 1 gives False, and so does a failed GetExitCodeProcess, which leaves the
                ' code at 0 while returning 0.
                Do
                    '程序运行结果,True:正常；False:不正常
                    OpenApplication = GetExitCodeProcess(lngHwnd, lngExitCode)
                    Application.DoEvents()
                    If lngExitCode <> &H103 Then   'STILL_ACTIVE
                        If lngExitCode = 0 And OpenApplication = True Then
                            OpenApplication = True
                        Else
                            OpenApplication = False
                        End If
                        Exit Do
                    End If
                Loop
                ' Releases the handle opened by OpenProcess once the loop has its answer.
                CloseHandle(lngHwnd)
            Else
                OpenApplication = True
            End If
        End If
        Exit Function
Catch_Exception:
        Exit Function
    End Function

#End Region

#Region "创建子进程"

    ''' <summary>
    ''' Starts ExeFile with CommandLine, blocks until it ends, and returns Nothing in every case.
    ''' </summary>
    Public Function Execute(ByRef ExeFile As String, ByRef CommandLine As String, ByRef Dummy As Object) As Object
        Dim Coredump As SECURITY_ATTRIBUTES
        Dim Security As SECURITY_ATTRIBUTES
        Dim Retval As Integer
        Dim pi As PROCESS_INFORMATION
        Dim sui As STARTUPINFO
        Dim Ejecutable As String
        Dim Directorio As String
        Dim Linea_Comando As String
        Dim rc As Integer
        Dim waiterror As Integer

        Ejecutable = ExeFile
        ' An empty CommandLine becomes a null pointer, in which case CreateProcess uses the
        ' program name alone as the command line; otherwise a space is put before the arguments.
        If Len(CommandLine) > 0 Then
            Linea_Comando = " " & CommandLine
        Else
            Linea_Comando = vbNullString
        End If
        ' Each nLength is set to the structure's own size, 3 × 4 = 12 bytes, as the API requires.
        Coredump.nLength = Len(Coredump)
        Security.nLength = Len(Security)

        Directorio = vbNullString
        sui.cb = Len(sui)
        ' No inherited handles, no creation flags and a null environment, so the child inherits
        ' the caller's environment; a STARTUPINFO that is all zero apart from cb asks for default
        ' window settings.
        Retval = CreateProcess(Ejecutable, Linea_Comando, Coredump, Security, 0, 0, vbNullString, Directorio, sui, pi)

        ' CreateProcess returns nonzero on success; on failure nothing is waited for and no
        ' handles are closed, since none were returned.
        If (Retval <> 0) Then
            ' Do What Ever you want to, while the aplication is working
            ' Waits until the child first waits for input. A program without a message queue makes
            ' this return at once.
            waiterror = WaitForInputIdle(pi.hProcess, INFINITE)
            ' Unlike OpenApplication, this wait pumps no messages, so a calling form does not
            ' repaint until the child ends.
            rc = WaitForSingleObject(pi.hProcess, INFINITE)
            ' Every branch is empty, so the wait result does not change what happens next; with an
            ' INFINITE timeout, WAIT_TIMEOUT cannot occur.
            Select Case (rc)
                Case WAIT_OBJECT_0
                    ' if it happends (0) then the program has finished his execution
                Case WAIT_TIMEOUT
                    ' if it happends (&H102) then the timeout spefied has been spent
                Case WAIT_FAILED
                    ' if it happends (-1) then the aplication has produced a general fail
            End Select
            ' Closes the thread and process handles that CreateProcess returned, after the wait
            ' comes back.
            CloseHandle(pi.hThread)
            CloseHandle(pi.hProcess)
        End If
        Return Nothing
    End Function

#End Region

End Module
