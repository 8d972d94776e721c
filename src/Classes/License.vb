' Licence check. A licence key is "payload.signature", both Base64: the payload is
' "Product|ExpiryDate(yyyy-MM-dd)", signed with RSA and SHA-256 by the private half of the key pair
' whose public half is below. The private half is kept nowhere here, so no key can be made.
Imports System.Globalization
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web

Namespace Passwordstate

    Public Class License

        Private Const PublicKey As String = "<RSAKeyValue><Modulus>42k8EELW1IQPKFI9exmwAatieDax8DxFJGkTngKKyAS/wxXFUU6C0p1l0otQ84IBd2JmnjfsdOQRTjWpfL5eXo953sl5hIlHU5VL4b0rZEKP5vRoMSHcW79Pgnm/CCqU8Sqx7HehyL8ALEEENnxAEZa/XW+Xu4fRJhdmIxkVDpTFGrL818Yu9Mszw1ppCWaVw4S3/V2Yd32pzAJkv50XwjMJMiDJrx3y+YOMru7PcC9B/K4dRLK+H7/UH+o788fVLezOkOXeOtTqCyOkjN3LXKgmU1ZDwjGYPhSkeDgPDj9LbpY8tmToEzQcJeySM0BZ5S+uF/dVf45q8KcZ7J5kEw==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"

        ' Session("RemoteSiteLicensesExpired") is "True" unless a remote-site licence verifies and has not expired.
        Public Shared Sub ValidateLicenseKeys()
            HttpContext.Current.Session("RemoteSiteLicensesExpired") = "True"
            For Each Expires As Date In VerifiedLicenseExpiries("RemoteSite")
                If (Expires >= Date.Today) Then
                    HttpContext.Current.Session("RemoteSiteLicensesExpired") = "False"
                End If
            Next
        End Sub

        ' The expiry dates of the stored licence keys for the product whose signature verifies.
        Public Shared Function VerifiedLicenseExpiries(ByVal Product As String) As List(Of Date)
            Dim Expiries As New List(Of Date)
            Using Rsa As New RSACryptoServiceProvider
                Rsa.FromXmlString(PublicKey)
                For Each dr As DataRow In Database.Load().Tables("LicenseKeys").Rows
                    Dim Parts As String() = dr.Item("LicenseKey").ToString.Split("."c)
                    Try
                        Dim Payload As Byte() = Convert.FromBase64String(Parts(0))
                        If (Parts.Length = 2 AndAlso Rsa.VerifyData(Payload, "SHA256", Convert.FromBase64String(Parts(1)))) Then
                            Dim Fields As String() = Encoding.UTF8.GetString(Payload).Split("|"c)
                            If (Fields(0) = Product) Then
                                Expiries.Add(Date.ParseExact(Fields(1), "yyyy-MM-dd", CultureInfo.InvariantCulture))
                            End If
                        End If
                    Catch ex As FormatException
                        ' A key that is not Base64 does not verify.
                    End Try
                Next
            End Using
            Return Expiries
        End Function

    End Class

End Namespace
