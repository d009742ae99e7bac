' Base64 text is decoded, AES-decrypted with the caller's key and IV, streamed into memory, and
' then read as UTF-16 text.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public Async Function DecryptFromBase64(base64Text As String, key As Byte(), iv As Byte()) As Task(Of String)
        ' Invalid Base64 throws a FormatException here, before any AES object is created.
        Dim encrypted As Byte() = Convert.FromBase64String(base64Text)

        Using aes As New AesManaged()
            Using decryptor As ICryptoTransform = aes.CreateDecryptor(key, iv)
                Using msDecrypt As New MemoryStream(encrypted, False)
                    Using msOutput As New MemoryStream()
                        ' AesManaged defaults to CBC with PKCS7 padding, which is stripped at the
                        ' final block, so a wrong key or IV usually fails there.
                        Using csDecrypt As New CryptoStream(msDecrypt, decryptor, CryptoStreamMode.Read)
                            Dim buffer(4095) As Byte
                            Dim bytesRead As Integer
                            ' ReadAsync returning 0 marks the end of the plaintext.
                            Do
                                bytesRead = Await csDecrypt.ReadAsync(buffer, 0, buffer.Length)
                                If bytesRead > 0 Then
                                    msOutput.Write(buffer, 0, bytesRead)
                                End If
                            Loop While bytesRead > 0
                        End Using

                        Dim temp As Byte() = msOutput.ToArray()
                        ' Encoding.Unicode is UTF-16 little-endian, so "A" must arrive as 0x41
                        ' 0x00.
                        Return Encoding.Unicode.GetString(temp)
                    End Using
                End Using
            End Using
        End Using
    End Function
End Class
