Imports System.Security.Cryptography

''' <summary>
''' Company keys and employee passwords are stored as "salt:hash", a PBKDF2 (HMAC-SHA256) hash with
''' a random salt for each row, never as typed.
''' </summary>
Module Claves
    Function Cifrar(clave As String, Optional sal As Byte() = Nothing) As String
        If sal Is Nothing Then
            sal = New Byte(15) {}
            Using azar As RandomNumberGenerator = RandomNumberGenerator.Create()
                azar.GetBytes(sal)
            End Using
        End If
        Using derivada As New Rfc2898DeriveBytes(clave, sal, 100000, HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(sal) & ":" & Convert.ToBase64String(derivada.GetBytes(32))
        End Using
    End Function

    ''' <summary>True when the typed key, hashed with the stored salt, gives the stored hash.</summary>
    Function Coincide(clave As String, guardada As String) As Boolean
        Return Cifrar(clave, Convert.FromBase64String(guardada.Split(":"c)(0))) = guardada
    End Function
End Module
