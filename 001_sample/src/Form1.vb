' Lets the user pick one of four database kinds in a combo box and, on a button click, connects
' through the comFnc helper, runs a fixed SELECT and shows the rows in a grid. The click handler
' makes three passes over the same combo text: the first connects and picks the SQL, the second
' opens a data reader, and the third loads that reader into a DataTable. The connection objects
' are form fields shared between the passes, and MDB and ACCDB share the OleDb one. Form1_Load has
' to run first to fill the list. Text matching none of the four cases skips every pass and leaves
' the grid unchanged.
Imports System.Data.OleDb
Imports System.Data.SqlTypes
Imports System.Data.SqlClient

Public Class Form1
    Public CURRENTDB As OleDbConnection
    Public MyConn As MySql.Data.MySqlClient.MySqlConnection
    Public MsConn As SqlConnection
    ''' <summary>
    ''' Helper instance kept for the form's lifetime, so every click reuses it and calls iniLog
    ''' again.
    ''' </summary>
    Public ZDLL As New zebra_net.comFnc
    Const DBP = "\LINKDB.mdb"
    Const DBP1 = "\LINKDB.accdb"
    Const DBPW = "DB_PASSWORD"
    Const MsSVR = "(local)"
    Const MsCAT = ""
    Const MsDBID = "sa"
    Const MsDBPW = ""
    Const MySVR = "localhost"
    Const MyDBID = ""
    Const MyDBPW = ""
    Const MyDBP = ""
    Public stConnectionString As String = String.Empty

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim stErr As String = ""
        Dim lngErrNmb As Long = 0
        Dim objdR As OleDbDataReader = Nothing
        Dim objSdR As SqlDataReader = Nothing
        Dim objMyDr As MySql.Data.MySqlClient.MySqlDataReader = Nothing
        Dim stExePath As String
        Dim stInitCatalog As String
        Dim dt As New DataTable
        Dim stStPth = Application.StartupPath
        Dim stSql As String = ""
        Dim stDBT As String
        stInitCatalog = String.Empty
        stDBT = ComboBox1.Text

        With ZDLL
            .appPth = Application.StartupPath
            ' Strips the startup folder to leave the file name, e.g. "C:\App\Sample.exe" with
            ' folder "C:\App" gives "Sample.exe".
            stExePath = Replace(Application.ExecutablePath, Application.StartupPath & "\", "")
            ' Cuts the last four characters, so "Sample.exe" (length 10) becomes Substring(0, 6) =
            ' "Sample". This assumes a dot plus a three-letter extension.
            .appNam = stExePath.Substring(0, Len(stExePath) - 4)
            .iniLog()
        End With

        ' Only this pass sets stSql, and the later passes rely on the connection field that the
        ' matching case passed to the helper.
        Select Case stDBT
            Case "MDB"
                With ZDLL
                    ' On failure the error number and text are shown and the handler exits, so the
                    ' later blocks never run without a connection.
                    If .conectMDB(DBPW, stStPth + DBP, CURRENTDB, stErr, lngErrNmb) = False Then
                        MsgBox(lngErrNmb & vbCr & stErr, vbInformation, Application.ProductName.ToString)
                        Exit Sub
                    End If
                End With
                stSql = "SELECT * FROM 26KYOUTO;"

            Case "MySQL"
                With ZDLL
                    If .conectMySQL(MySVR, MyDBP, MyDBID, MyDBPW, MyConn, stErr, lngErrNmb) = False Then
                        MsgBox(lngErrNmb & vbCr & stErr, vbInformation, Application.ProductName.ToString)
                        Exit Sub
                    End If
                    'Mysqlの場合はスキーマ名で指定しない場合にスキーマ名とテーブル名を明示する
                    stSql = "SELECT * FROM テーブル名;"
                End With

            Case Is = "MsSQL"
                With ZDLL
                    If .conectMsSQL(MsSVR, MsCAT, MsDBID, MsDBPW, MsConn, stErr, lngErrNmb) = False Then
                        MsgBox(lngErrNmb & vbCr & stErr, vbInformation, Application.ProductName.ToString)
                        Exit Sub
                    End If
                    stSql = "SELECT * FROM テーブル名;"
                End With

            Case "ACCDB"
                With ZDLL
                    If .conectACCDB(DBPW, stStPth + DBP1, CURRENTDB, stErr, lngErrNmb) = False Then
                        MsgBox(lngErrNmb & vbCr & stErr, vbInformation, Application.ProductName.ToString)
                        Exit Sub
                    End If
                End With
                stSql = "SELECT * FROM 26KYOUTO;"
        End Select

        ' MDB and ACCDB share getRecSet because both cases hand the OleDb connection CURRENTDB to
        ' the helper.
        Select Case stDBT
            Case "MDB", "ACCDB"
                With ZDLL
                    If .getRecSet(CURRENTDB, stSql, objdR, stErr, lngErrNmb) = False Then
                        MsgBox(lngErrNmb & vbCr & stErr, vbInformation, Application.ProductName.ToString)
                        Exit Sub
                    End If
                End With
            Case "MySQL"
                With ZDLL
                    If .getMyRecSet(MyConn, stSql, objMyDr, stErr, lngErrNmb) = False Then
                        MsgBox(lngErrNmb & vbCr & stErr, vbInformation, Application.ProductName.ToString)
                        Exit Sub
                    End If
                End With
            Case "MsSQL"
                With ZDLL
                    If .getDataReader(MsConn, stSql, objSdR, stErr, lngErrNmb) = False Then
                        MsgBox(lngErrNmb & vbCr & stErr, vbInformation, Application.ProductName.ToString)
                        Exit Sub
                    End If
                End With
        End Select

        ' A reader only exists here if the second pass returned True, because every failure above
        ' exits the handler first.
        Select Case stDBT
            Case "MDB", "ACCDB"
                ' dt is created fresh on each click, so rebinding the grid replaces the earlier
                ' result instead of appending to it.
                dt.Load(objdR, LoadOption.OverwriteChanges)
                DataGridView1.DataSource = dt

            Case Is = "MySQL"
                dt.Load(objMyDr, LoadOption.OverwriteChanges)
                DataGridView1.DataSource = dt

            Case Is = "MsSQL"
                dt.Load(objSdR, LoadOption.OverwriteChanges)
                DataGridView1.DataSource = dt

        End Select
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing first keeps a repeated load from listing the same entries twice.
        Me.ComboBox1.Items.Clear()
        ' The default text matches the "MDB" cases, so a click without choosing anything uses the
        ' .mdb file beside the executable.
        Me.ComboBox1.Text = "MDB"
        Me.ComboBox1.Items.Add("MDB")
        Me.ComboBox1.Items.Add("MySQL")
        Me.ComboBox1.Items.Add("MsSQL")
        Me.ComboBox1.Items.Add("ACCDB")
    End Sub
End Class
