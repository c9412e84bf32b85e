Option Strict Off
Option Explicit On

Partial Public Class LINKDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblUKETUKEDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblUKETUKERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblUKETUKERow(ByVal parenttblPICTRowBytblPICT_tblUKETUKE As tblPICTRow, ByVal 受付日時 As Date, ByVal 受付人数 As Integer, ByVal 担当 As String, ByVal フリガナ As String, ByVal 遺族名 As String, ByVal 性別 As String, ByVal 郵便番号 As String, ByVal 住所 As String, ByVal 自宅電話 As String, ByVal 携帯 As String, ByVal 種類 As String, ByVal 名前 As String, ByVal 体重 As Single, ByVal 雌雄 As String, ByVal 命日時 As Date, ByVal 享年 As Integer, ByVal 死因 As String, ByVal 死因コメント As String, ByVal 備考 As String, ByVal 来館動機 As String, ByVal 来館備考 As String, ByVal 葬儀組合 As String, ByVal 葬儀組合２ As String, ByVal 葬儀組合３ As String, ByVal 葬儀組合４ As String, ByVal 火葬日時 As Date, ByVal 火葬報告 As String, ByVal 位牌 As String, ByVal 写真 As String, ByVal お通夜 As String, ByVal 利用日数 As Integer, ByVal ご遺体 As String, ByVal ご葬儀 As String, ByVal ご火葬 As String, ByVal お棺 As String, ByVal お骨上 As String, ByVal お骨上２ As Integer, ByVal お骨上３ As Integer, ByVal ご返骨 As String, ByVal 納骨棚 As String, ByVal 納骨期間開始 As Date, ByVal 納骨期間年数 As Integer, ByVal 永代供養 As String, ByVal 納骨日 As Date, ByVal 写真枚数 As Integer, ByVal 写真返却 As String, ByVal アレンジ写真 As String, ByVal セレモニー写真数 As Integer, ByVal セレモニー郵送 As String, ByVal メッセージ As String, ByVal 本四十九日 As Date, ByVal 合同法要日時 As Date, ByVal 法要案内 As String, ByVal 理由 As String, ByVal お通夜日時 As Date, ByVal お通夜金額 As Integer, ByVal お通夜確認 As String, ByVal ご遺体日時 As Date, ByVal ご遺体金額 As Integer, ByVal ご遺体確認 As String, ByVal ご葬儀日時 As Date, ByVal ご葬儀金額 As Integer, ByVal ご葬儀確認 As String, ByVal ご火葬日時 As Date, ByVal ご火葬金額 As Integer, ByVal ご火葬確認 As String, ByVal お棺金額 As Integer, ByVal お棺確認 As String, ByVal お骨上日時 As Date, ByVal お骨上金額 As Integer, ByVal お骨上確認 As String, ByVal ご返骨日時 As Date, ByVal ご返骨金額 As Integer, ByVal ご返骨確認 As String, ByVal 永代供養金額 As Integer, ByVal 納骨金額 As Integer, ByVal 支払い方法 As String, ByVal 入金担当 As String, ByVal 入金日時 As Date, ByVal 入金合計 As Integer, ByVal 永代供養確認 As String, ByVal 納骨確認 As String, ByVal 永代供養OP As String, ByVal 納骨OP As String, ByVal 施主備考 As String, ByVal 納骨ロケーション As String) As tblUKETUKERow
            Dim rowtblUKETUKERow As tblUKETUKERow = CType(Me.NewRow,tblUKETUKERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 受付日時, 受付人数, 担当, フリガナ, 遺族名, 性別, 郵便番号, 住所, 自宅電話, 携帯, 種類, 名前, 体重, 雌雄, 命日時, 享年, 死因, 死因コメント, 備考, 来館動機, 来館備考, 葬儀組合, 葬儀組合２, 葬儀組合３, 葬儀組合４, 火葬日時, 火葬報告, 位牌, 写真, お通夜, 利用日数, ご遺体, ご葬儀, ご火葬, お棺, お骨上, お骨上２, お骨上３, ご返骨, 納骨棚, 納骨期間開始, 納骨期間年数, 永代供養, 納骨日, 写真枚数, 写真返却, アレンジ写真, セレモニー写真数, セレモニー郵送, メッセージ, 本四十九日, 合同法要日時, 法要案内, 理由, お通夜日時, お通夜金額, お通夜確認, ご遺体日時, ご遺体金額, ご遺体確認, ご葬儀日時, ご葬儀金額, ご葬儀確認, ご火葬日時, ご火葬金額, ご火葬確認, お棺金額, お棺確認, お骨上日時, お骨上金額, お骨上確認, ご返骨日時, ご返骨金額, ご返骨確認, 永代供養金額, 納骨金額, 支払い方法, 入金担当, 入金日時, 入金合計, 永代供養確認, 納骨確認, 永代供養OP, 納骨OP, 施主備考, 納骨ロケーション}
            If (Not (parenttblPICTRowBytblPICT_tblUKETUKE) Is Nothing) Then
                columnValuesArray(0) = parenttblPICTRowBytblPICT_tblUKETUKE(0)
            End If
            rowtblUKETUKERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblUKETUKERow)
            Return rowtblUKETUKERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy受付ID(ByVal 受付ID As String) As tblUKETUKERow
            Return CType(Me.Rows.Find(New Object() {受付ID}),tblUKETUKERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblUKETUKEDataTable = CType(MyBase.Clone,tblUKETUKEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblUKETUKEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column受付ID = MyBase.Columns("受付ID")
            Me.column受付日時 = MyBase.Columns("受付日時")
            Me.column受付人数 = MyBase.Columns("受付人数")
            Me.column担当 = MyBase.Columns("担当")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column遺族名 = MyBase.Columns("遺族名")
            Me.column性別 = MyBase.Columns("性別")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column住所 = MyBase.Columns("住所")
            Me.column自宅電話 = MyBase.Columns("自宅電話")
            Me.column携帯 = MyBase.Columns("携帯")
            Me.column種類 = MyBase.Columns("種類")
            Me.column名前 = MyBase.Columns("名前")
            Me.column体重 = MyBase.Columns("体重")
            Me.column雌雄 = MyBase.Columns("雌雄")
            Me.column命日時 = MyBase.Columns("命日時")
            Me.column享年 = MyBase.Columns("享年")
            Me.column死因 = MyBase.Columns("死因")
            Me.column死因コメント = MyBase.Columns("死因コメント")
            Me.column備考 = MyBase.Columns("備考")
            Me.column来館動機 = MyBase.Columns("来館動機")
            Me.column来館備考 = MyBase.Columns("来館備考")
            Me.column葬儀組合 = MyBase.Columns("葬儀組合")
            Me.column葬儀組合２ = MyBase.Columns("葬儀組合２")
            Me.column葬儀組合３ = MyBase.Columns("葬儀組合３")
            Me.column葬儀組合４ = MyBase.Columns("葬儀組合４")
            Me.column火葬日時 = MyBase.Columns("火葬日時")
            Me.column火葬報告 = MyBase.Columns("火葬報告")
            Me.column位牌 = MyBase.Columns("位牌")
            Me.column写真 = MyBase.Columns("写真")
            Me.columnお通夜 = MyBase.Columns("お通夜")
            Me.column利用日数 = MyBase.Columns("利用日数")
            Me.columnご遺体 = MyBase.Columns("ご遺体")
            Me.columnご葬儀 = MyBase.Columns("ご葬儀")
            Me.columnご火葬 = MyBase.Columns("ご火葬")
            Me.columnお棺 = MyBase.Columns("お棺")
            Me.columnお骨上 = MyBase.Columns("お骨上")
            Me.columnお骨上２ = MyBase.Columns("お骨上２")
            Me.columnお骨上３ = MyBase.Columns("お骨上３")
            Me.columnご返骨 = MyBase.Columns("ご返骨")
            Me.column納骨棚 = MyBase.Columns("納骨棚")
            Me.column納骨期間開始 = MyBase.Columns("納骨期間開始")
            Me.column納骨期間年数 = MyBase.Columns("納骨期間年数")
            Me.column永代供養 = MyBase.Columns("永代供養")
            Me.column納骨日 = MyBase.Columns("納骨日")
            Me.column写真枚数 = MyBase.Columns("写真枚数")
            Me.column写真返却 = MyBase.Columns("写真返却")
            Me.columnアレンジ写真 = MyBase.Columns("アレンジ写真")
            Me.columnセレモニー写真数 = MyBase.Columns("セレモニー写真数")
            Me.columnセレモニー郵送 = MyBase.Columns("セレモニー郵送")
            Me.columnメッセージ = MyBase.Columns("メッセージ")
            Me.column本四十九日 = MyBase.Columns("本四十九日")
            Me.column合同法要日時 = MyBase.Columns("合同法要日時")
            Me.column法要案内 = MyBase.Columns("法要案内")
            Me.column理由 = MyBase.Columns("理由")
            Me.columnお通夜日時 = MyBase.Columns("お通夜日時")
            Me.columnお通夜金額 = MyBase.Columns("お通夜金額")
            Me.columnお通夜確認 = MyBase.Columns("お通夜確認")
            Me.columnご遺体日時 = MyBase.Columns("ご遺体日時")
            Me.columnご遺体金額 = MyBase.Columns("ご遺体金額")
            Me.columnご遺体確認 = MyBase.Columns("ご遺体確認")
            Me.columnご葬儀日時 = MyBase.Columns("ご葬儀日時")
            Me.columnご葬儀金額 = MyBase.Columns("ご葬儀金額")
            Me.columnご葬儀確認 = MyBase.Columns("ご葬儀確認")
            Me.columnご火葬日時 = MyBase.Columns("ご火葬日時")
            Me.columnご火葬金額 = MyBase.Columns("ご火葬金額")
            Me.columnご火葬確認 = MyBase.Columns("ご火葬確認")
            Me.columnお棺金額 = MyBase.Columns("お棺金額")
            Me.columnお棺確認 = MyBase.Columns("お棺確認")
            Me.columnお骨上日時 = MyBase.Columns("お骨上日時")
            Me.columnお骨上金額 = MyBase.Columns("お骨上金額")
            Me.columnお骨上確認 = MyBase.Columns("お骨上確認")
            Me.columnご返骨日時 = MyBase.Columns("ご返骨日時")
            Me.columnご返骨金額 = MyBase.Columns("ご返骨金額")
            Me.columnご返骨確認 = MyBase.Columns("ご返骨確認")
            Me.column永代供養金額 = MyBase.Columns("永代供養金額")
            Me.column納骨金額 = MyBase.Columns("納骨金額")
            Me.column支払い方法 = MyBase.Columns("支払い方法")
            Me.column入金担当 = MyBase.Columns("入金担当")
            Me.column入金日時 = MyBase.Columns("入金日時")
            Me.column入金合計 = MyBase.Columns("入金合計")
            Me.column永代供養確認 = MyBase.Columns("永代供養確認")
            Me.column納骨確認 = MyBase.Columns("納骨確認")
            Me.column永代供養OP = MyBase.Columns("永代供養OP")
            Me.column納骨OP = MyBase.Columns("納骨OP")
            Me.column施主備考 = MyBase.Columns("施主備考")
            Me.column納骨ロケーション = MyBase.Columns("納骨ロケーション")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column受付ID = New Global.System.Data.DataColumn("受付ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column受付ID)
            Me.column受付日時 = New Global.System.Data.DataColumn("受付日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column受付日時)
            Me.column受付人数 = New Global.System.Data.DataColumn("受付人数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column受付人数)
            Me.column担当 = New Global.System.Data.DataColumn("担当", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当)
            Me.columnフリガナ = New Global.System.Data.DataColumn("フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnフリガナ)
            Me.column遺族名 = New Global.System.Data.DataColumn("遺族名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column遺族名)
            Me.column性別 = New Global.System.Data.DataColumn("性別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性別)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column住所 = New Global.System.Data.DataColumn("住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所)
            Me.column自宅電話 = New Global.System.Data.DataColumn("自宅電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自宅電話)
            Me.column携帯 = New Global.System.Data.DataColumn("携帯", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column携帯)
            Me.column種類 = New Global.System.Data.DataColumn("種類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種類)
            Me.column名前 = New Global.System.Data.DataColumn("名前", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名前)
            Me.column体重 = New Global.System.Data.DataColumn("体重", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column体重)
            Me.column雌雄 = New Global.System.Data.DataColumn("雌雄", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雌雄)
            Me.column命日時 = New Global.System.Data.DataColumn("命日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column命日時)
            Me.column享年 = New Global.System.Data.DataColumn("享年", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column享年)
            Me.column死因 = New Global.System.Data.DataColumn("死因", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column死因)
            Me.column死因コメント = New Global.System.Data.DataColumn("死因コメント", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column死因コメント)
            Me.column備考 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考)
            Me.column来館動機 = New Global.System.Data.DataColumn("来館動機", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column来館動機)
            Me.column来館備考 = New Global.System.Data.DataColumn("来館備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column来館備考)
            Me.column葬儀組合 = New Global.System.Data.DataColumn("葬儀組合", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column葬儀組合)
            Me.column葬儀組合２ = New Global.System.Data.DataColumn("葬儀組合２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column葬儀組合２)
            Me.column葬儀組合３ = New Global.System.Data.DataColumn("葬儀組合３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column葬儀組合３)
            Me.column葬儀組合４ = New Global.System.Data.DataColumn("葬儀組合４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column葬儀組合４)
            Me.column火葬日時 = New Global.System.Data.DataColumn("火葬日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column火葬日時)
            Me.column火葬報告 = New Global.System.Data.DataColumn("火葬報告", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column火葬報告)
            Me.column位牌 = New Global.System.Data.DataColumn("位牌", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column位牌)
            Me.column写真 = New Global.System.Data.DataColumn("写真", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真)
            Me.columnお通夜 = New Global.System.Data.DataColumn("お通夜", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお通夜)
            Me.column利用日数 = New Global.System.Data.DataColumn("利用日数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column利用日数)
            Me.columnご遺体 = New Global.System.Data.DataColumn("ご遺体", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご遺体)
            Me.columnご葬儀 = New Global.System.Data.DataColumn("ご葬儀", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご葬儀)
            Me.columnご火葬 = New Global.System.Data.DataColumn("ご火葬", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご火葬)
            Me.columnお棺 = New Global.System.Data.DataColumn("お棺", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお棺)
            Me.columnお骨上 = New Global.System.Data.DataColumn("お骨上", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお骨上)
            Me.columnお骨上２ = New Global.System.Data.DataColumn("お骨上２", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお骨上２)
            Me.columnお骨上３ = New Global.System.Data.DataColumn("お骨上３", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお骨上３)
            Me.columnご返骨 = New Global.System.Data.DataColumn("ご返骨", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご返骨)
            Me.column納骨棚 = New Global.System.Data.DataColumn("納骨棚", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納骨棚)
            Me.column納骨期間開始 = New Global.System.Data.DataColumn("納骨期間開始", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納骨期間開始)
            Me.column納骨期間年数 = New Global.System.Data.DataColumn("納骨期間年数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納骨期間年数)
            Me.column永代供養 = New Global.System.Data.DataColumn("永代供養", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column永代供養)
            Me.column納骨日 = New Global.System.Data.DataColumn("納骨日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納骨日)
            Me.column写真枚数 = New Global.System.Data.DataColumn("写真枚数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真枚数)
            Me.column写真返却 = New Global.System.Data.DataColumn("写真返却", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真返却)
            Me.columnアレンジ写真 = New Global.System.Data.DataColumn("アレンジ写真", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnアレンジ写真)
            Me.columnセレモニー写真数 = New Global.System.Data.DataColumn("セレモニー写真数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnセレモニー写真数)
            Me.columnセレモニー郵送 = New Global.System.Data.DataColumn("セレモニー郵送", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnセレモニー郵送)
            Me.columnメッセージ = New Global.System.Data.DataColumn("メッセージ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメッセージ)
            Me.column本四十九日 = New Global.System.Data.DataColumn("本四十九日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本四十九日)
            Me.column合同法要日時 = New Global.System.Data.DataColumn("合同法要日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column合同法要日時)
            Me.column法要案内 = New Global.System.Data.DataColumn("法要案内", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法要案内)
            Me.column理由 = New Global.System.Data.DataColumn("理由", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column理由)
            Me.columnお通夜日時 = New Global.System.Data.DataColumn("お通夜日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお通夜日時)
            Me.columnお通夜金額 = New Global.System.Data.DataColumn("お通夜金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお通夜金額)
            Me.columnお通夜確認 = New Global.System.Data.DataColumn("お通夜確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお通夜確認)
            Me.columnご遺体日時 = New Global.System.Data.DataColumn("ご遺体日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご遺体日時)
            Me.columnご遺体金額 = New Global.System.Data.DataColumn("ご遺体金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご遺体金額)
            Me.columnご遺体確認 = New Global.System.Data.DataColumn("ご遺体確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご遺体確認)
            Me.columnご葬儀日時 = New Global.System.Data.DataColumn("ご葬儀日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご葬儀日時)
            Me.columnご葬儀金額 = New Global.System.Data.DataColumn("ご葬儀金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご葬儀金額)
            Me.columnご葬儀確認 = New Global.System.Data.DataColumn("ご葬儀確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご葬儀確認)
            Me.columnご火葬日時 = New Global.System.Data.DataColumn("ご火葬日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご火葬日時)
            Me.columnご火葬金額 = New Global.System.Data.DataColumn("ご火葬金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご火葬金額)
            Me.columnご火葬確認 = New Global.System.Data.DataColumn("ご火葬確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご火葬確認)
            Me.columnお棺金額 = New Global.System.Data.DataColumn("お棺金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお棺金額)
            Me.columnお棺確認 = New Global.System.Data.DataColumn("お棺確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお棺確認)
            Me.columnお骨上日時 = New Global.System.Data.DataColumn("お骨上日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお骨上日時)
            Me.columnお骨上金額 = New Global.System.Data.DataColumn("お骨上金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお骨上金額)
            Me.columnお骨上確認 = New Global.System.Data.DataColumn("お骨上確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnお骨上確認)
            Me.columnご返骨日時 = New Global.System.Data.DataColumn("ご返骨日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご返骨日時)
            Me.columnご返骨金額 = New Global.System.Data.DataColumn("ご返骨金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご返骨金額)
            Me.columnご返骨確認 = New Global.System.Data.DataColumn("ご返骨確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnご返骨確認)
            Me.column永代供養金額 = New Global.System.Data.DataColumn("永代供養金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column永代供養金額)
            Me.column納骨金額 = New Global.System.Data.DataColumn("納骨金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納骨金額)
            Me.column支払い方法 = New Global.System.Data.DataColumn("支払い方法", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払い方法)
            Me.column入金担当 = New Global.System.Data.DataColumn("入金担当", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金担当)
            Me.column入金日時 = New Global.System.Data.DataColumn("入金日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金日時)
            Me.column入金合計 = New Global.System.Data.DataColumn("入金合計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金合計)
            Me.column永代供養確認 = New Global.System.Data.DataColumn("永代供養確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column永代供養確認)
            Me.column納骨確認 = New Global.System.Data.DataColumn("納骨確認", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納骨確認)
            Me.column永代供養OP = New Global.System.Data.DataColumn("永代供養OP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column永代供養OP)
            Me.column納骨OP = New Global.System.Data.DataColumn("納骨OP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納骨OP)
            Me.column施主備考 = New Global.System.Data.DataColumn("施主備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施主備考)
            Me.column納骨ロケーション = New Global.System.Data.DataColumn("納骨ロケーション", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納骨ロケーション)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column受付ID}, true))
            Me.column受付ID.AllowDBNull = false
            Me.column受付ID.Unique = true
            Me.column受付ID.MaxLength = 255
            Me.column担当.MaxLength = 255
            Me.columnフリガナ.MaxLength = 255
            Me.column遺族名.MaxLength = 255
            Me.column性別.MaxLength = 255
            Me.column郵便番号.MaxLength = 255
            Me.column住所.MaxLength = 255
            Me.column自宅電話.MaxLength = 255
            Me.column携帯.MaxLength = 255
            Me.column種類.MaxLength = 255
            Me.column名前.MaxLength = 255
            Me.column雌雄.MaxLength = 255
            Me.column死因.MaxLength = 255
            Me.column死因コメント.MaxLength = 536870910
            Me.column備考.MaxLength = 536870910
            Me.column来館動機.MaxLength = 255
            Me.column来館備考.MaxLength = 536870910
            Me.column葬儀組合.MaxLength = 255
            Me.column葬儀組合２.MaxLength = 255
            Me.column葬儀組合３.MaxLength = 255
            Me.column葬儀組合４.MaxLength = 255
            Me.column火葬報告.MaxLength = 255
            Me.column位牌.MaxLength = 255
            Me.column写真.MaxLength = 255
            Me.columnお通夜.MaxLength = 255
            Me.columnご遺体.MaxLength = 255
            Me.columnご葬儀.MaxLength = 255
            Me.columnご火葬.MaxLength = 255
            Me.columnお棺.MaxLength = 255
            Me.columnお骨上.MaxLength = 255
            Me.columnご返骨.MaxLength = 255
            Me.column納骨棚.MaxLength = 255
            Me.column永代供養.MaxLength = 255
            Me.column写真返却.MaxLength = 255
            Me.columnアレンジ写真.MaxLength = 255
            Me.columnセレモニー郵送.MaxLength = 255
            Me.columnメッセージ.MaxLength = 536870910
            Me.column法要案内.MaxLength = 255
            Me.column理由.MaxLength = 536870910
            Me.columnお通夜確認.MaxLength = 255
            Me.columnご遺体確認.MaxLength = 255
            Me.columnご葬儀確認.MaxLength = 255
            Me.columnご火葬確認.MaxLength = 255
            Me.columnお棺確認.MaxLength = 255
            Me.columnお骨上確認.MaxLength = 255
            Me.columnご返骨確認.MaxLength = 255
            Me.column支払い方法.MaxLength = 255
            Me.column入金担当.MaxLength = 255
            Me.column永代供養確認.MaxLength = 255
            Me.column納骨確認.MaxLength = 255
            Me.column永代供養OP.MaxLength = 255
            Me.column納骨OP.MaxLength = 255
            Me.column施主備考.MaxLength = 255
            Me.column納骨ロケーション.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblUKETUKERow() As tblUKETUKERow
            Return CType(Me.NewRow,tblUKETUKERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblUKETUKERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblUKETUKERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblUKETUKERowChangedEvent) Is Nothing) Then
                RaiseEvent tblUKETUKERowChanged(Me, New tblUKETUKERowChangeEvent(CType(e.Row,tblUKETUKERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblUKETUKERowChangingEvent) Is Nothing) Then
                RaiseEvent tblUKETUKERowChanging(Me, New tblUKETUKERowChangeEvent(CType(e.Row,tblUKETUKERow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
