<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 投稿結果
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(投稿結果))
        Me.IQ_1000_投稿結果BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.IQ_1000_投稿結果BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.deeps_dataDataSet = New deeps.deeps_dataDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.IQ_1000_投稿結果DataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmd_del = New System.Windows.Forms.Button
        Me.IQ_1000_投稿結果TableAdapter = New deeps.deeps_dataDataSetTableAdapters.IQ_1000_投稿結果TableAdapter
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
        CType(Me.IQ_1000_投稿結果BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IQ_1000_投稿結果BindingNavigator.SuspendLayout()
        CType(Me.IQ_1000_投稿結果BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IQ_1000_投稿結果DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IQ_1000_投稿結果BindingNavigator
        '
        Me.IQ_1000_投稿結果BindingNavigator.AddNewItem = Nothing
        Me.IQ_1000_投稿結果BindingNavigator.BindingSource = Me.IQ_1000_投稿結果BindingSource
        Me.IQ_1000_投稿結果BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.IQ_1000_投稿結果BindingNavigator.DeleteItem = Nothing
        Me.IQ_1000_投稿結果BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.IQ_1000_投稿結果BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.IQ_1000_投稿結果BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.IQ_1000_投稿結果BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.IQ_1000_投稿結果BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.IQ_1000_投稿結果BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.IQ_1000_投稿結果BindingNavigator.Name = "IQ_1000_投稿結果BindingNavigator"
        Me.IQ_1000_投稿結果BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.IQ_1000_投稿結果BindingNavigator.Size = New System.Drawing.Size(592, 25)
        Me.IQ_1000_投稿結果BindingNavigator.TabIndex = 0
        Me.IQ_1000_投稿結果BindingNavigator.Text = "BindingNavigator1"
        '
        'IQ_1000_投稿結果BindingSource
        '
        Me.IQ_1000_投稿結果BindingSource.DataMember = "IQ_1000_投稿結果"
        Me.IQ_1000_投稿結果BindingSource.DataSource = Me.deeps_dataDataSet
        '
        'deeps_dataDataSet
        '
        Me.deeps_dataDataSet.DataSetName = "deeps_dataDataSet"
        Me.deeps_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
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
        'IQ_1000_投稿結果DataGridView
        '
        Me.IQ_1000_投稿結果DataGridView.AllowUserToAddRows = False
        Me.IQ_1000_投稿結果DataGridView.AllowUserToDeleteRows = False
        Me.IQ_1000_投稿結果DataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IQ_1000_投稿結果DataGridView.AutoGenerateColumns = False
        Me.IQ_1000_投稿結果DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IQ_1000_投稿結果DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.IQ_1000_投稿結果DataGridView.DataSource = Me.IQ_1000_投稿結果BindingSource
        Me.IQ_1000_投稿結果DataGridView.Location = New System.Drawing.Point(12, 40)
        Me.IQ_1000_投稿結果DataGridView.Name = "IQ_1000_投稿結果DataGridView"
        Me.IQ_1000_投稿結果DataGridView.ReadOnly = True
        Me.IQ_1000_投稿結果DataGridView.RowTemplate.Height = 21
        Me.IQ_1000_投稿結果DataGridView.Size = New System.Drawing.Size(564, 378)
        Me.IQ_1000_投稿結果DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "名称"
        Me.DataGridViewTextBoxColumn5.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 300
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "投稿日時"
        Me.DataGridViewTextBoxColumn3.HeaderText = "投稿日時"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "投稿状態"
        Me.DataGridViewTextBoxColumn4.HeaderText = "投稿状態"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'cmd_del
        '
        Me.cmd_del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_del.Location = New System.Drawing.Point(501, 429)
        Me.cmd_del.Name = "cmd_del"
        Me.cmd_del.Size = New System.Drawing.Size(75, 23)
        Me.cmd_del.TabIndex = 2
        Me.cmd_del.Text = "履歴の削除"
        Me.cmd_del.UseVisualStyleBackColor = True
        '
        'IQ_1000_投稿結果TableAdapter
        '
        Me.IQ_1000_投稿結果TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.IT_0100_WEBサービスアカウントTableAdapter = Nothing
        Me.TableAdapterManager.IT_0200_ブログサービスTableAdapter = Nothing
        Me.TableAdapterManager.IT_0500_オプションTableAdapter = Nothing
        Me.TableAdapterManager.IT_0600_投稿先TableAdapter = Nothing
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
        '投稿結果
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 461)
        Me.Controls.Add(Me.cmd_del)
        Me.Controls.Add(Me.IQ_1000_投稿結果DataGridView)
        Me.Controls.Add(Me.IQ_1000_投稿結果BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "投稿結果"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "投稿結果"
        CType(Me.IQ_1000_投稿結果BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IQ_1000_投稿結果BindingNavigator.ResumeLayout(False)
        Me.IQ_1000_投稿結果BindingNavigator.PerformLayout()
        CType(Me.IQ_1000_投稿結果BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IQ_1000_投稿結果DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deeps_dataDataSet As deeps.deeps_dataDataSet
    Friend WithEvents IQ_1000_投稿結果BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IQ_1000_投稿結果TableAdapter As deeps.deeps_dataDataSetTableAdapters.IQ_1000_投稿結果TableAdapter
    Friend WithEvents TableAdapterManager As deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IQ_1000_投稿結果BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IQ_1000_投稿結果DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmd_del As System.Windows.Forms.Button
End Class
