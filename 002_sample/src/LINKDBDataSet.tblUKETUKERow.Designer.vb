Option Strict Off
Option Explicit On

Partial Public Class LINKDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblUKETUKERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名前() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.名前Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '名前' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.名前Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 体重() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.体重Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '体重' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.体重Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 雌雄() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.雌雄Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '雌雄' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.雌雄Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 命日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.命日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '命日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.命日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 享年() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.享年Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '享年' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.享年Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 死因() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.死因Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '死因' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.死因Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 死因コメント() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.死因コメントColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '死因コメント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.死因コメントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 来館動機() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.来館動機Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '来館動機' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.来館動機Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 来館備考() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.来館備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '来館備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.来館備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 葬儀組合() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.葬儀組合Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '葬儀組合' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.葬儀組合Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 葬儀組合２() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.葬儀組合２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '葬儀組合２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.葬儀組合２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 葬儀組合３() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.葬儀組合３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '葬儀組合３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.葬儀組合３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 葬儀組合４() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.葬儀組合４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '葬儀組合４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.葬儀組合４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 火葬日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.火葬日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '火葬日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.火葬日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 火葬報告() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.火葬報告Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '火葬報告' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.火葬報告Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 位牌() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.位牌Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '位牌' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.位牌Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.写真Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '写真' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.写真Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お通夜() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お通夜Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お通夜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お通夜Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 利用日数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.利用日数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '利用日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.利用日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご遺体() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご遺体Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご遺体' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご遺体Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご葬儀() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご葬儀Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご葬儀' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご葬儀Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご火葬() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご火葬Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご火葬' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご火葬Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お棺() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お棺Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お棺' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お棺Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お骨上() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お骨上Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お骨上' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お骨上Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お骨上２() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お骨上２Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お骨上２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お骨上２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property お骨上３() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.お骨上３Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'お骨上３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.お骨上３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ご返骨() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.ご返骨Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'ご返骨' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.ご返骨Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納骨棚() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.納骨棚Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '納骨棚' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.納骨棚Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納骨期間開始() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.納骨期間開始Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '納骨期間開始' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.納骨期間開始Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納骨期間年数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.納骨期間年数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '納骨期間年数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.納骨期間年数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 永代供養() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.永代供養Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '永代供養' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.永代供養Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納骨日() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.納骨日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '納骨日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.納骨日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真枚数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.写真枚数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '写真枚数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.写真枚数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真返却() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.写真返却Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '写真返却' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.写真返却Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property アレンジ写真() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.アレンジ写真Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'アレンジ写真' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.アレンジ写真Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property セレモニー写真数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.セレモニー写真数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'セレモニー写真数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.セレモニー写真数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property セレモニー郵送() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.セレモニー郵送Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'セレモニー郵送' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.セレモニー郵送Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メッセージ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.メッセージColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 'メッセージ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.メッセージColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 本四十九日() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.本四十九日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '本四十九日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.本四十九日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 合同法要日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.合同法要日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '合同法要日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.合同法要日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 法要案内() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUKETUKE.法要案内Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblUKETUKE' にある列 '法要案内' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUKETUKE.法要案内Column) = value
            End Set
        End Property
        
    End Class
    
End Class
