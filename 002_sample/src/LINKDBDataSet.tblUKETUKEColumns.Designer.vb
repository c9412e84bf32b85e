Option Strict Off
Option Explicit On

Partial Public Class LINKDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPICTDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPICTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As LINKDBDataSet = New LINKDBDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblPICTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblUKETUKEDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblUKETUKERow)
        
        Private column受付ID As Global.System.Data.DataColumn
        
        Private column受付日時 As Global.System.Data.DataColumn
        
        Private column受付人数 As Global.System.Data.DataColumn
        
        Private column担当 As Global.System.Data.DataColumn
        
        Private columnフリガナ As Global.System.Data.DataColumn
        
        Private column遺族名 As Global.System.Data.DataColumn
        
        Private column性別 As Global.System.Data.DataColumn
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column住所 As Global.System.Data.DataColumn
        
        Private column自宅電話 As Global.System.Data.DataColumn
        
        Private column携帯 As Global.System.Data.DataColumn
        
        Private column種類 As Global.System.Data.DataColumn
        
        Private column名前 As Global.System.Data.DataColumn
        
        Private column体重 As Global.System.Data.DataColumn
        
        Private column雌雄 As Global.System.Data.DataColumn
        
        Private column命日時 As Global.System.Data.DataColumn
        
        Private column享年 As Global.System.Data.DataColumn
        
        Private column死因 As Global.System.Data.DataColumn
        
        Private column死因コメント As Global.System.Data.DataColumn
        
        Private column備考 As Global.System.Data.DataColumn
        
        Private column来館動機 As Global.System.Data.DataColumn
        
        Private column来館備考 As Global.System.Data.DataColumn
        
        Private column葬儀組合 As Global.System.Data.DataColumn
        
        Private column葬儀組合２ As Global.System.Data.DataColumn
        
        Private column葬儀組合３ As Global.System.Data.DataColumn
        
        Private column葬儀組合４ As Global.System.Data.DataColumn
        
        Private column火葬日時 As Global.System.Data.DataColumn
        
        Private column火葬報告 As Global.System.Data.DataColumn
        
        Private column位牌 As Global.System.Data.DataColumn
        
        Private column写真 As Global.System.Data.DataColumn
        
        Private columnお通夜 As Global.System.Data.DataColumn
        
        Private column利用日数 As Global.System.Data.DataColumn
        
        Private columnご遺体 As Global.System.Data.DataColumn
        
        Private columnご葬儀 As Global.System.Data.DataColumn
        
        Private columnご火葬 As Global.System.Data.DataColumn
        
        Private columnお棺 As Global.System.Data.DataColumn
        
        Private columnお骨上 As Global.System.Data.DataColumn
        
        Private columnお骨上２ As Global.System.Data.DataColumn
        
        Private columnお骨上３ As Global.System.Data.DataColumn
        
        Private columnご返骨 As Global.System.Data.DataColumn
        
        Private column納骨棚 As Global.System.Data.DataColumn
        
        Private column納骨期間開始 As Global.System.Data.DataColumn
        
        Private column納骨期間年数 As Global.System.Data.DataColumn
        
        Private column永代供養 As Global.System.Data.DataColumn
        
        Private column納骨日 As Global.System.Data.DataColumn
        
        Private column写真枚数 As Global.System.Data.DataColumn
        
        Private column写真返却 As Global.System.Data.DataColumn
        
        Private columnアレンジ写真 As Global.System.Data.DataColumn
        
        Private columnセレモニー写真数 As Global.System.Data.DataColumn
        
        Private columnセレモニー郵送 As Global.System.Data.DataColumn
        
        Private columnメッセージ As Global.System.Data.DataColumn
        
        Private column本四十九日 As Global.System.Data.DataColumn
        
        Private column合同法要日時 As Global.System.Data.DataColumn
        
        Private column法要案内 As Global.System.Data.DataColumn
        
        Private column理由 As Global.System.Data.DataColumn
        
        Private columnお通夜日時 As Global.System.Data.DataColumn
        
        Private columnお通夜金額 As Global.System.Data.DataColumn
        
        Private columnお通夜確認 As Global.System.Data.DataColumn
        
        Private columnご遺体日時 As Global.System.Data.DataColumn
        
        Private columnご遺体金額 As Global.System.Data.DataColumn
        
        Private columnご遺体確認 As Global.System.Data.DataColumn
        
        Private columnご葬儀日時 As Global.System.Data.DataColumn
        
        Private columnご葬儀金額 As Global.System.Data.DataColumn
        
        Private columnご葬儀確認 As Global.System.Data.DataColumn
        
        Private columnご火葬日時 As Global.System.Data.DataColumn
        
        Private columnご火葬金額 As Global.System.Data.DataColumn
        
        Private columnご火葬確認 As Global.System.Data.DataColumn
        
        Private columnお棺金額 As Global.System.Data.DataColumn
        
        Private columnお棺確認 As Global.System.Data.DataColumn
        
        Private columnお骨上日時 As Global.System.Data.DataColumn
        
        Private columnお骨上金額 As Global.System.Data.DataColumn
        
        Private columnお骨上確認 As Global.System.Data.DataColumn
        
        Private columnご返骨日時 As Global.System.Data.DataColumn
        
        Private columnご返骨金額 As Global.System.Data.DataColumn
        
        Private columnご返骨確認 As Global.System.Data.DataColumn
        
        Private column永代供養金額 As Global.System.Data.DataColumn
        
        Private column納骨金額 As Global.System.Data.DataColumn
        
        Private column支払い方法 As Global.System.Data.DataColumn
        
        Private column入金担当 As Global.System.Data.DataColumn
        
        Private column入金日時 As Global.System.Data.DataColumn
        
        Private column入金合計 As Global.System.Data.DataColumn
        
        Private column永代供養確認 As Global.System.Data.DataColumn
        
        Private column納骨確認 As Global.System.Data.DataColumn
        
        Private column永代供養OP As Global.System.Data.DataColumn
        
        Private column納骨OP As Global.System.Data.DataColumn
        
        Private column施主備考 As Global.System.Data.DataColumn
        
        Private column納骨ロケーション As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblUKETUKE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 受付IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column受付ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 受付日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column受付日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 受付人数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column受付人数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 担当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnフリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 遺族名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column遺族名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 性別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column性別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 住所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 自宅電話Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自宅電話
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 携帯Column() As Global.System.Data.DataColumn
            Get
                Return Me.column携帯
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 名前Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名前
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 体重Column() As Global.System.Data.DataColumn
            Get
                Return Me.column体重
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 雌雄Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雌雄
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 命日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column命日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 享年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column享年
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 死因Column() As Global.System.Data.DataColumn
            Get
                Return Me.column死因
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 死因コメントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column死因コメント
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 来館動機Column() As Global.System.Data.DataColumn
            Get
                Return Me.column来館動機
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 来館備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column来館備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 葬儀組合Column() As Global.System.Data.DataColumn
            Get
                Return Me.column葬儀組合
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 葬儀組合２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column葬儀組合２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 葬儀組合３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column葬儀組合３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 葬儀組合４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column葬儀組合４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 火葬日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column火葬日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 火葬報告Column() As Global.System.Data.DataColumn
            Get
                Return Me.column火葬報告
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 位牌Column() As Global.System.Data.DataColumn
            Get
                Return Me.column位牌
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 写真Column() As Global.System.Data.DataColumn
            Get
                Return Me.column写真
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お通夜Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお通夜
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 利用日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column利用日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご遺体Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご遺体
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご葬儀Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご葬儀
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご火葬Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご火葬
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お棺Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお棺
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お骨上Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお骨上
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お骨上２Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお骨上２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お骨上３Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお骨上３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご返骨Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご返骨
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納骨棚Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納骨棚
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納骨期間開始Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納骨期間開始
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納骨期間年数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納骨期間年数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 永代供養Column() As Global.System.Data.DataColumn
            Get
                Return Me.column永代供養
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納骨日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納骨日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 写真枚数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column写真枚数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 写真返却Column() As Global.System.Data.DataColumn
            Get
                Return Me.column写真返却
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property アレンジ写真Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnアレンジ写真
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property セレモニー写真数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnセレモニー写真数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property セレモニー郵送Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnセレモニー郵送
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メッセージColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメッセージ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 本四十九日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column本四十九日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 合同法要日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column合同法要日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 法要案内Column() As Global.System.Data.DataColumn
            Get
                Return Me.column法要案内
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 理由Column() As Global.System.Data.DataColumn
            Get
                Return Me.column理由
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お通夜日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお通夜日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お通夜金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお通夜金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お通夜確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお通夜確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご遺体日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご遺体日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご遺体金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご遺体金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご遺体確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご遺体確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご葬儀日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご葬儀日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご葬儀金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご葬儀金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご葬儀確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご葬儀確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご火葬日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご火葬日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご火葬金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご火葬金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご火葬確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご火葬確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お棺金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお棺金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お棺確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお棺確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お骨上日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお骨上日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お骨上金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお骨上金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property お骨上確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnお骨上確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご返骨日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご返骨日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご返骨金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご返骨金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ご返骨確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnご返骨確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 永代供養金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column永代供養金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納骨金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納骨金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払い方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払い方法
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 入金担当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入金担当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 入金日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入金日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 入金合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入金合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 永代供養確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.column永代供養確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納骨確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納骨確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 永代供養OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column永代供養OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納骨OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column納骨OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 施主備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施主備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納骨ロケーションColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column納骨ロケーション
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblUKETUKERow
            Get
                Return CType(Me.Rows(index),tblUKETUKERow)
            End Get
        End Property
        
        Public Event tblUKETUKERowChanging As tblUKETUKERowChangeEventHandler
        
        Public Event tblUKETUKERowChanged As tblUKETUKERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblUKETUKERow(ByVal row As tblUKETUKERow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
