Imports System.IO
Imports System.Text
Imports System.Security.Cryptography


''' <summary>
''' Enforces a trial period by keeping the first-use date, encrypted, in a data file in
''' 記事作成.stCurrentDir, which must be set before any call. HC_ReadIni decrypts that date, rewrites it
''' through HC_WriteIni when it finds the "1900/01/01" sentinel, and counts the days elapsed. It
''' also decrypts a second file into AV_AfUrl, then publishes the days remaining in AC_Limit.
''' EncryptString and DecryptString share GenerateKeyFromPassword, so text encrypted with one
''' password only round-trips under that same password.
''' </summary>
Module 有効期限
    Private Const AC_Fname = "\data.dat"
    Private Const AC_Pword = "inidata"
    Private Const AC_Fname2 = "\data2.dat"
    Private Const AC_Pword2 = "inidata2"
    ''' <summary>
    ''' Number of days allowed; AC_Limit and the return code of HC_ReadIni are both measured against
    ''' it.
    ''' </summary>
    Private Const AC_Kigen = 7
    '有効期限チェック用
    Public AC_Limit As Integer
    Public AV_AfUrl As String

    ''' <summary>
    ''' Returns 0 inside the period, 1 once more than AC_Kigen days have passed, and 2 when either
    ''' file is missing. AC_Limit is reset first so an early exit leaves it at 0.
    ''' </summary>
    Public Function HC_ReadIni() As Long
        Dim fname As String
        Dim fname2 As String
        Dim reader As StreamReader
        Dim stTemp As String
        Dim stDate As String
        Dim ret As Long
        Dim kdays As Integer

        ret = 0
        AC_Limit = 0

        'ファイルのフルパス名を求める
        fname = 記事作成.stCurrentDir & AC_Fname
        fname2 = 記事作成.stCurrentDir & AC_Fname2
        '存在しなかったら、Existsファンクションはfalseを返す

        If System.IO.File.Exists(fname) = False Then
            MsgBox("起動に必要なシステムファイルがありません。再インストールしてください。", MsgBoxStyle.Information)
            ret = 2
            GoTo EXIT_HC_ReadIni
        End If

        'ファイルへのStreamReaderを作成する
        reader = New StreamReader(fname, System.Text.Encoding.GetEncoding("shift_jis"))
        '内容をすべて読み込む
        stTemp = reader.ReadToEnd()
        '閉じる
        reader.Close()

        ' Content that is not valid Base64 or does not decrypt with this password throws here, and
        ' nothing in this method catches it.
        stDate = DecryptString(stTemp, AC_Pword)
        ' On the sentinel the date is rewritten to today and counting restarts, so kdays becomes
        ' 0.
        If stDate = "1900/01/01" Then
            '読み込み専用で書き込みに失敗し確認を促したがキャンセルされたとき
            Call HC_WriteIni()
            stDate = Format(Now, "yyyy/MM/dd")
        End If
        ' CDate parses with the current culture. A stored date ten days before today gives kdays =
        ' 10.
        kdays = DateDiff(DateInterval.Day, CDate(stDate), Now)

        '存在しなかったら、Existsファンクションはfalseを返す
        If System.IO.File.Exists(fname2) = False Then
            ' Returning 2 here leaves AV_AfUrl unchanged and AC_Limit at 0, even though kdays was
            ' already computed.
            MsgBox("起動に必要なシステムファイルがありません。再インストールしてください。", MsgBoxStyle.Information)
            ret = 2
            GoTo EXIT_HC_ReadIni
        End If
        'ファイルへのStreamReaderを作成する
        reader = New StreamReader(fname2, System.Text.Encoding.GetEncoding("shift_jis"))
        '内容をすべて読み込む
        stTemp = reader.ReadToEnd()
        '閉じる
        reader.Close()

        AV_AfUrl = DecryptString(stTemp, AC_Pword2)

        ' With AC_Kigen 7, kdays 10 gives AC_Limit -3 and a return of 1. Kdays 7 gives AC_Limit 0
        ' and still returns 0, because the test is strictly greater.
        AC_Limit = AC_Kigen - kdays
        If kdays > AC_Kigen Then
            ret = 1
            GoTo EXIT_HC_ReadIni
        End If

