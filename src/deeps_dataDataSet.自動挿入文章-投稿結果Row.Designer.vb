Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IT_0900_自動挿入文章Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 挿入文() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0900_自動挿入文章.挿入文Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0900_自動挿入文章' にある列 '挿入文' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0900_自動挿入文章.挿入文Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is邦洋区分Null() As Boolean
            Return Me.IsNull(Me.tableIT_0900_自動挿入文章.邦洋区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set邦洋区分Null()
            Me(Me.tableIT_0900_自動挿入文章.邦洋区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is挿入文Null() As Boolean
            Return Me.IsNull(Me.tableIT_0900_自動挿入文章.挿入文Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set挿入文Null()
            Me(Me.tableIT_0900_自動挿入文章.挿入文Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IT_1000_投稿ログRow
        Inherits Global.System.Data.DataRow
        
        Private tableIT_1000_投稿ログ As IT_1000_投稿ログDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_1000_投稿ログ = CType(Me.Table,IT_1000_投稿ログDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_1000_投稿ログ.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_1000_投稿ログ.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投稿先ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_1000_投稿ログ.投稿先IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_1000_投稿ログ' にある列 '投稿先ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_1000_投稿ログ.投稿先IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投稿日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIT_1000_投稿ログ.投稿日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_1000_投稿ログ' にある列 '投稿日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_1000_投稿ログ.投稿日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投稿状態() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_1000_投稿ログ.投稿状態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_1000_投稿ログ' にある列 '投稿状態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_1000_投稿ログ.投稿状態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投稿先IDNull() As Boolean
            Return Me.IsNull(Me.tableIT_1000_投稿ログ.投稿先IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投稿先IDNull()
            Me(Me.tableIT_1000_投稿ログ.投稿先IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投稿日時Null() As Boolean
            Return Me.IsNull(Me.tableIT_1000_投稿ログ.投稿日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投稿日時Null()
            Me(Me.tableIT_1000_投稿ログ.投稿日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投稿状態Null() As Boolean
            Return Me.IsNull(Me.tableIT_1000_投稿ログ.投稿状態Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投稿状態Null()
            Me(Me.tableIT_1000_投稿ログ.投稿状態Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IT_2000_サイトRow
        Inherits Global.System.Data.DataRow
        
        Private tableIT_2000_サイト As IT_2000_サイトDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_2000_サイト = CType(Me.Table,IT_2000_サイトDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_2000_サイト.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_2000_サイト.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 区分() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_2000_サイト.区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_2000_サイト' にある列 '区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_2000_サイト.区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_2000_サイト.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_2000_サイト' にある列 'URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_2000_サイト.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property タイトル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_2000_サイト.タイトルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_2000_サイト' にある列 'タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_2000_サイト.タイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property キーワード() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_2000_サイト.キーワードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_2000_サイト' にある列 'キーワード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_2000_サイト.キーワードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is区分Null() As Boolean
            Return Me.IsNull(Me.tableIT_2000_サイト.区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set区分Null()
            Me(Me.tableIT_2000_サイト.区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableIT_2000_サイト.URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetURLNull()
            Me(Me.tableIT_2000_サイト.URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsタイトルNull() As Boolean
            Return Me.IsNull(Me.tableIT_2000_サイト.タイトルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetタイトルNull()
            Me(Me.tableIT_2000_サイト.タイトルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsキーワードNull() As Boolean
            Return Me.IsNull(Me.tableIT_2000_サイト.キーワードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetキーワードNull()
            Me(Me.tableIT_2000_サイト.キーワードColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ST_1000_シナリオRow
        Inherits Global.System.Data.DataRow
        
        Private tableST_1000_シナリオ As ST_1000_シナリオDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableST_1000_シナリオ = CType(Me.Table,ST_1000_シナリオDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableST_1000_シナリオ.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableST_1000_シナリオ.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_1000_シナリオ.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1000_シナリオ' にある列 '名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1000_シナリオ.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 説明() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_1000_シナリオ.説明Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1000_シナリオ' にある列 '説明' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1000_シナリオ.説明Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property キーワード() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_1000_シナリオ.キーワードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1000_シナリオ' にある列 'キーワード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1000_シナリオ.キーワードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableST_1000_シナリオ.作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1000_シナリオ' にある列 '作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1000_シナリオ.作成日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is名称Null() As Boolean
            Return Me.IsNull(Me.tableST_1000_シナリオ.名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set名称Null()
            Me(Me.tableST_1000_シナリオ.名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is説明Null() As Boolean
            Return Me.IsNull(Me.tableST_1000_シナリオ.説明Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set説明Null()
            Me(Me.tableST_1000_シナリオ.説明Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsキーワードNull() As Boolean
            Return Me.IsNull(Me.tableST_1000_シナリオ.キーワードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetキーワードNull()
            Me(Me.tableST_1000_シナリオ.キーワードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is作成日Null() As Boolean
            Return Me.IsNull(Me.tableST_1000_シナリオ.作成日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set作成日Null()
            Me(Me.tableST_1000_シナリオ.作成日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetST_1100_記事Rows() As ST_1100_記事Row()
            If (Me.Table.ChildRelations("{8B9CDD9E-DBEC-4588-99DE-68E86439D4F8}") Is Nothing) Then
                Return New ST_1100_記事Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{8B9CDD9E-DBEC-4588-99DE-68E86439D4F8}")),ST_1100_記事Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ST_1100_記事Row
        Inherits Global.System.Data.DataRow
        
        Private tableST_1100_記事 As ST_1100_記事DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableST_1100_記事 = CType(Me.Table,ST_1100_記事DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property シナリオID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableST_1100_記事.シナリオIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1100_記事' にある列 'シナリオID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1100_記事.シナリオIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableST_1100_記事.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableST_1100_記事.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 順番() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableST_1100_記事.順番Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1100_記事' にある列 '順番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1100_記事.順番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property タイトル() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_1100_記事.タイトルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1100_記事' にある列 'タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1100_記事.タイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 記事() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_1100_記事.記事Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1100_記事' にある列 '記事' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1100_記事.記事Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付() As Date
            Get
                Try 
                    Return CType(Me(Me.tableST_1100_記事.日付Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1100_記事' にある列 '日付' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1100_記事.日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property キーワード() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_1100_記事.キーワードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1100_記事' にある列 'キーワード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1100_記事.キーワードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カテゴリ() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_1100_記事.カテゴリColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1100_記事' にある列 'カテゴリ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1100_記事.カテゴリColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 改行() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableST_1100_記事.改行Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ST_1100_記事' にある列 '改行' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableST_1100_記事.改行Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_1000_シナリオRow() As ST_1000_シナリオRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{8B9CDD9E-DBEC-4588-99DE-68E86439D4F8}")),ST_1000_シナリオRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{8B9CDD9E-DBEC-4588-99DE-68E86439D4F8}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsシナリオIDNull() As Boolean
            Return Me.IsNull(Me.tableST_1100_記事.シナリオIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetシナリオIDNull()
            Me(Me.tableST_1100_記事.シナリオIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is順番Null() As Boolean
            Return Me.IsNull(Me.tableST_1100_記事.順番Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set順番Null()
            Me(Me.tableST_1100_記事.順番Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsタイトルNull() As Boolean
            Return Me.IsNull(Me.tableST_1100_記事.タイトルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetタイトルNull()
            Me(Me.tableST_1100_記事.タイトルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記事Null() As Boolean
            Return Me.IsNull(Me.tableST_1100_記事.記事Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記事Null()
            Me(Me.tableST_1100_記事.記事Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日付Null() As Boolean
            Return Me.IsNull(Me.tableST_1100_記事.日付Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日付Null()
            Me(Me.tableST_1100_記事.日付Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsキーワードNull() As Boolean
            Return Me.IsNull(Me.tableST_1100_記事.キーワードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetキーワードNull()
            Me(Me.tableST_1100_記事.キーワードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsカテゴリNull() As Boolean
            Return Me.IsNull(Me.tableST_1100_記事.カテゴリColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetカテゴリNull()
            Me(Me.tableST_1100_記事.カテゴリColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is改行Null() As Boolean
            Return Me.IsNull(Me.tableST_1100_記事.改行Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set改行Null()
            Me(Me.tableST_1100_記事.改行Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class USYS_T01_パスワードRow
        Inherits Global.System.Data.DataRow
        
        Private tableUSYS_T01_パスワード As USYS_T01_パスワードDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUSYS_T01_パスワード = CType(Me.Table,USYS_T01_パスワードDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableUSYS_T01_パスワード.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableUSYS_T01_パスワード.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ユーザー名() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSYS_T01_パスワード.ユーザー名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'USYS_T01_パスワード' にある列 'ユーザー名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableUSYS_T01_パスワード.ユーザー名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property パスワード() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSYS_T01_パスワード.パスワードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'USYS_T01_パスワード' にある列 'パスワード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableUSYS_T01_パスワード.パスワードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isユーザー名Null() As Boolean
            Return Me.IsNull(Me.tableUSYS_T01_パスワード.ユーザー名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setユーザー名Null()
            Me(Me.tableUSYS_T01_パスワード.ユーザー名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsパスワードNull() As Boolean
            Return Me.IsNull(Me.tableUSYS_T01_パスワード.パスワードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetパスワードNull()
            Me(Me.tableUSYS_T01_パスワード.パスワードColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IQ_1000_投稿結果Row
        Inherits Global.System.Data.DataRow
        
        Private tableIQ_1000_投稿結果 As IQ_1000_投稿結果DataTable
        
    End Class
    
End Class
