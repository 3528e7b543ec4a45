Option Strict Off
Option Explicit On

Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IT_0500_オプションDataTable
        Inherits Global.System.Data.TypedTableBase(Of IT_0500_オプションRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As deeps_dataDataSet = New deeps_dataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "IT_0500_オプションDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0600_投稿先DataTable
        Inherits Global.System.Data.TypedTableBase(Of IT_0600_投稿先Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column区分 As Global.System.Data.DataColumn
        
        Private column名称 As Global.System.Data.DataColumn
        
        Private columnブログサービス As Global.System.Data.DataColumn
        
        Private columnエンドポイント As Global.System.Data.DataColumn
        
        Private columnブログID As Global.System.Data.DataColumn
        
        Private columnログインID As Global.System.Data.DataColumn
        
        Private columnパスワード As Global.System.Data.DataColumn
        
        Private columnURL As Global.System.Data.DataColumn
        
        Private column記事テンプレートID As Global.System.Data.DataColumn
        
        Private column投稿間隔 As Global.System.Data.DataColumn
        
        Private column開始時間 As Global.System.Data.DataColumn
        
        Private columnキーワード As Global.System.Data.DataColumn
        
        Private column予定日時 As Global.System.Data.DataColumn
        
        Private columnリンク区分 As Global.System.Data.DataColumn
        
        Private columnリンク件数 As Global.System.Data.DataColumn
        
        Private column自動投稿 As Global.System.Data.DataColumn
        
        Private column邦洋区分 As Global.System.Data.DataColumn
        
        Private columnエラー回数 As Global.System.Data.DataColumn
        
        Private columnシナリオランダム As Global.System.Data.DataColumn
        
        Private columnシナリオID As Global.System.Data.DataColumn
        
        Private columnシナリオタイトル As Global.System.Data.DataColumn
        
        Private columnシナリオNo As Global.System.Data.DataColumn
        
        Private columnシナリオ連続 As Global.System.Data.DataColumn
        
        Private column除外キーワード As Global.System.Data.DataColumn
        
        Private columnDMM区分 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IT_0600_投稿先"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ブログサービスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnブログサービス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property エンドポイントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnエンドポイント
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ブログIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnブログID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ログインIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnログインID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property パスワードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnパスワード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 記事テンプレートIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column記事テンプレートID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 投稿間隔Column() As Global.System.Data.DataColumn
            Get
                Return Me.column投稿間隔
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 開始時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開始時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property キーワードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnキーワード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 予定日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column予定日時
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リンク区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリンク区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リンク件数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリンク件数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 自動投稿Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自動投稿
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 邦洋区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column邦洋区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property エラー回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnエラー回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property シナリオランダムColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシナリオランダム
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property シナリオIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシナリオID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property シナリオタイトルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシナリオタイトル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property シナリオNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシナリオNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property シナリオ連続Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnシナリオ連続
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 除外キーワードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column除外キーワード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMM区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMM区分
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IT_0600_投稿先Row
            Get
                Return CType(Me.Rows(index),IT_0600_投稿先Row)
            End Get
        End Property
        
        Public Event IT_0600_投稿先RowChanging As IT_0600_投稿先RowChangeEventHandler
        
        Public Event IT_0600_投稿先RowChanged As IT_0600_投稿先RowChangeEventHandler
        
        Public Event IT_0600_投稿先RowDeleting As IT_0600_投稿先RowChangeEventHandler
        
        Public Event IT_0600_投稿先RowDeleted As IT_0600_投稿先RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIT_0600_投稿先Row(ByVal row As IT_0600_投稿先Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIT_0600_投稿先Row( _
                    ByVal 区分 As String,  _
                    ByVal 名称 As String,  _
                    ByVal ブログサービス As String,  _
                    ByVal エンドポイント As String,  _
                    ByVal ブログID As String,  _
                    ByVal ログインID As String,  _
                    ByVal パスワード As String,  _
                    ByVal URL As String,  _
                    ByVal 記事テンプレートID As Integer,  _
                    ByVal 投稿間隔 As Integer,  _
                    ByVal 開始時間 As Integer,  _
                    ByVal キーワード As String,  _
                    ByVal 予定日時 As Date,  _
                    ByVal リンク区分 As String,  _
                    ByVal リンク件数 As Integer,  _
                    ByVal 自動投稿 As Boolean,  _
                    ByVal 邦洋区分 As Boolean,  _
                    ByVal エラー回数 As Integer,  _
                    ByVal シナリオランダム As Boolean,  _
                    ByVal シナリオID As Integer,  _
                    ByVal シナリオタイトル As Boolean,  _
                    ByVal シナリオNo As Integer,  _
                    ByVal シナリオ連続 As Boolean,  _
                    ByVal 除外キーワード As String,  _
                    ByVal DMM区分 As String) As IT_0600_投稿先Row
            Dim rowIT_0600_投稿先Row As IT_0600_投稿先Row = CType(Me.NewRow,IT_0600_投稿先Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 区分, 名称, ブログサービス, エンドポイント, ブログID, ログインID, パスワード, URL, 記事テンプレートID, 投稿間隔, 開始時間, キーワード, 予定日時, リンク区分, リンク件数, 自動投稿, 邦洋区分, エラー回数, シナリオランダム, シナリオID, シナリオタイトル, シナリオNo, シナリオ連続, 除外キーワード, DMM区分}
            rowIT_0600_投稿先Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowIT_0600_投稿先Row)
            Return rowIT_0600_投稿先Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As IT_0600_投稿先Row
            Return CType(Me.Rows.Find(New Object() {ID}),IT_0600_投稿先Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IT_0600_投稿先DataTable = CType(MyBase.Clone,IT_0600_投稿先DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IT_0600_投稿先DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.column区分 = MyBase.Columns("区分")
            Me.column名称 = MyBase.Columns("名称")
            Me.columnブログサービス = MyBase.Columns("ブログサービス")
            Me.columnエンドポイント = MyBase.Columns("エンドポイント")
            Me.columnブログID = MyBase.Columns("ブログID")
            Me.columnログインID = MyBase.Columns("ログインID")
            Me.columnパスワード = MyBase.Columns("パスワード")
            Me.columnURL = MyBase.Columns("URL")
            Me.column記事テンプレートID = MyBase.Columns("記事テンプレートID")
            Me.column投稿間隔 = MyBase.Columns("投稿間隔")
            Me.column開始時間 = MyBase.Columns("開始時間")
            Me.columnキーワード = MyBase.Columns("キーワード")
            Me.column予定日時 = MyBase.Columns("予定日時")
            Me.columnリンク区分 = MyBase.Columns("リンク区分")
            Me.columnリンク件数 = MyBase.Columns("リンク件数")
            Me.column自動投稿 = MyBase.Columns("自動投稿")
            Me.column邦洋区分 = MyBase.Columns("邦洋区分")
            Me.columnエラー回数 = MyBase.Columns("エラー回数")
            Me.columnシナリオランダム = MyBase.Columns("シナリオランダム")
            Me.columnシナリオID = MyBase.Columns("シナリオID")
            Me.columnシナリオタイトル = MyBase.Columns("シナリオタイトル")
            Me.columnシナリオNo = MyBase.Columns("シナリオNo")
            Me.columnシナリオ連続 = MyBase.Columns("シナリオ連続")
            Me.column除外キーワード = MyBase.Columns("除外キーワード")
            Me.columnDMM区分 = MyBase.Columns("DMM区分")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column区分 = New Global.System.Data.DataColumn("区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column区分)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            Me.columnブログサービス = New Global.System.Data.DataColumn("ブログサービス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnブログサービス)
            Me.columnエンドポイント = New Global.System.Data.DataColumn("エンドポイント", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnエンドポイント)
            Me.columnブログID = New Global.System.Data.DataColumn("ブログID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnブログID)
            Me.columnログインID = New Global.System.Data.DataColumn("ログインID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnログインID)
            Me.columnパスワード = New Global.System.Data.DataColumn("パスワード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnパスワード)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.column記事テンプレートID = New Global.System.Data.DataColumn("記事テンプレートID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column記事テンプレートID)
            Me.column投稿間隔 = New Global.System.Data.DataColumn("投稿間隔", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投稿間隔)
            Me.column開始時間 = New Global.System.Data.DataColumn("開始時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column開始時間)
            Me.columnキーワード = New Global.System.Data.DataColumn("キーワード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnキーワード)
            Me.column予定日時 = New Global.System.Data.DataColumn("予定日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column予定日時)
            Me.columnリンク区分 = New Global.System.Data.DataColumn("リンク区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリンク区分)
            Me.columnリンク件数 = New Global.System.Data.DataColumn("リンク件数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリンク件数)
            Me.column自動投稿 = New Global.System.Data.DataColumn("自動投稿", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自動投稿)
            Me.column邦洋区分 = New Global.System.Data.DataColumn("邦洋区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column邦洋区分)
            Me.columnエラー回数 = New Global.System.Data.DataColumn("エラー回数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnエラー回数)
            Me.columnシナリオランダム = New Global.System.Data.DataColumn("シナリオランダム", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシナリオランダム)
            Me.columnシナリオID = New Global.System.Data.DataColumn("シナリオID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシナリオID)
            Me.columnシナリオタイトル = New Global.System.Data.DataColumn("シナリオタイトル", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシナリオタイトル)
            Me.columnシナリオNo = New Global.System.Data.DataColumn("シナリオNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシナリオNo)
            Me.columnシナリオ連続 = New Global.System.Data.DataColumn("シナリオ連続", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシナリオ連続)
            Me.column除外キーワード = New Global.System.Data.DataColumn("除外キーワード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column除外キーワード)
            Me.columnDMM区分 = New Global.System.Data.DataColumn("DMM区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMM区分)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column区分.MaxLength = 255
            Me.column名称.MaxLength = 255
            Me.columnブログサービス.MaxLength = 255
            Me.columnエンドポイント.MaxLength = 255
            Me.columnブログID.MaxLength = 255
            Me.columnログインID.MaxLength = 255
            Me.columnパスワード.MaxLength = 255
            Me.columnURL.MaxLength = 255
            Me.column投稿間隔.DefaultValue = CType(24,Integer)
            Me.columnキーワード.MaxLength = 536870910
            Me.columnリンク区分.MaxLength = 255
            Me.column除外キーワード.MaxLength = 536870910
            Me.columnDMM区分.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIT_0600_投稿先Row() As IT_0600_投稿先Row
            Return CType(Me.NewRow,IT_0600_投稿先Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IT_0600_投稿先Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IT_0600_投稿先Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IT_0600_投稿先RowChangedEvent) Is Nothing) Then
                RaiseEvent IT_0600_投稿先RowChanged(Me, New IT_0600_投稿先RowChangeEvent(CType(e.Row,IT_0600_投稿先Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IT_0600_投稿先RowChangingEvent) Is Nothing) Then
                RaiseEvent IT_0600_投稿先RowChanging(Me, New IT_0600_投稿先RowChangeEvent(CType(e.Row,IT_0600_投稿先Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IT_0600_投稿先RowDeletedEvent) Is Nothing) Then
                RaiseEvent IT_0600_投稿先RowDeleted(Me, New IT_0600_投稿先RowChangeEvent(CType(e.Row,IT_0600_投稿先Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IT_0600_投稿先RowDeletingEvent) Is Nothing) Then
                RaiseEvent IT_0600_投稿先RowDeleting(Me, New IT_0600_投稿先RowChangeEvent(CType(e.Row,IT_0600_投稿先Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIT_0600_投稿先Row(ByVal row As IT_0600_投稿先Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As deeps_dataDataSet = New deeps_dataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "IT_0600_投稿先DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
End Class
