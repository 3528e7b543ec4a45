Option Strict Off
Option Explicit On

Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IT_0600_投稿先Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投稿間隔() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.投稿間隔Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '投稿間隔' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.投稿間隔Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 開始時間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.開始時間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '開始時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.開始時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property キーワード() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.キーワードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'キーワード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.キーワードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 予定日時() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.予定日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '予定日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.予定日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リンク区分() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.リンク区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'リンク区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.リンク区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リンク件数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.リンク件数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'リンク件数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.リンク件数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 自動投稿() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.自動投稿Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '自動投稿' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.自動投稿Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 邦洋区分() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.邦洋区分Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '邦洋区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.邦洋区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property エラー回数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.エラー回数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'エラー回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.エラー回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property シナリオランダム() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.シナリオランダムColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'シナリオランダム' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.シナリオランダムColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property シナリオID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.シナリオIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'シナリオID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.シナリオIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property シナリオタイトル() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.シナリオタイトルColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'シナリオタイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.シナリオタイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property シナリオNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.シナリオNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'シナリオNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.シナリオNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property シナリオ連続() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.シナリオ連続Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'シナリオ連続' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.シナリオ連続Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 除外キーワード() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.除外キーワードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '除外キーワード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.除外キーワードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMM区分() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.DMM区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'DMM区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.DMM区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is区分Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set区分Null()
            Me(Me.tableIT_0600_投稿先.区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is名称Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set名称Null()
            Me(Me.tableIT_0600_投稿先.名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsブログサービスNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.ブログサービスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetブログサービスNull()
            Me(Me.tableIT_0600_投稿先.ブログサービスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsエンドポイントNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.エンドポイントColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetエンドポイントNull()
            Me(Me.tableIT_0600_投稿先.エンドポイントColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsブログIDNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.ブログIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetブログIDNull()
            Me(Me.tableIT_0600_投稿先.ブログIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsログインIDNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.ログインIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetログインIDNull()
            Me(Me.tableIT_0600_投稿先.ログインIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsパスワードNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.パスワードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetパスワードNull()
            Me(Me.tableIT_0600_投稿先.パスワードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetURLNull()
            Me(Me.tableIT_0600_投稿先.URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記事テンプレートIDNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.記事テンプレートIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記事テンプレートIDNull()
            Me(Me.tableIT_0600_投稿先.記事テンプレートIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投稿間隔Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.投稿間隔Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投稿間隔Null()
            Me(Me.tableIT_0600_投稿先.投稿間隔Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is開始時間Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.開始時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set開始時間Null()
            Me(Me.tableIT_0600_投稿先.開始時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsキーワードNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.キーワードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetキーワードNull()
            Me(Me.tableIT_0600_投稿先.キーワードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is予定日時Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.予定日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set予定日時Null()
            Me(Me.tableIT_0600_投稿先.予定日時Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリンク区分Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.リンク区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリンク区分Null()
            Me(Me.tableIT_0600_投稿先.リンク区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリンク件数Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.リンク件数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリンク件数Null()
            Me(Me.tableIT_0600_投稿先.リンク件数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is自動投稿Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.自動投稿Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set自動投稿Null()
            Me(Me.tableIT_0600_投稿先.自動投稿Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is邦洋区分Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.邦洋区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set邦洋区分Null()
            Me(Me.tableIT_0600_投稿先.邦洋区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isエラー回数Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.エラー回数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setエラー回数Null()
            Me(Me.tableIT_0600_投稿先.エラー回数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsシナリオランダムNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.シナリオランダムColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetシナリオランダムNull()
            Me(Me.tableIT_0600_投稿先.シナリオランダムColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsシナリオIDNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.シナリオIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetシナリオIDNull()
            Me(Me.tableIT_0600_投稿先.シナリオIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsシナリオタイトルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.シナリオタイトルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetシナリオタイトルNull()
            Me(Me.tableIT_0600_投稿先.シナリオタイトルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsシナリオNoNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.シナリオNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetシナリオNoNull()
            Me(Me.tableIT_0600_投稿先.シナリオNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isシナリオ連続Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.シナリオ連続Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setシナリオ連続Null()
            Me(Me.tableIT_0600_投稿先.シナリオ連続Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is除外キーワードNull() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.除外キーワードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set除外キーワードNull()
            Me(Me.tableIT_0600_投稿先.除外キーワードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMM区分Null() As Boolean
            Return Me.IsNull(Me.tableIT_0600_投稿先.DMM区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMM区分Null()
            Me(Me.tableIT_0600_投稿先.DMM区分Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0700_記事テンプレートRow
        Inherits Global.System.Data.DataRow
        
        Private tableIT_0700_記事テンプレート As IT_0700_記事テンプレートDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_0700_記事テンプレート = CType(Me.Table,IT_0700_記事テンプレートDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_0700_記事テンプレート.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_0700_記事テンプレート.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0700_記事テンプレート.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0700_記事テンプレート' にある列 '名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0700_記事テンプレート.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 記事設定() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0700_記事テンプレート.記事設定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0700_記事テンプレート' にある列 '記事設定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0700_記事テンプレート.記事設定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is名称Null() As Boolean
            Return Me.IsNull(Me.tableIT_0700_記事テンプレート.名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set名称Null()
            Me(Me.tableIT_0700_記事テンプレート.名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記事設定Null() As Boolean
            Return Me.IsNull(Me.tableIT_0700_記事テンプレート.記事設定Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記事設定Null()
            Me(Me.tableIT_0700_記事テンプレート.記事設定Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0800_自動作成タイトル文字Row
        Inherits Global.System.Data.DataRow
        
        Private tableIT_0800_自動作成タイトル文字 As IT_0800_自動作成タイトル文字DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_0800_自動作成タイトル文字 = CType(Me.Table,IT_0800_自動作成タイトル文字DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_0800_自動作成タイトル文字.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_0800_自動作成タイトル文字.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 邦洋区分() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIT_0800_自動作成タイトル文字.邦洋区分Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0800_自動作成タイトル文字' にある列 '邦洋区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0800_自動作成タイトル文字.邦洋区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 追加文字() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0800_自動作成タイトル文字.追加文字Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0800_自動作成タイトル文字' にある列 '追加文字' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0800_自動作成タイトル文字.追加文字Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is邦洋区分Null() As Boolean
            Return Me.IsNull(Me.tableIT_0800_自動作成タイトル文字.邦洋区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set邦洋区分Null()
            Me(Me.tableIT_0800_自動作成タイトル文字.邦洋区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is追加文字Null() As Boolean
            Return Me.IsNull(Me.tableIT_0800_自動作成タイトル文字.追加文字Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set追加文字Null()
            Me(Me.tableIT_0800_自動作成タイトル文字.追加文字Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IT_0900_自動挿入文章Row
        Inherits Global.System.Data.DataRow
        
        Private tableIT_0900_自動挿入文章 As IT_0900_自動挿入文章DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_0900_自動挿入文章 = CType(Me.Table,IT_0900_自動挿入文章DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_0900_自動挿入文章.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_0900_自動挿入文章.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 邦洋区分() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIT_0900_自動挿入文章.邦洋区分Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0900_自動挿入文章' にある列 '邦洋区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0900_自動挿入文章.邦洋区分Column) = value
            End Set
        End Property
        
    End Class
    
End Class
