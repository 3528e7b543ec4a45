Option Strict Off
Option Explicit On

Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IT_3000_アペックスカテゴリDataTable
        Inherits Global.System.Data.TypedTableBase(Of IT_3000_アペックスカテゴリRow)
        
        Public Event IT_3000_アペックスカテゴリRowChanged As IT_3000_アペックスカテゴリRowChangeEventHandler
        
        Public Event IT_3000_アペックスカテゴリRowDeleting As IT_3000_アペックスカテゴリRowChangeEventHandler
        
        Public Event IT_3000_アペックスカテゴリRowDeleted As IT_3000_アペックスカテゴリRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIT_3000_アペックスカテゴリRow(ByVal row As IT_3000_アペックスカテゴリRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIT_3000_アペックスカテゴリRow(ByVal カテゴリ As String, ByVal コード As String) As IT_3000_アペックスカテゴリRow
            Dim rowIT_3000_アペックスカテゴリRow As IT_3000_アペックスカテゴリRow = CType(Me.NewRow,IT_3000_アペックスカテゴリRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, カテゴリ, コード}
            rowIT_3000_アペックスカテゴリRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIT_3000_アペックスカテゴリRow)
            Return rowIT_3000_アペックスカテゴリRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As IT_3000_アペックスカテゴリRow
            Return CType(Me.Rows.Find(New Object() {ID}),IT_3000_アペックスカテゴリRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IT_3000_アペックスカテゴリDataTable = CType(MyBase.Clone,IT_3000_アペックスカテゴリDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IT_3000_アペックスカテゴリDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnカテゴリ = MyBase.Columns("カテゴリ")
            Me.columnコード = MyBase.Columns("コード")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnカテゴリ = New Global.System.Data.DataColumn("カテゴリ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカテゴリ)
            Me.columnコード = New Global.System.Data.DataColumn("コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnコード)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnカテゴリ.MaxLength = 255
            Me.columnコード.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIT_3000_アペックスカテゴリRow() As IT_3000_アペックスカテゴリRow
            Return CType(Me.NewRow,IT_3000_アペックスカテゴリRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IT_3000_アペックスカテゴリRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IT_3000_アペックスカテゴリRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IT_3000_アペックスカテゴリRowChangedEvent) Is Nothing) Then
                RaiseEvent IT_3000_アペックスカテゴリRowChanged(Me, New IT_3000_アペックスカテゴリRowChangeEvent(CType(e.Row,IT_3000_アペックスカテゴリRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IT_3000_アペックスカテゴリRowChangingEvent) Is Nothing) Then
                RaiseEvent IT_3000_アペックスカテゴリRowChanging(Me, New IT_3000_アペックスカテゴリRowChangeEvent(CType(e.Row,IT_3000_アペックスカテゴリRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IT_3000_アペックスカテゴリRowDeletedEvent) Is Nothing) Then
                RaiseEvent IT_3000_アペックスカテゴリRowDeleted(Me, New IT_3000_アペックスカテゴリRowChangeEvent(CType(e.Row,IT_3000_アペックスカテゴリRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IT_3000_アペックスカテゴリRowDeletingEvent) Is Nothing) Then
                RaiseEvent IT_3000_アペックスカテゴリRowDeleting(Me, New IT_3000_アペックスカテゴリRowChangeEvent(CType(e.Row,IT_3000_アペックスカテゴリRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIT_3000_アペックスカテゴリRow(ByVal row As IT_3000_アペックスカテゴリRow)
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
            attribute2.FixedValue = "IT_3000_アペックスカテゴリDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IT_4000_アペックス作品DataTable
        Inherits Global.System.Data.TypedTableBase(Of IT_4000_アペックス作品Row)
        
        Private column商品ID As Global.System.Data.DataColumn
        
        Private columnタイトル As Global.System.Data.DataColumn
        
        Private column紹介文 As Global.System.Data.DataColumn
        
        Private columnレーベル名 As Global.System.Data.DataColumn
        
        Private columnメーカー名 As Global.System.Data.DataColumn
        
        Private columnカテゴリ As Global.System.Data.DataColumn
        
        Private column価格 As Global.System.Data.DataColumn
        
        Private columnレーベル種別 As Global.System.Data.DataColumn
        
        Private column出演者 As Global.System.Data.DataColumn
        
        Private column公開開始日 As Global.System.Data.DataColumn
        
        Private column商品URL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IT_4000_アペックス作品"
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
        Public ReadOnly Property 商品IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property タイトルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnタイトル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 紹介文Column() As Global.System.Data.DataColumn
            Get
                Return Me.column紹介文
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property レーベル名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレーベル名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メーカー名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property カテゴリColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカテゴリ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 価格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column価格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property レーベル種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレーベル種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出演者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出演者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 公開開始日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公開開始日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 商品URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品URL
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As IT_4000_アペックス作品Row
            Get
                Return CType(Me.Rows(index),IT_4000_アペックス作品Row)
            End Get
        End Property
        
        Public Event IT_4000_アペックス作品RowChanging As IT_4000_アペックス作品RowChangeEventHandler
        
        Public Event IT_4000_アペックス作品RowChanged As IT_4000_アペックス作品RowChangeEventHandler
        
        Public Event IT_4000_アペックス作品RowDeleting As IT_4000_アペックス作品RowChangeEventHandler
        
        Public Event IT_4000_アペックス作品RowDeleted As IT_4000_アペックス作品RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIT_4000_アペックス作品Row(ByVal row As IT_4000_アペックス作品Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIT_4000_アペックス作品Row(ByVal 商品ID As String, ByVal タイトル As String, ByVal 紹介文 As String, ByVal レーベル名 As String, ByVal メーカー名 As String, ByVal カテゴリ As String, ByVal 価格 As Integer, ByVal レーベル種別 As String, ByVal 出演者 As String, ByVal 公開開始日 As String, ByVal 商品URL As String) As IT_4000_アペックス作品Row
            Dim rowIT_4000_アペックス作品Row As IT_4000_アペックス作品Row = CType(Me.NewRow,IT_4000_アペックス作品Row)
            Dim columnValuesArray() As Object = New Object() {商品ID, タイトル, 紹介文, レーベル名, メーカー名, カテゴリ, 価格, レーベル種別, 出演者, 公開開始日, 商品URL}
            rowIT_4000_アペックス作品Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowIT_4000_アペックス作品Row)
            Return rowIT_4000_アペックス作品Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IT_4000_アペックス作品DataTable = CType(MyBase.Clone,IT_4000_アペックス作品DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IT_4000_アペックス作品DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column商品ID = MyBase.Columns("商品ID")
            Me.columnタイトル = MyBase.Columns("タイトル")
            Me.column紹介文 = MyBase.Columns("紹介文")
            Me.columnレーベル名 = MyBase.Columns("レーベル名")
            Me.columnメーカー名 = MyBase.Columns("メーカー名")
            Me.columnカテゴリ = MyBase.Columns("カテゴリ")
            Me.column価格 = MyBase.Columns("価格")
            Me.columnレーベル種別 = MyBase.Columns("レーベル種別")
            Me.column出演者 = MyBase.Columns("出演者")
            Me.column公開開始日 = MyBase.Columns("公開開始日")
            Me.column商品URL = MyBase.Columns("商品URL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column商品ID = New Global.System.Data.DataColumn("商品ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品ID)
            Me.columnタイトル = New Global.System.Data.DataColumn("タイトル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnタイトル)
            Me.column紹介文 = New Global.System.Data.DataColumn("紹介文", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column紹介文)
            Me.columnレーベル名 = New Global.System.Data.DataColumn("レーベル名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレーベル名)
            Me.columnメーカー名 = New Global.System.Data.DataColumn("メーカー名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー名)
            Me.columnカテゴリ = New Global.System.Data.DataColumn("カテゴリ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカテゴリ)
            Me.column価格 = New Global.System.Data.DataColumn("価格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column価格)
            Me.columnレーベル種別 = New Global.System.Data.DataColumn("レーベル種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレーベル種別)
            Me.column出演者 = New Global.System.Data.DataColumn("出演者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出演者)
            Me.column公開開始日 = New Global.System.Data.DataColumn("公開開始日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公開開始日)
            Me.column商品URL = New Global.System.Data.DataColumn("商品URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品URL)
            Me.column商品ID.MaxLength = 255
            Me.columnタイトル.MaxLength = 255
            Me.column紹介文.MaxLength = 536870910
            Me.columnレーベル名.MaxLength = 255
            Me.columnメーカー名.MaxLength = 255
            Me.columnカテゴリ.MaxLength = 255
            Me.columnレーベル種別.MaxLength = 255
            Me.column出演者.MaxLength = 255
            Me.column公開開始日.MaxLength = 255
            Me.column商品URL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIT_4000_アペックス作品Row() As IT_4000_アペックス作品Row
            Return CType(Me.NewRow,IT_4000_アペックス作品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IT_4000_アペックス作品Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IT_4000_アペックス作品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IT_4000_アペックス作品RowChangedEvent) Is Nothing) Then
                RaiseEvent IT_4000_アペックス作品RowChanged(Me, New IT_4000_アペックス作品RowChangeEvent(CType(e.Row,IT_4000_アペックス作品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IT_4000_アペックス作品RowChangingEvent) Is Nothing) Then
                RaiseEvent IT_4000_アペックス作品RowChanging(Me, New IT_4000_アペックス作品RowChangeEvent(CType(e.Row,IT_4000_アペックス作品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IT_4000_アペックス作品RowDeletedEvent) Is Nothing) Then
                RaiseEvent IT_4000_アペックス作品RowDeleted(Me, New IT_4000_アペックス作品RowChangeEvent(CType(e.Row,IT_4000_アペックス作品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IT_4000_アペックス作品RowDeletingEvent) Is Nothing) Then
                RaiseEvent IT_4000_アペックス作品RowDeleting(Me, New IT_4000_アペックス作品RowChangeEvent(CType(e.Row,IT_4000_アペックス作品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIT_4000_アペックス作品Row(ByVal row As IT_4000_アペックス作品Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
