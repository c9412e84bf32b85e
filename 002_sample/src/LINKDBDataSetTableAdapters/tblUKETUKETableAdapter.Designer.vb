Option Strict Off
Option Explicit On

Namespace LINKDBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class tblUKETUKETableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        '''<summary>
        '''INSERT takes every column in table order. UPDATE takes every column in its SET, then the key
        '''and, for each other column but the memo columns, the IsNull flag and the original value.
        '''</summary>
        Private Sub InitAdapter()
            Dim table As Global.sample.LINKDBDataSet.tblUKETUKEDataTable = New Global.sample.LINKDBDataSet.tblUKETUKEDataTable()
            Dim connection As Global.System.Data.OleDb.OleDbConnection = New Global.System.Data.OleDb.OleDbConnection(Global.sample.My.MySettings.Default.LINKDBConnectionString)
            Dim key As Global.System.Data.DataColumn = table.PrimaryKey(0)
            Dim names As New Global.System.Collections.Generic.List(Of String)()
            Dim wheres As New Global.System.Collections.Generic.List(Of String)()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand("", connection)
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand("", connection)
            For Each column As Global.System.Data.DataColumn In table.Columns
                names.Add("`" & column.ColumnName & "`")
                Me._adapter.InsertCommand.Parameters.Add(Me.NewParameter(column, column.ColumnName, Global.System.Data.DataRowVersion.Current, false))
                Me._adapter.UpdateCommand.Parameters.Add(Me.NewParameter(column, column.ColumnName, Global.System.Data.DataRowVersion.Current, false))
            Next
            wheres.Add("(`" & key.ColumnName & "` = ?)")
            Me._adapter.UpdateCommand.Parameters.Add(Me.NewParameter(key, "Original_" & key.ColumnName, Global.System.Data.DataRowVersion.Original, false))
            For Each column As Global.System.Data.DataColumn In table.Columns
                If ((Not (column) Is key) AndAlso (column.MaxLength <> 536870910)) Then
                    wheres.Add("((? = 1 AND `" & column.ColumnName & "` IS NULL) OR (`" & column.ColumnName & "` = ?))")
                    Me._adapter.UpdateCommand.Parameters.Add(Me.NewParameter(column, "IsNull_" & column.ColumnName, Global.System.Data.DataRowVersion.Original, true))
                    Me._adapter.UpdateCommand.Parameters.Add(Me.NewParameter(column, "Original_" & column.ColumnName, Global.System.Data.DataRowVersion.Original, false))
                End If
            Next
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblUKETUKE` (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.ConvertAll(Function(name) "?")) & ")"
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tblUKETUKE` SET " & String.Join(", ", names.ConvertAll(Function(name) name & " = ?")) & " WHERE (" & String.Join(" AND ", wheres) & ")"
        End Sub
        
        '''<summary>
        '''An IsNull flag is an Integer mapped to the column's null state; any other parameter takes
        '''the OleDb type of the column's type.
        '''</summary>
        Private Function NewParameter(ByVal column As Global.System.Data.DataColumn, ByVal name As String, ByVal version As Global.System.Data.DataRowVersion, ByVal isNullFlag As Boolean) As Global.System.Data.OleDb.OleDbParameter
            Dim type As Global.System.Data.OleDb.OleDbType = Global.System.Data.OleDb.OleDbType.VarWChar
            If (isNullFlag OrElse (column.DataType Is GetType(Integer))) Then
                type = Global.System.Data.OleDb.OleDbType.[Integer]
            ElseIf (column.DataType Is GetType(Date)) Then
                type = Global.System.Data.OleDb.OleDbType.[Date]
            ElseIf (column.DataType Is GetType(Single)) Then
                type = Global.System.Data.OleDb.OleDbType.[Single]
            ElseIf (column.MaxLength = 536870910) Then
                type = Global.System.Data.OleDb.OleDbType.LongVarWChar
            End If
            Return New Global.System.Data.OleDb.OleDbParameter(name, type, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), column.ColumnName, version, isNullFlag, Nothing)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal 受付ID As String, ByVal 受付日時 As Global.System.Nullable(Of Date), ByVal 受付人数 As Global.System.Nullable(Of Integer), ByVal 担当 As String, ByVal フリガナ As String, ByVal 遺族名 As String, ByVal 性別 As String, ByVal 郵便番号 As String, ByVal 住所 As String, ByVal 自宅電話 As String, ByVal 携帯 As String, ByVal 種類 As String, ByVal 名前 As String, ByVal 体重 As Global.System.Nullable(Of Single), ByVal 雌雄 As String, ByVal 命日時 As Global.System.Nullable(Of Date), ByVal 享年 As Global.System.Nullable(Of Integer), ByVal 死因 As String, ByVal 死因コメント As String, ByVal 備考 As String, ByVal 来館動機 As String, ByVal 来館備考 As String, ByVal 葬儀組合 As String, ByVal 葬儀組合２ As String, ByVal 葬儀組合３ As String, ByVal 葬儀組合４ As String, ByVal 火葬日時 As Global.System.Nullable(Of Date), ByVal 火葬報告 As String, ByVal 位牌 As String, ByVal 写真 As String, ByVal お通夜 As String, ByVal 利用日数 As Global.System.Nullable(Of Integer), ByVal ご遺体 As String, ByVal ご葬儀 As String, ByVal ご火葬 As String, ByVal お棺 As String, ByVal お骨上 As String, ByVal お骨上２ As Global.System.Nullable(Of Integer), ByVal お骨上３ As Global.System.Nullable(Of Integer), ByVal ご返骨 As String, ByVal 納骨棚 As String, ByVal 納骨期間開始 As Global.System.Nullable(Of Date), ByVal 納骨期間年数 As Global.System.Nullable(Of Integer), ByVal 永代供養 As String, ByVal 納骨日 As Global.System.Nullable(Of Date), ByVal 写真枚数 As Global.System.Nullable(Of Integer), ByVal 写真返却 As String, ByVal アレンジ写真 As String, ByVal セレモニー写真数 As Global.System.Nullable(Of Integer), ByVal セレモニー郵送 As String, ByVal メッセージ As String, ByVal 本四十九日 As Global.System.Nullable(Of Date), ByVal 合同法要日時 As Global.System.Nullable(Of Date), ByVal 法要案内 As String, ByVal 理由 As String, ByVal お通夜日時 As Global.System.Nullable(Of Date), ByVal お通夜金額 As Global.System.Nullable(Of Integer), ByVal お通夜確認 As String, ByVal ご遺体日時 As Global.System.Nullable(Of Date), ByVal ご遺体金額 As Global.System.Nullable(Of Integer), ByVal ご遺体確認 As String, ByVal ご葬儀日時 As Global.System.Nullable(Of Date), ByVal ご葬儀金額 As Global.System.Nullable(Of Integer), ByVal ご葬儀確認 As String, ByVal ご火葬日時 As Global.System.Nullable(Of Date), ByVal ご火葬金額 As Global.System.Nullable(Of Integer), ByVal ご火葬確認 As String, ByVal お棺金額 As Global.System.Nullable(Of Integer), ByVal お棺確認 As String, ByVal お骨上日時 As Global.System.Nullable(Of Date), ByVal お骨上金額 As Global.System.Nullable(Of Integer), ByVal お骨上確認 As String, ByVal ご返骨日時 As Global.System.Nullable(Of Date), ByVal ご返骨金額 As Global.System.Nullable(Of Integer), ByVal ご返骨確認 As String, ByVal 永代供養金額 As Global.System.Nullable(Of Integer), ByVal 納骨金額 As Global.System.Nullable(Of Integer), ByVal 支払い方法 As String, ByVal 入金担当 As String, ByVal 入金日時 As Global.System.Nullable(Of Date), ByVal 入金合計 As Global.System.Nullable(Of Integer), ByVal 永代供養確認 As String, ByVal 納骨確認 As String, ByVal 永代供養OP As String, ByVal 納骨OP As String, ByVal 施主備考 As String, ByVal 納骨ロケーション As String) As Integer
            If (受付ID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(受付ID,String)
            End If
            If (受付日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(受付日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (受付人数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(受付人数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (担当 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(担当,String)
            End If
            If (フリガナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(フリガナ,String)
            End If
            If (遺族名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(遺族名,String)
            End If
            If (性別 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(性別,String)
            End If
            If (郵便番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(郵便番号,String)
            End If
            If (住所 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(住所,String)
            End If
            If (自宅電話 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(自宅電話,String)
            End If
            If (携帯 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(携帯,String)
            End If
            If (種類 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(種類,String)
            End If
            If (名前 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(名前,String)
            End If
            If (体重.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(体重.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (雌雄 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(雌雄,String)
            End If
            If (命日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(命日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (享年.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(享年.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (死因 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(死因,String)
            End If
            If (死因コメント Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(死因コメント,String)
            End If
            If (備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(備考,String)
            End If
            If (来館動機 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(来館動機,String)
            End If
            If (来館備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(来館備考,String)
            End If
            If (葬儀組合 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(葬儀組合,String)
            End If
            If (葬儀組合２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(葬儀組合２,String)
            End If
            If (葬儀組合３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(葬儀組合３,String)
            End If
            If (葬儀組合４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(葬儀組合４,String)
            End If
            If (火葬日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(火葬日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (火葬報告 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(火葬報告,String)
            End If
            If (位牌 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(位牌,String)
            End If
            If (写真 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(写真,String)
            End If
            If (お通夜 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(お通夜,String)
            End If
            If (利用日数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(利用日数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ご遺体 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ご遺体,String)
            End If
            If (ご葬儀 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ご葬儀,String)
            End If
            If (ご火葬 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ご火葬,String)
            End If
            If (お棺 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(お棺,String)
            End If
            If (お骨上 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(お骨上,String)
            End If
            If (お骨上２.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(お骨上２.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (お骨上３.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(お骨上３.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ご返骨 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ご返骨,String)
            End If
            If (納骨棚 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(納骨棚,String)
            End If
            If (納骨期間開始.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(納骨期間開始.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (納骨期間年数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(納骨期間年数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (永代供養 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(永代供養,String)
            End If
            If (納骨日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(納骨日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (写真枚数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(写真枚数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (写真返却 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(写真返却,String)
            End If
            If (アレンジ写真 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(アレンジ写真,String)
            End If
            If (セレモニー写真数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(セレモニー写真数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (セレモニー郵送 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(セレモニー郵送,String)
            End If
            If (メッセージ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(メッセージ,String)
            End If
            If (本四十九日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(本四十九日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (合同法要日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(合同法要日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (法要案内 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(法要案内,String)
            End If
            If (理由 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(理由,String)
            End If
            If (お通夜日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(お通夜日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (お通夜金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(お通夜金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (お通夜確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(お通夜確認,String)
            End If
            If (ご遺体日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ご遺体日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ご遺体金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ご遺体金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ご遺体確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ご遺体確認,String)
            End If
            If (ご葬儀日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ご葬儀日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ご葬儀金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ご葬儀金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ご葬儀確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ご葬儀確認,String)
            End If
            If (ご火葬日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ご火葬日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ご火葬金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ご火葬金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ご火葬確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ご火葬確認,String)
            End If
            If (お棺金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(お棺金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (お棺確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(お棺確認,String)
            End If
            If (お骨上日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(お骨上日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (お骨上金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(お骨上金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (お骨上確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(お骨上確認,String)
            End If
            If (ご返骨日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(ご返骨日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ご返骨金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(ご返骨金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ご返骨確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ご返骨確認,String)
            End If
            If (永代供養金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(永代供養金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (納骨金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(納骨金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (支払い方法 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(支払い方法,String)
            End If
            If (入金担当 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(入金担当,String)
            End If
            If (入金日時.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(入金日時.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (入金合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(入金合計.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (永代供養確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(永代供養確認,String)
            End If
            If (納骨確認 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(納骨確認,String)
            End If
            If (永代供養OP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(永代供養OP,String)
            End If
            If (納骨OP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(納骨OP,String)
            End If
            If (施主備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(施主備考,String)
            End If
            If (納骨ロケーション Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(納骨ロケーション,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
