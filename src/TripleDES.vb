Imports System.Security.Cryptography

''' <summary>
''' Cifra y descifra texto con Triple DES. La clave sale del texto que se da (su MD5) y el vector
''' de inicializacion son los 8 caracteres que se pasan a cada llamada; el cifrado va en Base64.
''' </summary>
Public Class TripleDES
    Private ReadOnly clave As Byte()

    Public Sub New(clave As String)
        Using md5 As MD5 = MD5.Create()
            Me.clave = md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(clave))
        End Using
    End Sub

    Private Function Transforma(datos As Byte(), iv As String, cifrar As Boolean) As Byte()
        Using alg As New TripleDESCryptoServiceProvider With {.Key = clave, .IV = System.Text.Encoding.ASCII.GetBytes(iv)},
              t = If(cifrar, alg.CreateEncryptor(), alg.CreateDecryptor())
            Return t.TransformFinalBlock(datos, 0, datos.Length)
        End Using
    End Function

    Public Function encrypt(texto As String, iv As String) As String
        Return Convert.ToBase64String(Transforma(System.Text.Encoding.UTF8.GetBytes(texto), iv, True))
    End Function

    Public Function decrypt(texto As String, iv As String) As String
        Return System.Text.Encoding.UTF8.GetString(Transforma(Convert.FromBase64String(texto), iv, False))
    End Function
End Class
