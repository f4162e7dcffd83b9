Imports System.Configuration.Install
Imports Microsoft.Win32

Public Class 認証Tests
    ''' <summary>
    ''' With throwOnMissing set to False, the cleanup works whether or not a license was stored.
    ''' </summary>
    Private Shared Sub 認証情報を消す()
        Registry.CurrentUser.DeleteSubKeyTree(_License.APP_SUBKEY_NAME, False)
    End Sub

    <Fact>
    Public Sub 無効な認証KEYは登録されず画面は開いたまま()
        認証情報を消す()
        Using 画面 As New 認証KEY登録画面()
            画面.Show()
            ' Both a sentence and a short string must be rejected with the same message while the
            ' form stays open.
            For Each key In New String() {"これは認証KEYではありません", "ABC"}
                画面.TextBox1.Text = key
                Assert.Equal("無効なライセンスキーです。", メッセージ(Sub() 画面.登録ボタン.PerformClick()))
                Assert.True(画面.Visible)
            Next
            ' A rejected key must not create the registry subkey at all.
            Assert.Null(Registry.CurrentUser.OpenSubKey(_License.APP_SUBKEY_NAME))
            画面.キャンセルボタン.PerformClick()
            Assert.False(画面.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub 改ざんされた登録データは認証されない()
        Dim 異物 = Text.Encoding.UTF8.GetBytes("lanvatro license 0001")
        ' Clone gives each call its own array, so whatever one call does to its bytes cannot
        ' affect the next.
        Assert.ThrowsAny(Of Exception)(Function() _Cipher.Decrypt(CType(異物.Clone(), Byte())))
        ' Building a license from undecryptable bytes surfaces as an ArgumentException carrying
        ' the user-facing message.
        Assert.Equal("無効なライセンスキーです。", Assert.Throws(Of ArgumentException)(Function() New _License(CType(異物.Clone(), Byte()))).Message)

        Registry.CurrentUser.CreateSubKey(_License.APP_SUBKEY_NAME).SetValue("lic", 異物, RegistryValueKind.Binary)
        Try
            Dim value As String = "変わらない"
            ' With the bad bytes stored under "lic", IsValid returns False and leaves the ByRef
            ' argument untouched.
            Assert.False(_License.IsValid(value))
            Assert.Equal("変わらない", value)
        Finally
            認証情報を消す()
        End Try
    End Sub

    <Fact>
    Public Sub 認証されていなければインストールの確定は注文書を残しはじめにを開く()
        認証情報を消す()
        Dim 注文書 = 共通Tests.注文書を置く()
        Dim installer As New _installer()
        Dim state As New Hashtable()
        ' Commit gets the same state Hashtable that Install filled, which is the order installers
        ' require.
        installer.Install(state)
        ' 開くのに失敗したときはエラーのメッセージが出る（Mono は文書を関連付けで開かない）
        Dim 文 = メッセージ(Sub() installer.Commit(state))
        ' Either no message or one mentioning Process.Start is accepted, because opening the text
        ' document can fail depending on the platform.
        Assert.True(文 Is Nothing OrElse 文.Contains("Process.Start"), 文)
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(GetType(_installer).Assembly.Location), "はじめに.txt")), GetType(_installer).Assembly.Location)
        ' Without a license, the commit must keep the order shortcut.
        Assert.True(File.Exists(注文書), 注文書)
        File.Delete(注文書)
    End Sub
End Class
