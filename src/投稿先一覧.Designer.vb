<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 投稿先一覧
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(投稿先一覧))
        Me.deeps_dataDataSet = New deeps.deeps_dataDataSet
        Me.IT_0600_投稿先BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IT_0600_投稿先TableAdapter = New deeps.deeps_dataDataSetTableAdapters.IT_0600_投稿先TableAdapter
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
        Me.IT_0600_投稿先BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.IT_0600_投稿先BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IT_0600_投稿先DataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.シナリオランダム = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.シナリオID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.シナリオタイトル = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.シナリオNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.シナリオ連続 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.cmd_site = New System.Windows.Forms.Button
        Me.cmd_delall = New System.Windows.Forms.Button
        Me.cmd_import = New System.Windows.Forms.Button
        Me.cmd_export = New System.Windows.Forms.Button
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_0600_投稿先BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_0600_投稿先BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IT_0600_投稿先BindingNavigator.SuspendLayout()
        CType(Me.IT_0600_投稿先DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'deeps_dataDataSet
        '
        Me.deeps_dataDataSet.DataSetName = "deeps_dataDataSet"
        Me.deeps_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IT_0600_投稿先BindingSource
        '
        Me.IT_0600_投稿先BindingSource.DataMember = "IT_0600_投稿先"
        Me.IT_0600_投稿先BindingSource.DataSource = Me.deeps_dataDataSet
        '
        'IT_0600_投稿先TableAdapter
        '
        Me.IT_0600_投稿先TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IT_0100_WEBサービスアカウントTableAdapter = Nothing
        Me.TableAdapterManager.IT_0200_ブログサービスTableAdapter = Nothing
        Me.TableAdapterManager.IT_0500_オプションTableAdapter = Nothing
        Me.TableAdapterManager.IT_0600_投稿先TableAdapter = Me.IT_0600_投稿先TableAdapter
        Me.TableAdapterManager.IT_0700_記事テンプレートTableAdapter = Nothing
        Me.TableAdapterManager.IT_0800_自動作成タイトル文字TableAdapter = Nothing
        Me.TableAdapterManager.IT_0900_自動挿入文章TableAdapter = Nothing
        Me.TableAdapterManager.IT_1000_投稿ログTableAdapter = Nothing
        Me.TableAdapterManager.IT_2000_サイトTableAdapter = Nothing
        Me.TableAdapterManager.IT_3000_アペックスカテゴリTableAdapter = Nothing
        Me.TableAdapterManager.IT_3200_DMMカテゴリTableAdapter = Nothing
        Me.TableAdapterManager.IT_4000_アペックス作品TableAdapter = Nothing
        Me.TableAdapterManager.ST_1000_シナリオTableAdapter = Nothing
        Me.TableAdapterManager.ST_1100_記事TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = deeps.deeps_dataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.USYS_T01_パスワードTableAdapter = Nothing
        '
        'IT_0600_投稿先BindingNavigator
        '
        Me.IT_0600_投稿先BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.IT_0600_投稿先BindingNavigator.BindingSource = Me.IT_0600_投稿先BindingSource
        Me.IT_0600_投稿先BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.IT_0600_投稿先BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.IT_0600_投稿先BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.IT_0600_投稿先BindingNavigatorSaveItem})
        Me.IT_0600_投稿先BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.IT_0600_投稿先BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.IT_0600_投稿先BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.IT_0600_投稿先BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.IT_0600_投稿先BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.IT_0600_投稿先BindingNavigator.Name = "IT_0600_投稿先BindingNavigator"
        Me.IT_0600_投稿先BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.IT_0600_投稿先BindingNavigator.Size = New System.Drawing.Size(1012, 25)
        Me.IT_0600_投稿先BindingNavigator.TabIndex = 0
        Me.IT_0600_投稿先BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 19)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'IT_0600_投稿先BindingNavigatorSaveItem
        '
        Me.IT_0600_投稿先BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IT_0600_投稿先BindingNavigatorSaveItem.Image = CType(resources.GetObject("IT_0600_投稿先BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.IT_0600_投稿先BindingNavigatorSaveItem.Name = "IT_0600_投稿先BindingNavigatorSaveItem"
        Me.IT_0600_投稿先BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.IT_0600_投稿先BindingNavigatorSaveItem.Text = "データの保存"
        '
        'IT_0600_投稿先DataGridView
        '
        Me.IT_0600_投稿先DataGridView.AutoGenerateColumns = False
        Me.IT_0600_投稿先DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IT_0600_投稿先DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn17, Me.シナリオランダム, Me.シナリオID, Me.シナリオタイトル, Me.シナリオNo, Me.シナリオ連続})
        Me.IT_0600_投稿先DataGridView.DataSource = Me.IT_0600_投稿先BindingSource
        Me.IT_0600_投稿先DataGridView.Location = New System.Drawing.Point(12, 37)
        Me.IT_0600_投稿先DataGridView.Name = "IT_0600_投稿先DataGridView"
        Me.IT_0600_投稿先DataGridView.RowHeadersWidth = 20
        Me.IT_0600_投稿先DataGridView.RowTemplate.Height = 21
        Me.IT_0600_投稿先DataGridView.Size = New System.Drawing.Size(988, 606)
        Me.IT_0600_投稿先DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "区分"
        Me.DataGridViewTextBoxColumn2.HeaderText = "区分"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "名称"
        Me.DataGridViewTextBoxColumn3.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 140
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ブログサービス"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ブログサービス"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "エンドポイント"
        Me.DataGridViewTextBoxColumn5.HeaderText = "エンドポイント"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ブログID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ブログID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 30
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ログインID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ログインID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "パスワード"
        Me.DataGridViewTextBoxColumn8.HeaderText = "パスワード"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "URL"
        Me.DataGridViewTextBoxColumn9.HeaderText = "URL"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "記事テンプレートID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "記事テンプレートID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 30
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "投稿間隔"
        Me.DataGridViewTextBoxColumn11.HeaderText = "投稿間隔"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 20
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "開始時間"
        Me.DataGridViewTextBoxColumn12.HeaderText = "開始時間"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 20
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "キーワード"
        Me.DataGridViewTextBoxColumn13.HeaderText = "キーワード"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "予定日時"
        Me.DataGridViewTextBoxColumn14.HeaderText = "予定日時"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "リンク区分"
        Me.DataGridViewTextBoxColumn15.HeaderText = "リンク区分"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "リンク件数"
        Me.DataGridViewTextBoxColumn16.HeaderText = "リンク件数"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 20
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "自動投稿"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "自動投稿"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 30
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "邦洋区分"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "英語モード"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 30
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "エラー回数"
        Me.DataGridViewTextBoxColumn17.HeaderText = "エラー回数"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 30
        '
        'シナリオランダム
        '
        Me.シナリオランダム.DataPropertyName = "シナリオランダム"
        Me.シナリオランダム.HeaderText = "シナリオランダム"
        Me.シナリオランダム.Name = "シナリオランダム"
        Me.シナリオランダム.Width = 20
        '
        'シナリオID
        '
        Me.シナリオID.DataPropertyName = "シナリオID"
        Me.シナリオID.HeaderText = "シナリオID"
        Me.シナリオID.Name = "シナリオID"
        Me.シナリオID.Width = 20
        '
        'シナリオタイトル
        '
        Me.シナリオタイトル.DataPropertyName = "シナリオタイトル"
        Me.シナリオタイトル.HeaderText = "シナリオタイトル"
        Me.シナリオタイトル.Name = "シナリオタイトル"
        Me.シナリオタイトル.Width = 20
        '
        'シナリオNo
        '
        Me.シナリオNo.DataPropertyName = "シナリオNo"
        Me.シナリオNo.HeaderText = "シナリオNo"
        Me.シナリオNo.Name = "シナリオNo"
        Me.シナリオNo.Width = 20
        '
        'シナリオ連続
        '
        Me.シナリオ連続.DataPropertyName = "シナリオ連続"
        Me.シナリオ連続.HeaderText = "シナリオ連続"
        Me.シナリオ連続.Name = "シナリオ連続"
        Me.シナリオ連続.Width = 20
        '
        'cmd_site
        '
        Me.cmd_site.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmd_site.Location = New System.Drawing.Point(12, 658)
        Me.cmd_site.Name = "cmd_site"
        Me.cmd_site.Size = New System.Drawing.Size(75, 23)
        Me.cmd_site.TabIndex = 15
        Me.cmd_site.Text = "サイト確認"
        Me.cmd_site.UseVisualStyleBackColor = True
        '
        'cmd_delall
        '
        Me.cmd_delall.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_delall.Location = New System.Drawing.Point(844, 658)
        Me.cmd_delall.Name = "cmd_delall"
        Me.cmd_delall.Size = New System.Drawing.Size(75, 23)
        Me.cmd_delall.TabIndex = 17
        Me.cmd_delall.Text = "全て削除"
        Me.cmd_delall.UseVisualStyleBackColor = True
        '
        'cmd_import
        '
        Me.cmd_import.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_import.Location = New System.Drawing.Point(925, 658)
        Me.cmd_import.Name = "cmd_import"
        Me.cmd_import.Size = New System.Drawing.Size(75, 23)
        Me.cmd_import.TabIndex = 16
        Me.cmd_import.Text = "インポート"
        Me.cmd_import.UseVisualStyleBackColor = True
        '
        'cmd_export
        '
        Me.cmd_export.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmd_export.Location = New System.Drawing.Point(763, 658)
        Me.cmd_export.Name = "cmd_export"
        Me.cmd_export.Size = New System.Drawing.Size(75, 23)
        Me.cmd_export.TabIndex = 19
        Me.cmd_export.Text = "エクスポート"
        Me.cmd_export.UseVisualStyleBackColor = True
        '
        '投稿先一覧
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 693)
        Me.Controls.Add(Me.cmd_export)
        Me.Controls.Add(Me.cmd_delall)
        Me.Controls.Add(Me.cmd_import)
        Me.Controls.Add(Me.cmd_site)
        Me.Controls.Add(Me.IT_0600_投稿先DataGridView)
        Me.Controls.Add(Me.IT_0600_投稿先BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "投稿先一覧"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "投稿先一覧"
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_0600_投稿先BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_0600_投稿先BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IT_0600_投稿先BindingNavigator.ResumeLayout(False)
        Me.IT_0600_投稿先BindingNavigator.PerformLayout()
        CType(Me.IT_0600_投稿先DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deeps_dataDataSet As deeps.deeps_dataDataSet
    Friend WithEvents IT_0600_投稿先BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IT_0600_投稿先TableAdapter As deeps.deeps_dataDataSetTableAdapters.IT_0600_投稿先TableAdapter
    Friend WithEvents TableAdapterManager As deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IT_0600_投稿先BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IT_0600_投稿先BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IT_0600_投稿先DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cmd_site As System.Windows.Forms.Button
    Friend WithEvents cmd_delall As System.Windows.Forms.Button
    Friend WithEvents cmd_import As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents シナリオランダム As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents シナリオID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents シナリオタイトル As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents シナリオNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents シナリオ連続 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmd_export As System.Windows.Forms.Button
End Class
