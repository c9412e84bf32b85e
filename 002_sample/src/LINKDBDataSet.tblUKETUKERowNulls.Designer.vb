Option Strict Off
Option Explicit On

Partial Public Class LINKDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblUKETUKERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is雌雄Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.雌雄Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set雌雄Null()
            Me(Me.tabletblUKETUKE.雌雄Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is命日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.命日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set命日時Null()
            Me(Me.tabletblUKETUKE.命日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is享年Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.享年Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set享年Null()
            Me(Me.tabletblUKETUKE.享年Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is死因Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.死因Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set死因Null()
            Me(Me.tabletblUKETUKE.死因Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is死因コメントNull() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.死因コメントColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set死因コメントNull()
            Me(Me.tabletblUKETUKE.死因コメントColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備考Null()
            Me(Me.tabletblUKETUKE.備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is来館動機Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.来館動機Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set来館動機Null()
            Me(Me.tabletblUKETUKE.来館動機Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is来館備考Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.来館備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set来館備考Null()
            Me(Me.tabletblUKETUKE.来館備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is葬儀組合Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.葬儀組合Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set葬儀組合Null()
            Me(Me.tabletblUKETUKE.葬儀組合Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is葬儀組合２Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.葬儀組合２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set葬儀組合２Null()
            Me(Me.tabletblUKETUKE.葬儀組合２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is葬儀組合３Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.葬儀組合３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set葬儀組合３Null()
            Me(Me.tabletblUKETUKE.葬儀組合３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is葬儀組合４Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.葬儀組合４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set葬儀組合４Null()
            Me(Me.tabletblUKETUKE.葬儀組合４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is火葬日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.火葬日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set火葬日時Null()
            Me(Me.tabletblUKETUKE.火葬日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is火葬報告Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.火葬報告Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set火葬報告Null()
            Me(Me.tabletblUKETUKE.火葬報告Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is位牌Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.位牌Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set位牌Null()
            Me(Me.tabletblUKETUKE.位牌Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.写真Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真Null()
            Me(Me.tabletblUKETUKE.写真Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお通夜Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お通夜Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお通夜Null()
            Me(Me.tabletblUKETUKE.お通夜Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is利用日数Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.利用日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set利用日数Null()
            Me(Me.tabletblUKETUKE.利用日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご遺体Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご遺体Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご遺体Null()
            Me(Me.tabletblUKETUKE.ご遺体Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご葬儀Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご葬儀Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご葬儀Null()
            Me(Me.tabletblUKETUKE.ご葬儀Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご火葬Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご火葬Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご火葬Null()
            Me(Me.tabletblUKETUKE.ご火葬Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお棺Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お棺Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお棺Null()
            Me(Me.tabletblUKETUKE.お棺Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお骨上Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お骨上Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお骨上Null()
            Me(Me.tabletblUKETUKE.お骨上Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお骨上２Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お骨上２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお骨上２Null()
            Me(Me.tabletblUKETUKE.お骨上２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお骨上３Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お骨上３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお骨上３Null()
            Me(Me.tabletblUKETUKE.お骨上３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご返骨Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご返骨Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご返骨Null()
            Me(Me.tabletblUKETUKE.ご返骨Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納骨棚Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.納骨棚Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納骨棚Null()
            Me(Me.tabletblUKETUKE.納骨棚Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納骨期間開始Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.納骨期間開始Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納骨期間開始Null()
            Me(Me.tabletblUKETUKE.納骨期間開始Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納骨期間年数Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.納骨期間年数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納骨期間年数Null()
            Me(Me.tabletblUKETUKE.納骨期間年数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is永代供養Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.永代供養Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set永代供養Null()
            Me(Me.tabletblUKETUKE.永代供養Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納骨日Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.納骨日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納骨日Null()
            Me(Me.tabletblUKETUKE.納骨日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真枚数Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.写真枚数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真枚数Null()
            Me(Me.tabletblUKETUKE.写真枚数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真返却Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.写真返却Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真返却Null()
            Me(Me.tabletblUKETUKE.写真返却Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isアレンジ写真Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.アレンジ写真Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setアレンジ写真Null()
            Me(Me.tabletblUKETUKE.アレンジ写真Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isセレモニー写真数Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.セレモニー写真数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setセレモニー写真数Null()
            Me(Me.tabletblUKETUKE.セレモニー写真数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isセレモニー郵送Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.セレモニー郵送Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setセレモニー郵送Null()
            Me(Me.tabletblUKETUKE.セレモニー郵送Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメッセージNull() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.メッセージColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメッセージNull()
            Me(Me.tabletblUKETUKE.メッセージColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is本四十九日Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.本四十九日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set本四十九日Null()
            Me(Me.tabletblUKETUKE.本四十九日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is合同法要日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.合同法要日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set合同法要日時Null()
            Me(Me.tabletblUKETUKE.合同法要日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is法要案内Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.法要案内Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set法要案内Null()
            Me(Me.tabletblUKETUKE.法要案内Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is理由Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.理由Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set理由Null()
            Me(Me.tabletblUKETUKE.理由Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお通夜日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お通夜日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお通夜日時Null()
            Me(Me.tabletblUKETUKE.お通夜日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお通夜金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お通夜金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお通夜金額Null()
            Me(Me.tabletblUKETUKE.お通夜金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお通夜確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お通夜確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお通夜確認Null()
            Me(Me.tabletblUKETUKE.お通夜確認Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご遺体日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご遺体日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご遺体日時Null()
            Me(Me.tabletblUKETUKE.ご遺体日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご遺体金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご遺体金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご遺体金額Null()
            Me(Me.tabletblUKETUKE.ご遺体金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご遺体確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご遺体確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご遺体確認Null()
            Me(Me.tabletblUKETUKE.ご遺体確認Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご葬儀日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご葬儀日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご葬儀日時Null()
            Me(Me.tabletblUKETUKE.ご葬儀日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご葬儀金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご葬儀金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご葬儀金額Null()
            Me(Me.tabletblUKETUKE.ご葬儀金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご葬儀確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご葬儀確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご葬儀確認Null()
            Me(Me.tabletblUKETUKE.ご葬儀確認Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご火葬日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご火葬日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご火葬日時Null()
            Me(Me.tabletblUKETUKE.ご火葬日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご火葬金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご火葬金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご火葬金額Null()
            Me(Me.tabletblUKETUKE.ご火葬金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご火葬確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご火葬確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご火葬確認Null()
            Me(Me.tabletblUKETUKE.ご火葬確認Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお棺金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お棺金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお棺金額Null()
            Me(Me.tabletblUKETUKE.お棺金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお棺確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お棺確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお棺確認Null()
            Me(Me.tabletblUKETUKE.お棺確認Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお骨上日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お骨上日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお骨上日時Null()
            Me(Me.tabletblUKETUKE.お骨上日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお骨上金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お骨上金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお骨上金額Null()
            Me(Me.tabletblUKETUKE.お骨上金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isお骨上確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.お骨上確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setお骨上確認Null()
            Me(Me.tabletblUKETUKE.お骨上確認Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご返骨日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご返骨日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご返骨日時Null()
            Me(Me.tabletblUKETUKE.ご返骨日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご返骨金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご返骨金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご返骨金額Null()
            Me(Me.tabletblUKETUKE.ご返骨金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isご返骨確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.ご返骨確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setご返骨確認Null()
            Me(Me.tabletblUKETUKE.ご返骨確認Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is永代供養金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.永代供養金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set永代供養金額Null()
            Me(Me.tabletblUKETUKE.永代供養金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納骨金額Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.納骨金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納骨金額Null()
            Me(Me.tabletblUKETUKE.納骨金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払い方法Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.支払い方法Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払い方法Null()
            Me(Me.tabletblUKETUKE.支払い方法Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is入金担当Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.入金担当Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set入金担当Null()
            Me(Me.tabletblUKETUKE.入金担当Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is入金日時Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.入金日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set入金日時Null()
            Me(Me.tabletblUKETUKE.入金日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is入金合計Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.入金合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set入金合計Null()
            Me(Me.tabletblUKETUKE.入金合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is永代供養確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.永代供養確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set永代供養確認Null()
            Me(Me.tabletblUKETUKE.永代供養確認Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納骨確認Null() As Boolean
            Return Me.IsNull(Me.tabletblUKETUKE.納骨確認Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納骨確認Null()
            Me(Me.tabletblUKETUKE.納骨確認Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
