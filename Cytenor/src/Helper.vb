Imports System.Web.UI
Imports System.Text
Imports System.Security.Cryptography
Imports System.Web

Public Class Helper

    ''' <summary>
    ''' Encrypt uses only the first eight characters of this key, as UTF-8 bytes. DES needs exactly
    ''' 8 key bytes.
    ''' </summary>
    Private Shared encrypt_key As String = "ENCRYPTION_KEY_PLACEHOLDER"

    Private Shared bol_debug As Boolean = True

    ''' <summary>
    ''' In VB, comparing a string with Nothing is also true for "", so null, empty and blank input
    ''' all give '%%%'. Otherwise quotes are doubled and the value is wrapped for a contains match:
    ''' O'Neil gives '%O''Neil%'.
    ''' </summary>
    Public Shared Function fix_string_param(ByVal str_value As String) As String
        If str_value = Nothing OrElse str_value.Trim().Equals("") Then
            Return "'%%%'"
        Else
            Return "'%" + str_value.Replace("'", "''") + "%'"
        End If
    End Function

    ''' <summary>
    ''' After the alert, the page four frame levels up is reloaded. It shares type and key
    ''' "AfxMsgBox" with CloseWindow(msg) and AfxMsgBox, and ASP.NET emits only the first startup
    ''' script registered per type and key.
    ''' </summary>
    Public Shared Sub RefreshSession(ByVal strMsg As String, ByRef frmParent As System.Web.UI.Page)
        Dim sb As New StringBuilder
        sb.Append("alert(""" & HttpUtility.JavaScriptStringEncode(strMsg) & """);" & vbCrLf)
        sb.Append("window.parent.parent.parent.parent.location.reload();" & vbCrLf)
        frmParent.ClientScript.RegisterStartupScript(frmParent.GetType(), "AfxMsgBox", sb.ToString(), True)
    End Sub

    Public Shared Sub CloseWindow(ByVal strMsg As String, ByRef frmParent As System.Web.UI.Page)
        Dim sb As New StringBuilder
        sb.Append("alert(""" & HttpUtility.JavaScriptStringEncode(strMsg) & """);" & vbCrLf)
        sb.Append("window.close();" & vbCrLf)
        frmParent.ClientScript.RegisterStartupScript(frmParent.GetType(), "AfxMsgBox", sb.ToString(), True)
    End Sub

    ''' <summary>
    ''' The message is JavaScript-escaped and placed inside double quotes, so quotes and line breaks
    ''' in it cannot end the string.
    ''' </summary>
    Public Shared Sub AfxMsgBox(ByVal strMsg As String, ByRef frmParent As System.Web.UI.Page)
        Dim sb As New StringBuilder
        sb.Append("alert(""" & HttpUtility.JavaScriptStringEncode(strMsg) & """);")
        frmParent.ClientScript.RegisterStartupScript(frmParent.GetType(), "AfxMsgBox", sb.ToString(), True)
    End Sub

    ''' <summary>
    ''' The script tags are written here, so the overload without addScriptTags is used. The
    ''' function name is inserted as given, and only the message is escaped.
    ''' </summary>
    Public Shared Sub CallFunction(ByVal strMsg As String, ByVal strFunctionName As String, ByRef frmParent As System.Web.UI.Page)
        Dim sb As New StringBuilder
        sb.Append("<script language='javascript'>")
        sb.Append(strFunctionName & "(""" & HttpUtility.JavaScriptStringEncode(strMsg) & """);")
        sb.Append("</script>")
        frmParent.ClientScript.RegisterStartupScript(frmParent.GetType(), "CallFunction", sb.ToString())
    End Sub

    ''' <summary>
    ''' Uses its own key "CloseWindow", so it does not collide with the message variants.
    ''' </summary>
    Public Shared Sub CloseWindow(ByRef frmParent As System.Web.UI.Page)
        Dim sb As New StringBuilder
        sb.Append("<script language='javascript'>")
        sb.Append("window.close();")
        sb.Append("</script>")
        frmParent.ClientScript.RegisterStartupScript(frmParent.GetType(), "CloseWindow", sb.ToString())
    End Sub

#Region "encrypt"

    ''' <summary>
    ''' UTF-8 text is encrypted with DES in CBC mode using a fixed IV and returned as Base64.
    ''' FlushFinalBlock writes the final padded block before the stream is read. Without it, the
    ''' output would be incomplete.
    ''' </summary>
    Public Shared Function Encrypt(ByVal strText As String) As String
        Dim vectorIV As Byte() = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        Try
            Dim byteKEY As Byte() = System.Text.Encoding.UTF8.GetBytes(Left(encrypt_key, 8))

            Dim byteInput As Byte() = System.Text.Encoding.UTF8.GetBytes(strText)

            Dim svcCryptProvider As DESCryptoServiceProvider = New DESCryptoServiceProvider

            Dim memStream As System.IO.MemoryStream = New System.IO.MemoryStream

            Dim cStream As CryptoStream = New CryptoStream(memStream, svcCryptProvider.CreateEncryptor(byteKEY, vectorIV), CryptoStreamMode.Write)

            cStream.Write(byteInput, 0, byteInput.Length)
            cStream.FlushFinalBlock()

            Return System.Convert.ToBase64String(memStream.ToArray())
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The key argument must match Encrypt's first eight characters and the IV is the same. Invalid
    ''' Base64 makes FromBase64String throw, and the exception is rethrown.
    ''' </summary>
    Public Shared Function Decrypt(ByVal strText As String, ByVal sDecrKey As String) As String
        Dim vectorIV As Byte() = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        ' This buffer is replaced by the FromBase64String result before it is used.
        Dim byteInput As Byte() = New Byte(strText.Length) {}

        Try
            Dim byteKEY As Byte() = System.Text.Encoding.UTF8.GetBytes(Left(sDecrKey, 8))

            Dim svcCryptProvider As DESCryptoServiceProvider = New DESCryptoServiceProvider
            byteInput = Convert.FromBase64String(strText)

            Dim memStream As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim cStream As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(memStream, _
                    svcCryptProvider.CreateDecryptor(byteKEY, vectorIV), _
                    System.Security.Cryptography.CryptoStreamMode.Write)

            cStream.Write(byteInput, 0, byteInput.Length)
            cStream.FlushFinalBlock()

            Dim encoding As System.Text.Encoding = System.Text.Encoding.UTF8
            Return encoding.GetString(memStream.ToArray)
        Catch ex As Exception
            Throw
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Turns DBNull into Nothing and returns every other value unchanged.
    ''' </summary>
    Public Shared Function get_value(ByVal obj As Object) As Object
        If IsDBNull(obj) Then
            Return Nothing
        Else
            Return obj
        End If
    End Function

    ''' <summary>
    ''' Strips double quotes, single quotes and line breaks, then joins the parts with hyphens. For
    ''' example, ("Login", "42", "Bad 'x'") gives "Login-42-Bad x". A Nothing str_error throws.
    ''' </summary>
    Public Shared Function get_custom_error(ByVal str_source As String, ByVal str_code As String, ByVal str_error As String) As String
        str_error = str_error.Replace("""", "").Replace("'", "").Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "")
        Return str_source + "-" + str_code + "-" + str_error
    End Function

End Class
