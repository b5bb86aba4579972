Imports System.Security.Cryptography
Public Module ModuloHash

    'Implemented as a method in a "SimpleHash" class.
    'All minor methods are combined in a single procedure.
    Public Class SimpleHash

        Public Shared Function _
        ComputeHash(ByVal plainText As [Byte](), _
                    ByVal hashAlgorithm As String, _
                    ByVal saltBytes As [Byte]()) As String

            ' Если параметр "saltBytes" имеет значение NULL, он будет создавать случайный байтовый массив и возвращает хешированные байты плюс соли из этого массива.
            ' В противном случае, хеш-функция произведет в hashValue параметра "saltBytes" параметр массива байтов. 
            If saltBytes Is Nothing Then

                ' Определяем минимальный и максимальный размер соли в байтах.
                Dim minSaltSize As Integer
                Dim maxSaltSize As Integer

                minSaltSize = 4
                maxSaltSize = 8

                ' Генерируем случайный массив байтов, размер которого можно изменить в заданных пределах.
                Dim rand As New Random()
                Dim saltSize As Integer

                saltSize = rand.Next(minSaltSize, _
                                     maxSaltSize)

                ' Распределяем байтовый массив достаточно, чтобы удерживать солевыми байты.
                saltBytes = New Byte(saltSize - 1) {}

                ' Заполняем байтовый массив генератором случайных чисел.
                Dim rng As New RNGCryptoServiceProvider()
                rng.GetNonZeroBytes(saltBytes)

            End If

            ' Распределяем массив плюс соленые байты.
            Dim plainTextWithSaltBytes As Byte() = _
                   New Byte(plainText.Length + _
                                 saltBytes.Length - 1) {}

            ' Копирует в новом массиве простого текста, а затем добавляется приправа.
            Dim I As Integer
            For I = 0 To plainText.Length - 1
                plainTextWithSaltBytes(I) = plainText(I)
            Next
            For I = 0 To saltBytes.Length - 1
                plainTextWithSaltBytes(plainText.Length + I) = saltBytes(I)
            Next


            ' Вычисляем хэш.
            Dim hash As HashAlgorithm

            ' Создаем соответствующий хэш-алгоритм.
            If hashAlgorithm Is Nothing Then
                hashAlgorithm = ""
            End If

            Select Case hashAlgorithm.ToUpper()

                Case "SHA1"
                    hash = New SHA1Managed()

                Case "SHA256"
                    hash = New SHA256Managed()

                Case "SHA384"
                    hash = New SHA384Managed()

                Case "SHA512"
                    hash = New SHA512Managed()

                Case Else
                    hash = New MD5CryptoServiceProvider()

            End Select

            ' Компьютирует хэш-значение для простого текста с вкраплениями.
            Dim hashBytes As Byte() = _
                   hash.ComputeHash(plainTextWithSaltBytes)

            ' Распределяем байтовый массив, чтобы удерживать хэш-значение плюс соленые байты.
            Dim hashWithSaltBytes As Byte() = _
                   New Byte(hashBytes.Length + _
                                 saltBytes.Length - 1) {}

            ' Копирует значения хэш-байтов в новый массив байтов.
            For I = 0 To hashBytes.Length - 1
                hashWithSaltBytes(I) = hashBytes(I)
            Next

            ' Добавляется солевые байты в конце массива.
            For I = 0 To saltBytes.Length - 1
                hashWithSaltBytes(hashBytes.Length + I) = saltBytes(I)
            Next

            ' Конвертируем результирующий байтовый массив base64-кодировкой. 
            ' общепринятом представлении, что важно если эта строка предназначена,
            ' для хранения в текстовом поле. 
            Dim hashValue As String = _
                   Convert.ToBase64String(hashWithSaltBytes)


            ' Возвращает результат.
            Return hashValue


        End Function

        ' Проверяет, является ли хэш-значение plainText-представления указанной хэш-значения.
        Public Shared Function _
        VerifyHash(ByVal plainText As [Byte](), _
                             ByVal hashAlgorithm As String, _
                             ByVal hashValue As String) As Boolean

            Dim expectedHashString As String
            Dim hashSizeInBits, hashSizeInBytes As Integer
            Dim hashWithSaltBytes As Byte() = Convert.FromBase64String(If(hashValue, ""))

            If hashAlgorithm Is Nothing Then
                hashAlgorithm = ""
            End If

            Dim I As Integer
            Dim saltBytes As Byte()

            Select Case hashAlgorithm.ToUpper()

                Case "SHA1"
                    hashSizeInBits = 160

                Case "SHA256"
                    hashSizeInBits = 256

                Case "SHA384"
                    hashSizeInBits = 384

                Case "SHA512"
                    hashSizeInBits = 512

                Case Else
                    hashSizeInBits = 128

            End Select

            hashSizeInBytes = CInt(hashSizeInBits / 8)

            If hashWithSaltBytes.Length < hashSizeInBytes Then
                Return False
            End If

            saltBytes = New Byte(hashWithSaltBytes.Length - _
                                      hashSizeInBytes - 1) {}

            For I = 0 To saltBytes.Length - 1
                saltBytes(I) = hashWithSaltBytes(hashSizeInBytes + I)
            Next

            expectedHashString = ComputeHash(plainText, hashAlgorithm, saltBytes)

            VerifyHash = (hashValue = expectedHashString)

        End Function

    End Class

End Module
