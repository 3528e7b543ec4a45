Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IT_0200_ブログサービスDataTable
        Inherits Global.System.Data.TypedTableBase(Of IT_0200_ブログサービスRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IT_0200_ブログサービスRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IT_0200_ブログサービスRowChangedEvent) Is Nothing) Then
                RaiseEvent IT_0200_ブログサービスRowChanged(Me, New IT_0200_ブログサービスRowChangeEvent(CType(e.Row,IT_0200_ブログサービスRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IT_0200_ブログサービスRowChangingEvent) Is Nothing) Then
                RaiseEvent IT_0200_ブログサービスRowChanging(Me, New IT_0200_ブログサービスRowChangeEvent(CType(e.Row,IT_0200_ブログサービスRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IT_0200_ブログサービスRowDeletedEvent) Is Nothing) Then
                RaiseEvent IT_0200_ブログサービスRowDeleted(Me, New IT_0200_ブログサービスRowChangeEvent(CType(e.Row,IT_0200_ブログサービスRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IT_0200_ブログサービスRowDeletingEvent) Is Nothing) Then
                RaiseEvent IT_0200_ブログサービスRowDeleting(Me, New IT_0200_ブログサービスRowChangeEvent(CType(e.Row,IT_0200_ブログサービスRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveIT_0200_ブログサービスRow(ByVal row As IT_0200_ブログサービスRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            attribute2.FixedValue = "IT_0200_ブログサービスDataTable"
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
    Partial Public Class IT_0500_オプションDataTable
        Inherits Global.System.Data.TypedTableBase(Of IT_0500_オプションRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnエディタ As Global.System.Data.DataColumn
        
        Private columnブラウザ As Global.System.Data.DataColumn
        
        Private column知恵袋スタイル As Global.System.Data.DataColumn
        
        Private columnブログRSSスタイル As Global.System.Data.DataColumn
        
        Private columnYoutubeスタイル As Global.System.Data.DataColumn
        
        Private columnWikiスタイル As Global.System.Data.DataColumn
        
        Private column楽天スタイル As Global.System.Data.DataColumn
        
        Private columnamazonスタイル As Global.System.Data.DataColumn
        
        Private columnリンクスタイル As Global.System.Data.DataColumn
        
        Private column知恵袋_テンプレート1 As Global.System.Data.DataColumn
        
        Private column知恵袋_テンプレート2 As Global.System.Data.DataColumn
        
        Private columnタイトル文字数 As Global.System.Data.DataColumn
        
        Private column説明文字数 As Global.System.Data.DataColumn
        
        Private columnamazonUSスタイル As Global.System.Data.DataColumn
        
        Private columnバックアップファイル As Global.System.Data.DataColumn
        
        Private columnアペックススタイル As Global.System.Data.DataColumn
        
        Private columnFujisanスタイル As Global.System.Data.DataColumn
        
        Private columnアゲサゲスタイル As Global.System.Data.DataColumn
        
        Private columnDMMスタイル As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IT_0500_オプション"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property エディタColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnエディタ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property ブラウザColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnブラウザ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property 知恵袋スタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column知恵袋スタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property ブログRSSスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnブログRSSスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property YoutubeスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoutubeスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property WikiスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWikiスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property 楽天スタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column楽天スタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property amazonスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamazonスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property リンクスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnリンクスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property 知恵袋_テンプレート1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column知恵袋_テンプレート1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property 知恵袋_テンプレート2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column知恵袋_テンプレート2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property タイトル文字数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnタイトル文字数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property 説明文字数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column説明文字数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property amazonUSスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamazonUSスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property バックアップファイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnバックアップファイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property アペックススタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnアペックススタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property FujisanスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFujisanスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property アゲサゲスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnアゲサゲスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DMMスタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMMスタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IT_0500_オプションRow
            Get
                Return CType(Me.Rows(index),IT_0500_オプションRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IT_0500_オプションRowChanging As IT_0500_オプションRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IT_0500_オプションRowChanged As IT_0500_オプションRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IT_0500_オプションRowDeleting As IT_0500_オプションRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IT_0500_オプションRowDeleted As IT_0500_オプションRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddIT_0500_オプションRow(ByVal row As IT_0500_オプションRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddIT_0500_オプションRow( _
                    ByVal エディタ As String,  _
                    ByVal ブラウザ As String,  _
                    ByVal 知恵袋スタイル As String,  _
                    ByVal ブログRSSスタイル As String,  _
                    ByVal Youtubeスタイル As String,  _
                    ByVal Wikiスタイル As String,  _
                    ByVal 楽天スタイル As String,  _
                    ByVal amazonスタイル As String,  _
                    ByVal リンクスタイル As String,  _
                    ByVal 知恵袋_テンプレート1 As String,  _
                    ByVal 知恵袋_テンプレート2 As String,  _
                    ByVal タイトル文字数 As Integer,  _
                    ByVal 説明文字数 As Integer,  _
                    ByVal amazonUSスタイル As String,  _
                    ByVal バックアップファイル As String,  _
                    ByVal アペックススタイル As String,  _
                    ByVal Fujisanスタイル As String,  _
                    ByVal アゲサゲスタイル As String,  _
                    ByVal DMMスタイル As String) As IT_0500_オプションRow
            Dim rowIT_0500_オプションRow As IT_0500_オプションRow = CType(Me.NewRow,IT_0500_オプションRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, エディタ, ブラウザ, 知恵袋スタイル, ブログRSSスタイル, Youtubeスタイル, Wikiスタイル, 楽天スタイル, amazonスタイル, リンクスタイル, 知恵袋_テンプレート1, 知恵袋_テンプレート2, タイトル文字数, 説明文字数, amazonUSスタイル, バックアップファイル, アペックススタイル, Fujisanスタイル, アゲサゲスタイル, DMMスタイル}
            rowIT_0500_オプションRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIT_0500_オプションRow)
            Return rowIT_0500_オプションRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As IT_0500_オプションRow
            Return CType(Me.Rows.Find(New Object() {ID}),IT_0500_オプションRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IT_0500_オプションDataTable = CType(MyBase.Clone,IT_0500_オプションDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IT_0500_オプションDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnエディタ = MyBase.Columns("エディタ")
            Me.columnブラウザ = MyBase.Columns("ブラウザ")
            Me.column知恵袋スタイル = MyBase.Columns("知恵袋スタイル")
            Me.columnブログRSSスタイル = MyBase.Columns("ブログRSSスタイル")
            Me.columnYoutubeスタイル = MyBase.Columns("Youtubeスタイル")
            Me.columnWikiスタイル = MyBase.Columns("Wikiスタイル")
            Me.column楽天スタイル = MyBase.Columns("楽天スタイル")
            Me.columnamazonスタイル = MyBase.Columns("amazonスタイル")
            Me.columnリンクスタイル = MyBase.Columns("リンクスタイル")
            Me.column知恵袋_テンプレート1 = MyBase.Columns("知恵袋_テンプレート1")
            Me.column知恵袋_テンプレート2 = MyBase.Columns("知恵袋_テンプレート2")
            Me.columnタイトル文字数 = MyBase.Columns("タイトル文字数")
            Me.column説明文字数 = MyBase.Columns("説明文字数")
            Me.columnamazonUSスタイル = MyBase.Columns("amazonUSスタイル")
            Me.columnバックアップファイル = MyBase.Columns("バックアップファイル")
            Me.columnアペックススタイル = MyBase.Columns("アペックススタイル")
            Me.columnFujisanスタイル = MyBase.Columns("Fujisanスタイル")
            Me.columnアゲサゲスタイル = MyBase.Columns("アゲサゲスタイル")
            Me.columnDMMスタイル = MyBase.Columns("DMMスタイル")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnエディタ = New Global.System.Data.DataColumn("エディタ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnエディタ)
            Me.columnブラウザ = New Global.System.Data.DataColumn("ブラウザ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnブラウザ)
            Me.column知恵袋スタイル = New Global.System.Data.DataColumn("知恵袋スタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column知恵袋スタイル)
            Me.columnブログRSSスタイル = New Global.System.Data.DataColumn("ブログRSSスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnブログRSSスタイル)
            Me.columnYoutubeスタイル = New Global.System.Data.DataColumn("Youtubeスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoutubeスタイル)
            Me.columnWikiスタイル = New Global.System.Data.DataColumn("Wikiスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWikiスタイル)
            Me.column楽天スタイル = New Global.System.Data.DataColumn("楽天スタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column楽天スタイル)
            Me.columnamazonスタイル = New Global.System.Data.DataColumn("amazonスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamazonスタイル)
            Me.columnリンクスタイル = New Global.System.Data.DataColumn("リンクスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリンクスタイル)
            Me.column知恵袋_テンプレート1 = New Global.System.Data.DataColumn("知恵袋_テンプレート1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column知恵袋_テンプレート1)
            Me.column知恵袋_テンプレート2 = New Global.System.Data.DataColumn("知恵袋_テンプレート2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column知恵袋_テンプレート2)
            Me.columnタイトル文字数 = New Global.System.Data.DataColumn("タイトル文字数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnタイトル文字数)
            Me.column説明文字数 = New Global.System.Data.DataColumn("説明文字数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column説明文字数)
            Me.columnamazonUSスタイル = New Global.System.Data.DataColumn("amazonUSスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamazonUSスタイル)
            Me.columnバックアップファイル = New Global.System.Data.DataColumn("バックアップファイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnバックアップファイル)
            Me.columnアペックススタイル = New Global.System.Data.DataColumn("アペックススタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnアペックススタイル)
            Me.columnFujisanスタイル = New Global.System.Data.DataColumn("Fujisanスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFujisanスタイル)
            Me.columnアゲサゲスタイル = New Global.System.Data.DataColumn("アゲサゲスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnアゲサゲスタイル)
            Me.columnDMMスタイル = New Global.System.Data.DataColumn("DMMスタイル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMMスタイル)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnエディタ.MaxLength = 255
            Me.columnブラウザ.MaxLength = 255
            Me.column知恵袋スタイル.MaxLength = 536870910
            Me.columnブログRSSスタイル.MaxLength = 536870910
            Me.columnYoutubeスタイル.MaxLength = 536870910
            Me.columnWikiスタイル.MaxLength = 536870910
            Me.column楽天スタイル.MaxLength = 536870910
            Me.columnamazonスタイル.MaxLength = 536870910
            Me.columnリンクスタイル.MaxLength = 536870910
            Me.column知恵袋_テンプレート1.MaxLength = 536870910
            Me.column知恵袋_テンプレート2.MaxLength = 536870910
            Me.columnamazonUSスタイル.MaxLength = 536870910
            Me.columnバックアップファイル.MaxLength = 255
            Me.columnアペックススタイル.MaxLength = 536870910
            Me.columnFujisanスタイル.MaxLength = 536870910
            Me.columnアゲサゲスタイル.MaxLength = 536870910
            Me.columnDMMスタイル.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewIT_0500_オプションRow() As IT_0500_オプションRow
            Return CType(Me.NewRow,IT_0500_オプションRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IT_0500_オプションRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IT_0500_オプションRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IT_0500_オプションRowChangedEvent) Is Nothing) Then
                RaiseEvent IT_0500_オプションRowChanged(Me, New IT_0500_オプションRowChangeEvent(CType(e.Row,IT_0500_オプションRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IT_0500_オプションRowChangingEvent) Is Nothing) Then
                RaiseEvent IT_0500_オプションRowChanging(Me, New IT_0500_オプションRowChangeEvent(CType(e.Row,IT_0500_オプションRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IT_0500_オプションRowDeletedEvent) Is Nothing) Then
                RaiseEvent IT_0500_オプションRowDeleted(Me, New IT_0500_オプションRowChangeEvent(CType(e.Row,IT_0500_オプションRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IT_0500_オプションRowDeletingEvent) Is Nothing) Then
                RaiseEvent IT_0500_オプションRowDeleting(Me, New IT_0500_オプションRowChangeEvent(CType(e.Row,IT_0500_オプションRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveIT_0500_オプションRow(ByVal row As IT_0500_オプションRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
