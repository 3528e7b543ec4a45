''' <summary>
''' Checks that HC_ReadIni returns 2 and shows the reinstall message once when stCurrentDir is a
''' new, empty temporary folder.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartRefusedWithoutSystemFile()
        記事作成.stCurrentDir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(記事作成.stCurrentDir)
        Using answer As New Env.Answer()
            Assert.Equal(2L, 有効期限.HC_ReadIni())
            Assert.Equal({"起動に必要なシステムファイルがありません。再インストールしてください。"}, answer.Texts)
        End Using
    End Sub

End Class
