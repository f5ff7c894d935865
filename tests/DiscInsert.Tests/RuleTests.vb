Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports DiscInsert.AmazonProductAdvtApi

''' <summary>
''' The rules that the jobs rest on: command lines built from the disc's details, and the signed
''' request of the box art search.
''' </summary>
Public Class RuleTests
    ''' <summary>
    ''' Hidden lets reflection reach private instance and shared members, since the rules under test
    ''' are not public.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static

    ''' <summary>
    ''' Run finds a non-public MainForm method by name and invokes it on Form; its Object result
    ''' comes back as a String.
    ''' </summary>
    Private Shared Function Run(ByVal Form As MainForm, ByVal Name As String, ByVal ParamArray Arguments() As Object) As String
        Return GetType(MainForm).GetMethod(Name, Hidden).Invoke(Form, Arguments)
    End Function

    <Fact>
    Public Sub FillPlaceholdersKeepsDoubledPercentsAndFillsTheRipLocationOnlyForRips()
        Using Form As New MainForm()
            GetType(MainForm).GetField("DVDTitle", Hidden).SetValue(Form, "Title")
            GetType(MainForm).GetField("DiscDrive", Hidden).SetValue(Form, "E:")
            GetType(MainForm).GetField("RipLocation", Hidden).SetValue(Form, "/rips")

            ' "%%t" stays as the literal "%t" and "100%%" becomes "100%". "%d" gives E, the drive
            ' without its colon, and "%o" gives /rips because the last argument is True.
            Assert.Equal("Title %t 100% E /rips", Run(Form, "FillPlaceholders", "%t %%t 100%% %d %o", True))
            ' With False, %o is left untouched.
            Assert.Equal("Title %o", Run(Form, "FillPlaceholders", "%t %o", False))
        End Using
    End Sub

    <Theory>
    <InlineData("say ""hi""", "say \""hi\""")>
    <InlineData("a\""b", "a\\\""b")>
    <InlineData("C:\", "C:\\")>
    <InlineData("C:\dir\name", "C:\dir\name")>
    Public Sub EscapeArgumentTextEscapesQuotesAndTrailingBackslashes(ByVal Value As String, ByVal Escaped As String)
        ' Passing Nothing as the target only works if EscapeArgumentText is shared.
        Assert.Equal(Escaped, Run(Nothing, "EscapeArgumentText", Value))
    End Sub

    <Fact>
    Public Sub SignOrdersEncodesAndSignsTheQuery()
        Dim Helper As New SignedRequestHelper("KEY ID", "secret", "ecs.amazonaws.com")
        ' é becomes its UTF-8 bytes %C3%A9 and space becomes %20. The characters ~-_. stay as they
        ' are, while * is encoded.
        Assert.Equal("Caf%C3%A9%20%26%20Bar~-_.%2A", Helper.PercentEncodeRfc3986("Café & Bar~-_.*"))

        Dim Parameters As New Dictionary(Of String, String)
        Parameters("Version") = "2009-03-31"
        Parameters("Title") = Helper.PercentEncodeRfc3986("Café & Bar")
        Parameters("Actor") = "x"
        Dim Url As String = Helper.Sign(Parameters)

        Dim Prefix As String = "http://ecs.amazonaws.com/onca/xml?"
        Assert.StartsWith(Prefix, Url)
        Dim Query As String = Url.Substring(Prefix.Length, Url.IndexOf("&Signature=") - Prefix.Length)
        ' AWSAccessKeyId sorts before Actor because the order is ordinal, where 'W' comes before
        ' 'c'. Timestamp colons appear as %3A.
        Assert.Matches("^AWSAccessKeyId=KEY%20ID&Actor=x&Timestamp=\d{4}-\d\d-\d\dT\d\d%3A\d\d%3A\d\dZ&Title=Caf%C3%A9%20%26%20Bar&Version=2009-03-31$", Query)

        ' The signature is HMAC-SHA256 with the secret over method, host, path and query, joined
        ' by line feeds.
        Dim Expected As String = Convert.ToBase64String(New HMACSHA256(Encoding.UTF8.GetBytes("secret")).ComputeHash( _
            Encoding.UTF8.GetBytes("GET" & vbLf & "ecs.amazonaws.com" & vbLf & "/onca/xml" & vbLf & Query)))
        ' 11 is the length of "&Signature=".
        Assert.Equal(Expected, Uri.UnescapeDataString(Url.Substring(Url.IndexOf("&Signature=") + 11)))
        ' Any '+' from base64 must be percent-encoded.
        Assert.DoesNotContain("+", Url.Substring(Url.IndexOf("&Signature=")))
    End Sub
End Class
