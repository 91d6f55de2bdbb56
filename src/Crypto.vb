' Encrypts and decrypts strings with Rijndael, deriving both the key and the IV from a password
' and a fixed class-wide salt through Rfc2898DeriveBytes. Encrypt returns the ciphertext as Base64
' and Decrypt reverses it, so the two methods must use the same derivation order and the same text
' encoding. On any exception, each method writes an error message to a form's status element and
' returns an empty string.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Public Class Crypto
    Private Shared Salt() As Byte = System.Text.Encoding.ASCII.GetBytes("SALT_PLACEHOLDER")

    Friend Shared Function Encrypt(ByVal Data As String, ByVal Password As String) As String
        Try
            Dim RJ As System.Security.Cryptography.Rijndael = System.Security.Cryptography.Rijndael.Create()
            Dim OurEncryptionKey As New Rfc2898DeriveBytes(Password, Salt)
            ' Successive GetBytes calls continue one derived byte stream, so the IV is the 16
            ' bytes that follow the 32-byte key. Decrypt must request them in the same order to
            ' get the same pair.
            RJ.Key = OurEncryptionKey.GetBytes(32)
            RJ.IV = OurEncryptionKey.GetBytes(16)
            Dim DataStream As New System.IO.MemoryStream
            Dim CS As New System.Security.Cryptography.CryptoStream(DataStream, RJ.CreateEncryptor, System.Security.Cryptography.CryptoStreamMode.Write)
            Dim OurDataAsBytes() As Byte = System.Text.Encoding.Default.GetBytes(Data)
            CS.Write(OurDataAsBytes, 0, OurDataAsBytes.Length)
            ' Closing the CryptoStream flushes the final padded block into DataStream. ToArray
            ' still works after the MemoryStream is closed.
            CS.Close()
            DataStream.Close()
            Return System.Convert.ToBase64String(DataStream.ToArray)
        Catch ex As Exception
            Settingmenu.StatusStrip1.Text = Globaltexte.Fehlertext4
            Return String.Empty
        End Try
    End Function

    Friend Shared Function Decrypt(ByVal Data As String, ByVal Password As String) As String
        Try
            Dim RJ As Rijndael = Rijndael.Create()
            Dim OurEncryptionKey As New Rfc2898DeriveBytes(Password, Salt)
            RJ.Key = OurEncryptionKey.GetBytes(32)
            RJ.IV = OurEncryptionKey.GetBytes(16)
            Dim DataStream As New System.IO.MemoryStream
            Dim CS As New CryptoStream(DataStream, RJ.CreateDecryptor, CryptoStreamMode.Write)
            ' With a wrong password, the key no longer matches and the padding check usually
            ' throws when the stream is closed. That exception lands in the Catch below.
            CS.Write(Convert.FromBase64String(Data), 0, Convert.FromBase64String(Data).Length)
            CS.Close()
            DataStream.Close()
            Return System.Text.Encoding.Default.GetString(DataStream.ToArray)
        Catch ex As Exception
            mainForm.ToolStripStatusLabel1.Text = "FEHLER: Passwort konnte nicht entschlüsselt werden"
            Return String.Empty
        End Try
    End Function
End Class
