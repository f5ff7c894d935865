Imports System.Security.Cryptography
Imports System.Text

Namespace AmazonProductAdvtApi

    ''' <summary>
    ''' Builds the signed request URL of the product web service: the parameters ordered by name,
    ''' with the access key and a timestamp, signed with HMAC-SHA256 of the secret key.
    ''' </summary>
    Public Class SignedRequestHelper
        Private ReadOnly AccessKeyId As String
        Private ReadOnly Destination As String
        Private ReadOnly Signer As HMACSHA256

        Public Sub New(ByVal accessKeyId As String, ByVal secretKey As String, ByVal destination As String)
            Me.AccessKeyId = accessKeyId
            Me.Destination = destination
            Signer = New HMACSHA256(Encoding.UTF8.GetBytes(secretKey))
        End Sub

        ''' <summary>
        ''' The values are put into the query as they are given; only the access key, the timestamp
        ''' and the signature, which this adds itself, are encoded here.
        ''' </summary>
        Public Function Sign(ByVal parameters As IDictionary(Of String, String)) As String
            Dim Sorted As New SortedDictionary(Of String, String)(parameters, StringComparer.Ordinal)
            Sorted("AWSAccessKeyId") = PercentEncodeRfc3986(AccessKeyId)
            Sorted("Timestamp") = PercentEncodeRfc3986(DateTime.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ", Globalization.CultureInfo.InvariantCulture))

            Dim Query As New StringBuilder()
            For Each Pair As KeyValuePair(Of String, String) In Sorted
                If Query.Length > 0 Then Query.Append("&")
                Query.Append(Pair.Key).Append("=").Append(Pair.Value)
            Next

            Dim StringToSign As String = "GET" & vbLf & Destination & vbLf & "/onca/xml" & vbLf & Query.ToString()
            Dim Signature As String = Convert.ToBase64String(Signer.ComputeHash(Encoding.UTF8.GetBytes(StringToSign)))
            Return "http://" & Destination & "/onca/xml?" & Query.ToString() & "&Signature=" & PercentEncodeRfc3986(Signature)
        End Function

        ''' <summary>
        ''' Every byte of the UTF-8 form but A-Z a-z 0-9 - _ . ~ becomes %XX in upper-case hex.
        ''' </summary>
        Public Function PercentEncodeRfc3986(ByVal value As String) As String
            Dim Encoded As New StringBuilder()
            For Each B As Byte In Encoding.UTF8.GetBytes(value)
                Dim C As Char = ChrW(B)
                If (C >= "A"c AndAlso C <= "Z"c) OrElse (C >= "a"c AndAlso C <= "z"c) OrElse (C >= "0"c AndAlso C <= "9"c) OrElse "-_.~".IndexOf(C) >= 0 Then
                    Encoded.Append(C)
                Else
                    Encoded.Append("%").Append(B.ToString("X2"))
                End If
            Next
            Return Encoded.ToString()
        End Function
    End Class

End Namespace
