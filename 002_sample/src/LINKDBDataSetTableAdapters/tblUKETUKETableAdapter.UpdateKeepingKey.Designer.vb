Option Strict Off
Option Explicit On

Namespace LINKDBDataSetTableAdapters
    
    Partial Public Class tblUKETUKETableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal 受付日時 As Global.System.Nullable(Of Date),  _
                    ByVal 受付人数 As Global.System.Nullable(Of Integer),  _
                    ByVal 担当 As String,  _
                    ByVal フリガナ As String,  _
                    ByVal 遺族名 As String,  _
                    ByVal 性別 As String,  _
                    ByVal 郵便番号 As String,  _
                    ByVal 住所 As String,  _
                    ByVal 自宅電話 As String,  _
                    ByVal 携帯 As String,  _
                    ByVal 種類 As String,  _
                    ByVal 名前 As String,  _
                    ByVal 体重 As Global.System.Nullable(Of Single),  _
                    ByVal 雌雄 As String,  _
                    ByVal 命日時 As Global.System.Nullable(Of Date),  _
                    ByVal 享年 As Global.System.Nullable(Of Integer),  _
                    ByVal 死因 As String,  _
                    ByVal 死因コメント As String,  _
                    ByVal 備考 As String,  _
                    ByVal 来館動機 As String,  _
                    ByVal 来館備考 As String,  _
                    ByVal 葬儀組合 As String,  _
                    ByVal 葬儀組合２ As String,  _
                    ByVal 葬儀組合３ As String,  _
                    ByVal 葬儀組合４ As String,  _
                    ByVal 火葬日時 As Global.System.Nullable(Of Date),  _
                    ByVal 火葬報告 As String,  _
                    ByVal 位牌 As String,  _
                    ByVal 写真 As String,  _
                    ByVal お通夜 As String,  _
                    ByVal 利用日数 As Global.System.Nullable(Of Integer),  _
                    ByVal ご遺体 As String,  _
                    ByVal ご葬儀 As String,  _
                    ByVal ご火葬 As String,  _
                    ByVal お棺 As String,  _
                    ByVal お骨上 As String,  _
                    ByVal お骨上２ As Global.System.Nullable(Of Integer),  _
                    ByVal お骨上３ As Global.System.Nullable(Of Integer),  _
                    ByVal ご返骨 As String,  _
                    ByVal 納骨棚 As String,  _
                    ByVal 納骨期間開始 As Global.System.Nullable(Of Date),  _
                    ByVal 納骨期間年数 As Global.System.Nullable(Of Integer),  _
                    ByVal 永代供養 As String,  _
                    ByVal 納骨日 As Global.System.Nullable(Of Date),  _
                    ByVal 写真枚数 As Global.System.Nullable(Of Integer),  _
                    ByVal 写真返却 As String,  _
                    ByVal アレンジ写真 As String,  _
                    ByVal セレモニー写真数 As Global.System.Nullable(Of Integer),  _
                    ByVal セレモニー郵送 As String,  _
                    ByVal メッセージ As String,  _
                    ByVal 本四十九日 As Global.System.Nullable(Of Date),  _
                    ByVal 合同法要日時 As Global.System.Nullable(Of Date),  _
                    ByVal 法要案内 As String,  _
                    ByVal 理由 As String,  _
                    ByVal お通夜日時 As Global.System.Nullable(Of Date),  _
                    ByVal お通夜金額 As Global.System.Nullable(Of Integer),  _
                    ByVal お通夜確認 As String,  _
                    ByVal ご遺体日時 As Global.System.Nullable(Of Date),  _
                    ByVal ご遺体金額 As Global.System.Nullable(Of Integer),  _
                    ByVal ご遺体確認 As String,  _
                    ByVal ご葬儀日時 As Global.System.Nullable(Of Date),  _
                    ByVal ご葬儀金額 As Global.System.Nullable(Of Integer),  _
                    ByVal ご葬儀確認 As String,  _
                    ByVal ご火葬日時 As Global.System.Nullable(Of Date),  _
                    ByVal ご火葬金額 As Global.System.Nullable(Of Integer),  _
                    ByVal ご火葬確認 As String,  _
                    ByVal お棺金額 As Global.System.Nullable(Of Integer),  _
                    ByVal お棺確認 As String,  _
                    ByVal お骨上日時 As Global.System.Nullable(Of Date),  _
                    ByVal お骨上金額 As Global.System.Nullable(Of Integer),  _
                    ByVal お骨上確認 As String,  _
                    ByVal ご返骨日時 As Global.System.Nullable(Of Date),  _
                    ByVal ご返骨金額 As Global.System.Nullable(Of Integer),  _
                    ByVal ご返骨確認 As String,  _
                    ByVal 永代供養金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 納骨金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 支払い方法 As String,  _
                    ByVal 入金担当 As String,  _
                    ByVal 入金日時 As Global.System.Nullable(Of Date),  _
                    ByVal 入金合計 As Global.System.Nullable(Of Integer),  _
                    ByVal 永代供養確認 As String,  _
                    ByVal 納骨確認 As String,  _
                    ByVal 永代供養OP As String,  _
                    ByVal 納骨OP As String,  _
                    ByVal 施主備考 As String,  _
                    ByVal 納骨ロケーション As String,  _
                    ByVal Original_受付ID As String,  _
                    ByVal Original_受付日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_受付人数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_担当 As String,  _
                    ByVal Original_フリガナ As String,  _
                    ByVal Original_遺族名 As String,  _
                    ByVal Original_性別 As String,  _
                    ByVal Original_郵便番号 As String,  _
                    ByVal Original_住所 As String,  _
                    ByVal Original_自宅電話 As String,  _
                    ByVal Original_携帯 As String,  _
                    ByVal Original_種類 As String,  _
                    ByVal Original_名前 As String,  _
                    ByVal Original_体重 As Global.System.Nullable(Of Single),  _
                    ByVal Original_雌雄 As String,  _
                    ByVal Original_命日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_享年 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_死因 As String,  _
                    ByVal Original_来館動機 As String,  _
                    ByVal Original_葬儀組合 As String,  _
                    ByVal Original_葬儀組合２ As String,  _
                    ByVal Original_葬儀組合３ As String,  _
                    ByVal Original_葬儀組合４ As String,  _
                    ByVal Original_火葬日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_火葬報告 As String,  _
                    ByVal Original_位牌 As String,  _
                    ByVal Original_写真 As String,  _
                    ByVal Original_お通夜 As String,  _
                    ByVal Original_利用日数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ご遺体 As String,  _
                    ByVal Original_ご葬儀 As String,  _
                    ByVal Original_ご火葬 As String,  _
                    ByVal Original_お棺 As String,  _
                    ByVal Original_お骨上 As String,  _
                    ByVal Original_お骨上２ As Global.System.Nullable(Of Integer),  _
                    ByVal Original_お骨上３ As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ご返骨 As String,  _
                    ByVal Original_納骨棚 As String,  _
                    ByVal Original_納骨期間開始 As Global.System.Nullable(Of Date),  _
                    ByVal Original_納骨期間年数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_永代供養 As String,  _
                    ByVal Original_納骨日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_写真枚数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_写真返却 As String,  _
                    ByVal Original_アレンジ写真 As String,  _
                    ByVal Original_セレモニー写真数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_セレモニー郵送 As String,  _
                    ByVal Original_本四十九日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_合同法要日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_法要案内 As String,  _
                    ByVal Original_お通夜日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_お通夜金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_お通夜確認 As String,  _
                    ByVal Original_ご遺体日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ご遺体金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ご遺体確認 As String,  _
                    ByVal Original_ご葬儀日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ご葬儀金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ご葬儀確認 As String,  _
                    ByVal Original_ご火葬日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ご火葬金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ご火葬確認 As String,  _
                    ByVal Original_お棺金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_お棺確認 As String,  _
                    ByVal Original_お骨上日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_お骨上金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_お骨上確認 As String,  _
                    ByVal Original_ご返骨日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ご返骨金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ご返骨確認 As String,  _
                    ByVal Original_永代供養金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_納骨金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_支払い方法 As String,  _
                    ByVal Original_入金担当 As String,  _
                    ByVal Original_入金日時 As Global.System.Nullable(Of Date),  _
                    ByVal Original_入金合計 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_永代供養確認 As String,  _
                    ByVal Original_納骨確認 As String,  _
                    ByVal Original_永代供養OP As String,  _
                    ByVal Original_納骨OP As String,  _
                    ByVal Original_施主備考 As String,  _
                    ByVal Original_納骨ロケーション As String) As Integer
            Return Me.Update(Original_受付ID, 受付日時, 受付人数, 担当, フリガナ, 遺族名, 性別, _
                    郵便番号, 住所, 自宅電話, 携帯, 種類, 名前, 体重, 雌雄, 命日時, _
                    享年, 死因, 死因コメント, 備考, 来館動機, 来館備考, 葬儀組合, 葬儀組合２, 葬儀組合３, _
                    葬儀組合４, 火葬日時, 火葬報告, 位牌, 写真, お通夜, 利用日数, ご遺体, ご葬儀, ご火葬, _
                    お棺, お骨上, お骨上２, お骨上３, ご返骨, 納骨棚, 納骨期間開始, 納骨期間年数, 永代供養, 納骨日, _
                    写真枚数, 写真返却, アレンジ写真, セレモニー写真数, セレモニー郵送, メッセージ, 本四十九日, 合同法要日時, 法要案内, 理由, _
                    お通夜日時, お通夜金額, お通夜確認, ご遺体日時, ご遺体金額, ご遺体確認, ご葬儀日時, ご葬儀金額, ご葬儀確認, ご火葬日時, _
                    ご火葬金額, ご火葬確認, お棺金額, お棺確認, お骨上日時, お骨上金額, お骨上確認, ご返骨日時, ご返骨金額, ご返骨確認, _
                    永代供養金額, 納骨金額, 支払い方法, 入金担当, 入金日時, 入金合計, 永代供養確認, 納骨確認, 永代供養OP, 納骨OP, _
                    施主備考, 納骨ロケーション, Original_受付ID, Original_受付日時, Original_受付人数, Original_担当, Original_フリガナ, Original_遺族名, Original_性別, Original_郵便番号, _
                    Original_住所, Original_自宅電話, Original_携帯, Original_種類, Original_名前, Original_体重, Original_雌雄, Original_命日時, Original_享年, Original_死因, _
                    Original_来館動機, Original_葬儀組合, Original_葬儀組合２, Original_葬儀組合３, Original_葬儀組合４, Original_火葬日時, Original_火葬報告, Original_位牌, Original_写真, Original_お通夜, _
                    Original_利用日数, Original_ご遺体, Original_ご葬儀, Original_ご火葬, Original_お棺, Original_お骨上, Original_お骨上２, Original_お骨上３, Original_ご返骨, Original_納骨棚, _
                    Original_納骨期間開始, Original_納骨期間年数, Original_永代供養, Original_納骨日, Original_写真枚数, Original_写真返却, Original_アレンジ写真, Original_セレモニー写真数, Original_セレモニー郵送, Original_本四十九日, _
                    Original_合同法要日時, Original_法要案内, Original_お通夜日時, Original_お通夜金額, Original_お通夜確認, Original_ご遺体日時, Original_ご遺体金額, Original_ご遺体確認, Original_ご葬儀日時, Original_ご葬儀金額, _
                    Original_ご葬儀確認, Original_ご火葬日時, Original_ご火葬金額, Original_ご火葬確認, Original_お棺金額, Original_お棺確認, Original_お骨上日時, Original_お骨上金額, Original_お骨上確認, Original_ご返骨日時, _
                    Original_ご返骨金額, Original_ご返骨確認, Original_永代供養金額, Original_納骨金額, Original_支払い方法, Original_入金担当, Original_入金日時, Original_入金合計, Original_永代供養確認, Original_納骨確認, _
                    Original_永代供養OP, Original_納骨OP, Original_施主備考, Original_納骨ロケーション)
        End Function
    End Class
    
End Namespace
