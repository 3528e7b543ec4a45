Option Strict Off
Option Explicit On

Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class IQ_1000_投稿結果Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIQ_1000_投稿結果 = CType(Me.Table,IQ_1000_投稿結果DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIQ_1000_投稿結果.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IQ_1000_投稿結果' にある列 'ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIQ_1000_投稿結果.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投稿先ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIQ_1000_投稿結果.投稿先IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IQ_1000_投稿結果' にある列 '投稿先ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIQ_1000_投稿結果.投稿先IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投稿日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIQ_1000_投稿結果.投稿日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IQ_1000_投稿結果' にある列 '投稿日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIQ_1000_投稿結果.投稿日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投稿状態() As String
            Get
                Try 
                    Return CType(Me(Me.tableIQ_1000_投稿結果.投稿状態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IQ_1000_投稿結果' にある列 '投稿状態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIQ_1000_投稿結果.投稿状態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableIQ_1000_投稿結果.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IQ_1000_投稿結果' にある列 '名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIQ_1000_投稿結果.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableIQ_1000_投稿結果.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableIQ_1000_投稿結果.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投稿先IDNull() As Boolean
            Return Me.IsNull(Me.tableIQ_1000_投稿結果.投稿先IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投稿先IDNull()
            Me(Me.tableIQ_1000_投稿結果.投稿先IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投稿日時Null() As Boolean
            Return Me.IsNull(Me.tableIQ_1000_投稿結果.投稿日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投稿日時Null()
            Me(Me.tableIQ_1000_投稿結果.投稿日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投稿状態Null() As Boolean
            Return Me.IsNull(Me.tableIQ_1000_投稿結果.投稿状態Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投稿状態Null()
            Me(Me.tableIQ_1000_投稿結果.投稿状態Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is名称Null() As Boolean
            Return Me.IsNull(Me.tableIQ_1000_投稿結果.名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set名称Null()
            Me(Me.tableIQ_1000_投稿結果.名称Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row クラス
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_3000_アペックスカテゴリRow
        Inherits Global.System.Data.DataRow
        
        Private tableIT_3000_アペックスカテゴリ As IT_3000_アペックスカテゴリDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_3000_アペックスカテゴリ = CType(Me.Table,IT_3000_アペックスカテゴリDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_3000_アペックスカテゴリ.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_3000_アペックスカテゴリ.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カテゴリ() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_3000_アペックスカテゴリ.カテゴリColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_3000_アペックスカテゴリ' にある列 'カテゴリ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_3000_アペックスカテゴリ.カテゴリColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_3000_アペックスカテゴリ.コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_3000_アペックスカテゴリ' にある列 'コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_3000_アペックスカテゴリ.コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsカテゴリNull() As Boolean
            Return Me.IsNull(Me.tableIT_3000_アペックスカテゴリ.カテゴリColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetカテゴリNull()
            Me(Me.tableIT_3000_アペックスカテゴリ.カテゴリColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsコードNull() As Boolean
            Return Me.IsNull(Me.tableIT_3000_アペックスカテゴリ.コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetコードNull()
            Me(Me.tableIT_3000_アペックスカテゴリ.コードColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row クラス
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_4000_アペックス作品Row
        Inherits Global.System.Data.DataRow
        
        Private tableIT_4000_アペックス作品 As IT_4000_アペックス作品DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_4000_アペックス作品 = CType(Me.Table,IT_4000_アペックス作品DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.商品IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 '商品ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.商品IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property タイトル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.タイトルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 'タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.タイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 紹介文() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.紹介文Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 '紹介文' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.紹介文Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property レーベル名() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.レーベル名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 'レーベル名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.レーベル名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メーカー名() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.メーカー名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 'メーカー名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.メーカー名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カテゴリ() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.カテゴリColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 'カテゴリ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.カテゴリColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 価格() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.価格Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 '価格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.価格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property レーベル種別() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.レーベル種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 'レーベル種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.レーベル種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出演者() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.出演者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 '出演者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.出演者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公開開始日() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.公開開始日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 '公開開始日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.公開開始日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 商品URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_4000_アペックス作品.商品URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_4000_アペックス作品' にある列 '商品URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_4000_アペックス作品.商品URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品IDNull() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.商品IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品IDNull()
            Me(Me.tableIT_4000_アペックス作品.商品IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsタイトルNull() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.タイトルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetタイトルNull()
            Me(Me.tableIT_4000_アペックス作品.タイトルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is紹介文Null() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.紹介文Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set紹介文Null()
            Me(Me.tableIT_4000_アペックス作品.紹介文Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isレーベル名Null() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.レーベル名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setレーベル名Null()
            Me(Me.tableIT_4000_アペックス作品.レーベル名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isメーカー名Null() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.メーカー名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setメーカー名Null()
            Me(Me.tableIT_4000_アペックス作品.メーカー名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsカテゴリNull() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.カテゴリColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetカテゴリNull()
            Me(Me.tableIT_4000_アペックス作品.カテゴリColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is価格Null() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.価格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set価格Null()
            Me(Me.tableIT_4000_アペックス作品.価格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isレーベル種別Null() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.レーベル種別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setレーベル種別Null()
            Me(Me.tableIT_4000_アペックス作品.レーベル種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出演者Null() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.出演者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出演者Null()
            Me(Me.tableIT_4000_アペックス作品.出演者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is公開開始日Null() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.公開開始日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set公開開始日Null()
            Me(Me.tableIT_4000_アペックス作品.公開開始日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品URLNull() As Boolean
            Return Me.IsNull(Me.tableIT_4000_アペックス作品.商品URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品URLNull()
            Me(Me.tableIT_4000_アペックス作品.商品URLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row クラス
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_3200_DMMカテゴリRow
        Inherits Global.System.Data.DataRow
        
        Private tableIT_3200_DMMカテゴリ As IT_3200_DMMカテゴリDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_3200_DMMカテゴリ = CType(Me.Table,IT_3200_DMMカテゴリDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_3200_DMMカテゴリ.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_3200_DMMカテゴリ.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カテゴリ() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_3200_DMMカテゴリ.カテゴリColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_3200_DMMカテゴリ' にある列 'カテゴリ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_3200_DMMカテゴリ.カテゴリColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_3200_DMMカテゴリ.コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_3200_DMMカテゴリ' にある列 'コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_3200_DMMカテゴリ.コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsカテゴリNull() As Boolean
            Return Me.IsNull(Me.tableIT_3200_DMMカテゴリ.カテゴリColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetカテゴリNull()
            Me(Me.tableIT_3200_DMMカテゴリ.カテゴリColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsコードNull() As Boolean
            Return Me.IsNull(Me.tableIT_3200_DMMカテゴリ.コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetコードNull()
            Me(Me.tableIT_3200_DMMカテゴリ.コードColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row 変更イベント引数クラス
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0100_WEBサービスアカウントRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_0100_WEBサービスアカウントRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_0100_WEBサービスアカウントRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_0100_WEBサービスアカウントRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row 変更イベント引数クラス
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0200_ブログサービスRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_0200_ブログサービスRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_0200_ブログサービスRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_0200_ブログサービスRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row 変更イベント引数クラス
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0500_オプションRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_0500_オプションRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_0500_オプションRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_0500_オプションRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row 変更イベント引数クラス
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0600_投稿先RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_0600_投稿先Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_0600_投稿先Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_0600_投稿先Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row 変更イベント引数クラス
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0700_記事テンプレートRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_0700_記事テンプレートRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_0700_記事テンプレートRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_0700_記事テンプレートRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
