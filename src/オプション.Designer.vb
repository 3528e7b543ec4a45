<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class オプション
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
        Dim Label10 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(オプション))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.ブラウザ = New System.Windows.Forms.TextBox
        Me.cmd_file2 = New System.Windows.Forms.Button
        Me.エディタ = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmd_file1 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.cmd_prev1 = New System.Windows.Forms.Button
        Me.DMMスタイルTextBox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.IT_0500_オプションBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.IT_0500_オプションBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IT_0500_オプションBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.deeps_dataDataSet = New deeps.deeps_dataDataSet
        Me.IT_0500_オプションTableAdapter = New deeps.deeps_dataDataSetTableAdapters.IT_0500_オプションTableAdapter
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
        Label10 = New System.Windows.Forms.Label
        Label39 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.IT_0500_オプションBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IT_0500_オプションBindingNavigator.SuspendLayout()
        CType(Me.IT_0500_オプションBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label10.Location = New System.Drawing.Point(9, 68)
        Label10.MaximumSize = New System.Drawing.Size(92, 18)
        Label10.MinimumSize = New System.Drawing.Size(80, 18)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(80, 18)
        Label10.TabIndex = 81
        Label10.Text = "ブラウザ"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AddHandler Label10.Click, AddressOf Me.Label10_Click
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label39.Location = New System.Drawing.Point(9, 24)
        Label39.MaximumSize = New System.Drawing.Size(92, 18)
        Label39.MinimumSize = New System.Drawing.Size(80, 18)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(80, 18)
        Label39.TabIndex = 77
        Label39.Text = "エディタ"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AddHandler Label39.Click, AddressOf Me.Label39_Click
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(165, Byte), Integer))
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label8.ForeColor = System.Drawing.Color.White
        Label8.Location = New System.Drawing.Point(5, 8)
        Label8.MaximumSize = New System.Drawing.Size(92, 18)
        Label8.MinimumSize = New System.Drawing.Size(80, 18)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(80, 18)
        Label8.TabIndex = 67
        Label8.Text = "DMM"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AddHandler Label8.Click, AddressOf Me.Label8_Click
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(462, 339)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(454, 313)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "全般"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.ブラウザ)
        Me.Panel1.Controls.Add(Me.cmd_file2)
        Me.Panel1.Controls.Add(Me.エディタ)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Label39)
        Me.Panel1.Controls.Add(Me.cmd_file1)
        Me.Panel1.Location = New System.Drawing.Point(16, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(426, 100)
        Me.Panel1.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(9, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(289, 12)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "記事編集・サイト編集で使用するエディタを指定してください。"
        '
        'ブラウザ
        '
        Me.ブラウザ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0500_オプションBindingSource, "ブラウザ", True))
        Me.ブラウザ.Location = New System.Drawing.Point(91, 67)
        Me.ブラウザ.Name = "ブラウザ"
        Me.ブラウザ.Size = New System.Drawing.Size(237, 19)
        Me.ブラウザ.TabIndex = 3
        '
        'cmd_file2
        '
        Me.cmd_file2.Location = New System.Drawing.Point(334, 65)
        Me.cmd_file2.Name = "cmd_file2"
        Me.cmd_file2.Size = New System.Drawing.Size(75, 23)
        Me.cmd_file2.TabIndex = 82
        Me.cmd_file2.Text = "参照"
        Me.cmd_file2.UseVisualStyleBackColor = True
        '
        'エディタ
        '
        Me.エディタ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0500_オプションBindingSource, "エディタ", True))
        Me.エディタ.Location = New System.Drawing.Point(91, 23)
        Me.エディタ.Name = "エディタ"
        Me.エディタ.Size = New System.Drawing.Size(237, 19)
        Me.エディタ.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(7, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(331, 12)
        Me.Label11.TabIndex = 80
        Me.Label11.Text = "記事プレビュー・サイトプレビューで使用するブラウザを指定してください。"
        '
        'cmd_file1
        '
        Me.cmd_file1.Location = New System.Drawing.Point(334, 21)
        Me.cmd_file1.Name = "cmd_file1"
        Me.cmd_file1.Size = New System.Drawing.Size(75, 23)
        Me.cmd_file1.TabIndex = 79
        Me.cmd_file1.Text = "参照"
        Me.cmd_file1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(454, 313)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "記事スタイル"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.WebBrowser1)
        Me.Panel3.Controls.Add(Me.cmd_prev1)
        Me.Panel3.Controls.Add(Label8)
        Me.Panel3.Controls.Add(Me.DMMスタイルTextBox)
        Me.Panel3.Location = New System.Drawing.Point(11, 24)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(334, 279)
        Me.Panel3.TabIndex = 72
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(5, 54)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(317, 211)
        Me.WebBrowser1.TabIndex = 79
        '
        'cmd_prev1
        '
        Me.cmd_prev1.Location = New System.Drawing.Point(14, 28)
        Me.cmd_prev1.Name = "cmd_prev1"
        Me.cmd_prev1.Size = New System.Drawing.Size(60, 20)
        Me.cmd_prev1.TabIndex = 73
        Me.cmd_prev1.Text = "プレビュー"
        Me.cmd_prev1.UseVisualStyleBackColor = True
        '
        'DMMスタイルTextBox
        '
        Me.DMMスタイルTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IT_0500_オプションBindingSource, "DMMスタイル", True))
        Me.DMMスタイルTextBox.Location = New System.Drawing.Point(89, 7)
        Me.DMMスタイルTextBox.Multiline = True
        Me.DMMスタイルTextBox.Name = "DMMスタイルTextBox"
        Me.DMMスタイルTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DMMスタイルTextBox.Size = New System.Drawing.Size(233, 38)
        Me.DMMスタイルTextBox.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(9, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 12)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "記事のスタイルを指定します。"
        '
        'IT_0500_オプションBindingNavigator
        '
        Me.IT_0500_オプションBindingNavigator.AddNewItem = Nothing
        Me.IT_0500_オプションBindingNavigator.BindingSource = Me.IT_0500_オプションBindingSource
        Me.IT_0500_オプションBindingNavigator.CountItem = Nothing
        Me.IT_0500_オプションBindingNavigator.DeleteItem = Nothing
        Me.IT_0500_オプションBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IT_0500_オプションBindingNavigatorSaveItem})
        Me.IT_0500_オプションBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.IT_0500_オプションBindingNavigator.MoveFirstItem = Nothing
        Me.IT_0500_オプションBindingNavigator.MoveLastItem = Nothing
        Me.IT_0500_オプションBindingNavigator.MoveNextItem = Nothing
        Me.IT_0500_オプションBindingNavigator.MovePreviousItem = Nothing
        Me.IT_0500_オプションBindingNavigator.Name = "IT_0500_オプションBindingNavigator"
        Me.IT_0500_オプションBindingNavigator.PositionItem = Nothing
        Me.IT_0500_オプションBindingNavigator.Size = New System.Drawing.Size(482, 25)
        Me.IT_0500_オプションBindingNavigator.TabIndex = 1
        Me.IT_0500_オプションBindingNavigator.Text = "BindingNavigator1"
        '
        'IT_0500_オプションBindingNavigatorSaveItem
        '
        Me.IT_0500_オプションBindingNavigatorSaveItem.Image = CType(resources.GetObject("IT_0500_オプションBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.IT_0500_オプションBindingNavigatorSaveItem.Name = "IT_0500_オプションBindingNavigatorSaveItem"
        Me.IT_0500_オプションBindingNavigatorSaveItem.Size = New System.Drawing.Size(87, 22)
        Me.IT_0500_オプションBindingNavigatorSaveItem.Text = "データの保存"
        '
        'IT_0500_オプションBindingSource
        '
        Me.IT_0500_オプションBindingSource.DataMember = "IT_0500_オプション"
        Me.IT_0500_オプションBindingSource.DataSource = Me.deeps_dataDataSet
        '
        'deeps_dataDataSet
        '
        Me.deeps_dataDataSet.DataSetName = "deeps_dataDataSet"
        Me.deeps_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IT_0500_オプションTableAdapter
        '
        Me.IT_0500_オプションTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IT_0100_WEBサービスアカウントTableAdapter = Nothing
        Me.TableAdapterManager.IT_0200_ブログサービスTableAdapter = Nothing
        Me.TableAdapterManager.IT_0500_オプションTableAdapter = Me.IT_0500_オプションTableAdapter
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
        'オプション
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 375)
        Me.Controls.Add(Me.IT_0500_オプションBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "オプション"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "オプション"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.IT_0500_オプションBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IT_0500_オプションBindingNavigator.ResumeLayout(False)
        Me.IT_0500_オプションBindingNavigator.PerformLayout()
        CType(Me.IT_0500_オプションBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents deeps_dataDataSet As deeps.deeps_dataDataSet
    Friend WithEvents IT_0500_オプションBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IT_0500_オプションTableAdapter As deeps.deeps_dataDataSetTableAdapters.IT_0500_オプションTableAdapter
    Friend WithEvents TableAdapterManager As deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IT_0500_オプションBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents IT_0500_オプションBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents エディタ As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ブラウザ As System.Windows.Forms.TextBox
    Friend WithEvents cmd_file2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmd_file1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents cmd_prev1 As System.Windows.Forms.Button
    Friend WithEvents DMMスタイルTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
