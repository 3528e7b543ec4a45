<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 記事テンプレート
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
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(記事テンプレート))
        Me.IT_0700_記事テンプレートBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.IT_0700_記事テンプレートBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.deeps_dataDataSet = New deeps.deeps_dataDataSet()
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
        Me.IT_0700_記事テンプレートBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.txt_kiji = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dmm_num = New System.Windows.Forms.NumericUpDown()
        Me.cmd_dmm = New System.Windows.Forms.Button()
        Me.cmd_link = New System.Windows.Forms.Button()
        Me.cmd_free = New System.Windows.Forms.Button()
        Me.IT_0700_記事テンプレートTableAdapter = New deeps.deeps_dataDataSetTableAdapters.IT_0700_記事テンプレートTableAdapter()
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.IT_0700_記事テンプレートBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IT_0700_記事テンプレートBindingNavigator.SuspendLayout()
        CType(Me.IT_0700_記事テンプレートBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.dmm_num, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label8.Location = New System.Drawing.Point(9, 38)
        Label8.MaximumSize = New System.Drawing.Size(92, 18)
        Label8.MinimumSize = New System.Drawing.Size(60, 18)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(60, 18)
        Label8.TabIndex = 47
        Label8.Text = "ID・名称"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IT_0700_記事テンプレートBindingNavigator
        '
        Me.IT_0700_記事テンプレートBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.IT_0700_記事テンプレートBindingNavigator.BindingSource = Me.IT_0700_記事テンプレートBindingSource
        Me.IT_0700_記事テンプレートBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.IT_0700_記事テンプレートBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.IT_0700_記事テンプレートBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.IT_0700_記事テンプレートBindingNavigatorSaveItem})
        Me.IT_0700_記事テンプレートBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.IT_0700_記事テンプレートBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.IT_0700_記事テンプレートBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.IT_0700_記事テンプレートBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.IT_0700_記事テンプレートBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.IT_0700_記事テンプレートBindingNavigator.Name = "IT_0700_記事テンプレートBindingNavigator"
        Me.IT_0700_記事テンプレートBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.IT_0700_記事テンプレートBindingNavigator.Size = New System.Drawing.Size(485, 25)
        Me.IT_0700_記事テンプレートBindingNavigator.TabIndex = 0
        Me.IT_0700_記事テンプレートBindingNavigator.Text = "BindingNavigator1"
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
        'IT_0700_記事テンプレートBindingSource
        '
        Me.IT_0700_記事テンプレートBindingSource.DataMember = "IT_0700_記事テンプレート"
        Me.IT_0700_記事テンプレートBindingSource.DataSource = Me.deeps_dataDataSet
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
        'IT_0700_記事テンプレートBindingNavigatorSaveItem
        '
        Me.IT_0700_記事テンプレートBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IT_0700_記事テンプレートBindingNavigatorSaveItem.Image = CType(resources.GetObject("IT_0700_記事テンプレートBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.IT_0700_記事テンプレートBindingNavigatorSaveItem.Name = "IT_0700_記事テンプレートBindingNavigatorSaveItem"
        Me.IT_0700_記事テンプレートBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.IT_0700_記事テンプレートBindingNavigatorSaveItem.Text = "データの保存"
        '
        'txt_name
        '
        Me.txt_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0700_記事テンプレートBindingSource, "名称", True))
        Me.txt_name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_name.Location = New System.Drawing.Point(127, 37)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(151, 19)
        Me.txt_name.TabIndex = 2
        '
        'txt_kiji
        '
        Me.txt_kiji.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0700_記事テンプレートBindingSource, "記事設定", True))
        Me.txt_kiji.Location = New System.Drawing.Point(9, 62)
        Me.txt_kiji.Multiline = True
        Me.txt_kiji.Name = "txt_kiji"
        Me.txt_kiji.Size = New System.Drawing.Size(269, 281)
        Me.txt_kiji.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.dmm_num)
        Me.Panel3.Controls.Add(Me.cmd_dmm)
        Me.Panel3.Controls.Add(Me.cmd_link)
        Me.Panel3.Controls.Add(Me.cmd_free)
        Me.Panel3.Location = New System.Drawing.Point(290, 37)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(179, 306)
        Me.Panel3.TabIndex = 60
        '
        'dmm_num
        '
        Me.dmm_num.Location = New System.Drawing.Point(117, 54)
        Me.dmm_num.Name = "dmm_num"
        Me.dmm_num.Size = New System.Drawing.Size(44, 19)
        Me.dmm_num.TabIndex = 54
        Me.dmm_num.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmd_dmm
        '
        Me.cmd_dmm.BackColor = System.Drawing.Color.Beige
        Me.cmd_dmm.Location = New System.Drawing.Point(14, 51)
        Me.cmd_dmm.Name = "cmd_dmm"
        Me.cmd_dmm.Size = New System.Drawing.Size(97, 23)
        Me.cmd_dmm.TabIndex = 53
        Me.cmd_dmm.Text = "DMM"
        Me.cmd_dmm.UseVisualStyleBackColor = False
        '
        'cmd_link
        '
        Me.cmd_link.BackColor = System.Drawing.Color.Beige
        Me.cmd_link.Location = New System.Drawing.Point(14, 89)
        Me.cmd_link.Name = "cmd_link"
        Me.cmd_link.Size = New System.Drawing.Size(97, 23)
        Me.cmd_link.TabIndex = 29
        Me.cmd_link.Text = "リンク"
        Me.cmd_link.UseVisualStyleBackColor = False
        '
        'cmd_free
        '
        Me.cmd_free.BackColor = System.Drawing.Color.Beige
        Me.cmd_free.Location = New System.Drawing.Point(14, 10)
        Me.cmd_free.Name = "cmd_free"
        Me.cmd_free.Size = New System.Drawing.Size(97, 23)
        Me.cmd_free.TabIndex = 20
        Me.cmd_free.Text = "自動挿入文章"
        Me.cmd_free.UseVisualStyleBackColor = False
        '
        'IT_0700_記事テンプレートTableAdapter
        '
        Me.IT_0700_記事テンプレートTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IT_0100_WEBサービスアカウントTableAdapter = Nothing
        Me.TableAdapterManager.IT_0200_ブログサービスTableAdapter = Nothing
        Me.TableAdapterManager.IT_0500_オプションTableAdapter = Nothing
        Me.TableAdapterManager.IT_0600_投稿先TableAdapter = Nothing
        Me.TableAdapterManager.IT_0700_記事テンプレートTableAdapter = Me.IT_0700_記事テンプレートTableAdapter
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
        'IDTextBox
        '
        Me.IDTextBox.BackColor = System.Drawing.Color.Cyan
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0700_記事テンプレートBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(75, 37)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(46, 19)
        Me.IDTextBox.TabIndex = 61
        Me.IDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '記事テンプレート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 357)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.txt_kiji)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.IT_0700_記事テンプレートBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "記事テンプレート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "記事テンプレート"
        CType(Me.IT_0700_記事テンプレートBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IT_0700_記事テンプレートBindingNavigator.ResumeLayout(False)
        Me.IT_0700_記事テンプレートBindingNavigator.PerformLayout()
        CType(Me.IT_0700_記事テンプレートBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.dmm_num, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deeps_dataDataSet As deeps.deeps_dataDataSet
    Friend WithEvents IT_0700_記事テンプレートBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IT_0700_記事テンプレートTableAdapter As deeps.deeps_dataDataSetTableAdapters.IT_0700_記事テンプレートTableAdapter
    Friend WithEvents TableAdapterManager As deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IT_0700_記事テンプレートBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents IT_0700_記事テンプレートBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents txt_name As System.Windows.Forms.TextBox
    Friend WithEvents txt_kiji As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmd_free As System.Windows.Forms.Button
    Friend WithEvents cmd_link As System.Windows.Forms.Button
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dmm_num As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmd_dmm As System.Windows.Forms.Button
End Class
