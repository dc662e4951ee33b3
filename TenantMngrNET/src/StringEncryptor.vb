''' <summary>
''' Converts strings to Base64 ciphertext and back with DES or TripleDES, and each pair uses its own
''' shared key and IV, so a string from EncryptDes decrypts only with DecryptDes, and likewise for
''' the TripleDES pair. Encryption pushes the text through a StreamWriter into a write-mode
''' CryptoStream over a MemoryStream, then Base64-encodes the bytes; decryption reverses this with a
''' read-mode CryptoStream and a StreamReader. Empty or Nothing input yields String.Empty in both
''' directions. The encrypt methods turn any exception into String.Empty, while the decrypt methods
''' pass exceptions to the caller.
''' </summary>
Public NotInheritable Class StringEncryptor
    ''' <summary>
    ''' Key and IV for the DES pair only; DES needs an 8-byte key, and changing either array leaves
    ''' strings encrypted before the change undecryptable.
    ''' </summary>
    Shared key() As Byte = {1, 2, 3, 4, 5, 6, 7, 8}
    Shared iv() As Byte = {8, 7, 6, 5, 4, 3, 2, 1}

    ''' <summary>
    ''' TripleDES takes a 16- or 24-byte key; ciphertext from the TripleDES pair depends on these
    ''' exact bytes, as the DES output does on key and iv.
    ''' </summary>
    Shared keyTripleDES() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, _
                               9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, _
                               24}
    Shared ivTripleDES() As Byte = {24, 23, 22, 21, 20, 19, 18, 17, 16, 15, 14, 13, _
                             12, 11, 10, 9, 8, 7, 6, 5, 4, 3, 2, 1}

    Public Shared Function EncryptDes(ByVal strString As String) As String
        Dim objDESalg As New System.Security.Cryptography.DESCryptoServiceProvider
        Dim objCryptoStream As System.Security.Cryptography.CryptoStream

        Dim objMemStream As New System.IO.MemoryStream

        objCryptoStream = New System.Security.Cryptography.CryptoStream(objMemStream, _
          objDESalg.CreateEncryptor(key, iv), _
          System.Security.Cryptography.CryptoStreamMode.Write)

        Dim objStreamWriter As New System.IO.StreamWriter(objCryptoStream)
        Try
            ' In VB, Nothing compares equal to String.Empty, so a null argument also returns
            ' String.Empty instead of throwing.
            If strString <> String.Empty Then

                objStreamWriter.Write(strString)
                objStreamWriter.Flush()
                ' FlushFinalBlock pads and writes the last block; with the default PKCS7 padding
                ' and 8-byte blocks, 5 bytes of text become 8 cipher bytes (12 Base64 characters),
                ' and exactly 8 bytes become 16 (24 characters).
                objCryptoStream.FlushFinalBlock()
                objMemStream.Flush()

                ' GetBuffer hands back the whole internal array, which can be longer than the data
                ' written, so only the first Length bytes are encoded.
                Return Convert.ToBase64String(objMemStream.GetBuffer(), 0, _
                  CInt(objMemStream.Length))
            Else
                Return String.Empty
            End If
        Catch
            ' Failure is reported as String.Empty, which a caller cannot tell apart from the
            ' result for empty input.
            Return String.Empty
        End Try
    End Function

    Public Shared Function DecryptDes(ByVal strString As String) As String
        Dim objDESalg As New System.Security.Cryptography.DESCryptoServiceProvider

        Try


            If strString <> String.Empty Then

                Dim abytBuffer() As Byte = Convert.FromBase64String(strString)

                Dim objMemStream As New System.IO.MemoryStream(abytBuffer)

                Dim objCryptoStream _
                  As New System.Security.Cryptography.CryptoStream(objMemStream, _
                  objDESalg.CreateDecryptor(key, iv), _
                  System.Security.Cryptography.CryptoStreamMode.Read)

                ' The reader decodes as UTF-8 by default, matching the StreamWriter default used
                ' when encrypting, so text round-trips.
                Dim objStreamReader As New System.IO.StreamReader(objCryptoStream)

                Return objStreamReader.ReadToEnd

            Else
                Return String.Empty
            End If
        Catch
            ' Rethrowing means invalid Base64 reaches the caller as FormatException, and a wrong
            ' key or damaged ciphertext typically as CryptographicException.
            Throw
        End Try
    End Function

    Public Shared Function EncryptTripleDes(ByVal strString As String) As String
        Dim objTripleDesalg As New System.Security.Cryptography.TripleDESCryptoServiceProvider
        Dim objCryptoStream As System.Security.Cryptography.CryptoStream

        Dim objMemStream As New System.IO.MemoryStream

        objCryptoStream = New System.Security.Cryptography.CryptoStream(objMemStream, _
          objTripleDesalg.CreateEncryptor(keyTripleDES, ivTripleDES), _
          System.Security.Cryptography.CryptoStreamMode.Write)

        Dim objStreamWriter As New System.IO.StreamWriter(objCryptoStream)


        Try
            If strString <> String.Empty Then


                objStreamWriter.Write(strString)
                objStreamWriter.Flush()
                objCryptoStream.FlushFinalBlock()
                objMemStream.Flush()

                Return Convert.ToBase64String(objMemStream.GetBuffer(), 0, _
                  CInt(objMemStream.Length))
            Else

                Return String.Empty

            End If
        Catch
            Return String.Empty
        End Try
    End Function

    Public Shared Function DecryptTripleDes(ByVal strString As String) As String
        Dim objTripleDesalg As New System.Security.Cryptography.TripleDESCryptoServiceProvider

        Try
            If strString <> String.Empty Then

                Dim abytBuffer() As Byte = Convert.FromBase64String(strString)

                Dim objMemStream As New System.IO.MemoryStream(abytBuffer)

                Dim objCryptoStream As New System.Security.Cryptography.CryptoStream(objMemStream, _
                  objTripleDesalg.CreateDecryptor(keyTripleDES, ivTripleDES), _
                  System.Security.Cryptography.CryptoStreamMode.Read)

                Dim objStreamReader As New System.IO.StreamReader(objCryptoStream)

                Return objStreamReader.ReadToEnd


            Else
                Return String.Empty

            End If
        Catch
            Throw

        End Try
    End Function
End Class
