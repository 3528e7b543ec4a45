<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 自動挿入文章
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(自動挿入文章))
        Me.deeps_dataDataSet = New deeps.deeps_dataDataSet()
        Me.IT_0900_自動挿入文章BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IT_0900_自動挿入文章TableAdapter = New deeps.deeps_dataDataSetTableAdapters.IT_0900_自動挿入文章TableAdapter()
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager()
        Me.IT_0900_自動挿入文章BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.IT_0900_自動挿入文章BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IT_0900_自動挿入文章DataGridView = New System.Windows.Forms.DataGridView()
        Me.focus1 = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_0900_自動挿入文章BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_0900_自動挿入文章BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IT_0900_自動挿入文章BindingNavigator.SuspendLayout()
        CType(Me.IT_0900_自動挿入文章DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'deeps_dataDataSet
        '
        Me.deeps_dataDataSet.DataSetName = "deeps_dataDataSet"
        Me.deeps_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IT_0900_自動挿入文章BindingSource
        '
        Me.IT_0900_自動挿入文章BindingSource.DataMember = "IT_0900_自動挿入文章"
        Me.IT_0900_自動挿入文章BindingSource.DataSource = Me.deeps_dataDataSet
        '
        'IT_0900_自動挿入文章TableAdapter
        '
        Me.IT_0900_自動挿入文章TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.IT_0900_自動挿入文章TableAdapter = Me.IT_0900_自動挿入文章TableAdapter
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
        'IT_0900_自動挿入文章BindingNavigator
        '
        Me.IT_0900_自動挿入文章BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.IT_0900_自動挿入文章BindingNavigator.BindingSource = Me.IT_0900_自動挿入文章BindingSource
        Me.IT_0900_自動挿入文章BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.IT_0900_自動挿入文章BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.IT_0900_自動挿入文章BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.IT_0900_自動挿入文章BindingNavigatorSaveItem})
        Me.IT_0900_自動挿入文章BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.IT_0900_自動挿入文章BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.IT_0900_自動挿入文章BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.IT_0900_自動挿入文章BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.IT_0900_自動挿入文章BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.IT_0900_自動挿入文章BindingNavigator.Name = "IT_0900_自動挿入文章BindingNavigator"
        Me.IT_0900_自動挿入文章BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.IT_0900_自動挿入文章BindingNavigator.Size = New System.Drawing.Size(443, 25)
        Me.IT_0900_自動挿入文章BindingNavigator.TabIndex = 0
        Me.IT_0900_自動挿入文章BindingNavigator.Text = "BindingNavigator1"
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
        'IT_0900_自動挿入文章BindingNavigatorSaveItem
        '
        Me.IT_0900_自動挿入文章BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IT_0900_自動挿入文章BindingNavigatorSaveItem.Image = CType(resources.GetObject("IT_0900_自動挿入文章BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.IT_0900_自動挿入文章BindingNavigatorSaveItem.Name = "IT_0900_自動挿入文章BindingNavigatorSaveItem"
        Me.IT_0900_自動挿入文章BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.IT_0900_自動挿入文章BindingNavigatorSaveItem.Text = "データの保存"
        '
        'IT_0900_自動挿入文章DataGridView
        '
        Me.IT_0900_自動挿入文章DataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IT_0900_自動挿入文章DataGridView.AutoGenerateColumns = False
        Me.IT_0900_自動挿入文章DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IT_0900_自動挿入文章DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.IT_0900_自動挿入文章DataGridView.DataSource = Me.IT_0900_自動挿入文章BindingSource
        Me.IT_0900_自動挿入文章DataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.IT_0900_自動挿入文章DataGridView.Location = New System.Drawing.Point(12, 39)
        Me.IT_0900_自動挿入文章DataGridView.Name = "IT_0900_自動挿入文章DataGridView"
        Me.IT_0900_自動挿入文章DataGridView.RowTemplate.Height = 21
        Me.IT_0900_自動挿入文章DataGridView.Size = New System.Drawing.Size(417, 350)
        Me.IT_0900_自動挿入文章DataGridView.TabIndex = 1
        '
        'focus1
        '
        Me.focus1.Location = New System.Drawing.Point(290, 16)
        Me.focus1.Name = "focus1"
        Me.focus1.Size = New System.Drawing.Size(0, 19)
        Me.focus1.TabIndex = 4
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "挿入文"
        Me.DataGridViewTextBoxColumn2.HeaderText = "挿入文"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 350
        '
        '自動挿入文章
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 401)
        Me.Controls.Add(Me.focus1)
        Me.Controls.Add(Me.IT_0900_自動挿入文章DataGridView)
        Me.Controls.Add(Me.IT_0900_自動挿入文章BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "自動挿入文章"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自動挿入文章"
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_0900_自動挿入文章BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_0900_自動挿入文章BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IT_0900_自動挿入文章BindingNavigator.ResumeLayout(False)
        Me.IT_0900_自動挿入文章BindingNavigator.PerformLayout()
        CType(Me.IT_0900_自動挿入文章DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deeps_dataDataSet As deeps.deeps_dataDataSet
    Friend WithEvents IT_0900_自動挿入文章BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IT_0900_自動挿入文章TableAdapter As deeps.deeps_dataDataSetTableAdapters.IT_0900_自動挿入文章TableAdapter
    Friend WithEvents TableAdapterManager As deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IT_0900_自動挿入文章BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents IT_0900_自動挿入文章BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IT_0900_自動挿入文章DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents focus1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
