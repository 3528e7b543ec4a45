<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnu_maint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_投稿先 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_投稿先一覧 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_リンクサイト = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_記事テンプレート = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_自動作成タイトル = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_自動挿入文章 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_オプション = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_ユーザー認証 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_投稿結果 = New System.Windows.Forms.ToolStripMenuItem
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Me.cmb_template = New System.Windows.Forms.ComboBox
        Me.txt_title = New System.Windows.Forms.TextBox
        Me.txt_kiji = New System.Windows.Forms.TextBox
        Me.cmb_linkkubun = New System.Windows.Forms.ComboBox
        Me.num_link = New System.Windows.Forms.NumericUpDown
        Me.cmd_link = New System.Windows.Forms.Button
        Me.cmd_preview = New System.Windows.Forms.Button
        Me.cmd_edit = New System.Windows.Forms.Button
        Me.cmb_kubun = New System.Windows.Forms.ComboBox
        Me.cmb_blog = New System.Windows.Forms.ComboBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.cmd_post = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        CType(Me.num_link, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_maint})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'mnu_maint
        '
        Me.mnu_maint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_投稿先, Me.mnu_投稿先一覧, Me.mnu_リンクサイト, Me.mnu_記事テンプレート, Me.mnu_自動作成タイトル, Me.mnu_自動挿入文章, Me.mnu_オプション, Me.mnu_ユーザー認証, Me.mnu_投稿結果})
        Me.mnu_maint.Name = "mnu_maint"
        Me.mnu_maint.Text = "メンテナンス(&M)"
        Me.mnu_投稿先.Text = "投稿先"
        Me.mnu_投稿先一覧.Text = "投稿先一覧"
        Me.mnu_リンクサイト.Text = "リンクサイト"
        Me.mnu_記事テンプレート.Text = "記事テンプレート"
        Me.mnu_自動作成タイトル.Text = "自動作成タイトル"
        Me.mnu_自動挿入文章.Text = "自動挿入文章"
        Me.mnu_オプション.Text = "オプション"
        Me.mnu_ユーザー認証.Text = "ユーザー認証"
        Me.mnu_投稿結果.Text = "投稿結果"
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(12, 36)
        Label1.Size = New System.Drawing.Size(100, 20)
        Label1.Text = "記事テンプレート"
        '
        'cmb_template
        '
        Me.cmb_template.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_template.Location = New System.Drawing.Point(118, 33)
        Me.cmb_template.Name = "cmb_template"
        Me.cmb_template.Size = New System.Drawing.Size(250, 20)
        Me.cmb_template.TabIndex = 1
        '
        'Label2
        '
        Label2.Location = New System.Drawing.Point(12, 64)
        Label2.Size = New System.Drawing.Size(100, 20)
        Label2.Text = "タイトル"
        '
        'txt_title
        '
        Me.txt_title.Location = New System.Drawing.Point(118, 61)
        Me.txt_title.Name = "txt_title"
        Me.txt_title.Size = New System.Drawing.Size(510, 19)
        Me.txt_title.TabIndex = 2
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(12, 92)
        Label3.Size = New System.Drawing.Size(100, 20)
        Label3.Text = "本文"
        '
        'txt_kiji
        '
        Me.txt_kiji.Location = New System.Drawing.Point(118, 89)
        Me.txt_kiji.Multiline = True
        Me.txt_kiji.Name = "txt_kiji"
        Me.txt_kiji.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_kiji.Size = New System.Drawing.Size(510, 260)
        Me.txt_kiji.TabIndex = 3
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(12, 362)
        Label4.Size = New System.Drawing.Size(100, 20)
        Label4.Text = "リンク区分"
        '
        'cmb_linkkubun
        '
        Me.cmb_linkkubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_linkkubun.Location = New System.Drawing.Point(118, 359)
        Me.cmb_linkkubun.Name = "cmb_linkkubun"
        Me.cmb_linkkubun.Size = New System.Drawing.Size(160, 20)
        Me.cmb_linkkubun.TabIndex = 4
        '
        'num_link
        '
        Me.num_link.Location = New System.Drawing.Point(284, 359)
        Me.num_link.Name = "num_link"
        Me.num_link.Size = New System.Drawing.Size(50, 19)
        Me.num_link.TabIndex = 5
        Me.num_link.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'cmd_link
        '
        Me.cmd_link.Location = New System.Drawing.Point(340, 357)
        Me.cmd_link.Name = "cmd_link"
        Me.cmd_link.Size = New System.Drawing.Size(90, 23)
        Me.cmd_link.TabIndex = 6
        Me.cmd_link.Text = "リンク挿入"
        '
        'cmd_preview
        '
        Me.cmd_preview.Location = New System.Drawing.Point(442, 357)
        Me.cmd_preview.Name = "cmd_preview"
        Me.cmd_preview.Size = New System.Drawing.Size(90, 23)
        Me.cmd_preview.TabIndex = 7
        Me.cmd_preview.Text = "プレビュー"
        '
        'cmd_edit
        '
        Me.cmd_edit.Location = New System.Drawing.Point(538, 357)
        Me.cmd_edit.Name = "cmd_edit"
        Me.cmd_edit.Size = New System.Drawing.Size(90, 23)
        Me.cmd_edit.TabIndex = 8
        Me.cmd_edit.Text = "エディタ"
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(12, 398)
        Label5.Size = New System.Drawing.Size(100, 20)
        Label5.Text = "区分"
        '
        'cmb_kubun
        '
        Me.cmb_kubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_kubun.Location = New System.Drawing.Point(118, 395)
        Me.cmb_kubun.Name = "cmb_kubun"
        Me.cmb_kubun.Size = New System.Drawing.Size(160, 20)
        Me.cmb_kubun.TabIndex = 9
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(12, 426)
        Label6.Size = New System.Drawing.Size(100, 20)
        Label6.Text = "ブログ"
        '
        'cmb_blog
        '
        Me.cmb_blog.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_blog.Location = New System.Drawing.Point(118, 423)
        Me.cmb_blog.Name = "cmb_blog"
        Me.cmb_blog.Size = New System.Drawing.Size(250, 20)
        Me.cmb_blog.TabIndex = 10
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(284, 396)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(190, 20)
        Me.RadioButton1.TabIndex = 11
        Me.RadioButton1.Text = "区分のすべてのブログに投稿"
        '
        'RadioButton2
        '
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(374, 424)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(150, 20)
        Me.RadioButton2.TabIndex = 12
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "選択したブログに投稿"
        '
        'cmd_post
        '
        Me.cmd_post.Location = New System.Drawing.Point(538, 421)
        Me.cmd_post.Name = "cmd_post"
        Me.cmd_post.Size = New System.Drawing.Size(90, 23)
        Me.cmd_post.TabIndex = 13
        Me.cmd_post.Text = "投稿"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 460)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Label1, Me.cmb_template, Label2, Me.txt_title, Label3, Me.txt_kiji, Label4, Me.cmb_linkkubun, Me.num_link, Me.cmd_link, Me.cmd_preview, Me.cmd_edit, Label5, Me.cmb_kubun, Label6, Me.cmb_blog, Me.RadioButton1, Me.RadioButton2, Me.cmd_post, Me.MenuStrip1})
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "main"
        Me.Text = "ブログ投稿"
        Me.MenuStrip1.ResumeLayout(False)
        CType(Me.num_link, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnu_maint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_投稿先 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_投稿先一覧 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_リンクサイト As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_記事テンプレート As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_自動作成タイトル As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_自動挿入文章 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_オプション As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_ユーザー認証 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_投稿結果 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmb_template As System.Windows.Forms.ComboBox
    Friend WithEvents txt_title As System.Windows.Forms.TextBox
    Friend WithEvents txt_kiji As System.Windows.Forms.TextBox
    Friend WithEvents cmb_linkkubun As System.Windows.Forms.ComboBox
    Friend WithEvents num_link As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmd_link As System.Windows.Forms.Button
    Friend WithEvents cmd_preview As System.Windows.Forms.Button
    Friend WithEvents cmd_edit As System.Windows.Forms.Button
    Friend WithEvents cmb_kubun As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_blog As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents cmd_post As System.Windows.Forms.Button
End Class
