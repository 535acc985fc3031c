Option Strict On

Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' Strings and files are encrypted with DES. Both the key and the IV come from pb_strCodeKey
''' through pr_byteResizeBytesArray, so anything encrypted here can only be decrypted with the same
''' key string.
''' </summary>
Module mdlEncrypt

#Region "パブリック定数／変数／列挙体"

    ''' <summary>
    ''' 暗号化の際のキー
    ''' </summary>
    Public pb_strCodeKey As String = "YOUR_ENCRYPTION_KEY"

#End Region

#Region "パブリック関数"

    ''' <summary>文字列を暗号化する</summary>
    ''' <param name="prm_strMoji">暗号化する文字列</param>
    ''' <returns>暗号化された文字列</returns>
    ''' <remarks>string型の文字列を共通鍵暗号方式で暗号化する</remarks>
    Public Function pb_strEncrypt(ByVal prm_strMoji As String) As String

        ' 初期設定
        pb_strEncrypt = prm_strMoji

        ' The input was assigned as the default result above, so on any exception the plain input
        ' text is returned unchanged.
        Try

            ' The bytes are UTF-8, which matches the UTF-8 StreamReader in pb_strDecrypt, so
            ' Japanese text round-trips.
            Dim bData As Byte() = System.Text.Encoding.UTF8.GetBytes(prm_strMoji)

            Dim des As New DESCryptoServiceProvider()

            Dim bKey As Byte() = System.Text.Encoding.UTF8.GetBytes(pb_strCodeKey)
            ' DES uses 8-byte keys and 8-byte IVs, so both calls resize the same key bytes to the
            ' same length, and the key and IV end up identical.
            des.Key = pr_byteResizeBytesArray(bKey, des.Key.Length)
            des.IV = pr_byteResizeBytesArray(bKey, des.IV.Length)

            Dim encrypter As ICryptoTransform = des.CreateEncryptor()

            Dim ms As New MemoryStream()
            Dim cs As New CryptoStream(ms, encrypter, CryptoStreamMode.Write)
            cs.Write(bData, 0, bData.Length)
            ' FlushFinalBlock writes the last, padded block, which is needed before ms.ToArray.
            ' With the default PKCS7 padding, 5 input bytes give 8 encrypted bytes and 8 input
            ' bytes give 16.
            cs.FlushFinalBlock()
            Dim bEncrypted As Byte() = ms.ToArray()
            cs.Close()
            ms.Close()

            'Base64で文字列に変換
            pb_strEncrypt = Convert.ToBase64String(bEncrypted)

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>暗号化された文字列を復号化する</summary>
    ''' <param name="prm_strMoji">暗号化された文字列</param>
    ''' <returns>復号化された文字列</returns>
    ''' <remarks>
    ''' 暗号化された文字列を共通鍵暗号方式で復号化する
    ''' もし復号化に失敗したら、元の文字列を返す
    ''' </remarks>
    Public Function pb_strDecrypt(ByVal prm_strMoji As String) As String

        ' Text that is not valid Base64 comes back as it was. For example, "abc" has a length that
        ' is not a multiple of 4, so FromBase64String throws before any decryption.
        pb_strDecrypt = prm_strMoji

        Try

            Dim des As New DESCryptoServiceProvider()

            Dim bKey As Byte() = System.Text.Encoding.UTF8.GetBytes(pb_strCodeKey)
            des.Key = pr_byteResizeBytesArray(bKey, des.Key.Length)
            des.IV = pr_byteResizeBytesArray(bKey, des.IV.Length)

            ' 符号化された文字列をバイト型配列に戻す
            Dim bEncrypted As Byte() = Convert.FromBase64String(prm_strMoji)

            ' 戻した文字列を復号化する
            Dim ms As New MemoryStream(bEncrypted)
            Dim decrypter As ICryptoTransform = des.CreateDecryptor()
            Dim cs As New CryptoStream(ms, decrypter, CryptoStreamMode.Read)
            Dim sr As New StreamReader(cs, System.Text.Encoding.UTF8)
            Dim s As String = sr.ReadToEnd()
            sr.Close()
            cs.Close()
            ms.Close()

            Return s

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>暗号化用キーサイズと同じバイト配列を作成する</summary>
    ''' <param name="bytes">長さを調節したいバイト配列</param>
    ''' <param name="newSize">新しいバイト配列の長さ</param>
    ''' <returns>生成されたバイト配列</returns>
    ''' <remarks>長さが新しいバイト配列より大きければ、繰り返し、XORをとる</remarks>
    Private Function pr_byteResizeBytesArray(ByVal bytes As Byte(), ByVal newSize As Integer) As Byte()
        ' The new array starts zero-filled, so a key shorter than newSize is padded with zeros. A
        ' 3-byte key sized to 8 gives those 3 bytes followed by five zeros.
        Dim newBytes As Byte() = New Byte(newSize - 1) {}
        Try
            ' When the lengths are equal, the bytes are copied straight across.
            If bytes.Length <= newSize Then
                'もともとの配列が小さい時
                '新しい配列にコピー
                For i As Integer = 0 To bytes.Length - 1
                    newBytes(i) = bytes(i)
                Next i
            Else
                'もともとの配列が大きい時
                'XORをとりながらコピー
                Dim amari As Integer = 0
                ' A longer key is folded: byte i is XORed into position i mod newSize. With 10
                ' bytes and size 8, bytes 8 and 9 are XORed into positions 0 and 1.
                For i As Integer = 0 To bytes.Length - 1
                    newBytes(amari) = newBytes(amari) Xor bytes(i)
                    amari += 1
                    If amari >= newBytes.Length Then
                        amari = 0
                    End If
                Next i
            End If
        Catch ex As Exception

        End Try

        Return newBytes
    End Function

