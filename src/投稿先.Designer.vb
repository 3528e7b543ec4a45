<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 投稿先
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
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(投稿先))
        Me.deeps_dataDataSet = New deeps.deeps_dataDataSet
        Me.IT_0600_投稿先BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IT_0600_投稿先TableAdapter = New deeps.deeps_dataDataSetTableAdapters.IT_0600_投稿先TableAdapter
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
        Me.IT_0200_ブログサービスTableAdapter = New deeps.deeps_dataDataSetTableAdapters.IT_0200_ブログサービスTableAdapter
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
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_desc = New System.Windows.Forms.TextBox
        Me.区分ComboBox = New System.Windows.Forms.ComboBox
        Me.名称TextBox = New System.Windows.Forms.TextBox
        Me.ブログサービスComboBox = New System.Windows.Forms.ComboBox
        Me.IT0200ブログサービスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.エンドポイントTextBox = New System.Windows.Forms.TextBox
        Me.URLTextBox = New System.Windows.Forms.TextBox
        Me.ブログIDTextBox = New System.Windows.Forms.TextBox
        Me.ログインIDTextBox = New System.Windows.Forms.TextBox
        Me.パスワードTextBox = New System.Windows.Forms.TextBox
        Me.cmd_test = New System.Windows.Forms.Button
        Me.cmd_preview = New System.Windows.Forms.Button
        Me.ID = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Label8 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_0600_投稿先BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IT_0600_投稿先BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IT_0600_投稿先BindingNavigator.SuspendLayout()
        CType(Me.IT0200ブログサービスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label8.Location = New System.Drawing.Point(6, 35)
        Label8.MaximumSize = New System.Drawing.Size(92, 18)
        Label8.MinimumSize = New System.Drawing.Size(92, 18)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(92, 18)
        Label8.TabIndex = 46
        Label8.Text = "区分"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label7.Location = New System.Drawing.Point(6, 245)
        Label7.MaximumSize = New System.Drawing.Size(92, 18)
        Label7.MinimumSize = New System.Drawing.Size(92, 18)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(92, 18)
        Label7.TabIndex = 45
        Label7.Text = "パスワード"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label6.Location = New System.Drawing.Point(6, 215)
        Label6.MaximumSize = New System.Drawing.Size(92, 18)
        Label6.MinimumSize = New System.Drawing.Size(92, 18)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(92, 18)
        Label6.TabIndex = 44
        Label6.Text = "ログインID"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label5.Location = New System.Drawing.Point(6, 185)
        Label5.MaximumSize = New System.Drawing.Size(92, 18)
        Label5.MinimumSize = New System.Drawing.Size(92, 18)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(92, 18)
        Label5.TabIndex = 43
        Label5.Text = "ブログID"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label4.Location = New System.Drawing.Point(6, 155)
        Label4.MaximumSize = New System.Drawing.Size(92, 18)
        Label4.MinimumSize = New System.Drawing.Size(92, 18)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(92, 18)
        Label4.TabIndex = 42
        Label4.Text = "URL"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label3.Location = New System.Drawing.Point(6, 125)
        Label3.MaximumSize = New System.Drawing.Size(92, 18)
        Label3.MinimumSize = New System.Drawing.Size(92, 18)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(92, 18)
        Label3.TabIndex = 41
        Label3.Text = "エンドポイント"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label2.Location = New System.Drawing.Point(6, 95)
        Label2.MaximumSize = New System.Drawing.Size(92, 18)
        Label2.MinimumSize = New System.Drawing.Size(92, 18)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(92, 18)
        Label2.TabIndex = 40
        Label2.Text = "ブログサービス"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label1.Location = New System.Drawing.Point(6, 65)
        Label1.MaximumSize = New System.Drawing.Size(92, 18)
        Label1.MinimumSize = New System.Drawing.Size(92, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(92, 18)
        Label1.TabIndex = 39
        Label1.Text = "名  称"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TableAdapterManager.IT_0200_ブログサービスTableAdapter = Me.IT_0200_ブログサービスTableAdapter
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
        'IT_0200_ブログサービスTableAdapter
        '
        Me.IT_0200_ブログサービスTableAdapter.ClearBeforeFill = True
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
        Me.IT_0600_投稿先BindingNavigator.Size = New System.Drawing.Size(685, 25)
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(381, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "設定方法"
        '
        'txt_desc
        '
        Me.txt_desc.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.txt_desc.Location = New System.Drawing.Point(380, 94)
        Me.txt_desc.Multiline = True
        Me.txt_desc.Name = "txt_desc"
        Me.txt_desc.ReadOnly = True
        Me.txt_desc.Size = New System.Drawing.Size(285, 169)
        Me.txt_desc.TabIndex = 47
        '
        '区分ComboBox
        '
        Me.区分ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "区分", True))
        Me.区分ComboBox.FormattingEnabled = True
        Me.区分ComboBox.Location = New System.Drawing.Point(100, 34)
        Me.区分ComboBox.Name = "区分ComboBox"
        Me.区分ComboBox.Size = New System.Drawing.Size(274, 20)
        Me.区分ComboBox.TabIndex = 49
        '
        '名称TextBox
        '
        Me.名称TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "名称", True))
        Me.名称TextBox.Location = New System.Drawing.Point(100, 64)
        Me.名称TextBox.Name = "名称TextBox"
        Me.名称TextBox.Size = New System.Drawing.Size(274, 19)
        Me.名称TextBox.TabIndex = 50
        '
        'ブログサービスComboBox
        '
        Me.ブログサービスComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "ブログサービス", True))
        Me.ブログサービスComboBox.DataSource = Me.IT0200ブログサービスBindingSource
        Me.ブログサービスComboBox.DisplayMember = "サービス名"
        Me.ブログサービスComboBox.FormattingEnabled = True
        Me.ブログサービスComboBox.Location = New System.Drawing.Point(100, 94)
        Me.ブログサービスComboBox.Name = "ブログサービスComboBox"
        Me.ブログサービスComboBox.Size = New System.Drawing.Size(274, 20)
        Me.ブログサービスComboBox.TabIndex = 51
        Me.ブログサービスComboBox.ValueMember = "ID"
        '
        'IT0200ブログサービスBindingSource
        '
        Me.IT0200ブログサービスBindingSource.DataMember = "IT_0200_ブログサービス"
        Me.IT0200ブログサービスBindingSource.DataSource = Me.deeps_dataDataSet
        '
        'エンドポイントTextBox
        '
        Me.エンドポイントTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "エンドポイント", True))
        Me.エンドポイントTextBox.Location = New System.Drawing.Point(100, 124)
        Me.エンドポイントTextBox.Name = "エンドポイントTextBox"
        Me.エンドポイントTextBox.Size = New System.Drawing.Size(274, 19)
        Me.エンドポイントTextBox.TabIndex = 52
        '
        'URLTextBox
        '
        Me.URLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "URL", True))
        Me.URLTextBox.Location = New System.Drawing.Point(100, 154)
        Me.URLTextBox.Name = "URLTextBox"
        Me.URLTextBox.Size = New System.Drawing.Size(274, 19)
        Me.URLTextBox.TabIndex = 53
        '
        'ブログIDTextBox
        '
        Me.ブログIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "ブログID", True))
        Me.ブログIDTextBox.Location = New System.Drawing.Point(100, 184)
        Me.ブログIDTextBox.Name = "ブログIDTextBox"
        Me.ブログIDTextBox.Size = New System.Drawing.Size(100, 19)
        Me.ブログIDTextBox.TabIndex = 54
        '
        'ログインIDTextBox
        '
        Me.ログインIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "ログインID", True))
        Me.ログインIDTextBox.Location = New System.Drawing.Point(100, 214)
        Me.ログインIDTextBox.Name = "ログインIDTextBox"
        Me.ログインIDTextBox.Size = New System.Drawing.Size(274, 19)
        Me.ログインIDTextBox.TabIndex = 55
        '
        'パスワードTextBox
        '
        Me.パスワードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "パスワード", True))
        Me.パスワードTextBox.Location = New System.Drawing.Point(100, 244)
        Me.パスワードTextBox.Name = "パスワードTextBox"
        Me.パスワードTextBox.Size = New System.Drawing.Size(100, 19)
        Me.パスワードTextBox.TabIndex = 56
        '
        'cmd_test
        '
        Me.cmd_test.Location = New System.Drawing.Point(14, 8)
        Me.cmd_test.Name = "cmd_test"
        Me.cmd_test.Size = New System.Drawing.Size(75, 23)
        Me.cmd_test.TabIndex = 57
        Me.cmd_test.Text = "テスト投稿"
        Me.cmd_test.UseVisualStyleBackColor = True
        '
        'cmd_preview
        '
        Me.cmd_preview.Location = New System.Drawing.Point(105, 8)
        Me.cmd_preview.Name = "cmd_preview"
        Me.cmd_preview.Size = New System.Drawing.Size(75, 23)
        Me.cmd_preview.TabIndex = 58
        Me.cmd_preview.Text = "サイト確認"
        Me.cmd_preview.UseVisualStyleBackColor = True
        '
        'ID
        '
        Me.ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0600_投稿先BindingSource, "ID", True))
        Me.ID.Location = New System.Drawing.Point(231, 245)
        Me.ID.Name = "ID"
        Me.ID.Size = New System.Drawing.Size(0, 19)
        Me.ID.TabIndex = 59
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.cmd_test)
        Me.Panel1.Controls.Add(Me.cmd_preview)
        Me.Panel1.Location = New System.Drawing.Point(465, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 45)
        Me.Panel1.TabIndex = 60
        '
        '投稿先
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(685, 285)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ID)
        Me.Controls.Add(Me.パスワードTextBox)
        Me.Controls.Add(Me.ログインIDTextBox)
        Me.Controls.Add(Me.ブログIDTextBox)
        Me.Controls.Add(Me.URLTextBox)
        Me.Controls.Add(Me.エンドポイントTextBox)
        Me.Controls.Add(Me.ブログサービスComboBox)
        Me.Controls.Add(Me.名称TextBox)
        Me.Controls.Add(Me.区分ComboBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_desc)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.IT_0600_投稿先BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "投稿先"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "投稿先"
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_0600_投稿先BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IT_0600_投稿先BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IT_0600_投稿先BindingNavigator.ResumeLayout(False)
        Me.IT_0600_投稿先BindingNavigator.PerformLayout()
        CType(Me.IT0200ブログサービスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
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
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_desc As System.Windows.Forms.TextBox
    Friend WithEvents 区分ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents IT_0200_ブログサービスTableAdapter As deeps.deeps_dataDataSetTableAdapters.IT_0200_ブログサービスTableAdapter
    Friend WithEvents 名称TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ブログサービスComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents IT0200ブログサービスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents エンドポイントTextBox As System.Windows.Forms.TextBox
    Friend WithEvents URLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ブログIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ログインIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents パスワードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmd_test As System.Windows.Forms.Button
    Friend WithEvents cmd_preview As System.Windows.Forms.Button
    Friend WithEvents ID As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
