''' <summary>
''' Compresses a string into Base64 text and back. The text is turned into bytes in the chosen
''' encoding, compressed with GZip, encrypted with RijndaelManaged (256 bit) when a passphrase is
''' set, and written as Base64 between the prefix and the suffix.
''' </summary>
Public Class clsCompressedString
    'declarations
    Private m_Encoding As System.Text.Encoding
    Private m_UnCompressed As String = String.Empty
    Private m_Compressed As String = String.Empty
    Public Passphrase As String = String.Empty
    Public PrefixForCompressedString As String = String.Empty
    Public SuffixForCompressedString As String = String.Empty

    Public Sub New(ByVal encoding As System.Text.Encoding)
        m_Encoding = encoding
    End Sub

    Public Property UnCompressed() As String
        Get
            Return m_UnCompressed
        End Get
        Set(ByVal value As String)
            m_UnCompressed = value
            Dim bytes() As Byte
            Using output As New MemoryStream
                Using zip As New GZipStream(output, CompressionMode.Compress)
                    Dim textbytes() As Byte = m_Encoding.GetBytes(value)
                    zip.Write(textbytes, 0, textbytes.Length)
                End Using
                bytes = output.ToArray
            End Using
            If Passphrase <> String.Empty Then
                bytes = Crypt(bytes, True)
            End If
            m_Compressed = PrefixForCompressedString & Convert.ToBase64String(bytes) & SuffixForCompressedString
        End Set
    End Property

    ''' <summary>
    ''' A text that does not decode with these settings leaves UnCompressed empty.
    ''' </summary>
    Public Property Compressed() As String
        Get
            Return m_Compressed
        End Get
        Set(ByVal value As String)
            m_Compressed = value
            m_UnCompressed = String.Empty
            If Not (value.StartsWith(PrefixForCompressedString) And value.EndsWith(SuffixForCompressedString)) Then
                Exit Property
            End If
            Try
                Dim bytes() As Byte = Convert.FromBase64String(value.Substring(PrefixForCompressedString.Length, value.Length - PrefixForCompressedString.Length - SuffixForCompressedString.Length))
                If Passphrase <> String.Empty Then
                    bytes = Crypt(bytes, False)
                End If
                Using zip As New GZipStream(New MemoryStream(bytes), CompressionMode.Decompress), output As New MemoryStream
                    zip.CopyTo(output)
                    m_UnCompressed = m_Encoding.GetString(output.ToArray)
                End Using
            Catch ex As Exception
                ' Not a text compressed with these settings: UnCompressed stays empty.
            End Try
        End Set
    End Property

    Public ReadOnly Property UnCompressed_Size() As Integer
        Get
            Return m_Encoding.GetByteCount(m_UnCompressed)
        End Get
    End Property

    Public ReadOnly Property Compressed_Size() As Integer
        Get
            Return m_Encoding.GetByteCount(m_Compressed)
        End Get
    End Property

    Public ReadOnly Property Compression_Ratio() As Double
        Get
            Return Compressed_Size / UnCompressed_Size
        End Get
    End Property

    ' Key and IV both come from the passphrase, so the same passphrase decrypts what it encrypted.
    Private Function Crypt(ByVal data() As Byte, ByVal encrypt As Boolean) As Byte()
        Dim key As New Rfc2898DeriveBytes(Passphrase, System.Text.Encoding.UTF8.GetBytes("clsCompressedString"))
        Using rijndael As New RijndaelManaged
            rijndael.KeySize = 256
            rijndael.Key = key.GetBytes(32)
            rijndael.IV = key.GetBytes(16)
            Dim transform As ICryptoTransform = If(encrypt, rijndael.CreateEncryptor, rijndael.CreateDecryptor)
            Return transform.TransformFinalBlock(data, 0, data.Length)
        End Using
    End Function
End Class
