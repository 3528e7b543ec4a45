<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 自動作成タイトル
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(自動作成タイトル))
        Me.IT_0800_自動作成タイトル文字BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.IT_0800_自動作成タイトル文字BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.deeps_dataDataSet = New deeps_dataDataSet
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
        Me.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IT_0800_自動作成タイトル文字DataGridView = New System.Windows.Forms.DataGridView
        Me.IT_0800_自動作成タイトル文字TableAdapter = New deeps.deeps_dataDataSetTableAdapters.IT_0800_自動作成タイトル文字TableAdapter
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
        Me.focus1 = New System.Windows.Forms.TextBox
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.IT_0800_自動作成タイトル文字BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IT_0800_自動作成タイトル文字BindingNavigator.SuspendLayout()
        CType(Me.IT_0800_自動作成タイトル文字BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_0800_自動作成タイトル文字DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IT_0800_自動作成タイトル文字BindingNavigator
        '
        Me.IT_0800_自動作成タイトル文字BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.IT_0800_自動作成タイトル文字BindingNavigator.BindingSource = Me.IT_0800_自動作成タイトル文字BindingSource
        Me.IT_0800_自動作成タイトル文字BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.IT_0800_自動作成タイトル文字BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.IT_0800_自動作成タイトル文字BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem})
        Me.IT_0800_自動作成タイトル文字BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.IT_0800_自動作成タイトル文字BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.IT_0800_自動作成タイトル文字BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.IT_0800_自動作成タイトル文字BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.IT_0800_自動作成タイトル文字BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.IT_0800_自動作成タイトル文字BindingNavigator.Name = "IT_0800_自動作成タイトル文字BindingNavigator"
        Me.IT_0800_自動作成タイトル文字BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.IT_0800_自動作成タイトル文字BindingNavigator.Size = New System.Drawing.Size(393, 25)
        Me.IT_0800_自動作成タイトル文字BindingNavigator.TabIndex = 0
        Me.IT_0800_自動作成タイトル文字BindingNavigator.Text = "BindingNavigator1"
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
        'IT_0800_自動作成タイトル文字BindingSource
        '
        Me.IT_0800_自動作成タイトル文字BindingSource.DataMember = "IT_0800_自動作成タイトル文字"
        Me.IT_0800_自動作成タイトル文字BindingSource.DataSource = Me.deeps_dataDataSet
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
        'IT_0800_自動作成タイトル文字BindingNavigatorSaveItem
        '
        Me.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.Image = CType(resources.GetObject("IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.Name = "IT_0800_自動作成タイトル文字BindingNavigatorSaveItem"
        Me.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.Text = "データの保存"
        '
        'IT_0800_自動作成タイトル文字DataGridView
        '
        Me.IT_0800_自動作成タイトル文字DataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IT_0800_自動作成タイトル文字DataGridView.AutoGenerateColumns = False
        Me.IT_0800_自動作成タイトル文字DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IT_0800_自動作成タイトル文字DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.IT_0800_自動作成タイトル文字DataGridView.DataSource = Me.IT_0800_自動作成タイトル文字BindingSource
        Me.IT_0800_自動作成タイトル文字DataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.IT_0800_自動作成タイトル文字DataGridView.Location = New System.Drawing.Point(12, 39)
        Me.IT_0800_自動作成タイトル文字DataGridView.Name = "IT_0800_自動作成タイトル文字DataGridView"
        Me.IT_0800_自動作成タイトル文字DataGridView.RowTemplate.Height = 21
        Me.IT_0800_自動作成タイトル文字DataGridView.Size = New System.Drawing.Size(366, 350)
        Me.IT_0800_自動作成タイトル文字DataGridView.TabIndex = 1
        '
        'IT_0800_自動作成タイトル文字TableAdapter
        '
        Me.IT_0800_自動作成タイトル文字TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IT_0100_WEBサービスアカウントTableAdapter = Nothing
        Me.TableAdapterManager.IT_0200_ブログサービスTableAdapter = Nothing
        Me.TableAdapterManager.IT_0500_オプションTableAdapter = Nothing
        Me.TableAdapterManager.IT_0600_投稿先TableAdapter = Nothing
        Me.TableAdapterManager.IT_0700_記事テンプレートTableAdapter = Nothing
        Me.TableAdapterManager.IT_0800_自動作成タイトル文字TableAdapter = Me.IT_0800_自動作成タイトル文字TableAdapter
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
        'focus1
        '
        Me.focus1.Location = New System.Drawing.Point(285, 16)
        Me.focus1.Name = "focus1"
        Me.focus1.Size = New System.Drawing.Size(0, 19)
        Me.focus1.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "追加文字"
        Me.DataGridViewTextBoxColumn2.HeaderText = "追加文字"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        '自動作成タイトル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 401)
        Me.Controls.Add(Me.focus1)
        Me.Controls.Add(Me.IT_0800_自動作成タイトル文字DataGridView)
        Me.Controls.Add(Me.IT_0800_自動作成タイトル文字BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "自動作成タイトル"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自動作成タイトル"
        CType(Me.IT_0800_自動作成タイトル文字BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IT_0800_自動作成タイトル文字BindingNavigator.ResumeLayout(False)
        Me.IT_0800_自動作成タイトル文字BindingNavigator.PerformLayout()
        CType(Me.IT_0800_自動作成タイトル文字BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_0800_自動作成タイトル文字DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deeps_dataDataSet As deeps.deeps_dataDataSet
    Friend WithEvents IT_0800_自動作成タイトル文字BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IT_0800_自動作成タイトル文字TableAdapter As deeps.deeps_dataDataSetTableAdapters.IT_0800_自動作成タイトル文字TableAdapter
    Friend WithEvents TableAdapterManager As deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IT_0800_自動作成タイトル文字BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents IT_0800_自動作成タイトル文字BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IT_0800_自動作成タイトル文字DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents focus1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
