Option Strict Off
Option Explicit On

Partial Public Class LINKDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblUKETUKERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 理由() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.理由Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '理由' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.理由Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お通夜日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お通夜日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お通夜日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お通夜日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お通夜金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お通夜金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お通夜金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お通夜金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お通夜確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お通夜確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お通夜確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お通夜確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご遺体日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご遺体日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご遺体日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご遺体日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご遺体金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご遺体金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご遺体金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご遺体金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご遺体確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご遺体確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご遺体確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご遺体確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご葬儀日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご葬儀日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご葬儀日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご葬儀日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご葬儀金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご葬儀金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご葬儀金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご葬儀金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご葬儀確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご葬儀確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご葬儀確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご葬儀確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご火葬日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご火葬日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご火葬日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご火葬日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご火葬金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご火葬金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご火葬金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご火葬金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご火葬確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご火葬確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご火葬確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご火葬確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お棺金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お棺金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お棺金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お棺金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お棺確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お棺確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お棺確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お棺確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お骨上日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お骨上日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お骨上日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お骨上日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お骨上金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お骨上金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お骨上金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お骨上金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お骨上確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お骨上確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お骨上確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お骨上確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご返骨日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご返骨日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご返骨日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご返骨日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご返骨金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご返骨金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご返骨金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご返骨金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご返骨確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご返骨確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご返骨確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご返骨確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 永代供養金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.永代供養金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '永代供養金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.永代供養金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納骨金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.納骨金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '納骨金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.納骨金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支払い方法() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.支払い方法Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '支払い方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.支払い方法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 入金担当() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.入金担当Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '入金担当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.入金担当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 入金日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.入金日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '入金日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.入金日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 入金合計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.入金合計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '入金合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.入金合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 永代供養確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.永代供養確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '永代供養確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.永代供養確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納骨確認() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.納骨確認Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '納骨確認' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.納骨確認Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 永代供養OP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.永代供養OPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '永代供養OP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.永代供養OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納骨OP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.納骨OPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '納骨OP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.納骨OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 施主備考() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.施主備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '施主備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.施主備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納骨ロケーション() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.納骨ロケーションColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '納骨ロケーション' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.納骨ロケーションColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPICTRow() As tblPICTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPICT_tblUKETUKE")),tblPICTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPICT_tblUKETUKE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblOPTIONRow() As tblOPTIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblOPTION_tblUKETUKE")),tblOPTIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblOPTION_tblUKETUKE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is受付日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.受付日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set受付日時Null()
            Me(Me.tabletblUKETUKE.受付日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is受付人数Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.受付人数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set受付人数Null()
            Me(Me.tabletblUKETUKE.受付人数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is担当Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.担当Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set担当Null()
            Me(Me.tabletblUKETUKE.担当Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsフリガナNull() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetフリガナNull()
            Me(Me.tabletblUKETUKE.フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is遺族名Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.遺族名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set遺族名Null()
            Me(Me.tabletblUKETUKE.遺族名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is性別Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.性別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set性別Null()
            Me(Me.tabletblUKETUKE.性別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵便番号Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵便番号Null()
            Me(Me.tabletblUKETUKE.郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set住所Null()
            Me(Me.tabletblUKETUKE.住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is自宅電話Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.自宅電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set自宅電話Null()
            Me(Me.tabletblUKETUKE.自宅電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is携帯Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.携帯Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set携帯Null()
            Me(Me.tabletblUKETUKE.携帯Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種類Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.種類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種類Null()
            Me(Me.tabletblUKETUKE.種類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is名前Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.名前Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set名前Null()
            Me(Me.tabletblUKETUKE.名前Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is体重Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.体重Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set体重Null()
            Me(Me.tabletblUKETUKE.体重Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
