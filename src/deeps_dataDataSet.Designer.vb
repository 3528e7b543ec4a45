'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("deeps_dataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableIT_0100_WEBサービスアカウント As IT_0100_WEBサービスアカウントDataTable
    
    Private tableIT_0200_ブログサービス As IT_0200_ブログサービスDataTable
    
    Private tableIT_0500_オプション As IT_0500_オプションDataTable
    
    Private tableIT_0600_投稿先 As IT_0600_投稿先DataTable
    
    Private tableIT_0700_記事テンプレート As IT_0700_記事テンプレートDataTable
    
    Private tableIT_0800_自動作成タイトル文字 As IT_0800_自動作成タイトル文字DataTable
    
    Private tableIT_0900_自動挿入文章 As IT_0900_自動挿入文章DataTable
    
    Private tableIT_1000_投稿ログ As IT_1000_投稿ログDataTable
    
    Private tableIT_2000_サイト As IT_2000_サイトDataTable
    
    Private tableST_1000_シナリオ As ST_1000_シナリオDataTable
    
    Private tableST_1100_記事 As ST_1100_記事DataTable
    
    Private tableUSYS_T01_パスワード As USYS_T01_パスワードDataTable
    
    Private tableIQ_1000_投稿結果 As IQ_1000_投稿結果DataTable
    
    Private tableIT_3000_アペックスカテゴリ As IT_3000_アペックスカテゴリDataTable
    
    Private tableIT_4000_アペックス作品 As IT_4000_アペックス作品DataTable
    
    Private tableIT_3200_DMMカテゴリ As IT_3200_DMMカテゴリDataTable
    
    Private _relation_8B9CDD9E_DBEC_4588_99DE_68E86439D4F8_ As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IT_0100_WEBサービスアカウント")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0100_WEBサービスアカウントDataTable(ds.Tables("IT_0100_WEBサービスアカウント")))
            End If
            If (Not (ds.Tables("IT_0200_ブログサービス")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0200_ブログサービスDataTable(ds.Tables("IT_0200_ブログサービス")))
            End If
            If (Not (ds.Tables("IT_0500_オプション")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0500_オプションDataTable(ds.Tables("IT_0500_オプション")))
            End If
            If (Not (ds.Tables("IT_0600_投稿先")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0600_投稿先DataTable(ds.Tables("IT_0600_投稿先")))
            End If
            If (Not (ds.Tables("IT_0700_記事テンプレート")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0700_記事テンプレートDataTable(ds.Tables("IT_0700_記事テンプレート")))
            End If
            If (Not (ds.Tables("IT_0800_自動作成タイトル文字")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0800_自動作成タイトル文字DataTable(ds.Tables("IT_0800_自動作成タイトル文字")))
            End If
            If (Not (ds.Tables("IT_0900_自動挿入文章")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0900_自動挿入文章DataTable(ds.Tables("IT_0900_自動挿入文章")))
            End If
            If (Not (ds.Tables("IT_1000_投稿ログ")) Is Nothing) Then
                MyBase.Tables.Add(New IT_1000_投稿ログDataTable(ds.Tables("IT_1000_投稿ログ")))
            End If
            If (Not (ds.Tables("IT_2000_サイト")) Is Nothing) Then
                MyBase.Tables.Add(New IT_2000_サイトDataTable(ds.Tables("IT_2000_サイト")))
            End If
            If (Not (ds.Tables("ST_1000_シナリオ")) Is Nothing) Then
                MyBase.Tables.Add(New ST_1000_シナリオDataTable(ds.Tables("ST_1000_シナリオ")))
            End If
            If (Not (ds.Tables("ST_1100_記事")) Is Nothing) Then
                MyBase.Tables.Add(New ST_1100_記事DataTable(ds.Tables("ST_1100_記事")))
            End If
            If (Not (ds.Tables("USYS_T01_パスワード")) Is Nothing) Then
                MyBase.Tables.Add(New USYS_T01_パスワードDataTable(ds.Tables("USYS_T01_パスワード")))
            End If
            If (Not (ds.Tables("IQ_1000_投稿結果")) Is Nothing) Then
                MyBase.Tables.Add(New IQ_1000_投稿結果DataTable(ds.Tables("IQ_1000_投稿結果")))
            End If
            If (Not (ds.Tables("IT_3000_アペックスカテゴリ")) Is Nothing) Then
                MyBase.Tables.Add(New IT_3000_アペックスカテゴリDataTable(ds.Tables("IT_3000_アペックスカテゴリ")))
            End If
            If (Not (ds.Tables("IT_4000_アペックス作品")) Is Nothing) Then
                MyBase.Tables.Add(New IT_4000_アペックス作品DataTable(ds.Tables("IT_4000_アペックス作品")))
            End If
            If (Not (ds.Tables("IT_3200_DMMカテゴリ")) Is Nothing) Then
                MyBase.Tables.Add(New IT_3200_DMMカテゴリDataTable(ds.Tables("IT_3200_DMMカテゴリ")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_0100_WEBサービスアカウント() As IT_0100_WEBサービスアカウントDataTable
        Get
            Return Me.tableIT_0100_WEBサービスアカウント
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_0200_ブログサービス() As IT_0200_ブログサービスDataTable
        Get
            Return Me.tableIT_0200_ブログサービス
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_0500_オプション() As IT_0500_オプションDataTable
        Get
            Return Me.tableIT_0500_オプション
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_0600_投稿先() As IT_0600_投稿先DataTable
        Get
            Return Me.tableIT_0600_投稿先
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_0700_記事テンプレート() As IT_0700_記事テンプレートDataTable
        Get
            Return Me.tableIT_0700_記事テンプレート
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_0800_自動作成タイトル文字() As IT_0800_自動作成タイトル文字DataTable
        Get
            Return Me.tableIT_0800_自動作成タイトル文字
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_0900_自動挿入文章() As IT_0900_自動挿入文章DataTable
        Get
            Return Me.tableIT_0900_自動挿入文章
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_1000_投稿ログ() As IT_1000_投稿ログDataTable
        Get
            Return Me.tableIT_1000_投稿ログ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_2000_サイト() As IT_2000_サイトDataTable
        Get
            Return Me.tableIT_2000_サイト
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ST_1000_シナリオ() As ST_1000_シナリオDataTable
        Get
            Return Me.tableST_1000_シナリオ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ST_1100_記事() As ST_1100_記事DataTable
        Get
            Return Me.tableST_1100_記事
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property USYS_T01_パスワード() As USYS_T01_パスワードDataTable
        Get
            Return Me.tableUSYS_T01_パスワード
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IQ_1000_投稿結果() As IQ_1000_投稿結果DataTable
        Get
            Return Me.tableIQ_1000_投稿結果
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_3000_アペックスカテゴリ() As IT_3000_アペックスカテゴリDataTable
        Get
            Return Me.tableIT_3000_アペックスカテゴリ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_4000_アペックス作品() As IT_4000_アペックス作品DataTable
        Get
            Return Me.tableIT_4000_アペックス作品
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IT_3200_DMMカテゴリ() As IT_3200_DMMカテゴリDataTable
        Get
            Return Me.tableIT_3200_DMMカテゴリ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As deeps_dataDataSet = CType(MyBase.Clone,deeps_dataDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("IT_0100_WEBサービスアカウント")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0100_WEBサービスアカウントDataTable(ds.Tables("IT_0100_WEBサービスアカウント")))
            End If
            If (Not (ds.Tables("IT_0200_ブログサービス")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0200_ブログサービスDataTable(ds.Tables("IT_0200_ブログサービス")))
            End If
            If (Not (ds.Tables("IT_0500_オプション")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0500_オプションDataTable(ds.Tables("IT_0500_オプション")))
            End If
            If (Not (ds.Tables("IT_0600_投稿先")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0600_投稿先DataTable(ds.Tables("IT_0600_投稿先")))
            End If
            If (Not (ds.Tables("IT_0700_記事テンプレート")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0700_記事テンプレートDataTable(ds.Tables("IT_0700_記事テンプレート")))
            End If
            If (Not (ds.Tables("IT_0800_自動作成タイトル文字")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0800_自動作成タイトル文字DataTable(ds.Tables("IT_0800_自動作成タイトル文字")))
            End If
            If (Not (ds.Tables("IT_0900_自動挿入文章")) Is Nothing) Then
                MyBase.Tables.Add(New IT_0900_自動挿入文章DataTable(ds.Tables("IT_0900_自動挿入文章")))
            End If
            If (Not (ds.Tables("IT_1000_投稿ログ")) Is Nothing) Then
                MyBase.Tables.Add(New IT_1000_投稿ログDataTable(ds.Tables("IT_1000_投稿ログ")))
            End If
            If (Not (ds.Tables("IT_2000_サイト")) Is Nothing) Then
                MyBase.Tables.Add(New IT_2000_サイトDataTable(ds.Tables("IT_2000_サイト")))
            End If
            If (Not (ds.Tables("ST_1000_シナリオ")) Is Nothing) Then
                MyBase.Tables.Add(New ST_1000_シナリオDataTable(ds.Tables("ST_1000_シナリオ")))
            End If
            If (Not (ds.Tables("ST_1100_記事")) Is Nothing) Then
                MyBase.Tables.Add(New ST_1100_記事DataTable(ds.Tables("ST_1100_記事")))
            End If
            If (Not (ds.Tables("USYS_T01_パスワード")) Is Nothing) Then
                MyBase.Tables.Add(New USYS_T01_パスワードDataTable(ds.Tables("USYS_T01_パスワード")))
            End If
            If (Not (ds.Tables("IQ_1000_投稿結果")) Is Nothing) Then
                MyBase.Tables.Add(New IQ_1000_投稿結果DataTable(ds.Tables("IQ_1000_投稿結果")))
            End If
            If (Not (ds.Tables("IT_3000_アペックスカテゴリ")) Is Nothing) Then
                MyBase.Tables.Add(New IT_3000_アペックスカテゴリDataTable(ds.Tables("IT_3000_アペックスカテゴリ")))
            End If
            If (Not (ds.Tables("IT_4000_アペックス作品")) Is Nothing) Then
                MyBase.Tables.Add(New IT_4000_アペックス作品DataTable(ds.Tables("IT_4000_アペックス作品")))
            End If
            If (Not (ds.Tables("IT_3200_DMMカテゴリ")) Is Nothing) Then
                MyBase.Tables.Add(New IT_3200_DMMカテゴリDataTable(ds.Tables("IT_3200_DMMカテゴリ")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableIT_0100_WEBサービスアカウント = CType(MyBase.Tables("IT_0100_WEBサービスアカウント"),IT_0100_WEBサービスアカウントDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_0100_WEBサービスアカウント) Is Nothing) Then
                Me.tableIT_0100_WEBサービスアカウント.InitVars
            End If
        End If
        Me.tableIT_0200_ブログサービス = CType(MyBase.Tables("IT_0200_ブログサービス"),IT_0200_ブログサービスDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_0200_ブログサービス) Is Nothing) Then
                Me.tableIT_0200_ブログサービス.InitVars
            End If
        End If
        Me.tableIT_0500_オプション = CType(MyBase.Tables("IT_0500_オプション"),IT_0500_オプションDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_0500_オプション) Is Nothing) Then
                Me.tableIT_0500_オプション.InitVars
            End If
        End If
        Me.tableIT_0600_投稿先 = CType(MyBase.Tables("IT_0600_投稿先"),IT_0600_投稿先DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_0600_投稿先) Is Nothing) Then
                Me.tableIT_0600_投稿先.InitVars
            End If
        End If
        Me.tableIT_0700_記事テンプレート = CType(MyBase.Tables("IT_0700_記事テンプレート"),IT_0700_記事テンプレートDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_0700_記事テンプレート) Is Nothing) Then
                Me.tableIT_0700_記事テンプレート.InitVars
            End If
        End If
        Me.tableIT_0800_自動作成タイトル文字 = CType(MyBase.Tables("IT_0800_自動作成タイトル文字"),IT_0800_自動作成タイトル文字DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_0800_自動作成タイトル文字) Is Nothing) Then
                Me.tableIT_0800_自動作成タイトル文字.InitVars
            End If
        End If
        Me.tableIT_0900_自動挿入文章 = CType(MyBase.Tables("IT_0900_自動挿入文章"),IT_0900_自動挿入文章DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_0900_自動挿入文章) Is Nothing) Then
                Me.tableIT_0900_自動挿入文章.InitVars
            End If
        End If
        Me.tableIT_1000_投稿ログ = CType(MyBase.Tables("IT_1000_投稿ログ"),IT_1000_投稿ログDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_1000_投稿ログ) Is Nothing) Then
                Me.tableIT_1000_投稿ログ.InitVars
            End If
        End If
        Me.tableIT_2000_サイト = CType(MyBase.Tables("IT_2000_サイト"),IT_2000_サイトDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_2000_サイト) Is Nothing) Then
                Me.tableIT_2000_サイト.InitVars
            End If
        End If
        Me.tableST_1000_シナリオ = CType(MyBase.Tables("ST_1000_シナリオ"),ST_1000_シナリオDataTable)
        If (initTable = true) Then
            If (Not (Me.tableST_1000_シナリオ) Is Nothing) Then
                Me.tableST_1000_シナリオ.InitVars
            End If
        End If
        Me.tableST_1100_記事 = CType(MyBase.Tables("ST_1100_記事"),ST_1100_記事DataTable)
        If (initTable = true) Then
            If (Not (Me.tableST_1100_記事) Is Nothing) Then
                Me.tableST_1100_記事.InitVars
            End If
        End If
        Me.tableUSYS_T01_パスワード = CType(MyBase.Tables("USYS_T01_パスワード"),USYS_T01_パスワードDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUSYS_T01_パスワード) Is Nothing) Then
                Me.tableUSYS_T01_パスワード.InitVars
            End If
        End If
        Me.tableIQ_1000_投稿結果 = CType(MyBase.Tables("IQ_1000_投稿結果"),IQ_1000_投稿結果DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIQ_1000_投稿結果) Is Nothing) Then
                Me.tableIQ_1000_投稿結果.InitVars
            End If
        End If
        Me.tableIT_3000_アペックスカテゴリ = CType(MyBase.Tables("IT_3000_アペックスカテゴリ"),IT_3000_アペックスカテゴリDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_3000_アペックスカテゴリ) Is Nothing) Then
                Me.tableIT_3000_アペックスカテゴリ.InitVars
            End If
        End If
        Me.tableIT_4000_アペックス作品 = CType(MyBase.Tables("IT_4000_アペックス作品"),IT_4000_アペックス作品DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_4000_アペックス作品) Is Nothing) Then
                Me.tableIT_4000_アペックス作品.InitVars
            End If
        End If
        Me.tableIT_3200_DMMカテゴリ = CType(MyBase.Tables("IT_3200_DMMカテゴリ"),IT_3200_DMMカテゴリDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIT_3200_DMMカテゴリ) Is Nothing) Then
                Me.tableIT_3200_DMMカテゴリ.InitVars
            End If
        End If
        Me._relation_8B9CDD9E_DBEC_4588_99DE_68E86439D4F8_ = Me.Relations("{8B9CDD9E-DBEC-4588-99DE-68E86439D4F8}")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "deeps_dataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/deeps_dataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableIT_0100_WEBサービスアカウント = New IT_0100_WEBサービスアカウントDataTable
        MyBase.Tables.Add(Me.tableIT_0100_WEBサービスアカウント)
        Me.tableIT_0200_ブログサービス = New IT_0200_ブログサービスDataTable
        MyBase.Tables.Add(Me.tableIT_0200_ブログサービス)
        Me.tableIT_0500_オプション = New IT_0500_オプションDataTable
        MyBase.Tables.Add(Me.tableIT_0500_オプション)
        Me.tableIT_0600_投稿先 = New IT_0600_投稿先DataTable
        MyBase.Tables.Add(Me.tableIT_0600_投稿先)
        Me.tableIT_0700_記事テンプレート = New IT_0700_記事テンプレートDataTable
        MyBase.Tables.Add(Me.tableIT_0700_記事テンプレート)
        Me.tableIT_0800_自動作成タイトル文字 = New IT_0800_自動作成タイトル文字DataTable
        MyBase.Tables.Add(Me.tableIT_0800_自動作成タイトル文字)
        Me.tableIT_0900_自動挿入文章 = New IT_0900_自動挿入文章DataTable
        MyBase.Tables.Add(Me.tableIT_0900_自動挿入文章)
        Me.tableIT_1000_投稿ログ = New IT_1000_投稿ログDataTable
        MyBase.Tables.Add(Me.tableIT_1000_投稿ログ)
        Me.tableIT_2000_サイト = New IT_2000_サイトDataTable
        MyBase.Tables.Add(Me.tableIT_2000_サイト)
        Me.tableST_1000_シナリオ = New ST_1000_シナリオDataTable
        MyBase.Tables.Add(Me.tableST_1000_シナリオ)
        Me.tableST_1100_記事 = New ST_1100_記事DataTable
        MyBase.Tables.Add(Me.tableST_1100_記事)
        Me.tableUSYS_T01_パスワード = New USYS_T01_パスワードDataTable
        MyBase.Tables.Add(Me.tableUSYS_T01_パスワード)
        Me.tableIQ_1000_投稿結果 = New IQ_1000_投稿結果DataTable
        MyBase.Tables.Add(Me.tableIQ_1000_投稿結果)
        Me.tableIT_3000_アペックスカテゴリ = New IT_3000_アペックスカテゴリDataTable
        MyBase.Tables.Add(Me.tableIT_3000_アペックスカテゴリ)
        Me.tableIT_4000_アペックス作品 = New IT_4000_アペックス作品DataTable
        MyBase.Tables.Add(Me.tableIT_4000_アペックス作品)
        Me.tableIT_3200_DMMカテゴリ = New IT_3200_DMMカテゴリDataTable
        MyBase.Tables.Add(Me.tableIT_3200_DMMカテゴリ)
        Me._relation_8B9CDD9E_DBEC_4588_99DE_68E86439D4F8_ = New Global.System.Data.DataRelation("{8B9CDD9E-DBEC-4588-99DE-68E86439D4F8}", New Global.System.Data.DataColumn() {Me.tableST_1000_シナリオ.IDColumn}, New Global.System.Data.DataColumn() {Me.tableST_1100_記事.シナリオIDColumn}, false)
        Me.Relations.Add(Me._relation_8B9CDD9E_DBEC_4588_99DE_68E86439D4F8_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIT_0100_WEBサービスアカウント() As Boolean
        Return false
    End Function
    
End Class
