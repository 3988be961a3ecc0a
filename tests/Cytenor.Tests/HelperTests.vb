Imports Xunit

Public Class HelperTests

    <Fact>
    Public Sub Encrypt_then_Decrypt_with_the_key_gives_the_text_back()
        ' DES with the key's first 8 characters and the fixed IV, in base 64.
        Dim secret As String = Cytenor.Helper.Encrypt("clave ñ 123")
        Assert.Equal("jiL5SGMo0N2ososVyWv6DQ==", secret)
        Assert.Equal("clave ñ 123", Cytenor.Helper.Decrypt(secret, "ENCRYPTION_KEY_PLACEHOLDER"))
        ' A wrong key, or text that is not base 64, throws rather than giving the error text back.
        Assert.Throws(Of Security.Cryptography.CryptographicException)(Function() Cytenor.Helper.Decrypt(secret, "OTHERKEY"))
        Assert.Throws(Of FormatException)(Function() Cytenor.Helper.Decrypt("not base64!", "OTHERKEY"))
    End Sub

    <Fact>
    Public Sub Text_helpers()
        Assert.Equal("'%%%'", Cytenor.Helper.fix_string_param(" "))
        Assert.Equal("'%%%'", Cytenor.Helper.fix_string_param(Nothing))
        Assert.Equal("'%O''Neil%'", Cytenor.Helper.fix_string_param("O'Neil"))

        Assert.Null(Cytenor.Helper.get_value(DBNull.Value))
        Assert.Equal(7, Cytenor.Helper.get_value(7))

        Assert.Equal("DB-42-bad valuehere", Cytenor.Helper.get_custom_error("DB", "42", "bad 'value'" & vbCrLf & """here"""))
    End Sub

    ''' <summary>
    ''' Making a Page swaps this domain's configuration for the web one (the test config's appSettings
    ''' and provider registration vanish for the DB tests), so the page runs in a domain of its own.
    ''' </summary>
    <Fact>
    Public Sub Page_script_helpers_register_their_startup_scripts()
        Dim domain As AppDomain = AppDomain.CreateDomain("page", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            Dim run As PageRun = CType(domain.CreateInstanceAndUnwrap(GetType(PageRun).Assembly.FullName, GetType(PageRun).FullName), PageRun)
            Assert.Equal("AfxMsgBox CallFunction -CloseWindow CloseWindow", run.Registered())
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    Public Class PageRun
        Inherits MarshalByRefObject

        ''' <summary>The startup-script keys found after the calls; -key when not there yet.</summary>
        Public Function Registered() As String
            Dim page As New System.Web.UI.Page
            Dim found As Func(Of String, String) = Function(key) If(page.ClientScript.IsStartupScriptRegistered(page.GetType(), key), key, "-" & key)
            Cytenor.Helper.AfxMsgBox("hola", page)
            Cytenor.Helper.CallFunction("hola", "show", page)
            Dim before As String = String.Join(" ", found("AfxMsgBox"), found("CallFunction"), found("CloseWindow"))
            Cytenor.Helper.CloseWindow(page)
            Return before & " " & found("CloseWindow")
        End Function
    End Class

End Class
