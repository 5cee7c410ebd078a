Imports System
Imports System.Text
Imports System.IO
Imports System.Security.Cryptography
Imports System.Management


Public Class RijndaelSimple

    Private Sub RijndaelSimple_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call hddno()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' This sets txtb.Text to the value of the encrypted text.
        ' Pass it the string that you want encrypted.
        Dim encrypted As String = Encrypt(txta.Text)

        ' Text will be output in Base64 format so it's
        ' easy to copy and paste to a textbox.

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This sets txtd.Text to the value of the decrypted text. 
        Dim decrypted As String = Decrypt(txtc.Text)

    End Sub

    Public Function Encrypt(ByVal plainText As String) As String

        ' The constants in this function MUST match the constants
        ' in the corresponding decrypt function below.
        ' The key is passed through the 'PasswordDeriveBytes' class.
        Dim EncryptionKey As String = "yourkst"
        Dim saltValue As String = "mrSaltVal"
        Dim hashName As String = "SHA1"
        Dim passIterations As Integer = 2
        Dim initVector As String = "@1B2c3D4e5F6g7H8"
        Dim keySize As Integer = 256

        Dim initVectorBytes As Byte() = ASCIIEncoding.ASCII.GetBytes(initVector)
        Dim saltValueBytes As Byte() = ASCIIEncoding.ASCII.GetBytes(saltValue)
        Dim plainTextBytes As Byte() = UTF8Encoding.UTF8.GetBytes(plainText)

        Dim passwordBasedKey As New PasswordDeriveBytes(EncryptionKey, saltValueBytes, hashName, passIterations)

        Dim keyBytes As Byte() = passwordBasedKey.GetBytes(keySize \ 8)

        'Construct the 'symmetric key' object.
        Dim symmetricKey As New RijndaelManaged()

        symmetricKey.Mode = CipherMode.CBC

        ' Create the encryptor.
        Dim encryptor As ICryptoTransform = symmetricKey.CreateEncryptor(keyBytes, initVectorBytes)

        ' Create the stream object necessary to perform 
        ' encryption/decryption.
        Dim memStream As New MemoryStream()

        ' Create the cryptostream object with the given stream and RijndaelManaged encryptor.
        Dim cryptStream As CryptoStream = New CryptoStream(memStream, encryptor, CryptoStreamMode.Write)

        ' Begin encrypting.
        cryptStream.Write(plainTextBytes, 0, plainTextBytes.Length)

        ' Flush the contents of the crypto stream.
        ' If this is not called then you will not output all the streams bytes.
        cryptStream.FlushFinalBlock()

        ' Get the encrypted array of bytes.
        Dim cipherTextBytes As Byte() = memStream.ToArray()

        memStream.Close()
        cryptStream.Close()

        Dim cipherText As String = Convert.ToBase64String(cipherTextBytes)

        ' Display the encrypted text.
        txtb.Text = cipherText

        Return cipherText

    End Function

    Public Function Decrypt(ByVal cipherText As String) As String

        Try

            ' The constants must match across the corresponding
            ' encrypt and decrypt functions.
            ' The key is passed through the 'PasswordDeriveBytes' class.
            Dim EncryptionKey As String = "yourkst"
            Dim saltValue As String = "mrSaltVal"
            Dim hashName As String = "SHA1"
            Dim passIterations As Integer = 2
            Dim initVector As String = "@1B2c3D4e5F6g7H8"
            Dim keySize As Integer = 256

            Dim initVectorBytes As Byte() = ASCIIEncoding.ASCII.GetBytes(initVector)
            Dim saltValueBytes As Byte() = ASCIIEncoding.ASCII.GetBytes(saltValue)
            Dim cipherTextBytes As Byte() = Convert.FromBase64String(cipherText)

            Dim passwordBasedKey As New PasswordDeriveBytes(EncryptionKey, saltValueBytes, hashName, passIterations)

            Dim keyBytes As Byte() = passwordBasedKey.GetBytes(keySize \ 8)


            'Construct the 'symmetric key' object.
            Dim symmetricKey As New RijndaelManaged()

            symmetricKey.Mode = CipherMode.CBC

            ' Create the decryptor.
            Dim decryptor As ICryptoTransform = symmetricKey.CreateDecryptor(keyBytes, initVectorBytes)

            ' Create the stream object necessary to perform encryption/decryption
            Dim memStream As New MemoryStream(cipherTextBytes)

            Dim cryptStream As CryptoStream = New CryptoStream(memStream, decryptor, CryptoStreamMode.Read)

            ' Create the byte array to hold the decrypted data.
            Dim plainTextBytes As Byte() = New Byte(cipherTextBytes.Length - 1) {}

            Dim decryptedByteCount As Integer = cryptStream.Read(plainTextBytes, 0, plainTextBytes.Length)

            memStream.Close()
            cryptStream.Close()

            Dim plainText As String = UTF8Encoding.UTF8.GetString(plainTextBytes, 0, decryptedByteCount)

            ' Display the decrypted plaintext.
            txtd.Text = plainText

            Return plainText

        Catch ex As Exception
            MsgBox("Activation Error")
            MDIParent1.PP_Show(Registration)
            Exit Function

        End Try

    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim digit As Char() = ("0123456789").ToCharArray
        Dim r As Random
        Dim letter As Char() = ("0123456789").ToCharArray
        r = New Random
        Dim retStr As String = String.Empty
        While retStr.Length < 16
            If r.Next(0, 2) = 0 Then
                retStr &= digit(r.Next(0, digit.Length))
            Else
                retStr &= letter(r.Next(0, letter.Length))
            End If
        End While

        TextBox3.Text = retStr
    End Sub

    Private Sub hddno()
        ' Get the current date and time
        Dim dtCurrent As Date = Date.Now
        ' Set the date and time format
        Dim currentTime As String = dtCurrent.ToString("yyyy-MM-dd HH:mm:ss")
        ' Get the date 30 days in advance
        Dim premiumDate As String = dtCurrent.AddDays(Val("31") - 1).ToString("yyyy-MM-dd")
        ' Get the serial number of the C drive
        Dim oLogDisk As New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        oLogDisk.Get()
        Dim strVolSerial As String = CStr(oLogDisk("VolumeSerialNumber"))

        ' Variables pour le Hard Disk et CPU
        Dim HDSerial As String
        Dim CPUSerial As String

        'Initialisation "query" pour le Hard Disk
        Dim pmQuery As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")

        'Get ID Serial from HDD
        For Each pmObject As ManagementObject In pmQuery.Get
            HDSerial = CStr(pmObject("SerialNumber"))
            Exit For
        Next

        'Initialisation "query" pour le CPU
        Dim ProcessorQuery As New ManagementObjectSearcher("SELECT ProcessorId FROM Win32_Processor")

        'Get Serial CPU
        For Each mOject As ManagementObject In ProcessorQuery.Get
            CPUSerial = CStr(mOject("ProcessorId"))
            Exit For
        Next
        If HDSerial = vbNullString Then HDSerial = "-"
        If CPUSerial = vbNullString Then CPUSerial = "-"
        If strVolSerial = vbNullString Then strVolSerial = "-"

        txta.Text = CStr(HDSerial) + "  |  " + CStr(CPUSerial) + "  |  " + CStr(strVolSerial) + "  |  " + CStr(premiumDate)
    End Sub
End Class
