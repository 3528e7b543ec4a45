<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class リンクサイト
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(リンクサイト))
        Me.deeps_dataDataSet = New deeps.deeps_dataDataSet()
        Me.IT_2000_サイトBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IT_2000_サイトTableAdapter = New deeps.deeps_dataDataSetTableAdapters.IT_2000_サイトTableAdapter()
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager()
        Me.IT_2000_サイトBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.IT_2000_サイトBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IT_2000_サイトDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmd_import = New System.Windows.Forms.Button()
        Me.cmd_delall = New System.Windows.Forms.Button()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_2000_サイトBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_2000_サイトBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IT_2000_サイトBindingNavigator.SuspendLayout()
        CType(Me.IT_2000_サイトDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'deeps_dataDataSet
        '
        Me.deeps_dataDataSet.DataSetName = "deeps_dataDataSet"
        Me.deeps_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IT_2000_サイトBindingSource
        '
        Me.IT_2000_サイトBindingSource.DataMember = "IT_2000_サイト"
        Me.IT_2000_サイトBindingSource.DataSource = Me.deeps_dataDataSet
        '
        'IT_2000_サイトTableAdapter
        '
        Me.IT_2000_サイトTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IT_0100_WEBサービスアカウントTableAdapter = Nothing
        Me.TableAdapterManager.IT_0200_ブログサービスTableAdapter = Nothing
        Me.TableAdapterManager.IT_0500_オプションTableAdapter = Nothing
        Me.TableAdapterManager.IT_0600_投稿先TableAdapter = Nothing
        Me.TableAdapterManager.IT_0700_記事テンプレートTableAdapter = Nothing
        Me.TableAdapterManager.IT_0800_自動作成タイトル文字TableAdapter = Nothing
        Me.TableAdapterManager.IT_0900_自動挿入文章TableAdapter = Nothing
        Me.TableAdapterManager.IT_1000_投稿ログTableAdapter = Nothing
        Me.TableAdapterManager.IT_2000_サイトTableAdapter = Me.IT_2000_サイトTableAdapter
        Me.TableAdapterManager.IT_3000_アペックスカテゴリTableAdapter = Nothing
        Me.TableAdapterManager.IT_3200_DMMカテゴリTableAdapter = Nothing
        Me.TableAdapterManager.IT_4000_アペックス作品TableAdapter = Nothing
        Me.TableAdapterManager.ST_1000_シナリオTableAdapter = Nothing
        Me.TableAdapterManager.ST_1100_記事TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = deeps.deeps_dataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.USYS_T01_パスワードTableAdapter = Nothing
        '
        'IT_2000_サイトBindingNavigator
        '
        Me.IT_2000_サイトBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.IT_2000_サイトBindingNavigator.BindingSource = Me.IT_2000_サイトBindingSource
        Me.IT_2000_サイトBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.IT_2000_サイトBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.IT_2000_サイトBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.IT_2000_サイトBindingNavigatorSaveItem})
        Me.IT_2000_サイトBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.IT_2000_サイトBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.IT_2000_サイトBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.IT_2000_サイトBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.IT_2000_サイトBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.IT_2000_サイトBindingNavigator.Name = "IT_2000_サイトBindingNavigator"
        Me.IT_2000_サイトBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.IT_2000_サイトBindingNavigator.Size = New System.Drawing.Size(789, 25)
        Me.IT_2000_サイトBindingNavigator.TabIndex = 0
        Me.IT_2000_サイトBindingNavigator.Text = "BindingNavigator1"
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
        'IT_2000_サイトBindingNavigatorSaveItem
        '
        Me.IT_2000_サイトBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IT_2000_サイトBindingNavigatorSaveItem.Image = CType(resources.GetObject("IT_2000_サイトBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.IT_2000_サイトBindingNavigatorSaveItem.Name = "IT_2000_サイトBindingNavigatorSaveItem"
        Me.IT_2000_サイトBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.IT_2000_サイトBindingNavigatorSaveItem.Text = "データの保存"
        '
        'IT_2000_サイトDataGridView
        '
        Me.IT_2000_サイトDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IT_2000_サイトDataGridView.AutoGenerateColumns = False
        Me.IT_2000_サイトDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IT_2000_サイトDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.IT_2000_サイトDataGridView.DataSource = Me.IT_2000_サイトBindingSource
        Me.IT_2000_サイトDataGridView.Location = New System.Drawing.Point(12, 42)
        Me.IT_2000_サイトDataGridView.Name = "IT_2000_サイトDataGridView"
        Me.IT_2000_サイトDataGridView.RowTemplate.Height = 21
        Me.IT_2000_サイトDataGridView.Size = New System.Drawing.Size(765, 399)
        Me.IT_2000_サイトDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "区分"
        Me.DataGridViewTextBoxColumn2.HeaderText = "区分"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "URL"
        Me.DataGridViewTextBoxColumn3.HeaderText = "URL"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "タイトル"
        Me.DataGridViewTextBoxColumn4.HeaderText = "タイトル"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "キーワード"
        Me.DataGridViewTextBoxColumn5.HeaderText = "キーワード"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'cmd_import
        '
        Me.cmd_import.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_import.Location = New System.Drawing.Point(702, 450)
        Me.cmd_import.Name = "cmd_import"
        Me.cmd_import.Size = New System.Drawing.Size(75, 23)
        Me.cmd_import.TabIndex = 4
        Me.cmd_import.Text = "インポート"
        Me.cmd_import.UseVisualStyleBackColor = True
        '
        'cmd_delall
        '
        Me.cmd_delall.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_delall.Location = New System.Drawing.Point(621, 450)
        Me.cmd_delall.Name = "cmd_delall"
        Me.cmd_delall.Size = New System.Drawing.Size(75, 23)
        Me.cmd_delall.TabIndex = 5
        Me.cmd_delall.Text = "全て削除"
        Me.cmd_delall.UseVisualStyleBackColor = True
        '
        'リンクサイト
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(789, 482)
        Me.Controls.Add(Me.cmd_delall)
        Me.Controls.Add(Me.cmd_import)
        Me.Controls.Add(Me.IT_2000_サイトDataGridView)
        Me.Controls.Add(Me.IT_2000_サイトBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(797, 509)
        Me.Name = "リンクサイト"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "リンクサイト"
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_2000_サイトBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_2000_サイトBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IT_2000_サイトBindingNavigator.ResumeLayout(False)
        Me.IT_2000_サイトBindingNavigator.PerformLayout()
        CType(Me.IT_2000_サイトDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deeps_dataDataSet As deeps.deeps_dataDataSet
    Friend WithEvents IT_2000_サイトBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IT_2000_サイトTableAdapter As deeps.deeps_dataDataSetTableAdapters.IT_2000_サイトTableAdapter
    Friend WithEvents TableAdapterManager As deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IT_2000_サイトBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents IT_2000_サイトBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IT_2000_サイトDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cmd_import As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmd_delall As System.Windows.Forms.Button
End Class
