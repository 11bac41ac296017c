Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Globals of the login and the quote table, with the cipher of pw.txt and the bill, position and
''' setting files. The option-chain and order-string helpers the forms call as Module1.X are
''' declared beside the Form1 code of their area.
''' </summary>
Public Module Module1
    Public Symbol As New Dictionary(Of String, myFuturesItems)
    Public 凱基身分證, 凱基密碼, 凱基授權碼 As String
    Public 凱基分公司 As String = ""
    Public 凱基帳號 As String = ""

    ''' <summary>
    ''' AES-256 keyed by the SHA-256 of key, random IV in front of the cipher text, Base64 text.
    ''' </summary>
    Public Function Encrypt(text As String, key As String) As String
        Using aes As Aes = Aes.Create()
            aes.Key = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(key))
            Dim plain As Byte() = Encoding.UTF8.GetBytes(If(text, ""))
            Using enc = aes.CreateEncryptor()
                Return Convert.ToBase64String(aes.IV.Concat(enc.TransformFinalBlock(plain, 0, plain.Length)).ToArray())
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Text that is no cipher text of this key (empty, not Base64, wrong key) gives "".
    ''' </summary>
    Public Function Decrypt(text As String, key As String) As String
        Try
            Dim data As Byte() = Convert.FromBase64String(Trim(text))
            Using aes As Aes = Aes.Create()
                aes.Key = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(key))
                aes.IV = data.Take(16).ToArray()
                Using dec = aes.CreateDecryptor()
                    Return Encoding.UTF8.GetString(dec.TransformFinalBlock(data, 16, data.Length - 16))
                End Using
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' A number from min up to, but not including, max.
    ''' </summary>
    Public Function SecureRandomInt(min As Integer, max As Integer) As Integer
        If max <= min Then Return min
        Dim b(7) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(b)
        End Using
        Return CInt(min + CLng(BitConverter.ToUInt64(b, 0) Mod CULng(CLng(max) - min)))
    End Function

    Public Function SecureRandomBit() As Integer
        Return SecureRandomInt(0, 2)
    End Function

    ''' <summary>
    ''' A GUID-shaped hash of this machine: host name, processor count, OS and the hardware
    ''' addresses of its network cards.
    ''' </summary>
    Public Function GetGUID() As String
        Dim macs = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().
            Where(Function(n) n.NetworkInterfaceType <> Net.NetworkInformation.NetworkInterfaceType.Loopback).
            Select(Function(n) n.GetPhysicalAddress().ToString()).OrderBy(Function(s) s)
        Dim facts As String = Environment.MachineName & "|" & Environment.ProcessorCount & "|" & Environment.OSVersion.ToString() & "|" & String.Join(",", macs)
        Return New Guid(SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(facts)).Take(16).ToArray()).ToString().ToUpper()
    End Function
End Module