EXIT_HC_ReadIni:

        Return ret

    End Function

    ''' <summary>
    ''' Overwrites data.dat (append False) in the format HC_ReadIni decrypts; ret is never assigned,
    ''' so it returns 0.
    ''' </summary>
    Public Function HC_WriteIni() As Long
        Dim fname As String
        Dim writer As StreamWriter
        Dim stTemp As String
        Dim ret As Long

        'ファイルのフルパス名を求める
        fname = 記事作成.stCurrentDir & AC_Fname
        'ファイルへのStreamWriterを作成する
        writer = New StreamWriter(fname, False, System.Text.Encoding.GetEncoding("shift_jis"))
        '書き込む内容を作成する
        stTemp = Format(Now, "yyyy/MM/dd")
        stTemp = EncryptString(stTemp, AC_Pword)
        writer.Write(stTemp)
        '閉じる
        writer.Close()
        Return ret
    End Function

    Public Function EncryptString(ByVal sourceString As String, ByVal password As String) As String
        '文字列を暗号化する
        'sourceString: 暗号化する文字列
        'password: 暗号化に使用するパスワード
        '戻り値: 暗号化された文字列

        'RijndaelManagedオブジェクトを作成する
        Dim rijndael As New RijndaelManaged()

        ' Filled ByRef below. RijndaelManaged defaults of a 256-bit key and a 128-bit block give a
        ' 32-byte key and a 16-byte IV.
        Dim key() As Byte = Nothing
        Dim iv() As Byte = Nothing
        'パスワードから共有キーと初期化ベクタを作成する
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        '文字列をバイト型配列に変換する
        Dim strBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(sourceString)

        '対称暗号化オブジェクトの作成
        Dim encryptor As ICryptoTransform = rijndael.CreateEncryptor()
        '暗号化する
        Dim encBytes As Byte() = encryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        'リソースを解放する
        encryptor.Dispose()

        '暗号化されたデータをBase64で表される文字列に変換
        Return System.Convert.ToBase64String(encBytes)
    End Function

    ''' <summary>
    ''' Mirror of EncryptString. The key and IV are rebuilt from the password rather than stored, so
    ''' only the same password restores the text.
    ''' </summary>
    Public Function DecryptString(ByVal sourceString As String, ByVal password As String) As String
        '文字列を復号化する
        'sourceString: 復号化する文字列
        'password: 復号化に使用するパスワード
        '戻り値: 復号化された文字列

        'RijndaelManagedオブジェクトを作成する
        Dim rijndael As New RijndaelManaged()

        Dim key() As Byte = Nothing
        Dim iv() As Byte = Nothing
        'パスワードから共有キーと初期化ベクタを作成する
        GenerateKeyFromPassword(password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        'Base64で表された文字列をバイト型配列に変換する
        Dim strBytes As Byte() = System.Convert.FromBase64String(sourceString)

        '対称暗号化オブジェクトの作成
        Dim decryptor As ICryptoTransform = rijndael.CreateDecryptor()
        '復号化する
        Dim decBytes As Byte() = decryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        'リソースを解放する
        decryptor.Dispose()

        'バイト型配列からもとの文字列に変換
        Return System.Text.Encoding.UTF8.GetString(decBytes)
    End Function

    ''' <summary>
    ''' The salt and iteration count are fixed, so a given password always yields the same key and
    ''' IV, which is what lets decryption reproduce them.
    ''' </summary>
    Private Sub GenerateKeyFromPassword(ByVal password As String, ByVal keySize As Integer, ByRef key() As Byte, ByVal blockSize As Integer, ByRef iv() As Byte)
        'パスワードから共有キーと初期化ベクタを生成する
        'password: 基になるパスワード
        'keySize: 共有キーのサイズ（ビット）
        'key: 作成される共有キー
        'blockSize: 初期化ベクタのサイズ（ビット）
        'iv: 作成される初期化ベクタ

        'パスワードから共有キーと初期化ベクタを作成する
        'saltを決める
        'ソルトは必ず8バイト以上！
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("saltは必ず8バイト以上")
        'Rfc2898DeriveBytesオブジェクトを作成する
        Dim deriveBytes As New System.Security.Cryptography.Rfc2898DeriveBytes(password, salt)
        '反復処理回数を指定する デフォルトで1000回
        deriveBytes.IterationCount = 1000
        '共有キーと初期化ベクタを生成する
        key = deriveBytes.GetBytes(keySize \ 8)
        ' The IV continues the same derived byte stream after the key. Swapping these two calls
        ' would change both values and break reading of existing files.
        iv = deriveBytes.GetBytes(blockSize \ 8)
    End Sub
End Module
