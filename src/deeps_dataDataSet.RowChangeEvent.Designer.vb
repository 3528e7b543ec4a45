Partial Public Class deeps_dataDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub USYS_T01_パスワードRowChangeEventHandler(ByVal sender As Object, ByVal e As USYS_T01_パスワードRowChangeEvent)
    
    Public Delegate Sub IT_0100_WEBサービスアカウントRowChangeEventHandler(ByVal sender As Object, ByVal e As IT_0100_WEBサービスアカウントRowChangeEvent)
    
    Public Delegate Sub IT_0200_ブログサービスRowChangeEventHandler(ByVal sender As Object, ByVal e As IT_0200_ブログサービスRowChangeEvent)
    
    Public Delegate Sub IT_0500_オプションRowChangeEventHandler(ByVal sender As Object, ByVal e As IT_0500_オプションRowChangeEvent)
    
    Public Delegate Sub IT_0600_投稿先RowChangeEventHandler(ByVal sender As Object, ByVal e As IT_0600_投稿先RowChangeEvent)
    
    Public Delegate Sub IT_0700_記事テンプレートRowChangeEventHandler(ByVal sender As Object, ByVal e As IT_0700_記事テンプレートRowChangeEvent)
    
    Public Delegate Sub IT_0800_自動作成タイトル文字RowChangeEventHandler(ByVal sender As Object, ByVal e As IT_0800_自動作成タイトル文字RowChangeEvent)
    
    Public Delegate Sub IT_0900_自動挿入文章RowChangeEventHandler(ByVal sender As Object, ByVal e As IT_0900_自動挿入文章RowChangeEvent)
    
    Public Delegate Sub IT_1000_投稿ログRowChangeEventHandler(ByVal sender As Object, ByVal e As IT_1000_投稿ログRowChangeEvent)
    
    Public Delegate Sub IT_2000_サイトRowChangeEventHandler(ByVal sender As Object, ByVal e As IT_2000_サイトRowChangeEvent)
    
    Public Delegate Sub ST_1000_シナリオRowChangeEventHandler(ByVal sender As Object, ByVal e As ST_1000_シナリオRowChangeEvent)
    
    Public Delegate Sub ST_1100_記事RowChangeEventHandler(ByVal sender As Object, ByVal e As ST_1100_記事RowChangeEvent)
    
    Public Delegate Sub IQ_1000_投稿結果RowChangeEventHandler(ByVal sender As Object, ByVal e As IQ_1000_投稿結果RowChangeEvent)
    
    Public Delegate Sub IT_3000_アペックスカテゴリRowChangeEventHandler(ByVal sender As Object, ByVal e As IT_3000_アペックスカテゴリRowChangeEvent)
    
    Public Delegate Sub IT_3200_DMMカテゴリRowChangeEventHandler(ByVal sender As Object, ByVal e As IT_3200_DMMカテゴリRowChangeEvent)
    
    Public Delegate Sub IT_4000_アペックス作品RowChangeEventHandler(ByVal sender As Object, ByVal e As IT_4000_アペックス作品RowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class USYS_T01_パスワードRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As USYS_T01_パスワードRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As USYS_T01_パスワードRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As USYS_T01_パスワードRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0800_自動作成タイトル文字RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_0800_自動作成タイトル文字Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_0800_自動作成タイトル文字Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_0800_自動作成タイトル文字Row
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_0900_自動挿入文章RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_0900_自動挿入文章Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_0900_自動挿入文章Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_0900_自動挿入文章Row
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_1000_投稿ログRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_1000_投稿ログRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_1000_投稿ログRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_1000_投稿ログRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_2000_サイトRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_2000_サイトRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_2000_サイトRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_2000_サイトRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ST_1000_シナリオRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ST_1000_シナリオRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ST_1000_シナリオRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ST_1000_シナリオRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ST_1100_記事RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ST_1100_記事Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ST_1100_記事Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ST_1100_記事Row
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IQ_1000_投稿結果RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IQ_1000_投稿結果Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IQ_1000_投稿結果Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IQ_1000_投稿結果Row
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_3000_アペックスカテゴリRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_3000_アペックスカテゴリRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_3000_アペックスカテゴリRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_3000_アペックスカテゴリRow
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_4000_アペックス作品RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_4000_アペックス作品Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_4000_アペックス作品Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_4000_アペックス作品Row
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IT_3200_DMMカテゴリRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IT_3200_DMMカテゴリRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IT_3200_DMMカテゴリRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IT_3200_DMMカテゴリRow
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
