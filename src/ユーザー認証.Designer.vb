<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ユーザー認証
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
        Dim Label1 As System.Windows.Forms.Label
        Dim エディタLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ユーザー認証))
        Me.Label2 = New System.Windows.Forms.Label
        Me.btn_cancel = New System.Windows.Forms.Button
        Me.btn_ok = New System.Windows.Forms.Button
        Me.ユーザー名 = New System.Windows.Forms.TextBox
        Me.USYS_T01_パスワードBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.deeps_dataDataSet = New deeps.deeps_dataDataSet
        Me.パスワード = New System.Windows.Forms.TextBox
        Me.USYS_T01_パスワードTableAdapter = New deeps.deeps_dataDataSetTableAdapters.USYS_T01_パスワードTableAdapter
        Me.TableAdapterManager = New deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
        Label1 = New System.Windows.Forms.Label
        エディタLabel = New System.Windows.Forms.Label
        CType(Me.USYS_T01_パスワードBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label1.Location = New System.Drawing.Point(22, 123)
        Label1.MinimumSize = New System.Drawing.Size(78, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(78, 18)
        Label1.TabIndex = 29
        Label1.Text = "パスワード"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'エディタLabel
        '
        エディタLabel.AutoSize = True
        エディタLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        エディタLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        エディタLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        エディタLabel.Location = New System.Drawing.Point(22, 77)
        エディタLabel.MinimumSize = New System.Drawing.Size(78, 18)
        エディタLabel.Name = "エディタLabel"
        エディタLabel.Size = New System.Drawing.Size(78, 18)
        エディタLabel.TabIndex = 28
        エディタLabel.Text = "ユーザー名"
        エディタLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(196, 12)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "ユーザー名とパスワードを入力してください"
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(178, 185)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_cancel.TabIndex = 27
        Me.btn_cancel.Text = "キャンセル"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(87, 185)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 26
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'ユーザー名
        '
        Me.ユーザー名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USYS_T01_パスワードBindingSource, "ユーザー名", True))
        Me.ユーザー名.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ユーザー名.Location = New System.Drawing.Point(106, 77)
        Me.ユーザー名.Name = "ユーザー名"
        Me.ユーザー名.Size = New System.Drawing.Size(158, 19)
        Me.ユーザー名.TabIndex = 24
        '
        'USYS_T01_パスワードBindingSource
        '
        Me.USYS_T01_パスワードBindingSource.DataMember = "USYS_T01_パスワード"
        Me.USYS_T01_パスワードBindingSource.DataSource = Me.deeps_dataDataSet
        '
        'deeps_dataDataSet
        '
        Me.deeps_dataDataSet.DataSetName = "deeps_dataDataSet"
        Me.deeps_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'パスワード
        '
        Me.パスワード.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.USYS_T01_パスワードBindingSource, "パスワード", True))
        Me.パスワード.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.パスワード.Location = New System.Drawing.Point(106, 123)
        Me.パスワード.Name = "パスワード"
        Me.パスワード.Size = New System.Drawing.Size(158, 19)
        Me.パスワード.TabIndex = 25
        '
        'USYS_T01_パスワードTableAdapter
        '
        Me.USYS_T01_パスワードTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.IT_2000_サイトTableAdapter = Nothing
        Me.TableAdapterManager.IT_3000_アペックスカテゴリTableAdapter = Nothing
        Me.TableAdapterManager.IT_3200_DMMカテゴリTableAdapter = Nothing
        Me.TableAdapterManager.IT_4000_アペックス作品TableAdapter = Nothing
        Me.TableAdapterManager.ST_1000_シナリオTableAdapter = Nothing
        Me.TableAdapterManager.ST_1100_記事TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = deeps.deeps_dataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.USYS_T01_パスワードTableAdapter = Me.USYS_T01_パスワードTableAdapter
        '
        'ユーザー認証
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 249)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(エディタLabel)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.ユーザー名)
        Me.Controls.Add(Me.パスワード)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ユーザー認証"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ユーザー認証"
        CType(Me.USYS_T01_パスワードBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deeps_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents ユーザー名 As System.Windows.Forms.TextBox
    Friend WithEvents パスワード As System.Windows.Forms.TextBox
    Friend WithEvents deeps_dataDataSet As deeps.deeps_dataDataSet
    Friend WithEvents USYS_T01_パスワードBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents USYS_T01_パスワードTableAdapter As deeps.deeps_dataDataSetTableAdapters.USYS_T01_パスワードTableAdapter
    Friend WithEvents TableAdapterManager As deeps.deeps_dataDataSetTableAdapters.TableAdapterManager
End Class