#End Region

#Region "ファイル暗号"

    ''' <summary>ファイル暗号化</summary>
    ''' <param name="prm_strFileName">ファイルパス</param>
    ''' <param name="prm_strOutFileName">出力パス</param>
    Public Sub pb_EncryptFile(ByVal prm_strFileName As String, ByVal prm_strOutFileName As String)

        ' The whole input file is read into memory. Its DES ciphertext is then written to the
        ' output path, which is created or overwritten, and every exception is caught without a
        ' report.
        Try

            'ファイルを開く
            Dim inFs As System.IO.FileStream = New System.IO.FileStream(prm_strFileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)

            'ファイルを読み込むバイト型配列を作成
            Dim bs As Byte() = Nothing
            ' Using Length - 1 as the upper bound gives exactly Length bytes, and an empty file
            ' gives a zero-length array. A file longer than the Integer range makes CInt throw.
            ReDim bs(CInt(inFs.Length - 1))
            'ファイルの内容をすべて読み込む
            inFs.Read(bs, 0, bs.Length)
            'ファイルを閉じる
            inFs.Close()

            ' The key setup matches the string functions, so pb_strDecryptFile and the string
            ' routines use the same key and IV.
            Dim des As DESCryptoServiceProvider = New DESCryptoServiceProvider()

            ' 暗号化キー設定
            Dim bKey As Byte() = (Text.Encoding.UTF8.GetBytes(pb_strCodeKey))
            des.Key = pr_byteResizeBytesArray(bKey, des.Key.Length)
            des.IV = pr_byteResizeBytesArray(bKey, des.IV.Length)

            Dim filename As String = prm_strFileName

            'ファイルを開く
            Dim outFs As System.IO.FileStream = New System.IO.FileStream(prm_strOutFileName, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            Dim encrypter As ICryptoTransform = des.CreateEncryptor()
            ' Closing cs2 flushes the final padded block into outFs, so the CryptoStream has to be
            ' closed before the output can be complete.
            Dim cs2 As CryptoStream = New CryptoStream(outFs, encrypter, CryptoStreamMode.Write)

            'データを書き込む
            cs2.Write(bs, 0, bs.Length)

            'ファイルを閉じる
            cs2.Close()
            outFs.Close()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>ファイル暗号復号化</summary>
    ''' <param name="prm_strFileName">復号化する対象ファイルパス</param>
    ''' <returns>復号化データ</returns>
    ''' <remarks>暗号化ファイルを復号化する</remarks>
    Public Function pb_strDecryptFile(ByVal prm_strFileName As String) As String

        ' Unlike pb_strDecrypt, any failure returns "" rather than the input.
        pb_strDecryptFile = ""

        Try
            Dim des As DESCryptoServiceProvider = New DESCryptoServiceProvider()

            ' 暗号化キー設定
            Dim bKey As Byte() = (Text.Encoding.UTF8.GetBytes(pb_strCodeKey))
            des.Key = pr_byteResizeBytesArray(bKey, des.Key.Length)
            des.IV = pr_byteResizeBytesArray(bKey, des.IV.Length)


            Dim inFs As System.IO.FileStream = New System.IO.FileStream(prm_strFileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim decrypter As ICryptoTransform = des.CreateDecryptor()
            '復号するCryptoStreamの作成
            Dim vcs As CryptoStream = New CryptoStream(inFs, decrypter, CryptoStreamMode.Read)
            ' The decrypted bytes are read as Shift_JIS, not UTF-8. A file from pb_EncryptFile
            ' therefore reads back correctly only if its original bytes were Shift_JIS text.
            Dim sr As System.IO.StreamReader = New System.IO.StreamReader(vcs, System.Text.Encoding.GetEncoding("sjis"))

            pb_strDecryptFile = sr.ReadToEnd().ToString()

            sr.Close()
            vcs.Close()
            inFs.Close()

        Catch ex As Exception
            pb_strDecryptFile = ""
        End Try

    End Function

#End Region

End Module
