Option Strict Off
Option Explicit On

Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IT_0500_オプションRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_0500_オプション = CType(Me.Table,IT_0500_オプションDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_0500_オプション.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_0500_オプション.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property エディタ() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.エディタColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'エディタ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.エディタColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ブラウザ() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.ブラウザColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'ブラウザ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.ブラウザColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 知恵袋スタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.知恵袋スタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 '知恵袋スタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.知恵袋スタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ブログRSSスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.ブログRSSスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'ブログRSSスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.ブログRSSスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Youtubeスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.YoutubeスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'Youtubeスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.YoutubeスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wikiスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.WikiスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'Wikiスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.WikiスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 楽天スタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.楽天スタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 '楽天スタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.楽天スタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amazonスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.amazonスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'amazonスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.amazonスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リンクスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.リンクスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'リンクスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.リンクスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 知恵袋_テンプレート1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.知恵袋_テンプレート1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 '知恵袋_テンプレート1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.知恵袋_テンプレート1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 知恵袋_テンプレート2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.知恵袋_テンプレート2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 '知恵袋_テンプレート2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.知恵袋_テンプレート2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property タイトル文字数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.タイトル文字数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'タイトル文字数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.タイトル文字数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 説明文字数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.説明文字数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 '説明文字数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.説明文字数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amazonUSスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.amazonUSスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'amazonUSスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.amazonUSスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property バックアップファイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.バックアップファイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'バックアップファイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.バックアップファイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property アペックススタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.アペックススタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'アペックススタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.アペックススタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fujisanスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.FujisanスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'Fujisanスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.FujisanスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property アゲサゲスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.アゲサゲスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'アゲサゲスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.アゲサゲスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMMスタイル() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0500_オプション.DMMスタイルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0500_オプション' にある列 'DMMスタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0500_オプション.DMMスタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsエディタNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.エディタColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetエディタNull()
            Me(Me.tableIT_0500_オプション.エディタColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsブラウザNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.ブラウザColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetブラウザNull()
            Me(Me.tableIT_0500_オプション.ブラウザColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is知恵袋スタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.知恵袋スタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set知恵袋スタイルNull()
            Me(Me.tableIT_0500_オプション.知恵袋スタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsブログRSSスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.ブログRSSスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetブログRSSスタイルNull()
            Me(Me.tableIT_0500_オプション.ブログRSSスタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYoutubeスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.YoutubeスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYoutubeスタイルNull()
            Me(Me.tableIT_0500_オプション.YoutubeスタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWikiスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.WikiスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWikiスタイルNull()
            Me(Me.tableIT_0500_オプション.WikiスタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is楽天スタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.楽天スタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set楽天スタイルNull()
            Me(Me.tableIT_0500_オプション.楽天スタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamazonスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.amazonスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamazonスタイルNull()
            Me(Me.tableIT_0500_オプション.amazonスタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsリンクスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.リンクスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetリンクスタイルNull()
            Me(Me.tableIT_0500_オプション.リンクスタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is知恵袋_テンプレート1Null() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.知恵袋_テンプレート1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set知恵袋_テンプレート1Null()
            Me(Me.tableIT_0500_オプション.知恵袋_テンプレート1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is知恵袋_テンプレート2Null() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.知恵袋_テンプレート2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set知恵袋_テンプレート2Null()
            Me(Me.tableIT_0500_オプション.知恵袋_テンプレート2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isタイトル文字数Null() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.タイトル文字数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setタイトル文字数Null()
            Me(Me.tableIT_0500_オプション.タイトル文字数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is説明文字数Null() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.説明文字数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set説明文字数Null()
            Me(Me.tableIT_0500_オプション.説明文字数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamazonUSスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.amazonUSスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamazonUSスタイルNull()
            Me(Me.tableIT_0500_オプション.amazonUSスタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsバックアップファイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.バックアップファイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetバックアップファイルNull()
            Me(Me.tableIT_0500_オプション.バックアップファイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsアペックススタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.アペックススタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetアペックススタイルNull()
            Me(Me.tableIT_0500_オプション.アペックススタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFujisanスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.FujisanスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFujisanスタイルNull()
            Me(Me.tableIT_0500_オプション.FujisanスタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsアゲサゲスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.アゲサゲスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetアゲサゲスタイルNull()
            Me(Me.tableIT_0500_オプション.アゲサゲスタイルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMMスタイルNull() As Boolean
            Return Me.IsNull(Me.tableIT_0500_オプション.DMMスタイルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMMスタイルNull()
            Me(Me.tableIT_0500_オプション.DMMスタイルColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IT_0600_投稿先Row
        Inherits Global.System.Data.DataRow
        
        Private tableIT_0600_投稿先 As IT_0600_投稿先DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIT_0600_投稿先 = CType(Me.Table,IT_0600_投稿先DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIT_0600_投稿先.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 区分() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ブログサービス() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.ブログサービスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'ブログサービス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.ブログサービスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property エンドポイント() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.エンドポイントColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'エンドポイント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.エンドポイントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ブログID() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.ブログIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'ブログID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.ブログIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ログインID() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.ログインIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'ログインID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.ログインIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property パスワード() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.パスワードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'パスワード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.パスワードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 'URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 記事テンプレートID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIT_0600_投稿先.記事テンプレートIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'IT_0600_投稿先' にある列 '記事テンプレートID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableIT_0600_投稿先.記事テンプレートIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
