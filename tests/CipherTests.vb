Imports System.Security.Cryptography
''' <summary>
''' Each index of Encrypts and Decrypts is one key variant, so the loops below pair a writer with
''' its own or another variant by index.
''' </summary>
Public Class CipherTests

    Private ReadOnly Encrypts() As Func(Of String, String) = {AddressOf Encrypt_100, AddressOf Encrypt_110, AddressOf Encrypt_120}
    Private ReadOnly Decrypts() As Func(Of String, String) = {AddressOf Decrypt_100, AddressOf Decrypt_110, AddressOf Decrypt_120}

    <Fact>
    Public Sub EachVariant_ReadsBackItsOwnValues_AndNotAnotherVariants()
        For Writer As Integer = 0 To 2
            ' The empty string, a path and non-ASCII text must all round-trip, the last through
            ' UTF-8.
            For Each Value As String In {"", "YES", "C:\Program Files (x86)\PuTTY\putty.exe", "Grüße"}
                Assert.Equal(Value, Decrypts(Writer)(Encrypts(Writer)(Value)))
            Next
            For Reader As Integer = 0 To 2
                If Reader <> Writer Then
                    Dim Read As String = Nothing
                    ' A wrong key may throw on padding or return other text. Read stays Nothing
                    ' after a throw, so either way it must not be YES.
                    Try
                        Read = Decrypts(Reader)(Encrypts(Writer)("YES"))
                    Catch ex As CryptographicException
                    End Try
                    Assert.NotEqual("YES", Read)
                End If
            Next
        Next
    End Sub

End Class
