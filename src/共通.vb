' Shared helpers for the forms. KC_LWait drives a wait dialog and resets the module-level
' AV_cancel flag. Other helpers convert database nulls to text, check for a table in an Access
' file through ADOX, and look up a file type's associated command in the registry. The rest
' compact a Jet database through JRO and strip HTML tags from text.
Imports Microsoft.Win32 'レジストリ操作をする時　要　1～2行目
Imports System.IO


Module 共通

    Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Long)

    Public AV_cancel As Boolean      'キャンセルメッセージ　formＣOM_F_0100より

    Public AV_TooMode As Long        'ボタン選択　2005.2.17 通常だが、他からも呼ばれる場合

    ''' <summary>
    ''' lno = 0 closes the dialog, restores the cursor and clears AV_cancel; lno = 1 positions and
    ''' shows it, and lmode = 1 also shows the progress bar and cancel button; any other lno only
    ''' updates message and progress.
    ''' </summary>
    Public Function KC_LWait(ByVal sMsg As String, ByVal lno As Long, ByVal lmode As Long, ByVal pval As Integer) As Long

        If lno = 0 Then
            COM_F_0100_お待ちください.Close()
            System.Windows.Forms.Cursor.Current = _
                System.Windows.Forms.Cursors.Default
            AV_cancel = False
        Else
            If lno = 1 Then
                COM_F_0100_お待ちください.StartPosition = FormStartPosition.Manual
                ' Centered horizontally on main: with main at Left 100, Width 800 and a dialog 300
                ' wide, Left = 100 + 500 \ 2 = 350; vertically it sits a third of the way down.
                COM_F_0100_お待ちください.Left = main.Left + (main.Width - COM_F_0100_お待ちください.Width) \ 2
                COM_F_0100_お待ちください.Top = main.Top + (main.Height - COM_F_0100_お待ちください.Height) \ 3
                COM_F_0100_お待ちください.Owner = main
                COM_F_0100_お待ちください.Show()
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                If lmode = 1 Then
                    COM_F_0100_お待ちください.ProgressBar1.Visible = True
                    COM_F_0100_お待ちください.btn_cancel.Visible = True
                End If
            End If
            If lmode = 1 Then
                If pval > 1 Then
                    COM_F_0100_お待ちください.ProgressBar1.Value = pval
                End If
            End If
            COM_F_0100_お待ちください.lbl_msg.Text = sMsg
            ' Refresh repaints the dialog at once instead of waiting for the message loop.
            COM_F_0100_お待ちください.Refresh()
        End If
    End Function

    ''' <summary>
    ''' Gives "" for DBNull or Nothing, otherwise the value formatted with an empty format string.
    ''' </summary>
    Public Function ntos(ByVal anydata) As String
        If IsDBNull(anydata) = True Then
            ntos = ""
            Exit Function
        End If
        If IsNothing(anydata) = True Then
            ntos = ""
            Exit Function
        End If
        ntos = Format(anydata, "")
    End Function

    '** ntos --> substitution   **
    ' field null then  "" 
    '***********************************************

    Public Function isExistsTable(ByVal strTableName As String, ByVal sdbname As String)
        'データベースに接続
        Dim cat
        ' sdbname is used directly as the Data Source, so it is a path to the file, unlike
        ' KC_DBOpt which prefixes stCurrentDir.
        cat = CreateObject("ADOX.Catalog")
        cat.ActiveConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sdbname

        'データベース内のテーブルをひとつひとつ調べ、指定された名前があればTrue
        Dim tbl
        isExistsTable = False
        For Each tbl In cat.Tables
            ' Both local and linked tables count as present; other table types are skipped.
            If (tbl.Type = "TABLE" Or tbl.Type = "LINK") AndAlso tbl.Name = strTableName Then
                isExistsTable = True
                Exit For
            End If
        Next tbl
        cat.ActiveConnection.Close()
        cat = Nothing
    End Function


    ''' <summary>
    ''' For "a.txt" with extra "open", the default value of HKEY_CLASSES_ROOT\.txt names a file
    ''' type, and the default value of that type's shell\open\command key is returned; either
    ''' missing key raises an exception.
    ''' </summary>
    Public Function FindAssociatedExecutableFile(ByVal fileName As String, ByVal extra As String) As String
        '現在関連づけられている実行ファイルを取得する

        '指定されたファイルの拡張子を取得する
        Dim keyName As String = System.IO.Path.GetExtension(fileName)

        'その拡張子が関連づけられているファイルタイプを調べる
        Dim regkeyExt As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(keyName)
        If regkeyExt Is Nothing Then
            Throw New Exception("見つかりませんでした。")
        End If
        Dim value As String = regkeyExt.GetValue("")

        regkeyExt.Close()

        '開くコマンドを取得する
        Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(String.Format("{0}\shell\{1}\command", value, extra))
        If regkey Is Nothing Then
            Throw New Exception("見つかりませんでした。")
        End If

        'デフォルト値を返す
        Dim executablFile As String
        executablFile = CType(regkey.GetValue(""), String)

        regkey.Close()

        FindAssociatedExecutableFile = executablFile
    End Function

    Public Function FindAssociatedExecutableFile(ByVal fileName As String) As String
        '開く関連づけられているファイルを現在関連づけられている実行ファイルパスを取得する
        '
        Return FindAssociatedExecutableFile(fileName, "open")
    End Function

    '********************************************************
    'nton(
    '機能  : 'データをＮＵＬＬに直す
    'ｷｰ    : combine string
    '
    'Return:  戻り値: stirng
    '********************************************************
    Public Function nton(ByVal anydata) As String
        If IsDBNull(anydata) = True Then
            nton = "NULL"
            Exit Function
        End If
        If IsNothing(anydata) = True Then
            nton = "NULL"
            Exit Function
        End If

        nton = Format(anydata, "")

    End Function

    '**************************
    ' 2005.3.11
    ' データベース最適化
    '**************************
    Public Function KC_DBOpt(ByVal sdbname As String) As Long

        Dim jetEngine As JRO.JetEngine
        jetEngine = New JRO.JetEngineClass

        Dim dbs_from As String
        dbs_from = "Provider=Microsoft.Jet.OLEDB.4.0;"

        Dim CNTfile As String
        'データベースファイル名（フルパス指定）

        CNTfile = 記事作成.stCurrentDir & "\" & sdbname

        Dim tmpfile As String
        tmpfile = 記事作成.stCurrentDir & "\tmp.mdb"


        ' CompactDatabase will not write over an existing file, so a leftover tmp.mdb is deleted
        ' first.
        If System.IO.File.Exists(tmpfile) = True Then
            System.IO.File.Delete(tmpfile)
            '１．データベース最適化して='tmp.mdb'に退避
        End If

        Try

            jetEngine.CompactDatabase(dbs_from & "Data Source=" & CNTfile, _
                                     dbs_from & "Data Source=" & tmpfile)

            '２．tmp.mdbから対象mdbへ復元
            System.IO.File.Copy(tmpfile, CNTfile, True)
        Catch ex As Exception
        End Try

    End Function

    '********************************
    'タグ削除関数
    '********************************
    Public Function KC_removeTag(ByVal txt As String) As String
        Dim WorkData As String
        Dim i As Long
        Dim f As Boolean
        Dim s As String

        Dim newText As String = ""
        Dim tmp_txt As String = ""

        Dim tlen As Long

        tlen = Len(txt)
        f = False
        For i = 1 To tlen
            s = Mid(txt, i, 1)

            If (s = "<") Then
                If tmp_txt <> "" Then
                    newText = newText & tmp_txt
                    tmp_txt = ""
                End If
                f = True
            ElseIf (s = ">") And f Then
                tmp_txt = ""
                f = False
            Else
                If f = False Then
                    tmp_txt = tmp_txt & s
                End If
            End If
        Next

        WorkData = newText & tmp_txt
        Return WorkData
    End Function
End Module
