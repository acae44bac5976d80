Imports System.Security.Cryptography

''' <summary>
''' The text, symmetric cipher and hash types that Form2 uses to keep its registry values
''' unreadable.
''' </summary>
Namespace Encryption

    ''' <summary>
    ''' A run of bytes, made from text and read back as text or as hex.
    ''' </summary>
    Public Class Data
        Friend Bytes As Byte()

        Public Sub New()
            Bytes = New Byte() {}
        End Sub

        Public Sub New(ByVal text As String)
            Bytes = System.Text.Encoding.UTF8.GetBytes(text)
        End Sub

        Friend Sub New(ByVal bytes As Byte())
            Me.Bytes = bytes
        End Sub

        Public Property Hex() As String
            Get
                Return ToHex()
            End Get
            Set(ByVal value As String)
                Dim result(value.Length \ 2 - 1) As Byte
                For i As Integer = 0 To result.Length - 1
                    result(i) = Convert.ToByte(value.Substring(i * 2, 2), 16)
                Next
                Bytes = result
            End Set
        End Property

        Public Function ToHex() As String
            Return BitConverter.ToString(Bytes).Replace("-", "")
        End Function

        Public Overrides Function ToString() As String
            Return System.Text.Encoding.UTF8.GetString(Bytes)
        End Function
    End Class

    ''' <summary>
    ''' Rijndael (AES) in CBC mode; the key's bytes are brought to a valid key size.
    ''' </summary>
    Public Class Symmetric
        Public Enum Provider
            Rijndael
        End Enum

        Private ReadOnly Algorithm As SymmetricAlgorithm

        Public Sub New(ByVal provider As Provider, ByVal useDefaultInitializationVector As Boolean)
            Algorithm = New RijndaelManaged()
            If useDefaultInitializationVector Then
                Algorithm.IV = System.Text.Encoding.ASCII.GetBytes("@1B2c3D4e5F6g7H8")
            End If
        End Sub

        Public Function Encrypt(ByVal data As Data, ByVal key As Data) As Data
            Algorithm.Key = ValidKey(key)
            Return Transformed(Algorithm.CreateEncryptor(), data)
        End Function

        Public Function Decrypt(ByVal data As Data, ByVal key As Data) As Data
            Algorithm.Key = ValidKey(key)
            Return Transformed(Algorithm.CreateDecryptor(), data)
        End Function

        Private Shared Function Transformed(ByVal transform As ICryptoTransform, ByVal data As Data) As Data
            Using transform
                Return New Data(transform.TransformFinalBlock(data.Bytes, 0, data.Bytes.Length))
            End Using
        End Function

        ''' <summary>
        ''' The key's bytes cut to the largest legal key size they fill, or padded with zeros to the
        ''' smallest.
        ''' </summary>
        Private Function ValidKey(ByVal key As Data) As Byte()
            Dim size As Integer = Algorithm.LegalKeySizes(0).MinSize \ 8
            For Each legal As Integer In New Integer() {32, 24}
                If key.Bytes.Length >= legal Then
                    size = legal
                    Exit For
                End If
            Next
            Dim result(size - 1) As Byte
            Array.Copy(key.Bytes, result, Math.Min(size, key.Bytes.Length))
            Return result
        End Function
    End Class

    ''' <summary>
    ''' The hash that Form2 keeps ready; the provider names the algorithm. Nothing hashes with it
    ''' yet, so it holds no algorithm object.
    ''' </summary>
    Public Class Hash
        Public Enum Provider
            SHA512
        End Enum

        Public Sub New(ByVal provider As Provider)
        End Sub
    End Class

End Namespace
