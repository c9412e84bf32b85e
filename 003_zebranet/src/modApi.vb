' Reads the computer name through the Win32 ANSI call into a fixed buffer and trims it.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Module modApi

    Private Declare Function GetComputerName Lib "kernel32" Alias "GetComputerNameA" (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer

    'コンピュータ名取得
    Public Function getCpuNam() As String
        Dim rtn As String
        Dim length As Integer
        Dim name As VB6.FixedLengthString


        name = New VB6.FixedLengthString(256)
        length = 255
        GetComputerName(name.Value, length)

        rtn = name.Value
        ' Keeps text before the first null: "PC01" followed by nulls gives "PC01".
        rtn = Left(rtn, InStr(rtn, vbNullChar) - 1)

        getCpuNam = rtn
    End Function

End Module
