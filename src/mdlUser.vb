Option Strict On

Imports Microsoft.Win32

''' <summary>
''' Stores three string values, D2, L2 and M2, under one current-user registry key. Writers create
''' the key if it is missing, readers return "" when the key is absent, and exceptions are caught
''' everywhere.
''' </summary>
Module mdlUser

#Region "パブリック定数／変数／列挙体"

    ''' <summary>ライセンスキー</summary>
    Public pb_strRegkeyL As String = "YOUR_LICENSE_REG_KEY"
    ''' <summary>ライセンスキー暗号キー</summary>
    Public pb_strLicenseKey As String = "YOUR_LICENSE_KEY"

#End Region

#Region "レジストリ書き込み"

    ''' <summary>KEY D 書き込み</summary>
    ''' <param name="prm_strWriteValue">書き込み値</param>
    Public Sub pb_WiteRegkeyD(ByVal prm_strWriteValue As String)

        Try

            ' レジストリキーオープン
            Dim rs As RegistryKey
            ' CreateSubKey opens the key or creates it, so the first write works on a user profile
            ' that has no key yet.
            rs = Registry.CurrentUser.CreateSubKey("Software\QuabezoT")

            ' 書き込む
            rs.SetValue("D2", prm_strWriteValue)

            ' レジストリキー閉じる
            rs.Close()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>KEY D 読み込み処理</summary>
    ''' <returns>読み込み値</returns>
    Public Function pb_strReadRegkeyD() As String

        'レジストリを開く
        pb_strReadRegkeyD = ""

        Try

            '存在しなくてもエラーは発生しない
            Dim rk As RegistryKey = _
                Registry.CurrentUser.OpenSubKey("Software\QuabezoT", False)

            ' OpenSubKey returns Nothing for a missing key instead of throwing, so reading before
            ' any write returns "".
            If rk Is Nothing Then
                '存在しないときは何もしない
                Exit Function
            Else

                ' If the key exists but D2 does not, GetValue returns Nothing, so the result can
                ' be Nothing rather than "".
                Dim registryValue As String = CStr(rk.GetValue("D2"))

                pb_strReadRegkeyD = registryValue

                ' The key is closed only on this path, after a successful read.
                rk.Close()

            End If

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>KEY L 書き込み</summary>
    ''' <param name="prm_strWriteValue">書き込み値</param>
    Public Sub pb_WiteRegkeyL(ByVal prm_strWriteValue As String)

        Try

            ' レジストリキーオープン
            Dim rs As RegistryKey
            ' This is the same key that pb_WiteRegkeyD opens; only the value name differs.
            rs = Registry.CurrentUser.CreateSubKey("Software\QuabezoT")

            ' 書き込む
            rs.SetValue("L2", prm_strWriteValue)

            ' レジストリキー閉じる
            rs.Close()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>KEY L 読み込み処理</summary>
    ''' <returns>読み込み値</returns>
    Public Function pb_strReadRegkeyL() As String

        'レジストリを開く
        pb_strReadRegkeyL = ""

        Try

            '存在しなくてもエラーは発生しない
            Dim rk As RegistryKey = _
                Registry.CurrentUser.OpenSubKey("Software\QuabezoT", False)

            If rk Is Nothing Then
                '存在しないときは何もしない
                Exit Function
            Else

                ' As in pb_strReadRegkeyD, a key that exists without L2 gives Nothing.
                Dim registryValue As String = CStr(rk.GetValue("L2"))

                pb_strReadRegkeyL = registryValue

                rk.Close()

            End If

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>KEY M 書き込み</summary>
    ''' <param name="prm_strWriteValue">書き込み値</param>
    Public Sub pb_WiteRegkeyM(ByVal prm_strWriteValue As String)

        Try

            ' レジストリキーオープン
            Dim rs As RegistryKey
            ' This is the same key as the other writers; the value is stored as M2.
            rs = Registry.CurrentUser.CreateSubKey("Software\QuabezoT")

            ' 書き込む
            rs.SetValue("M2", prm_strWriteValue)

            ' レジストリキー閉じる
            rs.Close()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>KEY M 読み込み処理</summary>
    ''' <returns>読み込み値</returns>
    Public Function pb_strReadRegkeyM() As String

        'レジストリを開く
        pb_strReadRegkeyM = ""

        Try

            '存在しなくてもエラーは発生しない
            Dim rk As RegistryKey = _
                Registry.CurrentUser.OpenSubKey("Software\QuabezoT", False)

            If rk Is Nothing Then
                '存在しないときは何もしない
                Exit Function
            Else

                ' As in pb_strReadRegkeyD, a key that exists without M2 gives Nothing.
                Dim registryValue As String = CStr(rk.GetValue("M2"))

                pb_strReadRegkeyM = registryValue

                rk.Close()

            End If

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>KEY M 削除処理</summary>
    Public Sub pb_DelRegkeyM()

        Try


            ' レジストリキーオープン
            Dim rs As RegistryKey
            ' The key is opened writable because DeleteValue needs write access. The False
            ' argument makes a missing M2 not an error, and if the key is missing, rs is Nothing
            ' and the Catch absorbs the call.
            rs = Registry.CurrentUser.OpenSubKey("Software\QuabezoT", True)

            ' レジストリキー削除
            rs.DeleteValue("M2", False)

            ' レジストリキー閉じる
            rs.Close()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>KEY L 削除処理</summary>
    Public Sub pb_DelRegkeyL()

        Try

            ' レジストリキーオープン
            Dim rs As RegistryKey
            ' This works the same way as pb_DelRegkeyM, for the L2 value.
            rs = Registry.CurrentUser.OpenSubKey("Software\QuabezoT", True)

            ' レジストリキー削除
            rs.DeleteValue("L2", False)

            ' レジストリキー閉じる
            rs.Close()

        Catch ex As Exception

        End Try

    End Sub


#End Region


End Module
