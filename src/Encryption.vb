Option Strict On
Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Public Class Encryption
    Private passPhrase As String 'This is some password or phrase used by the algorithm to encrypt the data
    Private saltValue As String  'salt is used to derive the key for the algorithm.
    Private hashAlgorithm As String 'This is the hash algorithm used to derive the key.
    Private passwordIterations As Integer = 1
    Private initVector As String
    Private keySize As Integer = 128 ' This is 1 or 2 (128 or 256 bit key size) You can increase this option altough it will decrease performance.


    'Default Creator
    Sub New()
        passPhrase = "12"
        saltValue = "1"
        hashAlgorithm = "MD5"
        initVector = "1234567891234567"

    End Sub


    Public Function Encrypt(ByVal plainText As String) As String
        'Get a byte array from a String and convert the data to bytes
        Dim initVectorBytes As Byte()
        Dim saltValueBytes As Byte()
        Dim plainTextBytes As Byte()
        Dim keyBytes As Byte()

        initVectorBytes = Encoding.ASCII.GetBytes(Me.initVector)
        saltValueBytes = Encoding.ASCII.GetBytes(Me.saltValue)
        plainTextBytes = Encoding.UTF8.GetBytes(plainText)

        'We return the key used to encrypt data as a byte array
        Dim password As New PasswordDeriveBytes(Me.passPhrase, saltValueBytes, Me.hashAlgorithm, Me.passwordIterations)
        keyBytes = password.GetBytes(CInt(Me.keySize / 8))

        'Encrypt the data, we need to create a rijndael managed Object to make the cipher
        Dim symmetricKey As New RijndaelManaged
        symmetricKey.Mode = CipherMode.CBC

        'Create the crypto stream, then we create an encryptor which we will use as 1 of the parameters in our new Cryptostream object
        'Set up the encrypter
        Dim encryptor As ICryptoTransform = symmetricKey.CreateEncryptor(keyBytes, initVectorBytes)

        'Set up the stream, one for memory since we want a 'stream' in memory and one for crypto so we can encrypt that stream object
        Dim memoryStream As New MemoryStream()
        Dim cryptoStream As New CryptoStream(memoryStream, encryptor, CryptoStreamMode.Write)
        cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
        cryptoStream.FlushFinalBlock()

        'Finally we make an array for our cipher text so we can return it once the encryption is complete
        Dim cipherTextBytes As Byte() = memoryStream.ToArray()
        memoryStream.Close()
        cryptoStream.Close()

        'at last return our new cipher text we have encrypted
        Dim CipherText As String
        CipherText = Convert.ToBase64String(cipherTextBytes)

        Encrypt = CipherText


    End Function

    Public Function Decrypt(ByVal cipherText As String) As String

        'lets define the data we are going to work with
        Dim initVectorBytes As Byte()
        Dim saltValueBytes As Byte()
        Dim cipherTextBytes As Byte()
        Dim keyBytes As Byte()

        'we next have to get the bytes of our key and vi and salt value from their strings
        initVectorBytes = Encoding.ASCII.GetBytes(Me.initVector)
        saltValueBytes = Encoding.ASCII.GetBytes(Me.saltValue)

        'set the cipher text into a byte array
        cipherTextBytes = Convert.FromBase64String(cipherText)

        'We return the key used to encrypt data as a byte array, we can import a password if we want to before declaring a variable
        Dim password As New PasswordDeriveBytes(Me.passPhrase, saltValueBytes, Me.hashAlgorithm, Me.passwordIterations)
        keyBytes = password.GetBytes(CInt(Me.keySize / 8))

        'If we wish to think about how to set up our encryption we need a symmetric key used to set up our decryption
        Dim symmetricKey As New RijndaelManaged
        symmetricKey.Mode = CipherMode.CBC


        'Lets create our decryptor with the members from our existing key and vector
        Dim decryptor As ICryptoTransform = symmetricKey.CreateDecryptor(keyBytes, initVectorBytes)

        'Now, we again require two objects, one for the memory stream, and one to read the decrypted data
        Dim memoryStream As New MemoryStream(cipherTextBytes)
        Dim cryptoStream As New CryptoStream(memoryStream, decryptor, CryptoStreamMode.Read)


        'This time decrypt into a byte array as this is the form our cipherTextBytes is already in
        Dim plainTextBytes As Byte() = New Byte(cipherTextBytes.Length) {}

        'Perform the decryption and readings, ready for the stream to end
        Dim decryptedByteCount As Integer = cryptoStream.Read(plainTextBytes, 0, plainTextBytes.Length)
        memoryStream.Close()
        cryptoStream.Close()


        'convert data and return decryption results
        Dim decryptedData As String = Encoding.UTF8.GetString(plainTextBytes, 0, decryptedByteCount)

        Decrypt = decryptedData

    End Function

End Class
